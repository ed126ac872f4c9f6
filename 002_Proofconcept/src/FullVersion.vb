''' <summary>
''' Modal notice shown where a feature is restricted. The constructor turns a numeric code into the
''' message text. Load copies that text into Label3 and makes the form's back colour transparent.
''' The purchase button calls temporary.purchase before closing, while cancel and close just close
''' the notice.
''' </summary>
Public Class FullVersion


    ''' <summary>
    ''' Holds the text chosen in the constructor until Load shows it. For codes other than 1, 2 and
    ''' 3 it stays Nothing, and Label3 then shows empty text.
    ''' </summary>
    Private msg As String
    Public Sub New(ByVal mm As Int16)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Code 1 gives the scan-limit message, code 2 the unavailable-feature message and code 3
        ' the locked-configuration message that Configration_form.getMessage asks for.
        If mm = 1 Then
            msg = "The Demo version of Porn Terminator Delete Porn Pro is limited to 3 Free Scans per user." & Environment.NewLine & _
                "Please click the button below to buy the full version of Porn Terminator Now."
        ElseIf mm = 2 Then
            msg = "Feature not available in the demo version of Porn Terminator Delete Porn Pro.  Please click" & Environment.NewLine & _
                  "the button below to purchase the full version of Porn Terminator Now"
        ElseIf mm = 3 Then
            msg = "The demo version of Porn Terminator Delete Porn Pro does not allow you to change the" & Environment.NewLine & _
                  "configuration settings.  Please click the button below to purchase the full" & Environment.NewLine & _
                  "version of Porn Terminator Now"
        End If
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub FullVersion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every pixel painted in the back colour becomes see-through, so only the controls and the
        ' background image remain visible.
        Me.TransparencyKey = Me.BackColor

        Label3.Text = msg
    End Sub


    '====================== my buttom close ===========================
    Private Sub button_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_close.Click
        Me.Close()
    End Sub

    Private Sub button_close_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_close.MouseHover
        Me.button_close.BackgroundImage = My.Resources.bt_xclose_hover
    End Sub

    Private Sub button_close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_close.MouseLeave
        Me.button_close.BackgroundImage = My.Resources.bt_xclose
    End Sub

    Private Sub Button_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cancel.Click
        Me.Close()
    End Sub

    '---------------------------------------------- buy  -------------------------------------------------
    Private Sub Button_purchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_purchase.Click
        ' Purchase runs before Close, so if it throws, this dialog stays open.
        temporary.purchase()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each hover image is undone by the matching MouseLeave handler below, which restores the link
    ''' image.
    ''' </summary>
    Private Sub Button_purchase_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_purchase.MouseHover
        Button_purchase.BackgroundImage = My.Resources.bt_buy_hover_purchase
    End Sub

    Private Sub Button_purchase_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_purchase.MouseLeave
        Button_purchase.BackgroundImage = My.Resources.bt_buy_link_purchase
    End Sub

    Private Sub Button_cancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_cancel.MouseHover
        Button_cancel.BackgroundImage = My.Resources.bt_buy_hover_cancel
    End Sub

    Private Sub Button_cancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_cancel.MouseLeave
        Button_cancel.BackgroundImage = My.Resources.bt_buy_link_cancel
    End Sub
End Class
