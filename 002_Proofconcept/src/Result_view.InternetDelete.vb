' Deletes the items the user ticked in the internet cleaning result grids: temporary internet
' files, cookies, favourites, typed URLs in the registry and history entries. One click handler
' runs each section whose check box is set, in that order. Each section turns the tick in column 0
' into row selection, asks for confirmation, deletes each selected item and its row, then reports
' success or a count. The temporary files section reads the file lists held in temporary.urls, and
' check_files tests whether any of a URL's files are still on disk. KillFolder removes a folder
' tree through the scripting file system object.
Imports System.IO
Imports Microsoft.Win32
Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' If a section is checked but no row is ticked, a warning is shown and the next section still
    ''' runs. Cancel in any prompt leaves the whole handler, so later sections are skipped. No falls
    ''' through the Select Case with nothing deleted and no summary shown, and the next section
    ''' runs.
    ''' </summary>
    Private Sub menu_internet_delete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menu_internet_delete.Click
        ' attempted counts items attempted and deleted counts items deleted. They are not reset between
        ' sections, so each section's summary includes the totals of the sections run before it.
        Dim attempted As Integer = 0
        Dim deleted As Integer = 0
        If CheckBox_internet_temporary.Checked Then
            ' Column 0 holds the tick box value. Assigning it to Selected makes the tick the
            ' selection, so SelectedRows below holds exactly the ticked rows of each grid.
            For i = 0 To DataGridView_url_info.Rows.Count - 1
                DataGridView_url_info.Rows(i).Selected = DataGridView_url_info.Rows(i).Cells(0).Value
            Next
            For j = 0 To DataGridView_url.Rows.Count - 1
                DataGridView_url.Rows(j).Selected = DataGridView_url.Rows(j).Cells(0).Value
            Next
            ' Or evaluates both counts. A ticked row in either the file grid or the URL grid is
            ' enough to reach the prompt.
            If DataGridView_url_info.SelectedRows.Count > 0 Or DataGridView_url.SelectedRows.Count > 0 Then
                Select Case MessageBox.Show("Are you sure you want to delete the selected files?", "Message", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    Case Windows.Forms.DialogResult.Cancel
                        ' Cancel clears the selection of DataGridView_url_info only and exits
                        ' before any deletion.
                        DataGridView_url_info.ClearSelection()
                        Exit Sub
                    Case Windows.Forms.DialogResult.Yes
                        ' The panel stays visible through both deletion loops and is hidden again
                        ' before the summary message.
                        Panel_del_internet.Visible = True
                        For Each r As DataGridViewRow In DataGridView_url_info.SelectedRows
                            attempted += 1
                            Try
                                ' The full path is the folder in column 4, a backslash and the
                                ' file name in column 1. Each cell is read through the row found
                                ' again by its index in the grid.
                                Dim file_path As String = DataGridView_url_info.Rows(DataGridView_url_info.Rows.IndexOf(r)).Cells(4).Value + "\" + DataGridView_url_info.Rows(DataGridView_url_info.Rows.IndexOf(r)).Cells(1).Value
                                ' A file that is already gone is not counted in deleted, and its row
                                ' stays, so the summary reports a shortfall.
                                If File.Exists(file_path) Then
                                    File.Delete(file_path)
                                    ' The row is removed only after File.Delete returns, so a file
                                    ' that fails to delete keeps its row for another try.
                                    DataGridView_url_info.Rows.Remove(DataGridView_url_info.Rows(DataGridView_url_info.Rows.IndexOf(r)))
                                    deleted += 1
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                        Dim deleted_single_file As Boolean = True
                        ' The first instance is a placeholder. Each pass of the inner loop
                        ' overwrites it with one FileName record of the matched URL.
                        Dim cached_file As New temporary.FileName()
                        For Each r As DataGridViewRow In DataGridView_url.SelectedRows
                            ' index is a class level field, and -1 means no match. The search
                            ' starts at 1, so entry 0 of temporary.urls is never compared, and the
                            ' index > 0 test below accepts only a real match.
                            index = -1
                            For i = 1 To temporary.urls.Length - 1
                                Try
                                    ' The row's URL text in column 1 is compared with each entry's
                                    ' url_name. A missing cell value throws, and the empty Catch
                                    ' moves on to the next entry.
                                    If r.Cells(1).Value.ToString = temporary.urls(i).url_name Then
                                        index = i
                                        Exit For
                                    End If
                                Catch ex As Exception
                                End Try
                            Next
                            ' For example, if the row's text equals urls(3).url_name, index is 3
                            ' and every file of entry 3 is tried. With no match, index stays -1,
                            ' and the row is neither counted nor removed.
                            If index > 0 Then
                                Try
                                    ' attempted grows once per file of the URL, not once per row.
                                    For aa = 0 To temporary.urls(index).files.Count - 1
                                        attempted += 1
                                        Try
                                            ' Each record gives a folder and a file name, joined
                                            ' with a backslash as in the first loop.
                                            cached_file = temporary.urls(index).files(aa)
                                            Dim file_path As String = cached_file.folder_name + "\" + cached_file.file_name
                                            If File.Exists(file_path) Then
                                                File.Delete(file_path)
                                            End If
                                            ' Unlike the first loop, deleted grows even when the file no
                                            ' longer exists. Only an exception from Delete leaves
                                            ' the file uncounted.
                                            deleted += 1
                                        Catch ex As Exception
                                            ' The failing file was already counted in attempted,
                                            ' so after this the section's summary reports a
                                            ' shortfall.
                                            Continue For
                                        End Try
                                    Next
                                    ' The row goes once all of its files have been tried, even if
                                    ' some failed, because each per file failure is absorbed
                                    ' above.
                                    DataGridView_url.Rows.Remove(r)
                                Catch ex As Exception
                                End Try
                            End If
                        Next
                        Panel_del_internet.Visible = False
                        ' Success needs every attempted item counted as deleted. Any shortfall
                        ' gives the count message instead.
                        If attempted = deleted Then ' tot delete
                            MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
                            Try
                                Dim i As Integer
                                ' The current row of the URL grid is looked up in temporary.urls
                                ' the same way as the row search above.
                                index = -1
                                For i = 1 To temporary.urls.Length - 1
                                    Try
                                        ' If the grid has no current row, CurrentRow is Nothing
                                        ' and this throws. The Catch leaves index at -1.
                                        If DataGridView_url.CurrentRow.Cells(1).Value.ToString = temporary.urls(i).url_name Then
                                            index = i
                                            Exit For
                                        End If
                                    Catch ex As Exception
                                    End Try
                                Next i
                                ' check_files returns True only when none of that URL's files is
                                ' on disk, and only then is the row removed. With index at -1, the
                                ' call throws, the outer Catch absorbs it and the row stays.
                                If check_files(index) Then
                                    DataGridView_url.Rows.Remove(DataGridView_url.CurrentRow)
                                End If
                            Catch ex As Exception
                            End Try

                            Try
                                ' Once no URL rows remain, the detail grid is emptied as well.
                                ' Setting RowCount to 0 after the loop leaves it with no rows.
                                If DataGridView_url.Rows.Count = 0 Then
                                    For Each row As DataGridViewRow In DataGridView_url_info.Rows
                                        DataGridView_url_info.Rows.Remove(row)
                                    Next
                                    DataGridView_url_info.RowCount = 0
                                End If
                            Catch ex As Exception
                            End Try
                        Else
                            ' For example, deleted = 3 and attempted = 5 show "3 file is deleted from 5 files".
                            MessageBox.Show("" + deleted.ToString + " file is deleted from " + attempted.ToString + " files" + Environment.NewLine + " Please try again", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                End Select
            Else
                ' Shown when the section is checked but no row in either grid is ticked. The
                ' handler then goes on to the next section.
                MessageBox.Show("Select an item to delete!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
        If CheckBox_internet_cooki.Checked = True Then

            For i = 0 To DataGridView_cookie.Rows.Count - 1
                ' The same tick to selection step as the first section, applied to the cookie
                ' grid.
                DataGridView_cookie.Rows(i).Selected = DataGridView_cookie.Rows(i).Cells(0).Value
            Next


            If DataGridView_cookie.SelectedRows.Count > 0 Then
                Select Case MessageBox.Show("Are you sure you want to delete the selected files?", "Message", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    Case Windows.Forms.DialogResult.Cancel
                        ' Cancel here also skips the favourites, typed URL and history sections.
                        DataGridView_cookie.ClearSelection()
                        Exit Sub
                    Case Windows.Forms.DialogResult.Yes

                        For Each r As DataGridViewRow In DataGridView_cookie.SelectedRows
                            attempted += 1
                            Try
                                ' The cookie file is its folder (column 5) and its file name
                                ' (column 3), as the cookie list's double click opens it.
                                Dim file_path As String = r.Cells(5).Value + "\" + r.Cells(3).Value
                                ' A cookie file that is already gone is not counted in deleted.
                                If File.Exists(file_path) Then
                                    File.Delete(file_path)
                                    ' The row is removed by reference, and only after its file was
                                    ' deleted.
                                    DataGridView_cookie.Rows.Remove(r)
                                    deleted += 1
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                        ' attempted and deleted still include the temporary files counts, so a
                        ' shortfall there makes this summary report a partial result too.
                        If attempted = deleted Then ' tot delete
                            MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
                        Else
                            MessageBox.Show("" + deleted.ToString + " file is deleted from " + attempted.ToString + " files" + Environment.NewLine + " Please try again", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                End Select
            Else
                MessageBox.Show("Select an item to delete!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
        If CheckBox_internet_favorite.Checked = True Then

            For i = 0 To DataGridView_fav.Rows.Count - 1
                DataGridView_fav.Rows(i).Selected = DataGridView_fav.Rows(i).Cells(0).Value
            Next


            If DataGridView_fav.SelectedRows.Count > 0 Then
                Select Case MessageBox.Show("Are you sure you want to delete the selected files?", "Message", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    Case Windows.Forms.DialogResult.Cancel
                        DataGridView_fav.ClearSelection()
                        Exit Sub
                    Case Windows.Forms.DialogResult.Yes

                        For Each r As DataGridViewRow In DataGridView_fav.SelectedRows
                            attempted += 1
                            Try
                                Dim file_path As String
                                ' The new FAV is a placeholder that each pass replaces with an
                                ' item from the list.
                                Dim n As New FAV()
                                ' GlobarVar.Porn_favs holds FAV records whose name is a full file
                                ' path. A row matches when that path's last segment equals column
                                ' 1 and the record's url equals column 2. The first match gives
                                ' the file to delete.
                                For jj As Integer = 0 To GlobarVar.Porn_favs.Count - 1
                                    n = GlobarVar.Porn_favs.Item(jj)
                                    ' LastIndexOf returns -1 when there is no backslash, so
                                    ' Substring(0) keeps the whole name. For example,
                                    ' D:\Fav\site.url gives site.url. And evaluates both
                                    ' comparisons before the If decides.
                                    If n.name.Substring(n.name.LastIndexOf("\") + 1) = DataGridView_fav.Rows(DataGridView_fav.Rows.IndexOf(r)).Cells(1).Value _
                                        And n.url = DataGridView_fav.Rows(DataGridView_fav.Rows.IndexOf(r)).Cells(2).Value Then
                                        file_path = n.name
                                        Exit For
                                    End If
                                Next
                                ' If no favourite matched, file_path is Nothing and File.Exists returns
                                ' False, so the row stays and is counted as not deleted.
                                If File.Exists(file_path) Then
                                    File.Delete(file_path)
                                    ' The row is removed only after the favourite file is deleted,
                                    ' and only then is deleted raised.
                                    DataGridView_fav.Rows.Remove(DataGridView_fav.Rows(DataGridView_fav.Rows.IndexOf(r)))
                                    deleted += 1
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                        If attempted = deleted Then ' tot delete
                            MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
                        Else
                            MessageBox.Show("" + deleted.ToString + " file is deleted from " + attempted.ToString + " files" + Environment.NewLine + " Please try again", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                End Select
            Else
                MessageBox.Show("Select an item to delete!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

        If CheckBox_internet_typed_urls.Checked = True Then

            ' The same tick to selection step as the sections above, applied to the typed URL
            ' grid.
            For i = 0 To DataGridView_typed_urls.Rows.Count - 1
                DataGridView_typed_urls.Rows(i).Selected = DataGridView_typed_urls.Rows(i).Cells(0).Value
            Next


            If DataGridView_typed_urls.SelectedRows.Count > 0 Then
                Select Case MessageBox.Show("Are you sure you want to delete the selected URLs from the Registry?", "Message", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    Case Windows.Forms.DialogResult.Cancel
                        DataGridView_typed_urls.ClearSelection()
                        Exit Sub
                    Case Windows.Forms.DialogResult.Yes
                        ' The key is opened writable because DeleteValue needs write access. If
                        ' the key does not exist, typed_urls_key is Nothing and every row fails without being
                        ' counted.
                        Dim typed_urls_key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\\Microsoft\\Internet Explorer\\TypedURLs", True)
                        For Each r As DataGridViewRow In DataGridView_typed_urls.SelectedRows
                            attempted += 1
                            Try
                                ' Column 1 holds the URL text that the registry value stores, not
                                ' the value's name, so the name is looked up next.
                                Dim value_name As String = DataGridView_typed_urls.Rows(DataGridView_typed_urls.Rows.IndexOf(r)).Cells(1).Value
                                For jj As Integer = 0 To GlobarVar.PornTypedUrls.Count - 1
                                    ' Each name in GlobarVar.PornTypedUrls is read from the key
                                    ' and its data compared with the URL text. The first match
                                    ' replaces value_name with that registry value name.
                                    If typed_urls_key.GetValue(GlobarVar.PornTypedUrls.Item(jj)) = value_name Then
                                        value_name = GlobarVar.PornTypedUrls.Item(jj)
                                        Exit For
                                    End If
                                Next
                                Try
                                    ' If no name matched, value_name still holds the URL text.
                                    ' DeleteValue then throws when no value has that name, and the
                                    ' message is shown.
                                    typed_urls_key.DeleteValue(value_name)
                                    DataGridView_typed_urls.Rows.Remove(DataGridView_typed_urls.Rows(DataGridView_typed_urls.Rows.IndexOf(r)))
                                    deleted += 1
                                Catch ex As Exception
                                    ' A failed delete shows the exception text and leaves both the
                                    ' row and deleted unchanged, so the summary reports the
                                    ' shortfall.
                                    MsgBox(ex.Message)
                                End Try
                            Catch ex As Exception
                            End Try
                        Next
                        ' The key is closed once, after all rows, and only when it was opened.
                        If typed_urls_key IsNot Nothing Then typed_urls_key.Close()
                        If attempted = deleted Then ' tot delete
                            MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
                        Else
                            MessageBox.Show("" + deleted.ToString + " Typed URL is deleted from " + attempted.ToString + " Typed URLs" + Environment.NewLine + " Please try again", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If

                End Select
            Else
                MessageBox.Show("Select an URL name to delete!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

        If CheckBox_internet_history.Checked Then
            For i = 0 To DataGridView_internet_history.Rows.Count - 1
                ' The same tick to selection step as the sections above, applied to the history
                ' grid.
                DataGridView_internet_history.Rows(i).Selected =
                    DataGridView_internet_history.Rows(i).Cells(0).Value
            Next

            If DataGridView_internet_history.SelectedRows.Count > 0 Then
                Select Case MessageBox.Show(
                    "Are you sure you want to delete the selected URLs from the Internet History?",
                    "Message", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

                    Case Windows.Forms.DialogResult.Cancel
                        DataGridView_internet_history.ClearSelection()
                        Exit Sub

                    Case Windows.Forms.DialogResult.Yes
                        For Each r As DataGridViewRow In DataGridView_internet_history.SelectedRows
                            attempted += 1 'attempted = The amount of rows that are selected to be deleted,
                            ' and deleted = The amount of rows that are actually deleted. 


                            'Delete url of the Internet history
                            Try
                                Dim url_name As String = DataGridView_internet_history.Rows(
                                    DataGridView_internet_history.Rows.IndexOf(r)).Cells(1).Value
                                ' Column 6 holds the interval that is passed with the URL text
                                ' from column 1 to DeleteHistoryEntry.
                                Dim interval As Integer = DataGridView_internet_history.Rows(
                                    DataGridView_internet_history.Rows.IndexOf(r)).Cells(6).Value

                                Try

                                    ' The row is removed and counted only when DeleteHistoryEntry
                                    ' returns without throwing.
                                    GlobarVar.urlHistory.DeleteHistoryEntry(url_name, interval)
                                    DataGridView_internet_history.Rows.Remove(
                                        DataGridView_internet_history.Rows(
                                            DataGridView_internet_history.Rows.IndexOf(r)))

                                    deleted += 1

                                Catch ex As Exception
                                    ' The error text is shown for each failing entry, and the loop
                                    ' continues with the next selected row.
                                    MsgBox(ex.Message)
                                End Try
                            Catch ex As Exception

                            End Try
                        Next


                        'Message deletion status:
                        If attempted = deleted Then
                            ' Deleted all:
                            MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK,
                                            MessageBoxIcon.None)
                        Else
                            ' Not deleted all:
                            MessageBox.Show(
                                "" + deleted.ToString + " Internet History URLs is deleted from " + attempted.ToString +
                                " Internet History URLs" + Environment.NewLine + " Please try again", "message",
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If

                End Select
            Else
                MessageBox.Show("Select an URL name to delete!", "Message", MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when DeleteFolder raised no error and the folder no longer exists
    ''' afterwards. If the folder is absent at the start, the function keeps its default result of
    ''' False.
    ''' </summary>
    Function KillFolder(ByVal FullPath As String) As Boolean
        ' Purpose : Delete a Folder and all the files and subfolders in the
        '           folder. This will Delete "Read-only" attributed files
        '           without warning.

        On Error Resume Next
        Dim f As Object
        ' The object is late bound, so FolderExists and DeleteFolder are resolved at run time.
        ' Under On Error Resume Next, a failure here or later only sets Err and the function
        ' continues.
        f = CreateObject("Scripting.FileSystemObject")
        ' A trailing backslash is stripped before the folder calls, so C:\Temp\ becomes C:\Temp.
        If Strings.Right(FullPath, 1) = "\" Then
            FullPath = Strings.Left(FullPath, Len(FullPath) - 1)
        End If

        If f.FolderExists(FullPath) Then
            ' The second argument True forces deletion of read-only contents.
            f.DeleteFolder(FullPath, True)
            KillFolder = (Err.Number = 0) And (f.FolderExists(FullPath) = False)
        End If
    End Function
    ''' <summary>
    ''' Returns True when no file of entry i of temporary.urls exists on disk, and False at the
    ''' first one still present. An index outside the array, such as the -1 left by a failed lookup,
    ''' throws to the caller.
    ''' </summary>
    Function check_files(ByVal i As Integer) As Boolean
        Dim ret_var As Boolean = True
        Dim cached_file As New temporary.FileName()
        For k As Integer = 0 To temporary.urls(i).files.Count - 1
            cached_file = temporary.urls(i).files(k)
            If File.Exists(cached_file.folder_name + "\" + cached_file.file_name) Then
                Try
                    ' Before reporting the file as still present, its attributes are set to 0, and
                    ' any failure of that step is ignored.
                    File.SetAttributes(cached_file.folder_name + "\" + cached_file.file_name, CType(0, FileAttributes))
                Catch ex As Exception
                End Try
                ret_var = False
                ' The loop stops at the first file still present, so ret_var can reach the final
                ' Return only as True.
                Return False
            End If
        Next k
        Return ret_var
    End Function

End Class
