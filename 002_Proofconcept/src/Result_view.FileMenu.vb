' Menu handlers for the result form act on one of three grids: text files (DataGridView1), audio
' files (DataGridView2_Audio) or disguised files (DataGridView_disguised). The grid is picked by
' testing p_text, p_audio and p_disguised for CanFocus, in that order. Each handler builds a full
' path from a row's folder, name and extension cells, and each grid keeps these in different
' columns. Delete removes files from disk and drops their rows, properties shows one file's
' details, the safe-list item adds paths to Saflist, AudioSafelist or DisguisedSafelist, and
' select all/none change the selection. In the text grid the checkbox in column 0 is the real
' selection: handlers copy it into Selected before reading SelectedRows.
Imports System.Windows.Forms
Imports System.IO

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    '--------------------------------- Delete Files ----------------------------------------
    Private Sub menu_delete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menu_delete.Click
        ' The first panel that can take focus wins. If none can, the click does nothing.
        If p_text.CanFocus = True Then
            Dim deleted As Integer = 0
            Dim file_path As String
            Dim attempted As Integer = 0
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' Copies each row's checkbox into its selection, so a row the user clicked but did
                ' not check is deselected. A cell holding Nothing converts to False.
                DataGridView1.Rows(i).Selected = DataGridView1.Rows(i).Cells(0).Value
            Next
            ' With no checked rows, the warning in the Else branch is shown instead of the
            ' confirmation.
            If DataGridView1.SelectedRows.Count > 0 Then
                ' Only Yes runs the deletion and Cancel clears the selection. Any other answer
                ' leaves the grid as it is.
                Dim o = MessageBox.Show("Are you sure you want to delete the selected files?", "Message", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Select Case o
                    Case Windows.Forms.DialogResult.Ignore
                    Case Windows.Forms.DialogResult.Yes
                        ' The panel stays visible for the whole loop and is hidden after it, even
                        ' when rows fail, because every exception is caught inside the loop.
                        Panel_del_text.Visible = True
                        Label_del_text.Text = "Deleting..."
                        ' Each row's current position is looked up with IndexOf, because removing
                        ' earlier rows shifts the positions of the later ones.
                        For Each r As DataGridViewRow In DataGridView1.SelectedRows
                            attempted += 1
                            Try
                                ' The text grid keeps the folder in column 5, the name in column 1
                                ' and the extension in column 2. For example, "C:\docs", "a" and
                                ' "txt" give "C:\docs\a.txt".
                                file_path = DataGridView1.Rows(DataGridView1.Rows.IndexOf(r)).Cells(5).Value + "\" + DataGridView1.Rows(DataGridView1.Rows.IndexOf(r)).Cells(1).Value + "." + DataGridView1.Rows(DataGridView1.Rows.IndexOf(r)).Cells(2).Value
                                ' A file that is no longer on disk is skipped without a message
                                ' and its row stays. It counts as attempted but not deleted, so
                                ' the summary ends with a warning.
                                If File.Exists(file_path) Then
                                    ' The attributes are reset to Normal first, because
                                    ' File.Delete throws on a read-only file.
                                    File.SetAttributes(file_path, FileAttribute.Normal)
                                    File.Delete(file_path)
                                    ' The row is removed only after File.Delete returns, so the
                                    ' grid keeps listing every file it failed to delete.
                                    DataGridView1.Rows.Remove(DataGridView1.Rows(DataGridView1.Rows.IndexOf(r)))
                                    deleted += 1
                                End If
                            Catch ex As Exception
                                ' An exception is shown and the loop goes on with the next row.
                                ' That row counts in attempted but not in deleted.
                                MsgBox(ex.Message)
                            End Try
                        Next
                        Panel_del_text.Visible = False
                        ' attempted counts every attempted row and deleted counts only deleted files. For
                        ' example, 5 selected with 3 deleted shows "3 file is deleted from 5
                        ' files".
                        If attempted = deleted Then
                            MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)

                        Else
                            MessageBox.Show(deleted.ToString + " file is deleted from " + attempted.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    ' Only the selection is cleared here. The checkboxes keep their values, so the
                    ' next sync on this grid selects those rows again.
                    Case DialogResult.Cancel
                        DataGridView1.ClearSelection()
                End Select
            Else
                Dim t = MessageBox.Show("Select an item to delete!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf p_audio.CanFocus = True Then
            ' The audio grid has no checkbox sync, so it uses the grid's own row selection as it
            ' stands.
            Dim deleted As Integer = 0
            Dim file_path As String
            Dim attempted As Integer = 0
            If DataGridView2_Audio.SelectedRows.Count > 0 Then
                Dim o = MessageBox.Show("Are you sure you want to delete the selected files?", "Message", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Select Case o
                    Case Windows.Forms.DialogResult.Ignore
                    Case Windows.Forms.DialogResult.Yes
                        Panel_del_audio.Visible = True
                        Label_del_audio.Text = "Deleting..."
                        For Each r As DataGridViewRow In DataGridView2_Audio.SelectedRows
                            attempted += 1
                            Try
                                ' The audio grid keeps the folder in column 3, the name in column
                                ' 0 and the extension in column 1.
                                file_path = DataGridView2_Audio.Rows(DataGridView2_Audio.Rows.IndexOf(r)).Cells(3).Value + "\" + DataGridView2_Audio.Rows(DataGridView2_Audio.Rows.IndexOf(r)).Cells(0).Value + "." + DataGridView2_Audio.Rows(DataGridView2_Audio.Rows.IndexOf(r)).Cells(1).Value
                                If File.Exists(file_path) Then
                                    File.SetAttributes(file_path, FileAttribute.Normal)
                                    File.Delete(file_path)
                                    ' As in the text branch, a row is removed only after its file
                                    ' has been deleted.
                                    DataGridView2_Audio.Rows.Remove(DataGridView2_Audio.Rows(DataGridView2_Audio.Rows.IndexOf(r)))
                                    deleted += 1
                                End If
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                        Next
                        Panel_del_audio.Visible = False
                        If attempted = deleted Then
                            MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)

                        Else
                            MessageBox.Show(deleted.ToString + " file is deleted from " + attempted.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    Case DialogResult.Cancel
                        DataGridView2_Audio.ClearSelection()
                End Select
            Else
                Dim t = MessageBox.Show("Select an item to delete!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf p_disguised.CanFocus = True Then
            Dim deleted As Integer = 0
            Dim file_path As String
            Dim attempted As Integer = 0
            ' The disguised grid also uses its own selection directly, with no checkbox column.
            If DataGridView_disguised.SelectedRows.Count > 0 Then
                Dim o = MessageBox.Show("Are you sure you want to delete the selected files?", "Message", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

                Select Case o
                    Case Windows.Forms.DialogResult.Ignore
                    Case Windows.Forms.DialogResult.Yes
                        Panel_del_disguised.Visible = True
                        Label_del_disguised.Text = "Deleting..."
                        For Each r As DataGridViewRow In DataGridView_disguised.SelectedRows
                            attempted += 1
                            Try
                                ' The name in column 0 already carries its extension, so the path
                                ' is just folder plus name. For example, "C:\x" and "img.jpg" give
                                ' "C:\x\img.jpg".
                                file_path = r.Cells(2).Value + "\" + r.Cells(0).Value
                                If File.Exists(file_path) Then
                                    File.SetAttributes(file_path, FileAttribute.Normal)
                                    File.Delete(file_path)
                                    ' Only rows whose files were actually deleted are removed; a
                                    ' missing file leaves its row in place.
                                    DataGridView_disguised.Rows.Remove(DataGridView_disguised.Rows(DataGridView_disguised.Rows.IndexOf(r)))
                                    deleted += 1
                                End If
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try

                        Next
                        Panel_del_disguised.Visible = False
                        If attempted = deleted Then
                            MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)

                        Else
                            MessageBox.Show(deleted.ToString + " file is deleted from " + attempted.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If

                    Case DialogResult.Cancel
                        DataGridView_disguised.ClearSelection()

                End Select

            Else
                Dim t = MessageBox.Show("Select an item to delete!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub
    '----------------------- Select all file ----------------------------------------
    Private Sub menu_selectall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_selectall.Click
        ' For the text grid, every checkbox is also set, so that the checkbox sync in delete,
        ' properties and safe list keeps all rows selected.
        If p_text.CanFocus = True Then
            DataGridView1.SelectAll()
            For c = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(c).Cells(0).Value = True
            Next
        ElseIf p_audio.CanFocus = True Then
            ' The audio and disguised grids have no checkbox column, so selecting their rows is
            ' enough.
            DataGridView2_Audio.SelectAll()
        ElseIf p_disguised.CanFocus = True Then
            DataGridView_disguised.SelectAll()
        End If
    End Sub
    '----------------------- Select none file ----------------------------------------
    Private Sub menu_selectnone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_selectnone.Click
        ' Unchecking every box matters here: clearing the selection alone would be undone by the
        ' next checkbox sync.
        If p_text.CanFocus = True Then
            DataGridView1.ClearSelection()
            For c = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(c).Cells(0).Value = False
            Next
        ElseIf p_audio.CanFocus = True Then
            DataGridView2_Audio.ClearSelection()
        ElseIf p_disguised.CanFocus = True Then
            DataGridView_disguised.ClearSelection()
        End If
    End Sub
    '------------------------------------- Properties ---------------------------------------------------
    Private Sub menu_properties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_properties.Click
        If p_text.CanFocus = True Then
            Dim row As DataGridViewRow
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Selected = DataGridView1.Rows(i).Cells(0).Value
            Next
            ' With nothing checked, the properties come from the row holding the current cell, if
            ' there is one.
            If DataGridView1.SelectedRows.Count = 0 Then
                row = DataGridView1.CurrentRow
            Else
                ' When several rows are selected, only the first entry of SelectedRows is shown.
                row = DataGridView1.SelectedRows(0)
            End If
            If row Is Nothing Then
                MessageBox.Show("Select an item to show its properties!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim filename, type, title2, title4, path1 As String
            Dim w, h, a, b As Integer
            Dim obsceneenity As Single
            Dim fileobscencity As PornOpject.Porn
            filename = (row.Cells(1).Value)
            title2 = (row.Cells(5).Value)
            title4 = (row.Cells(2).Value)
            Dim extend As String = title4
            ' Maps the extension cell to a readable type label. The match is exact, so only the
            ' five listed extensions get a label.
            Select Case extend
                Case "txt"
                    type = "Text file"
                Case "rtf"
                    type = "Text file"
                Case "doc"
                    type = "Word Document"
                Case "html"
                    type = "HTML file"
                Case "htm"
                    type = "HTML file"
            End Select
            ' Builds the path with the same column formula as delete, so it can be matched against
            ' the stored entries.
            path1 = title2 + "\" + filename + "." + title4
            obsceneenity = 0
            fileobscencity = New PornOpject.Porn
            ' Scans every entry of PornTextFile and keeps the obscenerate of the last one whose
            ' fileName equals the path.
            For h = 0 To PornTextFile.Count - 1
                fileobscencity = PornTextFile.Item(h)
                If fileobscencity.fileName = path1 Then
                    obsceneenity = fileobscencity.obscenerate
                End If
            Next
            ' The size comes from column 7 and the modified time from column 6, both as cached in
            ' the grid. The created and accessed times are read live from disk. For a missing file
            ' these File calls return a placeholder time rather than throwing.
            MessageBox.Show(" File Name         " + filename + Environment.NewLine + " Path                 " + title2 + Environment.NewLine + Environment.NewLine + " Type                " + type + Environment.NewLine + _
                            " Size                 " + row.Cells(7).Value.ToString + " Byte" + Environment.NewLine + Environment.NewLine + _
                            " Created           " + File.GetCreationTime(path1).ToString + Environment.NewLine + " Modefied         " + row.Cells(6).Value + Environment.NewLine + " Accessed         " + File.GetLastAccessTime(path1).ToString + Environment.NewLine, "Properties", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ElseIf p_audio.CanFocus = True Then
            Dim row As DataGridViewRow
            Dim item_name, folder, extension, type, path As String
            Dim fileobscencity As PornOpject.Porn
            Dim i As Integer
            Dim obsceneenity As String
            ' No checkbox sync here. The selected row or, failing that, the current row is used.
            If DataGridView2_Audio.SelectedRows.Count = 0 Then
                row = DataGridView2_Audio.CurrentRow
            Else
                row = DataGridView2_Audio.SelectedRows(0)
            End If
            If row Is Nothing Then
                MessageBox.Show("Select an item to show its properties!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            item_name = (row.Cells(0).Value)
            folder = (row.Cells(3).Value)
            extension = (row.Cells(1).Value)
            ' The type shown is just the extension in upper case, for example "mp3" becomes "MP3".
            type = extension.ToUpper
            path = folder + "\" + item_name + "." + extension
            fileobscencity = New PornOpject.Porn

            ' Takes the obscene value of the last entry in PornAudioFileName whose fileName equals
            ' the path. With no match, obsceneenity stays Nothing and the Obscencity line ends
            ' empty.
            For i = 0 To PornAudioFileName.Count - 1
                fileobscencity = PornAudioFileName.Item(i)
                If fileobscencity.fileName = path Then
                    obsceneenity = fileobscencity.obscene
                End If
            Next
            ' Size and modified time come from columns 5 and 4 of the audio grid. The created and
            ' accessed times are read from disk.
            MessageBox.Show(" File Name         " + item_name + Environment.NewLine + " Path                 " + folder + Environment.NewLine + Environment.NewLine + " Type                " + type + Environment.NewLine + " Size                 " + _
                            row.Cells(5).Value.ToString + " Byte" + Environment.NewLine + Environment.NewLine + " Created           " + File.GetCreationTime(path).ToString + Environment.NewLine + " Modefied         " + row.Cells(4).Value + Environment.NewLine + " Accessed         " + File.GetLastAccessTime(path).ToString + Environment.NewLine + Environment.NewLine + " Obscencity       " + obsceneenity, "Properties", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf p_disguised.CanFocus = True Then
            Dim item_name, folder, extension, type, path2 As String
            Dim row As DataGridViewRow
            If DataGridView_disguised.SelectedRows.Count = 0 Then
                row = DataGridView_disguised.CurrentRow
            Else
                row = DataGridView_disguised.SelectedRows(0)
            End If
            If row Is Nothing Then
                MessageBox.Show("Select an item to show its properties!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' row.Index points back to the same row in the grid, so these reads match reading row
            ' directly.
            item_name = (DataGridView_disguised.Rows(row.Index).Cells(0).Value)
            ' The folder is in column 2 and the extension in column 1. The name in column 0
            ' already includes the extension.
            folder = (DataGridView_disguised.Rows(row.Index).Cells(2).Value)
            extension = (DataGridView_disguised.Rows(row.Index).Cells(1).Value)
            type = extension.ToUpper
            ' Uses the same folder-plus-name form as the disguised delete branch.
            path2 = folder + "\" + item_name
            ' Size comes from column 4 and the modified time from column 3. The created and
            ' accessed times are read from disk through path2.
            MessageBox.Show(" File Name         " + item_name + Environment.NewLine + " Path                 " + folder + Environment.NewLine + Environment.NewLine + " Type                " + type + Environment.NewLine + " Size                 " + _
                            DataGridView_disguised.Rows(row.Index).Cells(4).Value.ToString + " Byte" + Environment.NewLine + Environment.NewLine + " Created           " + File.GetCreationTime(path2).ToString + Environment.NewLine + " Modefied         " + DataGridView_disguised.Rows(row.Index).Cells(3).Value + Environment.NewLine + " Accessed         " + File.GetLastAccessTime(path2).ToString + Environment.NewLine, "Properties", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    '------------------------------------- Add safe list ----------------------------------------
    Private Sub menu_addsafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_addsafe.Click
        ' The same checkbox-to-selection sync as in delete runs first, so only checked text rows
        ' are added.
        If p_text.CanFocus = True Then
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Selected = DataGridView1.Rows(i).Cells(0).Value
            Next
            If DataGridView1.SelectedRows.Count > 0 Then
                ' With only Yes and No offered, anything but Yes leaves the list and the grid
                ' unchanged.
                Dim o = MessageBox.Show("Are you sure you want to add the selected files to the safe list?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If o = Windows.Forms.DialogResult.Yes Then
                    For Each r As DataGridViewRow In DataGridView1.SelectedRows
                        Try
                            Dim safe_path As String
                            ' Uses the same path formula as delete, so a safe-list entry matches
                            ' the path built for the same row.
                            safe_path = r.Cells(5).Value + "\" + r.Cells(1).Value + "." + r.Cells(2).Value
                            ' No check for an existing entry is made here, so adding the same row
                            ' twice calls Add twice.
                            Saflist.Add(safe_path)
                            ' Writes the marker into column 3 so the row shows its new status. Any
                            ' exception in this row is swallowed and the loop moves on with no
                            ' message.
                            r.Cells(3).Value = " *Safe List"
                        Catch ex As Exception
                        End Try
                    Next
                End If
            Else
                MessageBox.Show("Select an item to add to the safe list!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf p_audio.CanFocus = True Then
            If DataGridView2_Audio.SelectedRows.Count > 0 Then
                Dim o = MessageBox.Show("Are you sure you want to add the selected files to the safe list?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If o = Windows.Forms.DialogResult.Yes Then
                    For Each r As DataGridViewRow In DataGridView2_Audio.SelectedRows
                        Try
                            Dim safe_path As String
                            ' Uses the audio column layout: folder in 3, name in 0, extension in
                            ' 1.
                            safe_path = r.Cells(3).Value + "\" + r.Cells(0).Value + "." + r.Cells(1).Value
                            AudioSafelist.Add(safe_path)
                            ' The audio grid shows the marker in column 2 rather than column 3.
                            r.Cells(2).Value = " *Safe List"
                        Catch ex As Exception
                        End Try
                    Next
                End If
            Else
                MessageBox.Show("Select an item to add to the safe list!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf p_disguised.CanFocus = True Then
            ' The disguised grid adds the rows of the grid's own selection, since it has no
            ' checkbox column.
            If DataGridView_disguised.SelectedRows.Count > 0 Then
                Dim o = MessageBox.Show("Are you sure you want to add the selected files to the safe list?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If o = Windows.Forms.DialogResult.Yes Then
                    For Each r As DataGridViewRow In DataGridView_disguised.SelectedRows
                        Try
                            Dim safe_path As String
                            ' The path is folder plus name, because the name cell already includes
                            ' the extension.
                            safe_path = r.Cells(2).Value + "\" + r.Cells(0).Value
                            DisguisedSafelist.Add(safe_path)
                            ' The marker goes to column 3, the column the properties branch reads
                            ' as the modified time, so a later properties view of this row shows
                            ' the marker there.
                            r.Cells(3).Value = " *Safe List"
                        Catch ex As Exception

                        End Try
                    Next

                End If
            Else
                MessageBox.Show("Select an item to add to the safe list!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        End If

    End Sub
End Class
