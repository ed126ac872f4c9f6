' Drives the grids on the form's internet tab. Check boxes act as exclusive view switches. Menu
' items check or uncheck column 0 of every row in the grid whose box is on, and mouse handlers
' toggle that column, open a row's path or address with Process.Start, or pop up menu_internet
' beside a right-clicked row. Column 0 of each grid is the checkbox column that the select,
' deselect and right-click code all write to, so it is the marking state they share. Entering a
' row of DataGridView_url fills DataGridView_url_info from the temporary.urls data, keeping only
' files still on disk. In two grids, rows past the first twenty go to getMessage instead of being
' acted on.
Imports JockerSoft.Media
Imports UrlHistoryLibrary


Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills the caller's list with every item the shared enumerator yields from its current
    ''' position, then resets the enumerator; the Reset at the end is what lets a later call read
    ''' the items again from the first one.
    ''' </summary>
    Public Sub GetHistoryItems(ByRef new_history_list As ArrayList)
        new_history_list.Clear()
        ' TrimToSize right after Clear drops the old capacity, so a long earlier list does not
        ' keep its storage.
        new_history_list.TrimToSize()
        Do While enumerator.MoveNext()
            new_history_list.Add(enumerator.Current)
        Loop
        enumerator.Reset()
    End Sub

    ''' <summary>
    ''' Checks and selects every row of one grid only. The first checked box in the order temporary,
    ''' cookie, favorite, typed URLs, history decides which grid; if none is checked nothing
    ''' happens, and any exception is swallowed.
    ''' </summary>
    Private Sub menu_internet_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_internet_select.Click

        Try
            If CheckBox_internet_temporary.Checked Then
                ' For the temporary view only the URL list is marked, not the file list in
                ' DataGridView_url_info.
                DataGridView_url.SelectAll()
                For i As Integer = 0 To DataGridView_url.Rows.Count - 1
                    DataGridView_url.Rows(i).Cells(0).Value = True
                Next i
            ElseIf CheckBox_internet_cooki.Checked Then
                DataGridView_cookie.SelectAll()
                For i As Integer = 0 To DataGridView_cookie.Rows.Count - 1
                    DataGridView_cookie.Rows(i).Cells(0).Value = True
                Next i
            ElseIf CheckBox_internet_favorite.Checked Then
                DataGridView_fav.SelectAll()
                For i As Integer = 0 To DataGridView_fav.Rows.Count - 1
                    DataGridView_fav.Rows(i).Cells(0).Value = True
                Next i
            ElseIf CheckBox_internet_typed_urls.Checked Then
                DataGridView_typed_urls.SelectAll()
                For i As Integer = 0 To DataGridView_typed_urls.Rows.Count - 1
                    DataGridView_typed_urls.Rows(i).Cells(0).Value = True
                Next i
            ElseIf CheckBox_internet_history.Checked Then
                DataGridView_internet_history.SelectAll()
                For i As Integer = 0 To DataGridView_internet_history.Rows.Count - 1
                    DataGridView_internet_history.Rows(i).Cells(0).Value = True
                Next i
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the select handler with False and ClearSelection, but its temporary branch clears
    ''' both DataGridView_url_info and DataGridView_url.
    ''' </summary>
    Private Sub menu_internet_selectnon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_internet_selectnon.Click

        Try

            If CheckBox_internet_temporary.Checked Then
                DataGridView_url_info.ClearSelection()
                For i As Integer = 0 To DataGridView_url_info.Rows.Count - 1
                    DataGridView_url_info.Rows(i).Cells(0).Value = False
                Next i

                DataGridView_url.ClearSelection()
                For i As Integer = 0 To DataGridView_url.Rows.Count - 1
                    DataGridView_url.Rows(i).Cells(0).Value = False
                Next i

            ElseIf CheckBox_internet_cooki.Checked Then
                DataGridView_cookie.ClearSelection()
                For i As Integer = 0 To DataGridView_cookie.Rows.Count - 1
                    DataGridView_cookie.Rows(i).Cells(0).Value = False
                Next i
            ElseIf CheckBox_internet_favorite.Checked Then
                DataGridView_fav.ClearSelection()
                For i As Integer = 0 To DataGridView_fav.Rows.Count - 1
                    DataGridView_fav.Rows(i).Cells(0).Value = False
                Next i
            ElseIf CheckBox_internet_typed_urls.Checked Then
                DataGridView_typed_urls.ClearSelection()
                For i As Integer = 0 To DataGridView_typed_urls.Rows.Count - 1
                    DataGridView_typed_urls.Rows(i).Cells(0).Value = False
                Next i
            ElseIf CheckBox_internet_history.Checked Then
                DataGridView_internet_history.ClearSelection()
                For i As Integer = 0 To DataGridView_internet_history.Rows.Count - 1
                    DataGridView_internet_history.Rows(i).Cells(0).Value = False
                Next i
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rows with index 20 or more, the twenty-first row on, go to getMessage and are not looked up;
    ''' earlier rows list their files below.
    ''' </summary>
    Private Sub DataGridView_url_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_url.CellEnter
        If e.RowIndex > 19 Then
            getMessage()
        Else
            Try
                Dim loc As Integer
                Dim file_temporary As New temporary.FileName
                ' Removes rows from the last index down so each removal leaves the lower indexes
                ' valid. The grid must be empty first because new rows are addressed by the
                ' counter nr starting at 0.
                For i = DataGridView_url_info.Rows.Count - 1 To 0 Step -1
                    DataGridView_url_info.Rows.Remove(DataGridView_url_info.Rows(i))
                Next
                Dim nr As Integer = 0
                ' The search starts at index 1, so entry 0 is never matched by name; if no
                ' url_name equals the row's column 1 text, loc keeps its default 0 and entry 0's
                ' files are listed.
                For i = 1 To temporary.urls.Length - 1
                    If DataGridView_url.Rows(e.RowIndex).Cells(1).Value.ToString = temporary.urls(i).url_name Then
                        loc = i
                        Exit For
                    End If
                Next
                For i = 0 To temporary.urls(loc).files.Count - 1
                    file_temporary = temporary.urls(loc).files.Item(i)
                    ' Files no longer on disk are skipped, so nr can fall behind i: with three
                    ' files where the second is gone, rows 0 and 1 hold the first and third.
                    If System.IO.File.Exists(file_temporary.folder_name & "\" & file_temporary.file_name) Then
                        DataGridView_url_info.Rows.Add()
                        DataGridView_url_info.Rows(nr).Cells(1).Value = file_temporary.file_name
                        DataGridView_url_info.Rows(nr).Cells(2).Value = file_temporary.access
                        DataGridView_url_info.Rows(nr).Cells(3).Value = file_temporary.visit
                        DataGridView_url_info.Rows(nr).Cells(4).Value = file_temporary.folder_name
                        nr += 1
                        Try
                            ' Passes an empty set of attribute flags for each listed file; a
                            ' failure here is ignored so one file that cannot be changed does not
                            ' stop the listing.
                            System.IO.File.SetAttributes(file_temporary.folder_name & "\" & file_temporary.file_name, CType(0, IO.FileAttributes))
                        Catch ex As Exception

                        End Try
                    End If

                Next
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the cookie file built from the folder in column 5 and the name in column 3, so folder
    ''' "C:\data" and name "a.txt" give "C:\data\a.txt". Errors, including a header double-click
    ''' where the row index is -1, are shown in a message box.
    ''' </summary>
    Private Sub DataGridView_cookie_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_cookie.CellDoubleClick
        Try
            Process.Start(DataGridView_cookie.Rows(e.RowIndex).Cells(5).Value + "\" + DataGridView_cookie.Rows(e.RowIndex).Cells(3).Value)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hands column 2 of the row straight to Process.Start, so its value opens with whatever the
    ''' system associates with it.
    ''' </summary>
    Private Sub DataGridView_fav_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_fav.CellDoubleClick
        Try
            Process.Start(DataGridView_fav.Rows(e.RowIndex).Cells(2).Value)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first twenty rows, indexes 0 to 19, are opened; later rows go to getMessage, the
    ''' same limit as DataGridView_url_CellEnter.
    ''' </summary>
    Private Sub DataGridView_internet_history_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_internet_history.CellDoubleClick
        If e.RowIndex < 20 Then
            Try
                Process.Start(DataGridView_internet_history.Rows(e.RowIndex).Cells(1).Value)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            getMessage()
        End If
    End Sub

    ''' <summary>
    ''' Row -1 is the column header and is ignored. A right-click makes the clicked row the only
    ''' selected and checked one, so menu actions apply to it alone; a non-right click on column 0
    ''' flips that row's check value.
    ''' </summary>
    Private Sub DataGridView_fav_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_fav.CellMouseClick
        Dim total_width As Integer
        If e.RowIndex > -1 Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                total_width = 0
                ' e.X is measured from the clicked cell, so the widths of all columns to its left
                ' are added to get a grid position. Clicking column 2 with columns 0 and 1 at 30
                ' and 100 wide adds 130, before the horizontal scroll offset is subtracted.
                For i = 0 To e.ColumnIndex - 1 Step +1
                    total_width = total_width + DataGridView_fav.Columns(i).Width
                Next
                DataGridView_fav.ClearSelection()
                For i As Integer = 0 To DataGridView_fav.Rows.Count - 1
                    DataGridView_fav.Rows(i).Cells(0).Value = False
                Next i
                DataGridView_fav.Rows(e.RowIndex).Selected = True
                DataGridView_fav.Rows(e.RowIndex).Cells(0).Value = True
                ' With one row selected, its height times (row index + 1), less the rows scrolled
                ' out of view, moves the menu below that row. For example, row 2 at height 22 in
                ' an unscrolled list adds 66 to e.Y.
                menu_internet.Show(DataGridView_fav, e.X + total_width - DataGridView_fav.HorizontalScrollingOffset, e.Y + (e.RowIndex + 1 - DataGridView_fav.FirstDisplayedScrollingRowIndex) * DataGridView_fav.Rows.GetRowsHeight(DataGridViewElementStates.Selected))
            ElseIf e.ColumnIndex = 0 Then

                DataGridView_fav.Rows(e.RowIndex).Cells(0).Value = Not DataGridView_fav.Rows(e.RowIndex).Cells(0).Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same right-click marking, menu placement and column 0 toggle as the favorites grid.
    ''' </summary>
    Private Sub DataGridView_internet_history_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_internet_history.CellMouseClick
        Dim total_width As Integer
        If e.RowIndex > -1 Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                total_width = 0
                For i = 0 To e.ColumnIndex - 1 Step +1
                    total_width = total_width + DataGridView_internet_history.Columns(i).Width
                Next
                DataGridView_internet_history.ClearSelection()
                For i As Integer = 0 To DataGridView_internet_history.Rows.Count - 1
                    DataGridView_internet_history.Rows(i).Cells(0).Value = False
                Next i
                DataGridView_internet_history.Rows(e.RowIndex).Selected = True
                DataGridView_internet_history.Rows(e.RowIndex).Cells(0).Value = True
                menu_internet.Show(DataGridView_internet_history, e.X + total_width - DataGridView_internet_history.HorizontalScrollingOffset, e.Y + (e.RowIndex + 1 - DataGridView_internet_history.FirstDisplayedScrollingRowIndex) * DataGridView_internet_history.Rows.GetRowsHeight(DataGridViewElementStates.Selected))
            ElseIf e.ColumnIndex = 0 Then

                DataGridView_internet_history.Rows(e.RowIndex).Cells(0).Value = Not DataGridView_internet_history.Rows(e.RowIndex).Cells(0).Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the typed URL text in column 1 with Process.Start; failures are reported in a message
    ''' box.
    ''' </summary>
    Private Sub DataGridView_typed_urls_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_typed_urls.CellDoubleClick
        Try
            Process.Start(DataGridView_typed_urls.Rows(e.RowIndex).Cells(1).Value)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same right-click marking, menu placement and column 0 toggle as the favorites grid, applied
    ''' to the typed URL list.
    ''' </summary>
    Private Sub DataGridView_typed_urls_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_typed_urls.CellMouseClick
        Dim total_width As Integer
        If e.RowIndex > -1 Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                total_width = 0
                For i = 0 To e.ColumnIndex - 1 Step +1
                    total_width = total_width + DataGridView_typed_urls.Columns(i).Width
                Next
                DataGridView_typed_urls.ClearSelection()
                For i As Integer = 0 To DataGridView_typed_urls.Rows.Count - 1
                    DataGridView_typed_urls.Rows(i).Cells(0).Value = False
                Next i
                DataGridView_typed_urls.Rows(e.RowIndex).Selected = True
                DataGridView_typed_urls.Rows(e.RowIndex).Cells(0).Value = True
                menu_internet.Show(DataGridView_typed_urls, e.X + total_width - DataGridView_typed_urls.HorizontalScrollingOffset, e.Y + (e.RowIndex + 1 - DataGridView_typed_urls.FirstDisplayedScrollingRowIndex) * DataGridView_typed_urls.Rows.GetRowsHeight(DataGridViewElementStates.Selected))
            ElseIf e.ColumnIndex = 0 Then

                DataGridView_typed_urls.Rows(e.RowIndex).Cells(0).Value = Not DataGridView_typed_urls.Rows(e.RowIndex).Cells(0).Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens a listed temporary file from its folder in column 4 and its name in column 1, the
    ''' columns DataGridView_url_CellEnter writes.
    ''' </summary>
    Private Sub DataGridView_url_info_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_url_info.CellDoubleClick
        Try
            Process.Start(DataGridView_url_info.Rows(e.RowIndex).Cells(4).Value + "\" + DataGridView_url_info.Rows(e.RowIndex).Cells(1).Value)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_internet_action_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_internet_action.Click
        getMessage()
    End Sub

    ''' <summary>
    ''' Shows the hover image while checked and the normal image otherwise, so the box's look
    ''' follows its state however that state changes.
    ''' </summary>
    Private Sub CheckBox_internet_temporary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_temporary.CheckedChanged
        If (Me.CheckBox_internet_temporary.Checked = True) Then
            Me.CheckBox_internet_temporary.BackgroundImage = My.Resources.button_tempfiles_hover
        Else
            Me.CheckBox_internet_temporary.BackgroundImage = My.Resources.button_tempfiles
        End If
    End Sub

    ''' <summary>
    ''' Makes the check boxes behave like option buttons. A click that checks this box unchecks the
    ''' other four and shows only the temporary panel. A click that would uncheck it sets it back,
    ''' so clicking the active box cannot turn it off.
    ''' </summary>
    Private Sub CheckBox_internet_temporary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_temporary.Click
        If (Me.CheckBox_internet_temporary.Checked = True) Then
            CheckBox_internet_cooki.Checked = False
            CheckBox_internet_favorite.Checked = False
            CheckBox_internet_typed_urls.Checked = False
            CheckBox_internet_history.Checked = False

            Panel_temporary_internet.Visible = True
            DataGridView_cookie.Visible = False
            DataGridView_fav.Visible = False
            DataGridView_typed_urls.Visible = False
            DataGridView_internet_history.Visible = False
        Else
            ' Setting Checked here raises CheckedChanged again, which restores the hover image.
            Me.CheckBox_internet_temporary.Checked = True
        End If
    End Sub

    Private Sub CheckBox_internet_cooki_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_cooki.CheckedChanged

    End Sub

    ''' <summary>
    ''' Clicking the cookie, favorite or typed URL boxes only calls getMessage; these handlers do
    ''' not switch their grids into view.
    ''' </summary>
    Private Sub CheckBox_internet_cooki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_cooki.Click
        getMessage()
    End Sub

    Private Sub CheckBox_internet_favorite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_favorite.CheckedChanged

    End Sub

    Private Sub CheckBox_internet_typed_urls_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_typed_urls.CheckedChanged

    End Sub

    Private Sub CheckBox_internet_favorite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_favorite.Click
        getMessage()
    End Sub

    Private Sub CheckBox_internet_typed_urls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_typed_urls.Click
        getMessage()
    End Sub

    ''' <summary>
    ''' Swaps the history box between hover and normal images, as the temporary box does.
    ''' </summary>
    Private Sub CheckBox_internet_history_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_history.CheckedChanged
        If (Me.CheckBox_internet_history.Checked = True) Then
            Me.CheckBox_internet_history.BackgroundImage = My.Resources.button_history_hover
        Else
            Me.CheckBox_internet_history.BackgroundImage = My.Resources.button_history
        End If
    End Sub

    ''' <summary>
    ''' Same option-button behavior as the temporary box, but shows only the history grid and hides
    ''' the temporary panel and the other grids.
    ''' </summary>
    Private Sub CheckBox_internet_history_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_history.Click
        If (Me.CheckBox_internet_history.Checked = True) Then
            CheckBox_internet_temporary.Checked = False
            CheckBox_internet_cooki.Checked = False
            CheckBox_internet_favorite.Checked = False
            CheckBox_internet_typed_urls.Checked = False


            DataGridView_internet_history.Visible = True
            Panel_temporary_internet.Visible = False
            DataGridView_cookie.Visible = False
            DataGridView_fav.Visible = False
            DataGridView_typed_urls.Visible = False
        Else
            Me.CheckBox_internet_history.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Right-click marks only the clicked file row and opens menu_internet beside it; a non-right
    ''' click on column 0 flips the row's check value.
    ''' </summary>
    Private Sub DataGridView_url_info_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_url_info.CellMouseClick
        Dim total_width As Integer
        If e.RowIndex > -1 Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                total_width = 0
                For i = 0 To e.ColumnIndex - 1 Step +1
                    total_width = total_width + DataGridView_url_info.Columns(i).Width
                Next
                DataGridView_url_info.ClearSelection()
                For i As Integer = 0 To DataGridView_url_info.Rows.Count - 1
                    DataGridView_url_info.Rows(i).Cells(0).Value = False
                Next i
                DataGridView_url_info.Rows(e.RowIndex).Selected = True
                DataGridView_url_info.Rows(e.RowIndex).Cells(0).Value = True
                menu_internet.Show(DataGridView_url_info, e.X + total_width - DataGridView_url_info.HorizontalScrollingOffset, e.Y + (e.RowIndex + 1 - DataGridView_url_info.FirstDisplayedScrollingRowIndex) * DataGridView_url_info.Rows.GetRowsHeight(DataGridViewElementStates.Selected))
            ElseIf e.ColumnIndex = 0 Then

                DataGridView_url_info.Rows(e.RowIndex).Cells(0).Value = Not DataGridView_url_info.Rows(e.RowIndex).Cells(0).Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same right-click marking, menu placement and column 0 toggle as the other grids, for the
    ''' cookie list.
    ''' </summary>
    Private Sub DataGridView_cookie_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_cookie.CellMouseClick
        Dim total_width As Integer
        If e.RowIndex > -1 Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                total_width = 0
                For i = 0 To e.ColumnIndex - 1 Step +1
                    total_width = total_width + DataGridView_cookie.Columns(i).Width
                Next
                DataGridView_cookie.ClearSelection()
                For i As Integer = 0 To DataGridView_cookie.Rows.Count - 1
                    DataGridView_cookie.Rows(i).Cells(0).Value = False
                Next i
                DataGridView_cookie.Rows(e.RowIndex).Selected = True
                DataGridView_cookie.Rows(e.RowIndex).Cells(0).Value = True
                menu_internet.Show(DataGridView_cookie, e.X + total_width - DataGridView_cookie.HorizontalScrollingOffset, e.Y + (e.RowIndex + 1 - DataGridView_cookie.FirstDisplayedScrollingRowIndex) * DataGridView_cookie.Rows.GetRowsHeight(DataGridViewElementStates.Selected))
            ElseIf e.ColumnIndex = 0 Then

                DataGridView_cookie.Rows(e.RowIndex).Cells(0).Value = Not DataGridView_cookie.Rows(e.RowIndex).Cells(0).Value
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each activation of p_disguised calls getMessage and then sets SimpleTabControl1 to the index
    ''' held in tabIndex.
    ''' </summary>
    Private Sub p_disguised_ActivatedTab(ByVal sender As Object, ByVal e As System.EventArgs) Handles p_disguised.ActivatedTab
        getMessage()
        SimpleTabControl1.SelectedIndex = tabIndex
    End Sub

    Private Sub Button_disguised_action_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_disguised_action.Click
        ' Point(0, Height) is in the button's own coordinates, so the menu opens flush under the
        ' button's left edge.
        ContextMenuStrip1.Show(Button_disguised_action, New Point(0, Button_disguised_action.Height))
    End Sub


End Class
