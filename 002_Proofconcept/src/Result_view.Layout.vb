' Handles window messages and layout for the results form. Dragging the client area moves the
' window, and maximizing is blocked. Files are added to grids as rows, and controls are sized from
' the form's size. reset_reselution sizes the tab control first and derives the panels and grids
' from it, so that order must hold.
Imports System.Drawing

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reporting a client-area hit as the caption lets the user drag the form from anywhere; the
    ''' base handler must run first so Result holds its own hit-test answer.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case WM_NCHITTEST
                MyBase.WndProc(m)
                If m.Result = New IntPtr(HTCLIENT) Then
                    m.Result = New IntPtr(HTCAPTION)
                End If
                Return
            ' For WM_SYSCOMMAND, the low four bits of WParam are masked off before comparing with
            ' SC_MAXIMIZE, and returning without the base call drops the maximize request.
            Case &H112
                If (m.WParam.ToInt32() And &HFFF0) = &HF030 Then
                    Return
                End If
        End Select
        MyBase.WndProc(m)
    End Sub


    '##############################################
    'Local funcctions
    '##############################################


    'Local function to fill DataGridView
    Public Sub fill_datagrid(ByVal DataGrid As DataGridView, ByVal Name As String, ByVal path As String, ByVal rat As Single, Optional ByVal repeated As String = "")
        ' A path that does not exist adds no row; every cell below is written into the row just
        ' added, which is the last one.
        If IO.File.Exists(path) Then
            Dim Info_file As IO.FileInfo = New IO.FileInfo(path)
            DataGrid.Rows.Add()
            DataGrid.Rows(DataGrid.Rows.Count - 1).Cells(0).Value = Name
            DataGrid.Rows(DataGrid.Rows.Count - 1).Cells(1).Value = Info_file.Extension
            DataGrid.Rows(DataGrid.Rows.Count - 1).Cells(2).Value = rat
            DataGrid.Rows(DataGrid.Rows.Count - 1).Cells(3).Value = path
            DataGrid.Rows(DataGrid.Rows.Count - 1).Cells(4).Value = Info_file.LastAccessTime
            DataGrid.Rows(DataGrid.Rows.Count - 1).Cells(5).Value = Info_file.Length
            ' Column 6 is filled only on grids whose rows have more than six cells.
            If DataGrid.Rows(DataGrid.Rows.Count - 1).Cells.Count > 6 Then
                ' Only strings of two or more characters are kept; Nothing, an empty string, or a
                ' single character such as "3" all become "0".
                If repeated IsNot Nothing AndAlso repeated.Length > 1 Then
                    DataGrid.Rows(DataGrid.Rows.Count - 1).Cells(6).Value = repeated
                Else
                    DataGrid.Rows(DataGrid.Rows.Count - 1).Cells(6).Value = "0"
                End If
            End If
        End If

    End Sub

    Sub reset_reselution()

        ' The panels and grids below are sized from the tab control, so it is resized first.
        SimpleTabControl1.Width = Me.Width - 34
        SimpleTabControl1.Height = Me.Height - 50

        GroupBox1.Width = SimpleTabControl1.Width - 105
        GroupBox1.Height = SimpleTabControl1.Height - 70

        Panel_image_view.Width = SimpleTabControl1.Width - 6 - Panel_image_view.Location.X
        Panel_image_view.Height = SimpleTabControl1.Height - 42 - Panel_image_view.Location.Y

        Panel_video_view.Width = SimpleTabControl1.Width - 6 - Panel_video_view.Location.X
        Panel_video_view.Height = SimpleTabControl1.Height - 42 - Panel_video_view.Location.Y

        ' The delete panel is centered horizontally in the image panel with its top at the panel's
        ' vertical middle; the other five share that spot.
        Panel_del_image.Location = New Point(CInt(Panel_image_view.Width / 2 - Panel_del_image.Width / 2), CInt(Panel_image_view.Height / 2))
        Panel_del_video.Location = Panel_del_image.Location
        Panel_del_internet.Location = Panel_del_image.Location
        Panel_del_audio.Location = Panel_del_image.Location
        Panel_del_disguised.Location = Panel_del_image.Location
        Panel_del_text.Location = Panel_del_image.Location

        'audio
        DataGridView2_Audio.Width = Panel_image_view.Width
        DataGridView2_Audio.Height = Panel_image_view.Height

        ' Column widths are shares of 21 units: at a grid width of 2100, a unit is 100 px, giving
        ' 500, 400, 200, 650, 250 and 100.
        Dim pix_audio As Integer = CInt(DataGridView2_Audio.Width / 21)


        audio_file_name.Width = 5 * pix_audio
        audio_modified.Width = 4 * pix_audio
        audio_obscene.Width = 2 * pix_audio
        audio_path.Width = CInt(6.5 * pix_audio)
        audio_size.Width = CInt(2.5 * pix_audio)
        audio_type.Width = 1 * pix_audio

        DataGridView2_Audio.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        'disguised
        DataGridView_disguised.Width = Panel_image_view.Width
        DataGridView_disguised.Height = Panel_image_view.Height

        ' The same scheme with 30 units (7+2+12+5+4).
        Dim pix_disguised As Integer = CInt(DataGridView_disguised.Width / 30)

        disguised_file_name.Width = 7 * pix_disguised
        disguised_type.Width = 2 * pix_disguised
        disguised_path.Width = 12 * pix_disguised
        disguised_modified.Width = 5 * pix_disguised
        disguised_size.Width = 4 * pix_disguised

        DataGridView_disguised.SelectionMode = DataGridViewSelectionMode.FullRowSelect


    End Sub


End Class
