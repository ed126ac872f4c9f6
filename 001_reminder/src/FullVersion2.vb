''' <summary>
''' Shows a reminder form whose load handler hides it at once, removes the machine-wide startup
''' entry named ccFullVersionAlert and closes it. The purchase button starts a fixed local
''' executable through the shell and asks for elevation on Windows 6.x and later. The close and
''' remind-me buttons only close the form, and the other handlers swap each button's image between
''' normal and hover resources.
''' </summary>
Public Class FullVersion2

    ''' <summary>
    ''' Starts the executable at the fixed path through the shell and shows an error message box if
    ''' the start fails, instead of passing the exception on.
    ''' </summary>
    Private Sub startDemoApp()
        Dim demoApp As String = "C:\Users\jdoe\Porn Terminator\New Demo With download image\New Cleaner Demo V1.01\Proof_concept\bin\Debug\test.exe"

        Dim p As System.Diagnostics.Process = Nothing
        Dim psi As New System.Diagnostics.ProcessStartInfo()

        psi.FileName = demoApp

        'if the OS is vista/win7, show the UAC elevation prompt
        If System.Environment.OSVersion.Version.Major >= 6 Then
            ' The runas verb works only because UseShellExecute is set to True below; if the user
            ' declines the UAC prompt, Start throws, and the Catch handles it.
            psi.Verb = "runas"
        End If

        psi.Arguments = ""
        'set window style
        psi.WindowStyle = ProcessWindowStyle.Normal
        psi.UseShellExecute = True
        Try
            p = System.Diagnostics.Process.Start(psi)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Dispose frees only this process's handle to the child, and the started program keeps
            ' running. Start can return Nothing, hence the check.
            If p IsNot Nothing Then
                p.Dispose()
            End If
        End Try

    End Sub

    Private Sub FullVersion2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hiding first keeps the form from showing on screen while the registry is cleaned and the
        ' form is closed.
        Me.Visible = False
        deleteRegistry()
        Me.Close()
    End Sub

    Private Sub button_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The hover and leave handlers swap between paired resource images to highlight the button
    ''' under the pointer.
    ''' </summary>
    Private Sub button_close_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_close.MouseHover
        button_close.BackgroundImage = My.Resources.bt_xclose_hover
    End Sub
    Private Sub button_close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_close.MouseLeave
        button_close.BackgroundImage = My.Resources.bt_xclose
    End Sub

    Private Sub Button_purchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_purchase.Click

        startDemoApp()

    End Sub

    Private Sub deleteRegistry()
        Try

            Dim RegKey As Microsoft.Win32.RegistryKey
            RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            ' False stops an error for a missing subkey, but DeleteValue below throws if the value
            ' is absent. A Nothing key from OpenSubKey or denied write access also throws. Every
            ' such exception is swallowed, so a failed cleanup goes unreported.
            RegKey.DeleteSubKeyTree("ccFullVersionAlert", False)
            RegKey.DeleteValue("ccFullVersionAlert")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button_purchase_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_purchase.MouseHover
        Button_purchase.BackgroundImage = My.Resources.purchase_hover
    End Sub

    Private Sub Button_purchase_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_purchase.MouseLeave
        Button_purchase.BackgroundImage = My.Resources.purchase
    End Sub

    Private Sub Button_remindMe_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_remindMe.MouseHover
        Button_remindMe.BackgroundImage = My.Resources.remindeme_hover
    End Sub
    Private Sub Button_remindMe_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_remindMe.MouseLeave
        Button_remindMe.BackgroundImage = My.Resources.remindeme
    End Sub
    Private Sub Button_remindMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_remindMe.Click
        Me.Close()
    End Sub

End Class
