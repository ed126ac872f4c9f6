' Declares the controls and state of a partial Windows Forms window: a grid with a checkbox column
' and text columns for a file's name, type, obscene, sample, path, modified time and size; panels
' named after result commands and window controls; Win32 hit-test constants; and fields for URL
' history enumeration and paged image and video panels. The DesignerGenerated attribute marks the
' class for the Windows Forms designer, which may regenerate these declarations.
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports JockerSoft.Media
Imports UrlHistoryLibrary
Imports Boot.Lib
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.ServiceProcess
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Threading
Imports System.IO
Imports AxWMPLib
Imports Class1
Imports Skin.Imaging
Imports Boot.UI
Imports System.Drawing.Drawing2D
Imports AForge.Imaging.Filters

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_repeated2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_repeated As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column2 is the only checkbox column declared here; every other column holds text.
    ''' </summary>
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents file_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents [type] As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents obscene As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sample As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents path As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents modified As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents size As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These commands are Panels rather than Buttons, and WithEvents lets Handles clauses attach to
    ''' their events, such as Click.
    ''' </summary>
    Friend WithEvents Button_new_search As System.Windows.Forms.Panel
    Friend WithEvents arrow_cover As System.Windows.Forms.Panel
    Friend WithEvents menu_group As System.Windows.Forms.Panel
    Friend WithEvents button_delete_all As System.Windows.Forms.Panel
    Friend WithEvents button_delete_select As System.Windows.Forms.Panel
    Friend WithEvents button_deselect As System.Windows.Forms.Panel
    Friend WithEvents button_select As System.Windows.Forms.Panel
    Friend WithEvents b_save_result As System.Windows.Forms.Panel
    Friend WithEvents minimize As System.Windows.Forms.Panel
    Friend WithEvents close_form As System.Windows.Forms.Panel
    Friend WithEvents B_result_help As System.Windows.Forms.Panel

    ''' <summary>
    ''' Windows sends this message to ask which part of the window lies under the cursor. HTCLIENT
    ''' answers "client area", and HTCAPTION answers "title bar", which the system treats as a
    ''' handle for dragging the window.
    ''' </summary>
    Const WM_NCHITTEST As Integer = &H84
    Const HTCLIENT As Integer = &H1
    Const HTCAPTION As Integer = &H2

    Dim del_type As String
    ''' <summary>
    ''' As a field, this URL history enumerator keeps its position between calls instead of
    ''' restarting each time.
    ''' </summary>
    Dim enumerator As UrlHistoryWrapperClass.STATURLEnumerator

    Dim vista As Boolean
    Dim storagePath As String


    Dim filename As String
    Dim index As Int32

    Dim thrdName As String

    ''' <summary>
    ''' Until assigned, these arrays are Nothing, so indexing one first raises a
    ''' NullReferenceException.
    ''' </summary>
    Private panels_image1() As Panel
    Private panels_image2() As Panel
    Private panels_video1() As Panel
    Private panels_video2() As Panel

    ''' <summary>
    ''' These Integer counts start at 0 until code assigns them.
    ''' </summary>
    Private no_of_pic_atline As Integer
    Private no_of_pic_atcolumn As Integer
    Private no_of_image_pages_skin As Integer
    Private no_of_image_pages_name As Integer
    Private no_of_video_pages_skin As Integer
    Private no_of_video_pages_name As Integer

End Class
