Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Proof_concept.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property PT_02_Config() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PT_02_Config", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PT_02_browse_screen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PT_02_browse_screen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PT_02_buy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PT_02_buy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrows_COVER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arrows_COVER", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blue_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_buy_hover_cancel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_buy_hover_cancel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_buy_hover_purchase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_buy_hover_purchase", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_buy_link_cancel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_buy_link_cancel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_buy_link_purchase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_buy_link_purchase", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_delet_sel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_delet_sel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_delet_sel_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_delet_sel_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_delete_all() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_delete_all", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_delete_all_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_delete_all_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_deselectall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_deselectall", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_deselectall_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_deselectall_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_minimize() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_minimize", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_minimize2_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_minimize2_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_new_search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_new_search", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_new_search_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_new_search_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_results_help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_results_help", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_results_help_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_results_help_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_save_results() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_save_results", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_save_results_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_save_results_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_selectall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_selectall", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_selectall_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_selectall_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_xclose() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_xclose", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bt_xclose_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bt_xclose_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_bg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_bg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_cookies() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_cookies", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_fav() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_fav", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_history() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_history", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_history_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_history_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_tempfiles() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_tempfiles", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_tempfiles_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_tempfiles_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_url() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_url", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property config_logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("config_logo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property default1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("default1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property expired() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expired", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gray() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gray", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gray_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gray_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("green", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("green_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_whitebg_buy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_whitebg_buy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property main_screen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("main_screen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property purple() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("purple", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property purple_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("purple_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property screen_wb_logobig() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("screen_wb_logobig", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_interface_loading() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_interface_loading", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user_interface_results1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user_interface_results1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property white() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("white", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property white_hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("white_hover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property white_hover_long() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("white_hover_long", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property white_long() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("white_long", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
