' Handles the image menu of the results form: opening, copying, deleting and showing properties
' for images whose checkboxes are ticked. Each action turns the page number in Label_image_page_no
' into a range of slots. It then works on checks_image1 and datagrid_image1 when
' CheckBox_image_skin is checked, or on checks_image2 and datagrid_image2 otherwise, and the same
' index picks both the checkbox and the grid row. Column 3 of a row holds the file path, column 6
' holds backup paths separated by double quotes, and column 0 holds the name used for copies.
' Deletion writes "0" into column 3 of each deleted row. After the loop, delete_mark_rows removes
' those rows and fill_image_skin redraws the page, so the marking must finish before the removal.
Imports System.IO

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same deletion as menu_image_delete_Click, callable from outside the menu. Counters:
    ''' attempted counts checked slots, deleted counts files actually deleted.
    ''' </summary>
    Public Sub confirm_delete_images()
        ' In a VB string comparison an unset and an empty label are both equal to Nothing, so the
        ' method stops here before CInt can fail on empty text.
        If Label_image_page_no.Text = Nothing Then
            Exit Sub
        End If
        Dim current_no As Integer = CInt(Label_image_page_no.Text)
        ' Turns the 1-based page number into the first slot index. With 4 pictures per line and 5
        ' per column a page holds 20 slots, so page 3 starts at (3-1)*20 = 40.
        current_no = (current_no - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        ' last_no is exclusive: page 3 covers slots 40 to 59, so last_no is 60.
        Dim last_no As Integer = (no_of_pic_atline * no_of_pic_atcolumn) + current_no
        Dim checks() As System.Windows.Forms.CheckBox
        Dim datagrid As DataGridView
        If CheckBox_image_skin.Checked Then
            checks = checks_image1
            datagrid = datagrid_image1
        Else
            checks = checks_image2
            datagrid = datagrid_image2
        End If
        ' Clamps the last page to the array. With 52 slots, last_no drops from 60 to 52 and the
        ' loop below stops at slot 51.
        If last_no > checks.Length Then
            last_no = checks.Length
        End If
        ' exsist_checks is given an inclusive end index, hence last_no - 1. A False result ends
        ' the call before the confirmation dialog appears.
        If exsist_checks(checks, current_no, last_no - 1) = False Then
            MessageBox.Show("Select an image to Delete..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim deleted As Integer = 0
        Dim attempted As Integer = 0
        Dim file_path As String
        ' Only Yes goes on. No and Cancel leave every file, grid row and checkbox as they were.
        Select Case MessageBox.Show("Are you sure you want to delete the selected files?", _
                                    "Message", _
                                    MessageBoxButtons.YesNoCancel, _
                                    MessageBoxIcon.Question)

            Case DialogResult.Yes
                'stop previoue image view
                Panel_image_view.Controls.Clear()
                ' The progress panel stays visible for the whole loop and is hidden after the page
                ' has been refilled.
                Panel_del_image.Visible = True
                Label_del_image.Text = "Performing Image Deletion  …"
                ' Each non-null image_view1 entry is disposed after the view panel has been
                ' emptied and before any file is deleted.
                For i As Integer = 0 To image_view1.Length - 1
                    If image_view1(i) Is Nothing Then Continue For
                    image_view1(i).Dispose()
                    For k As Integer = 0 To image_view1.Length - 1
                        If image_view1(k) Is Nothing Then Continue For
                        image_view1(k).Dispose()
                        For j As Integer = 0 To 100000

                        Next
                    Next
                Next
                ' Walks the same page range that exsist_checks tested. A slot set to Nothing by an
                ' earlier deletion reads as unchecked here.
                For i As Integer = current_no To last_no - 1
                    Dim reline As Integer = _
                    If(checks(i) IsNot Nothing AndAlso checks(i).Checked, 1, 0)
                    If reline = 1 Then
                        ' attempted counts each checked slot whether or not its file is later
                        ' found, so a missing main file makes the final totals differ.
                        attempted += 1
                        Try
                            'backup
                            Try
                                ' Each backup path in column 6 ends with a double quote. A value
                                ' such as a.bak"b.bak" splits into a.bak, b.bak and an empty last
                                ' piece, and the loop to Length - 2 leaves out that last piece. A
                                ' Nothing cell makes ToString throw, which reaches the outer Catch
                                ' through the rethrow.
                                If datagrid.Rows(i).Cells(6).Value.ToString <> "" Then
                                    Dim c() As Char = {Chr(34)}
                                    Dim strs As String() = datagrid.Rows(i).Cells(6).Value.ToString.Split(c)
                                    For j As Integer = 0 To strs.Length - 2
                                        file_path = strs(j)
                                        ' Backups that are already gone are skipped, not treated
                                        ' as errors.
                                        If File.Exists(file_path) = True Then
                                            File.Delete(file_path)
                                        End If
                                    Next
                                End If
                            Catch ex As Exception
                                ' A backup that cannot be deleted stops this slot: the outer
                                ' Catch shows why, and the slot is not counted as deleted.
                                Throw
                            End Try
                            ' The main file is handled only after all of its backups. If it no
                            ' longer exists, the row is not marked, the slot keeps its checkbox
                            ' and the slot is not counted as deleted.
                            file_path = datagrid.Rows(i).Cells(3).Value.ToString
                            If File.Exists(file_path) = True Then
                                File.Delete(file_path)
                                ' Writing "0" marks the row for delete_mark_rows instead of
                                ' removing it now. This keeps row i lined up with checks(i) for
                                ' the rest of the loop.
                                datagrid.Rows(i).Cells(3).Value = "0"
                                If CheckBox_image_skin.Checked Then
                                    Dim picture As PornOpject.PornImage = Nothing
                                    ' Removes the first PornImage whose fileName equals the
                                    ' deleted path. Exit For is needed because the upper bound was
                                    ' fixed when the loop began and a removal shifts later items
                                    ' down.
                                    For j As Integer = 0 To GlobarVar.PornImagFile.Count - 1
                                        picture = DirectCast(GlobarVar.PornImagFile.Item(j), PornOpject.PornImage)
                                        If picture.fileName = file_path Then
                                            GlobarVar.PornImagFile.Remove(picture)
                                            Exit For
                                        End If
                                    Next
                                    ' Clearing the slot makes the loops in this file read it as
                                    ' unchecked from now on.
                                    checks_image1(i) = Nothing
                                Else
                                    ' In name mode the path is removed from
                                    ' GlobarVar.PornImagFileName. A failing Remove is ignored, so
                                    ' the slot is still counted.
                                    If GlobarVar.PornImagFileName.Contains(file_path) Then
                                        Try
                                            GlobarVar.PornImagFileName.Remove(file_path)
                                        Catch ex As Exception

                                        End Try
                                    End If
                                    checks_image2(i) = Nothing
                                End If

                                ' Reached only when the main file existed and File.Delete returned
                                ' without throwing.
                                deleted += 1
                            End If
                        Catch ex As Exception
                            'skip
                            MsgBox(ex.Message)
                        End Try
                    End If

                Next

                'delete all marks rows
                Call delete_mark_rows(datagrid_image1)
                ' Both grids are swept, not only the one that was active during the loop.
                Call delete_mark_rows(datagrid_image2)

                If CheckBox_image_skin.Checked Then
                    ' Redraws the current page from the shortened grid, using the page count
                    ' variable that belongs to the active mode.
                    Call fill_image_skin(datagrid_image1, no_of_image_pages_skin, Label_image_page_no, Panel_image_view, checks, Label_image_page_count)
                Else
                    Call fill_image_skin(datagrid_image2, no_of_image_pages_name, Label_image_page_no, Panel_image_view, checks, Label_image_page_count)
                End If
                Panel_del_image.Visible = False
                ' With 3 checked slots of which one had no file on disk, deleted is 2, and the
                ' message reads "2 file is deleted from 3 files".
                If attempted = deleted Then
                    MessageBox.Show("Deletion performed successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
                Else
                    MessageBox.Show(((deleted.ToString + " file is deleted") + " from ") & attempted.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If

            Case DialogResult.Cancel

        End Select

    End Sub

    ''' <summary>
    ''' Deletes checked files on the current page with no confirmation and no empty-selection
    ''' message; callers must confirm first. Counters match confirm_delete_images.
    ''' </summary>
    Public Sub delete_images()
        If Label_image_page_no.Text = Nothing Then
            Exit Sub
        End If
        ' Page range as in confirm_delete_images: page p covers slots (p-1)*per_page up to p*per_page, clamped
        ' to the array length.
        Dim current_no As Integer = CInt(Label_image_page_no.Text)
        ' Uses the same page arithmetic as the prompted version: page 2 with 20 slots per page
        ' gives slots 20 to 39.
        current_no = (current_no - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim last_no As Integer = (no_of_pic_atline * no_of_pic_atcolumn) + current_no
        Dim checks() As System.Windows.Forms.CheckBox
        Dim datagrid As DataGridView
        If CheckBox_image_skin.Checked Then
            checks = checks_image1
            datagrid = datagrid_image1
        Else
            checks = checks_image2
            datagrid = datagrid_image2
        End If
        If last_no > checks.Length Then
            last_no = checks.Length
        End If

        ' No selection check is made here. With nothing checked, attempted and deleted both stay 0
        ' and the success message is still shown.
        Dim deleted As Integer = 0
        Dim attempted As Integer = 0
        Dim file_path As String

        ' Unlike the prompted version, no view panel is cleared and no image_view1 entry is
        ' disposed before files are deleted.
        For i As Integer = current_no To last_no - 1
            Dim reline As Integer = _
            If(checks(i) IsNot Nothing AndAlso checks(i).Checked, 1, 0)
            If reline = 1 Then
                attempted += 1
                Try
                    'backup
                    Try
                        ' Backups are handled as in confirm_delete_images: quote-separated paths,
                        ' the last piece left out, and any exception rethrown so that the slot is
                        ' not counted.
                        If datagrid.Rows(i).Cells(6).Value.ToString <> "" Then
                            Dim c() As Char = {Chr(34)}
                            Dim strs As String() = datagrid.Rows(i).Cells(6).Value.ToString.Split(c)
                            For j As Integer = 0 To strs.Length - 2
                                file_path = strs(j)
                                If File.Exists(file_path) = True Then
                                    File.Delete(file_path)
                                End If
                            Next
                        End If
                    Catch ex As Exception
                        ' A backup that cannot be deleted stops this slot: the outer Catch shows
                        ' why, and the slot is not counted as deleted.
                        Throw
                    End Try
                    file_path = datagrid.Rows(i).Cells(3).Value.ToString
                    If File.Exists(file_path) = True Then
                        File.Delete(file_path)
                        ' The row is marked rather than removed, so indexes stay aligned until
                        ' delete_mark_rows runs after the loop.
                        datagrid.Rows(i).Cells(3).Value = "0"
                        If CheckBox_image_skin.Checked Then
                            Dim picture As PornOpject.PornImage = Nothing
                            For j As Integer = 0 To GlobarVar.PornImagFile.Count - 1
                                picture = DirectCast(GlobarVar.PornImagFile.Item(j), PornOpject.PornImage)
                                If picture.fileName = file_path Then
                                    GlobarVar.PornImagFile.Remove(picture)
                                    Exit For
                                End If
                            Next
                            checks_image1(i) = Nothing
                        Else
                            If GlobarVar.PornImagFileName.Contains(file_path) Then
                                Try
                                    GlobarVar.PornImagFileName.Remove(file_path)
                                Catch ex As Exception

                                End Try
                            End If
                            checks_image2(i) = Nothing
                        End If

                        ' Counted only after the main file and all its backups were deleted.
                        deleted += 1
                    End If
                Catch ex As Exception
                    'skip
                    MsgBox(ex.Message)
                End Try
            End If

        Next

        'delete all marks rows
        Call delete_mark_rows(datagrid_image1)
        Call delete_mark_rows(datagrid_image2)

        If CheckBox_image_skin.Checked Then
            Call fill_image_skin(datagrid_image1, no_of_image_pages_skin, Label_image_page_no, Panel_image_view, checks, Label_image_page_count)
        Else
            Call fill_image_skin(datagrid_image2, no_of_image_pages_name, Label_image_page_no, Panel_image_view, checks, Label_image_page_count)
        End If
        ' This method never makes the panel visible, so this line hides whatever a caller
        ' displayed.
        Panel_del_image.Visible = False
        If attempted = deleted Then
            MessageBox.Show("Deletion performed successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
        Else
            MessageBox.Show(((deleted.ToString + " file is deleted") + " from ") & attempted.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    Private Sub menu_image_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_image_open.Click
        If Label_image_page_no.Text = Nothing Then
            Exit Sub
        End If
        Dim current_no As Integer = 0
        ' last_no first holds the page number. It is then reused as the page's first slot and
        ' finally as the chosen slot.
        Dim last_no As Integer = CInt(Label_image_page_no.Text)
        Try
            Dim checks() As System.Windows.Forms.CheckBox
            Dim datagrid As DataGridView
            If CheckBox_image_skin.Checked Then
                checks = checks_image1
                datagrid = datagrid_image1
            Else
                checks = checks_image2
                datagrid = datagrid_image2
            End If
            ' Page 2 with 20 slots per page gives a starting slot of 20.
            last_no = (last_no - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
            ' The search runs to the end of the array, not just the current page. If nothing is
            ' checked there, the user is asked to select an image.
            If exsist_checks(checks, last_no, checks.Length - 1) = False Then
                MessageBox.Show("Select an image to Open..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' Picks the first checked slot at or after the page start. After Exit For, current_no
            ' equals last_no, so both index the same row below.
            For current_no = last_no To checks.Length - 1
                Dim reline As Integer = _
                If(checks(current_no) IsNot Nothing AndAlso checks(current_no).Checked, 1, 0)
                If reline = 1 Then
                    last_no = current_no
                    Exit For
                End If
            Next

            ' The Image form receives four things: the file path; a string made of the path, a
            ' space, a double quote, a space and the column 6 value; the properties text for the
            ' row; and False.
            Dim image_form As New Image(datagrid.Rows(last_no).Cells(3).Value.ToString, _
                                        datagrid.Rows(current_no).Cells(3).Value.ToString & " "" " & datagrid.Rows(current_no).Cells(6).Value.ToString, _
                                        properties(datagrid.Rows(last_no)), False)

            ' ShowDialog blocks until the image window is closed.
            image_form.ShowDialog()
        Catch ex As Exception
            ' Any failure, such as a Nothing cell whose ToString throws, is shown in a message box
            ' and ends the action.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies checked files of the current page into a chosen folder. attempted counts checked
    ''' slots and copied counts copies made.
    ''' </summary>
    Private Sub menu_image_copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_image_copy.Click
        If Label_image_page_no.Text = Nothing Then
            Exit Sub
        End If
        Dim current_no As Integer = CInt(Label_image_page_no.Text)
        current_no = (current_no - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim last_no As Integer = (no_of_pic_atline * no_of_pic_atcolumn) + current_no
        Dim checks() As System.Windows.Forms.CheckBox
        Dim datagrid As DataGridView
        If CheckBox_image_skin.Checked Then
            checks = checks_image1
            datagrid = datagrid_image1
        Else
            checks = checks_image2
            datagrid = datagrid_image2
        End If
        If last_no > checks.Length Then
            last_no = checks.Length
        End If
        If exsist_checks(checks, current_no, last_no - 1) = False Then
            MessageBox.Show("Select an image to Copy to..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Set before ShowDialog so that the prompt appears in the folder dialog.
        FolderBrowserDialog1.Description = "Please select the Destination"
        Dim copied As Integer = 0
        Dim attempted As Integer = 0
        Dim file_path As String
        Dim targetfilePath As String
        Dim targetfile As String
        ' Cancelling the folder dialog ends the handler with nothing copied and no message shown.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            'show progressbar create backup
            Panel_del_image.Visible = True
            Label_del_image.Text = "Copying..."

            For i As Integer = current_no To last_no - 1
                Dim reline As Integer = _
                If(checks(i) IsNot Nothing AndAlso checks(i).Checked, 1, 0)
                If reline = 1 Then
                    attempted += 1
                    Try
                        file_path = datagrid.Rows(i).Cells(3).Value.ToString
                        ' The target file is named after column 0, not after the source path in
                        ' column 3.
                        targetfilePath = FolderBrowserDialog1.SelectedPath & "\" & datagrid.Rows(i).Cells(0).Value.ToString
                        targetfile = datagrid.Rows(i).Cells(0).Value.ToString
                        ' An existing target needs the user's consent. Choosing No counts the slot
                        ' as attempted but not copied, so the partial-result message follows.
                        If File.Exists(targetfilePath) Then
                            If MessageBox.Show( _
                                "This folder already contains a file named '" + targetfile + "'." + _
                                Environment.NewLine + _
                                "Would you like to replace the existing file with the new one?", _
                                "Confirm File Replace", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                                Try
                                    ' Resets the target's attributes to none, which clears
                                    ' read-only so that the overwriting copy is allowed. If the
                                    ' reset fails, the copy is still tried.
                                    File.SetAttributes(targetfilePath, CType(0, FileAttributes))
                                Catch ex As Exception

                                End Try
                                File.Copy(file_path, targetfilePath, True)
                                copied += 1
                            End If
                        Else
                            ' Without the overwrite flag this throws if the file appears
                            ' meanwhile; the Catch shows why and leaves it uncounted.
                            File.Copy(file_path, targetfilePath)
                            copied += 1
                        End If
                    Catch ex As Exception
                        ' A failed copy is reported for that file only, and the loop goes on with
                        ' the next slot.
                        MsgBox(ex.Message)
                    End Try
                End If
            Next
            Panel_del_image.Visible = False
            ' With 5 checked slots and one replace refused, copied is 4, and the message reads "4
            ' file is copied from 5 files".
            If copied = attempted Then
                MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
            Else
                MessageBox.Show(copied.ToString + " file is copied from " + attempted.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then deletes the checked files on the current page. The steps match
    ''' confirm_delete_images, except that the progress panel is hidden before the grid is refilled,
    ''' not after.
    ''' </summary>
    Private Sub menu_image_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_image_delete.Click
        If Label_image_page_no.Text = Nothing Then
            Exit Sub
        End If
        Dim current_no As Integer = CInt(Label_image_page_no.Text)
        current_no = (current_no - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim last_no As Integer = (no_of_pic_atline * no_of_pic_atcolumn) + current_no
        Dim checks() As System.Windows.Forms.CheckBox
        Dim datagrid As DataGridView
        If CheckBox_image_skin.Checked Then
            checks = checks_image1
            datagrid = datagrid_image1
        Else
            checks = checks_image2
            datagrid = datagrid_image2
        End If
        If last_no > checks.Length Then
            last_no = checks.Length
        End If
        ' Testing the selection first means the Yes/No/Cancel prompt appears only when at least
        ' one slot on the page is checked.
        If exsist_checks(checks, current_no, last_no - 1) = False Then
            MessageBox.Show("Select an image to Delete..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim deleted As Integer = 0
        Dim attempted As Integer = 0
        Dim file_path As String
        Select Case MessageBox.Show("Are you sure you want to delete the selected files?", _
                                    "Message", _
                                    MessageBoxButtons.YesNoCancel, _
                                    MessageBoxIcon.Question)

            ' Yes empties the view panel and disposes the image_view1 entries before any file is
            ' touched.
            Case DialogResult.Yes
                'stop previoue image view
                Panel_image_view.Controls.Clear()
                Panel_del_image.Visible = True
                Label_del_image.Text = "Performing Image Deletion  …"
                For i As Integer = 0 To image_view1.Length - 1
                    If image_view1(i) Is Nothing Then Continue For
                    image_view1(i).Dispose()
                    For k As Integer = 0 To image_view1.Length - 1
                        If image_view1(k) Is Nothing Then Continue For
                        image_view1(k).Dispose()
                        For j As Integer = 0 To 100000

                        Next
                    Next
                Next
                ' The loop covers only the current page, clamped to the array length as above.
                For i As Integer = current_no To last_no - 1
                    Dim reline As Integer = _
                    If(checks(i) IsNot Nothing AndAlso checks(i).Checked, 1, 0)
                    If reline = 1 Then
                        attempted += 1
                        Try
                            'backup
                            Try
                                ' Backup paths come from column 6 and are quote-terminated. Any
                                ' deletion error in them skips the main file of that slot.
                                If datagrid.Rows(i).Cells(6).Value.ToString <> "" Then
                                    Dim c() As Char = {Chr(34)}
                                    Dim strs As String() = datagrid.Rows(i).Cells(6).Value.ToString.Split(c)
                                    For j As Integer = 0 To strs.Length - 2
                                        file_path = strs(j)
                                        If File.Exists(file_path) = True Then
                                            File.Delete(file_path)
                                        End If
                                    Next
                                End If
                            Catch ex As Exception
                                ' A backup that cannot be deleted stops this slot: the outer
                                ' Catch shows why, and the slot is not counted as deleted.
                                Throw
                            End Try
                            file_path = datagrid.Rows(i).Cells(3).Value.ToString
                            If File.Exists(file_path) = True Then
                                File.Delete(file_path)
                                ' The "0" marker is what delete_mark_rows looks for once the loop
                                ' is done.
                                datagrid.Rows(i).Cells(3).Value = "0"
                                If CheckBox_image_skin.Checked Then
                                    Dim picture As PornOpject.PornImage = Nothing
                                    ' Only the first matching entry is removed, and only when the
                                    ' skin grid is active.
                                    For j As Integer = 0 To GlobarVar.PornImagFile.Count - 1
                                        picture = DirectCast(GlobarVar.PornImagFile.Item(j), PornOpject.PornImage)
                                        If picture.fileName = file_path Then
                                            GlobarVar.PornImagFile.Remove(picture)
                                            Exit For
                                        End If
                                    Next
                                    checks_image1(i) = Nothing
                                Else
                                    If GlobarVar.PornImagFileName.Contains(file_path) Then
                                        Try
                                            GlobarVar.PornImagFileName.Remove(file_path)
                                        Catch ex As Exception

                                        End Try
                                    End If
                                    ' Clearing the name-mode slot keeps it from being counted
                                    ' again by later loops here.
                                    checks_image2(i) = Nothing
                                End If

                                ' A slot whose main file was already missing is attempted but not
                                ' counted, which leads to the partial message.
                                deleted += 1
                            End If
                        Catch ex As Exception
                            'skip
                            MsgBox(ex.Message)
                        End Try
                    End If

                Next

                'delete all marks rows
                Call delete_mark_rows(datagrid_image1)
                Call delete_mark_rows(datagrid_image2)
                ' Hiding the panel before the refill means it is gone while fill_image_skin
                ' redraws the page.
                Panel_del_image.Visible = False
                If CheckBox_image_skin.Checked Then
                    Call fill_image_skin(datagrid_image1, no_of_image_pages_skin, Label_image_page_no, Panel_image_view, checks, Label_image_page_count)
                Else
                    Call fill_image_skin(datagrid_image2, no_of_image_pages_name, Label_image_page_no, Panel_image_view, checks, Label_image_page_count)
                End If

                ' Every checked slot was deleted only when both counters match. At least one slot
                ' is checked here, so attempted is at least 1.
                If attempted = deleted Then
                    MessageBox.Show("Deletion performed successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
                Else
                    MessageBox.Show(((deleted.ToString + " file is deleted") + " from ") & attempted.ToString + " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If

            Case DialogResult.Cancel

        End Select
    End Sub

    ''' <summary>
    ''' Removes each row whose column 3 equals "0". It deletes the first such row and calls itself
    ''' again so the scan restarts from the top, and a pass with no match ends the recursion.
    ''' Restarting avoids indexing past rows removed in the middle of a loop, and each marked row
    ''' adds one call: 3 marked rows lead to 4 calls.
    ''' </summary>
    Public Sub delete_mark_rows(ByRef datagrid As DataGridView)
        For i As Integer = 0 To datagrid.Rows.Count - 1
            If datagrid.Rows(i).Cells(3).Value = "0" Then
                datagrid.Rows.Remove(datagrid.Rows(i))
                delete_mark_rows(datagrid)
                Exit Sub
            End If
        Next
    End Sub

    Private Sub menu_image_properties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_image_properties.Click
        If Label_image_page_no.Text = Nothing Then
            Exit Sub
        End If
        Dim current_no As Integer = 0
        Dim last_no As Integer = CInt(Label_image_page_no.Text)
        Try
            Dim checks() As System.Windows.Forms.CheckBox
            Dim datagrid As DataGridView
            If CheckBox_image_skin.Checked Then
                checks = checks_image1
                datagrid = datagrid_image1
            Else
                checks = checks_image2
                datagrid = datagrid_image2
            End If
            ' Gives the first slot of the current page. Page 3 with 20 slots per page starts at
            ' 40.
            last_no = (last_no - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
            ' If nothing is checked from the page's first slot on, the user is asked to select an
            ' image.
            If exsist_checks(checks, last_no, checks.Length - 1) = False Then
                MessageBox.Show("Select an image to show its properties..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' Takes the first checked slot from that point on. Its index is also the row index in
            ' the grid.
            For current_no = last_no To checks.Length - 1
                Dim reline As Integer = _
                If(checks(current_no) IsNot Nothing AndAlso checks(current_no).Checked, 1, 0)
                If reline = 1 Then
                    last_no = current_no
                    Exit For
                End If
            Next

            ' The text comes from properties for the chosen row. Any exception ends the handler
            ' without a message, because the Catch is empty.
            MessageBox.Show(properties(datagrid.Rows(last_no)), "Properties", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

        End Try
    End Sub

End Class
