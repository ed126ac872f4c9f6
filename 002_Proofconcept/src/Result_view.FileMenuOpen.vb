' Opens and copies the files listed in a form's three result grids: a text grid (DataGridView1),
' an audio grid and a disguised-file grid. Which grid a menu command acts on depends on which of
' the panels p_text, p_audio and p_disguised can take focus, tested in that order. In the text
' grid, column 0 is a checkbox that drives selection, so handlers copy each row's checkbox value
' into Selected before acting. Full paths are built from cells as folder + "\" + name, with "." +
' extension added for the text and audio grids. Text files open in a Text form, disguised images
' in an Image dialog, other disguised files in a Player dialog, and everything else goes to the
' shell.
Imports System.IO

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the double-clicked text row's file, for example folder C:\docs, name a and extension
    ''' txt give C:\docs\a.txt shown in a Text form.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < DataGridView1.Rows.Count Then
            ' Header clicks report row -1, so they are ignored here.
            If e.RowIndex > -1 Then
                ' Cell 2 holds the extension without a dot, which is why it is compared to "txt"
                ' and later joined with "." between name and extension.
                If DataGridView1.Rows(e.RowIndex).Cells(2).Value = "txt" Then
                    Dim read As New Text(DataGridView1.Rows(e.RowIndex).Cells(5).Value.ToString + "\" + DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString + "." + DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString)
                    read.Show()
                Else
                    Try
                        ' Non-text files are handed to the shell, which opens them with their
                        ' associated program; a missing file or absent association is shown as a
                        ' message instead of ending the handler.
                        System.Diagnostics.Process.Start(DataGridView1.Rows(e.RowIndex).Cells(5).Value.ToString + "\" + DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString + "." + DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString)
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Can not open the file...")
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Right-click makes the clicked row the only checked and selected row, then opens the context
    ''' menu at the click point. Left-click on column 0 toggles that row's checkbox.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex > -1 Then
            If e.Button = MouseButtons.Right Then

                ' e.X is relative to the clicked cell, so the widths of all columns to its left
                ' are added. With columns 30, 120 and 60 wide and a click at e.X 10 in column 2,
                ' the menu lands at 10 + 150 = 160, less the horizontal scroll.
                Dim cellwidth As Integer = 0
                For i As Integer = 0 To e.ColumnIndex - 1
                    cellwidth += DataGridView1.Columns(i).Width
                Next
                DataGridView1.ClearSelection()
                ' Unchecking every row matters because menu_open and menu_copyto rebuild the
                ' selection from column 0, so they then act on the right-clicked row only.
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    DataGridView1.Rows(i).Cells(0).Value = False
                Next
                DataGridView1.Rows(e.RowIndex).Selected = True
                DataGridView1.Rows(e.RowIndex).Cells(0).Value = True
                DataGridView1.ClearSelection()
                ' Exactly one row stays selected, so GetRowsHeight(Selected) on the next line
                ' gives the height of that single row.
                DataGridView1.Rows(e.RowIndex).Selected = True
                ' The extra row treats the header as one row high; row 3 with 22-pixel rows puts
                ' the menu at e.Y + 88 when the list is not scrolled.
                ContextMenuStrip1.Show(DataGridView1, e.X + cellwidth - DataGridView1.HorizontalScrollingOffset, e.Y + (e.RowIndex + 1 - DataGridView1.FirstDisplayedScrollingRowIndex) * DataGridView1.Rows.GetRowsHeight(DataGridViewElementStates.Selected))
            Else
                ' The checkbox is toggled by hand, only on left clicks in column 0, and its state
                ' is what the menu handlers later treat as the selection.
                If e.ColumnIndex = 0 Then
                    DataGridView1.Rows(e.RowIndex).Cells(0).Value = Not DataGridView1.Rows(e.RowIndex).Cells(0).Value
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens one file from whichever grid's panel can take focus, using that grid's path columns
    ''' and viewer.
    ''' </summary>
    Private Sub menu_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_open.Click

        If p_text.CanFocus Then
            ' Checked rows become the selected rows, and unchecked rows are deselected.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Selected = DataGridView1.Rows(i).Cells(0).Value
            Next
            Dim r As DataGridViewRow
            ' With nothing checked, the current row is used; otherwise the last entry of
            ' SelectedRows is opened, so only one file opens even when several are checked.
            If (DataGridView1.SelectedRows.Count = 0) Then r = DataGridView1.CurrentRow Else r = DataGridView1.SelectedRows(DataGridView1.SelectedRows.Count - 1)
            ' CurrentRow is Nothing when the grid has no rows or no current cell.
            If r Is Nothing Then
                MessageBox.Show("Select an item to open!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            If r.Cells(2).Value = "txt" Then
                Dim read As New Text(r.Cells(5).Value.ToString + "\" + r.Cells(1).Value.ToString + "." + r.Cells(2).Value.ToString)
                read.Show()
            Else
                Try
                    System.Diagnostics.Process.Start(r.Cells(5).Value.ToString + "\" + r.Cells(1).Value.ToString + "." + r.Cells(2).Value.ToString)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Can not open the file...")
                End Try
            End If
        ElseIf p_audio.CanFocus Then
            Dim r As DataGridViewRow
            ' The audio grid keeps its own selection with no checkbox column; folder is cell 3,
            ' name cell 0 and extension cell 1. There is no Nothing check here, so an empty grid
            ' raises outside the Try.
            If (DataGridView2_Audio.SelectedRows.Count = 0) Then r = DataGridView2_Audio.CurrentRow Else r = DataGridView2_Audio.SelectedRows(0)
            Try
                System.Diagnostics.Process.Start(r.Cells(3).Value.ToString + "\" + r.Cells(0).Value.ToString + "." + r.Cells(1).Value.ToString)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Can not open the file...")
            End Try
        ElseIf p_disguised.CanFocus Then
            Dim r As DataGridViewRow
            ' In the disguised grid, cell 0 is used as the complete file name, cell 1 is the type
            ' and cell 2 is the folder.
            If (DataGridView_disguised.SelectedRows.Count = 0) Then r = DataGridView_disguised.CurrentRow Else r = DataGridView_disguised.SelectedRows(0)
            If r Is Nothing Then
                MessageBox.Show("Select an item to open!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            If r.Index < DataGridView_disguised.Rows.Count Then
                If r.Index > -1 Then

                    Try
                        Dim is_image As Boolean

                        ' Cell 1 stores the extension with its leading dot, so these four literal
                        ' values pick the Image viewer and any other value goes to the Player.
                        Select Case r.Cells(1).Value
                            Case ".jpg"
                                is_image = True
                            Case ".gif"
                                is_image = True
                            Case ".png"
                                is_image = True
                            Case ".bmp"
                                is_image = True
                            Case Else
                                is_image = False
                        End Select
                        If is_image Then

                            ' The Image dialog receives the full path twice, plus a text block
                            ' built from the name, folder and type cells and the file's creation,
                            ' last-write and last-access times read from disk.
                            Dim img As New Image(r.Cells(2).Value + "\" + r.Cells(0).Value, r.Cells(2).Value + "\" + r.Cells(0).Value, Environment.NewLine + " File Name         " + r.Cells(0).Value + Environment.NewLine + " Path                 " + r.Cells(2).Value + Environment.NewLine + Environment.NewLine + " Type                " + r.Cells(1).Value + Environment.NewLine + Environment.NewLine + " Created           " + File.GetCreationTime(r.Cells(2).Value + "\" + r.Cells(0).Value).ToString + Environment.NewLine + " Modefied         " + File.GetLastWriteTime(r.Cells(2).Value + "\" + r.Cells(0).Value).ToString + Environment.NewLine + " Accessed         " + File.GetLastAccessTime(r.Cells(2).Value + "\" + r.Cells(0).Value).ToString + Environment.NewLine + Environment.NewLine, True)

                            ' Both disguised viewers are modal, unlike the text viewer, which is
                            ' shown modelessly.
                            img.ShowDialog()
                        Else
                            Dim vp As New Player(r.Cells(2).Value + "\" + r.Cells(0).Value, True)
                            vp.ShowDialog()
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Can not open the file...")
                    End Try

                End If
            End If
        End If


    End Sub


    ''' <summary>
    ''' Copies the chosen rows of the active grid into a folder picked by the user, asks before
    ''' replacing existing files, then reports how many copies succeeded.
    ''' </summary>
    Private Sub menu_copyto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_copyto.Click

        If p_text.CanFocus Then
            FolderBrowserDialog1.Description = "Please select the Destination"
            ' k counts finished copies and n counts rows attempted; the final message compares
            ' them, so a declined replace or a failed copy gives a partial count, such as "2 file
            ' is copied from 3 files".
            Dim k As Integer = 0
            Dim n As Integer = 0

            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' As in menu_open, the checkboxes define the rows to copy.
                DataGridView1.Rows(i).Selected = DataGridView1.Rows(i).Cells(0).Value
            Next
            ' Nothing is copied, and no folder dialog appears, unless at least one row is
            ' selected.
            If DataGridView1.SelectedRows.Count > 0 Then
                If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' This panel and label show a copying notice for the length of the loop and
                    ' are hidden again after it.
                    Panel_del_text.Visible = True
                    Label_del_text.Text = "Copying..."
                    For Each row As DataGridViewRow In DataGridView1.SelectedRows
                        n = n + 1
                        Try
                            ' IndexOf(row) resolves to the same row the loop holds, and the source
                            ' path is built as folder (cell 5) + name (cell 1) + "." + extension
                            ' (cell 2).
                            Dim source As String = DataGridView1.Rows(DataGridView1.Rows.IndexOf(row)).Cells(5).Value + "\" + DataGridView1.Rows(DataGridView1.Rows.IndexOf(row)).Cells(1).Value + "." + DataGridView1.Rows(DataGridView1.Rows.IndexOf(row)).Cells(2).Value
                            Dim target As String = FolderBrowserDialog1.SelectedPath + "\" + DataGridView1.Rows(DataGridView1.Rows.IndexOf(row)).Cells(1).Value + "." + DataGridView1.Rows(DataGridView1.Rows.IndexOf(row)).Cells(2).Value
                            ' target_name is the file name part of the target, shown in the overwrite
                            ' prompt.
                            Dim target_name As String = target.Substring(target.LastIndexOf("\") + 1)
                            ' An existing target is replaced only after the user says yes;
                            ' answering no skips the file without counting it in k.
                            If File.Exists(target) Then
                                If (MessageBox.Show("This folder already contains a file named '" + target_name + "'." + Environment.NewLine + "Would you like to replace the existing file with the new one?", "Confirm File Replace", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                                    Try
                                        ' Setting attributes to 0 clears flags such as read-only,
                                        ' so the overwriting copy below can succeed; if that
                                        ' fails, the error is ignored and Copy reports any real
                                        ' problem.
                                        IO.File.SetAttributes(target, CType(0, IO.FileAttributes))
                                    Catch ex As Exception

                                    End Try

                                    IO.File.Copy(source, target, True)
                                    k = k + 1
                                End If
                            Else
                                ' Without the overwrite flag, Copy throws if the target appeared
                                ' after the Exists check, and the catch below reports it.
                                IO.File.Copy(source, target)
                                k = k + 1
                            End If
                        Catch ex As Exception
                            ' An error stops only this file's copy; the loop goes on to the next
                            ' selected row, and the count falls short of n.
                            MsgBox(ex.Message)
                        End Try
                    Next
                    Panel_del_text.Visible = False
                    If n = k Then
                        MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)

                    Else
                        MessageBox.Show(k.ToString + " file is copied from " + n.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            Else
                ' With no rows checked, the user is asked to select one and no folder dialog is
                ' shown.
                MessageBox.Show("Select an item to Copy to..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        ElseIf p_audio.CanFocus Then
            FolderBrowserDialog1.Description = "Please select the Destination"
            Dim k As Integer = 0
            Dim n As Integer = 0
            ' The audio grid copies its selected rows directly, with no checkbox step.
            If DataGridView2_Audio.SelectedRows.Count > 0 Then
                If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Panel_del_audio.Visible = True
                    Label_del_audio.Text = "Copying..."
                    For Each row As DataGridViewRow In DataGridView2_Audio.SelectedRows
                        n = n + 1
                        Try
                            ' The audio source path is folder (cell 3) + name (cell 0) + "." +
                            ' extension (cell 1), and the target keeps that same file name.
                            Dim source As String = DataGridView2_Audio.Rows(DataGridView2_Audio.Rows.IndexOf(row)).Cells(3).Value + "\" + DataGridView2_Audio.Rows(DataGridView2_Audio.Rows.IndexOf(row)).Cells(0).Value + "." + DataGridView2_Audio.Rows(DataGridView2_Audio.Rows.IndexOf(row)).Cells(1).Value
                            Dim target As String = FolderBrowserDialog1.SelectedPath + "\" + DataGridView2_Audio.Rows(DataGridView2_Audio.Rows.IndexOf(row)).Cells(0).Value + "." + DataGridView2_Audio.Rows(DataGridView2_Audio.Rows.IndexOf(row)).Cells(1).Value
                            Dim target_name As String = target.Substring(target.LastIndexOf("\") + 1)
                            If File.Exists(target) Then
                                If (MessageBox.Show("This folder already contains a file named '" + target_name + "'." + Environment.NewLine + "Would you like to replace the existing file with the new one?", "Confirm File Replace", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                                    Try
                                        IO.File.SetAttributes(target, CType(0, IO.FileAttributes))
                                    Catch ex As Exception

                                    End Try

                                    IO.File.Copy(source, target, True)
                                    k = k + 1
                                End If
                            Else
                                IO.File.Copy(source, target)
                                k = k + 1
                            End If

                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    Next
                    ' The summary rule matches the text grid: all succeeded only when k equals n.
                    Panel_del_audio.Visible = False
                    If n = k Then
                        MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)

                    Else
                        MessageBox.Show(k.ToString + " file is copied from " + n.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            Else
                MessageBox.Show("Select an item to Copy to..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        ElseIf p_disguised.CanFocus Then
            FolderBrowserDialog1.Description = "Please select the Destination"
            Dim k As Integer = 0
            Dim n As Integer = 0
            ' The disguised grid also uses SelectedRows as they are.
            If DataGridView_disguised.SelectedRows.Count > 0 Then
                If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Panel_del_disguised.Visible = True
                    Label_del_disguised.Text = "Copying..."
                    For Each r As DataGridViewRow In DataGridView_disguised.SelectedRows
                        n = n + 1
                        Try
                            ' Here cell 0 is used as the whole file name with no extension
                            ' appended, so source and target both end in it unchanged.
                            Dim source As String = r.Cells(2).Value + "\" + r.Cells(0).Value
                            Dim target As String = FolderBrowserDialog1.SelectedPath + "\" + r.Cells(0).Value
                            Dim target_name As String = target.Substring(target.LastIndexOf("\") + 1)
                            If File.Exists(target) Then
                                If (MessageBox.Show("This folder already contains a file named '" + target_name + "'." + Environment.NewLine + "Would you like to replace the existing file with the new one?", "Confirm File Replace", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                                    Try
                                        IO.File.SetAttributes(target, CType(0, IO.FileAttributes))
                                    Catch ex As Exception

                                    End Try

                                    IO.File.Copy(source, target, True)
                                    k = k + 1
                                End If
                            Else
                                IO.File.Copy(source, target)
                                k = k + 1
                            End If

                        Catch ex As Exception
                            ' As in the other two grids, a failed copy is reported for each file
                            ' before the summary.
                            MsgBox(ex.Message)
                        End Try
                    Next
                    ' The notice panel is hidden before the summary so it is gone while the result
                    ' message is up.
                    Panel_del_disguised.Visible = False
                    If n = k Then
                        MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)

                    Else
                        MessageBox.Show(k.ToString + " file is copied from " + n.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            Else
                MessageBox.Show("Select an item to Copy to..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

    End Sub


End Class
