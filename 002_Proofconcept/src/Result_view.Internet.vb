' Shows the Internet part of the scan results on the Result_view form and opens entries the user
' picks there. It reads shared scan data: the temporary.urls and temporary.cooki arrays, and the
' Porn_favs, PornTypedUrls and history_list collections. When the tab is activated, one handler
' either shows a notice and disables the tab's controls when nothing was found, or fills each grid
' once, resetting the attributes of listed files that still exist. The open-menu handler reads
' those grids back, uses column 0 as a check column to choose rows, and hands a file path or URL
' to the shell. It only has rows to act on after the activation handler has filled the grids.
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Imports System.Security.Cryptography
Imports System.IO
Imports System.text
Imports Microsoft.VisualBasic
Imports System.Security

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every time the tab is activated, so each grid is filled only while it is still empty;
    ''' activating the tab again does not add duplicate rows.
    ''' </summary>
    Private Sub p_enternet_ActivatedTab(ByVal sender As Object, ByVal e As System.EventArgs) Handles p_enternet.ActivatedTab

        tabIndex = CShort(SimpleTabControl1.SelectedIndex)
        ' Adding the shared help button here moves it onto this panel, because a control can have
        ' only one parent.
        p_enternet.Controls.Add(Me.B_result_help)
        ' Loops over urls and cooki start at 1, so element 0 is never shown and a length below 2
        ' means there are no entries; And evaluates every condition, not just the first.
        If temporary.urls.Length < 2 And temporary.cooki.Length < 2 And _
           Porn_favs.Count = 0 And PornTypedUrls.Count = 0 And history_list.Count = 0 Then
            Dim label As New Label
            label.BackColor = Color.Transparent

            label.AutoSize = True
            ' The label texts treat these fileType flags as meaning the Internet scan was
            ' selected: any one set gives the "no results" notice, none set gives the
            ' instructions.
            If config2.fileType(3) = True Or config2.fileType(4) = True Or config2.fileType(5) = True Or _
               config2.fileType(6) = True Or config2.fileType(11) = True Then

                label.Text = "No Internet Results"
                label.Font = New System.Drawing.Font("Verdana", 30.0!, System.Drawing.FontStyle.Bold, _
                    System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                label.ForeColor = Color.Red
                p_enternet.Controls.Add(label)
                ' The location is set after the text and font, so the auto-sized width is known;
                ' with Width 800 and a label 400 wide, x = 400 + 50 - 200 = 250.
                label.Location = New Point(((Me.Width / 2) + 50) - label.Width / 2, (Me.Height / 2) - label.Height)

            Else
                label.Text = "Internet Scan was not selected.  To scan for Internet files, Please click on the New Search button followed" + _
                Environment.NewLine + "by the CONFIG button to access the configuration menu and select Internet Scan"
                label.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Bold, _
                    System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                label.ForeColor = Color.Black
                p_enternet.Controls.Add(label)
                label.Location = New Point(((Me.Width / 2) - label.Width / 2) + 40, (Me.Height / 2) - label.Height)

            End If
            ' Hides or disables the grids, filters and action buttons so nothing can act on empty
            ' results, then leaves before any grid is filled.
            DataGridView_cookie.Visible = False
            DataGridView_internet_history.Visible = False
            Panel_temporary_internet.Visible = False
            CheckBox_internet_cooki.Enabled = False
            CheckBox_internet_temporary.Enabled = False
            CheckBox_internet_favorite.Enabled = False
            CheckBox_internet_typed_urls.Enabled = False
            Button_internet_action.Enabled = False
            button_select.Visible = False
            button_deselect.Visible = False
            button_delete_select.Visible = False
            button_delete_all.Visible = False
            Exit Sub
        End If

        button_select.Visible = True
        button_deselect.Visible = True
        button_delete_select.Visible = True
        button_delete_all.Visible = True
        If temporary.urls.Length > 1 = True Then
            Dim b As Integer = 0
            If DataGridView_url.Rows.Count < 1 Then
                ' Only entries for which check_files returns False get a row; b counts rows added,
                ' so it falls behind x whenever entries are skipped.
                For x = 1 To temporary.urls.Length - 1
                    Try
                        If check_files(x) = False Then
                            DataGridView_url.Rows.Add()

                            ' From the 21st row on (b = 20) the URL cell holds the limit notice
                            ' instead of the URL, while user and keyword cells are still filled;
                            ' 25 admitted entries give five notice rows.
                            If b > 19 Then
                                DataGridView_url.Rows(b).Cells(1).Value = "The Free Scan is limited to displaying the first 20 results"
                            Else
                                DataGridView_url.Rows(b).Cells(1).Value = temporary.urls(x).url_name
                            End If

                            DataGridView_url.Rows(b).Cells(2).Value = temporary.urls(x).user_name

                            DataGridView_url.Rows(b).Cells(3).Value = temporary.urls(x).keyWords

                            ' A URL with no keywords is shown in red, but only in the first 20
                            ' rows, so the notice rows stay uncoloured.
                            If temporary.urls(x).keyWords = "" And b < 20 Then
                                DataGridView_url.Rows(b).Cells(1).Style.ForeColor = Color.Red
                            End If

                            b = b + 1
                        End If
                    Catch ex As Exception

                    End Try
                Next
                Dim filename As New temporary.FileName
                b = 0
                Dim index As Integer
                ' Finds the urls element whose name matches the first grid row, so the detail grid
                ' lists files for that URL; if nothing matches, index stays 0 and element 0's
                ' files are used.
                For x = 1 To temporary.urls.Length - 1
                    Try
                        If DataGridView_url.Rows(0).Cells(1).Value.ToString = temporary.urls(x).url_name Then
                            index = x
                            Exit For
                        End If
                    Catch ex As Exception

                    End Try
                Next
                Try
                    ' The outer Try wraps the whole loop, so an exception on one file stops
                    ' listing the remaining files.
                    For x = 0 To temporary.urls(index).files.Count - 1
                        filename = temporary.urls(index).files(x)

                        ' Only files still on disk get a row, so b, not x, indexes the detail
                        ' grid.
                        If File.Exists(filename.folder_name + "\" + filename.file_name) = True Then
                            DataGridView_url_info.Rows.Add()
                            DataGridView_url_info.Rows(b).Cells(1).Value = filename.file_name
                            DataGridView_url_info.Rows(b).Cells(2).Value = filename.access
                            DataGridView_url_info.Rows(b).Cells(3).Value = filename.visit
                            DataGridView_url_info.Rows(b).Cells(4).Value = filename.folder_name
                            b = b + 1
                            Try
                                ' Resets the file's attributes to Normal; a failure is ignored so
                                ' the row is still kept.
                                File.SetAttributes(filename.folder_name + "\" + filename.file_name, FileAttribute.Normal)
                            Catch ex As Exception

                            End Try
                        End If
                    Next
                Catch ex As Exception

                End Try

            End If

        End If
        If temporary.cooki.Length > 1 = True Then
            If DataGridView_cookie.Rows.Count < 1 Then
                Dim c As Integer = 0
                ' Each entry is in its own Try, so a bad entry is skipped and c only advances for
                ' cookie files that exist.
                For x = 1 To temporary.cooki.Length - 1
                    Try
                        If File.Exists(temporary.cooki(x).location + "\" + temporary.cooki(x).file_name) = True Then
                            DataGridView_cookie.Rows.Add()
                            DataGridView_cookie.Rows(c).Cells(1).Value = temporary.cooki(x).url
                            DataGridView_cookie.Rows(c).Cells(2).Value = temporary.cooki(x).user_name
                            DataGridView_cookie.Rows(c).Cells(3).Value = temporary.cooki(x).file_name
                            DataGridView_cookie.Rows(c).Cells(4).Value = temporary.cooki(x).access
                            DataGridView_cookie.Rows(c).Cells(5).Value = temporary.cooki(x).location
                            c = c + 1
                            Try
                                File.SetAttributes(temporary.cooki(x).location + "\" + temporary.cooki(x).file_name, FileAttribute.Normal)
                            Catch ex As Exception

                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                Next
            End If

        End If
        If Porn_favs.Count > 0 Then
            ' Every favorite gets a row, so rows are indexed by x directly; the attribute reset
            ' below has no Try, so a failure there leaves the handler.
            If DataGridView_fav.Rows.Count < 1 Then
                Dim favorite As New FAV
                For x = 0 To Porn_favs.Count - 1
                    favorite = Porn_favs(x)
                    DataGridView_fav.Rows.Add()
                    ' Shows only the text after the last backslash: "C:\Favs\Site.url" becomes
                    ' "Site.url"; with no backslash LastIndexOf gives -1 and the whole name is
                    ' kept.
                    DataGridView_fav.Rows(x).Cells(1).Value = favorite.name.Substring(favorite.name.LastIndexOf("\") + 1)
                    DataGridView_fav.Rows(x).Cells(2).Value = favorite.url
                    DataGridView_fav.Rows(x).Cells(3).Value = favorite.user
                    DataGridView_fav.Rows(x).Cells(4).Value = favorite.content

                    If File.Exists(favorite.name) = True Then
                        File.SetAttributes(favorite.name, FileAttribute.Normal)
                    End If
                Next
            End If
        End If
        If PornTypedUrls.Count > 0 Then
            If DataGridView_typed_urls.Rows.Count < 1 Then
                ' Opens the Internet Explorer TypedURLs key under the current user with write
                ' access; PornTypedUrls holds value names, and each cell gets that value's data.
                Dim typed_urls_key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\\Microsoft\\Internet Explorer\\TypedURLs", True)
                For x = 0 To PornTypedUrls.Count - 1
                    DataGridView_typed_urls.Rows.Add()
                    DataGridView_typed_urls.Rows(x).Cells(1).Value = typed_urls_key.GetValue(PornTypedUrls(x))
                Next
                typed_urls_key.Close()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Each checked category checkbox opens its own entry, so several items can be launched by one
    ''' click.
    ''' </summary>
    Private Sub menu_internet_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_internet_open.Click
        Dim selected As DataGridViewRow
        If CheckBox_internet_temporary.Checked = True Then
            For x = 0 To DataGridView_url_info.Rows.Count - 1
                ' Copies the check column value into Selected, so checked rows become the
                ' selection and unchecked rows are deselected.
                DataGridView_url_info.Rows(x).Selected = DataGridView_url_info.Rows(x).Cells(0).Value
            Next
            ' With nothing checked, the row holding the current cell is opened instead.
            If DataGridView_url_info.SelectedRows.Count = 0 Then
                selected = DataGridView_url_info.CurrentRow
            Else
                selected = DataGridView_url_info.SelectedRows.Item(0)
            End If

            Try
                ' Joins the folder (column 4) and file name (column 1) into a path and opens it
                ' with its default program; any error is shown in a message box.
                Process.Start(selected.Cells(4).Value + "\" + selected.Cells(1).Value)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        If CheckBox_internet_cooki.Checked = True Then
            For x = 0 To DataGridView_cookie.Rows.Count - 1
                DataGridView_cookie.Rows(x).Selected = DataGridView_cookie.Rows(x).Cells(0).Value
            Next
            If DataGridView_cookie.SelectedRows.Count = 0 Then
                selected = DataGridView_cookie.CurrentRow
            Else
                selected = DataGridView_cookie.SelectedRows.Item(0)
            End If

            Try
                ' Cookie path is the location in column 5 joined with the file name in column 3.
                Process.Start(selected.Cells(5).Value + "\" + selected.Cells(3).Value)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        If CheckBox_internet_favorite.Checked = True Then
            For x = 0 To DataGridView_fav.Rows.Count - 1
                DataGridView_fav.Rows(x).Selected = DataGridView_fav.Rows(x).Cells(0).Value
            Next
            If DataGridView_fav.SelectedRows.Count = 0 Then
                selected = DataGridView_fav.CurrentRow
            Else
                selected = DataGridView_fav.SelectedRows.Item(0)
            End If

            Try
                ' Favorites open the URL in column 2 rather than the favorite file itself.
                Process.Start(selected.Cells(2).Value)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        If CheckBox_internet_typed_urls.Checked = True Then
            For x = 0 To DataGridView_typed_urls.Rows.Count - 1
                DataGridView_typed_urls.Rows(x).Selected = DataGridView_typed_urls.Rows(x).Cells(0).Value
            Next
            If DataGridView_typed_urls.SelectedRows.Count = 0 Then
                selected = DataGridView_typed_urls.CurrentRow
            Else
                selected = DataGridView_typed_urls.SelectedRows.Item(0)
            End If

            Try
                ' Typed URLs open the registry value data stored in column 1.
                Process.Start(selected.Cells(1).Value)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        If CheckBox_internet_history.Checked = True Then
            For x = 0 To DataGridView_internet_history.Rows.Count - 1
                DataGridView_internet_history.Rows(x).Selected = DataGridView_internet_history.Rows(x).Cells(0).Value
            Next
            If DataGridView_internet_history.SelectedRows.Count = 0 Then
                selected = DataGridView_internet_history.CurrentRow
            Else
                selected = DataGridView_internet_history.SelectedRows.Item(0)
            End If

            Try

                ' History rows are opened from column 1, using the same check-column selection as
                ' the other grids.
                Process.Start(selected.Cells(1).Value)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

End Class
