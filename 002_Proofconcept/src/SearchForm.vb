' Lets the user choose folders to scan from a checkbox tree whose top-level nodes are a Desktop
' node followed by one node per drive, and collects the choices in the selectedPath list. The tree
' is filled by drive_load on load, or by Timer1_Tick polling until the drive list handed to the
' constructor has items. Folder children are loaded lazily in BeforeExpand through blank
' placeholder nodes. Checking a node goes through add_checked, which keeps the list free of nested
' paths, and the check_non overloads clear check boxes so the tree matches the list. Finishing
' writes the joined list into the caller's combo box and GlobarVar.path, and closing the form
' always shows Main again.
Imports System.IO
Public Class SearchForm
    Private Const WM_NCHITTEST As Integer = &H84
    Private Const HTCLIENT As Integer = 1
    Private Const HTCAPTION As Integer = 2
    Private Is_main As Boolean
    Dim combo As ComboBox
    Dim drive_list As New ArrayList
    Private counter As Integer = 0
    Private my_documents As String = ""

    ''' <summary>
    ''' Turns client-area hit tests into caption hits so the window can be dragged by any part of
    ''' its client area. Messages numbered 274 whose wParam, masked with 65520, equals 61488 are
    ''' dropped instead of reaching the base handler, so their default action never runs.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case WM_NCHITTEST
                MyBase.WndProc(m)
                ' Only client hits are converted, so hits on borders or controls keep their normal
                ' result.
                If (m.Result = HTCLIENT) Then
                    m.Result = HTCAPTION
                End If
            Case Else
                If (m.Msg = 274 AndAlso (m.WParam.ToInt32 And 65520) = 61488) Then
                    Exit Select
                End If
                MyBase.WndProc(m)
        End Select
    End Sub
    ''' <summary>
    ''' Builds the top-level nodes: Desktop first, then each drive. Every node's Name holds its
    ''' trimmed full path, which BeforeExpand, add_checked and the check_non lookups all depend on.
    ''' </summary>
    Sub drive_load()
        TreeView1.CheckBoxes = True
        Dim drive As Drives.Drive = Nothing
        drive = New Drives.Drive
        ' An empty drive list defers the whole build to Timer1, which repeats this same work once
        ' the list has items.
        If drive_list.Count > 0 Then
            Dim node As System.Windows.Forms.TreeNode
            node = New System.Windows.Forms.TreeNode
            node.Text = "Desktop"
            node.ImageIndex = 1
            node.SelectedImageIndex = 1
            node.ToolTipText = temporary.desktop
            node.Name = temporary.desktop.Trim
            Me.TreeView1.Nodes.Add(node)
            For i As Integer = 0 To drive_list.Count - 1
                Try
                    drive = CType(drive_list.Item(i), Drives.Drive)
                    Dim sub_node As New TreeNode
                    sub_node.ImageIndex = 2
                    sub_node.SelectedImageIndex = 2
                    sub_node.Text = drive.driveName
                    sub_node.ToolTipText = drive.driveTool
                    sub_node.Name = drive.driveTool.Trim()
                    Me.TreeView1.Nodes.Add(sub_node)

                    ' A blank child only makes the expand arrow appear. BeforeExpand recognizes
                    ' the empty Text and replaces it with real folders. Drives without the child
                    ' flag get no arrow and cannot be checked.
                    If drive.child = True Then
                        sub_node.Nodes.Add("")
                    End If
                Catch ex As Exception

                End Try

            Next
            ' Desktop subfolders are added one level deep right away, each with its own
            ' placeholder. If the folder cannot be read, Desktop is left with no children.
            Dim sub_dir As New IO.DirectoryInfo(temporary.desktop)
            Try
                Dim subs As IO.DirectoryInfo() = sub_dir.GetDirectories
                For Each item As IO.DirectoryInfo In subs
                    Dim subs_node As New TreeNode
                    subs_node.Text = item.Name
                    subs_node.ImageIndex = 2
                    subs_node.SelectedImageIndex = 2
                    subs_node.Name = item.FullName.Trim()
                    node.Nodes.Add(subs_node)

                    subs_node.Nodes.Add("")

                Next
            Catch ex As Exception

            End Try

        Else
            counter = 0
            Timer1.Start()
        End If

    End Sub
    Shared Function CheckExists(ByVal dir As String) As Boolean
        Dim x As Boolean = False
        If Directory.Exists(dir) Then
            x = True
        End If
        Return x
    End Function
    Private Sub SearchForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main.Show()
    End Sub
    Private Sub SearchForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Areas painted in the form's back color become see-through.
        TransparencyKey = BackColor
        b_Cancel.Select()
        Try
            my_documents = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)


        Catch ex As Exception

        End Try


        If Is_main = True Then
            Main.Hide()
        End If
        ' This guard stops a second fill if the tree already has nodes.
        If TreeView1.Nodes.Count = 0 Then
            drive_load()
        End If

    End Sub
    Private Sub b_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_Cancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Joins the entries with a space, quote, space separator and then cuts the last two
    ''' characters. For example, "C:\a\" and "D:\" give `C:\a\ " D:\ ` with one trailing space left.
    ''' With an empty list the Substring length is -2, so it throws. The handler swallows the error,
    ''' the combo text stays empty, and GlobarVar.path is set to an empty string.
    ''' </summary>
    Private Sub b_Finished_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_Finished.Click
        Try
            combo.Text = ""

            For i As Integer = 0 To selectedPath.Items.Count - 1
                combo.Text += selectedPath.Items(i) + " "" "
            Next
            combo.Text = combo.Text.Substring(0, combo.Text.Length - 2)

            combo.Items.Add(combo.Text)

        Catch ex As Exception

        End Try
        GlobarVar.path = combo.Text
        Me.Close()


    End Sub
    ''' <summary>
    ''' Removes the selected entry, or the first one if none is selected. It then cuts the trailing
    ''' backslash to get back the node Name and unchecks that node. An empty list throws on
    ''' Items(0), and the handler ignores it.
    ''' </summary>
    Private Sub b_remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_remove.Click
        Try
            Dim dir_name As String

            If selectedPath.SelectedItem = Nothing Then
                dir_name = selectedPath.Items(0).ToString
            Else
                dir_name = selectedPath.SelectedItem.ToString
            End If
            selectedPath.Items.Remove(dir_name)
            dir_name = dir_name.Substring(0, dir_name.Length - 1)
            check_non(dir_name)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' On a check, the path is added and every descendant is unchecked, because a checked folder
    ''' already covers its subtree. A top-level node with no children is unchecked at once. That
    ''' uncheck raises this event again through the unchecked branch, where nothing is in the list
    ''' to remove.
    ''' </summary>
    Private Sub TreeView1_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCheck
        If e.Node.Checked = True Then
            If e.Node.Parent Is Nothing Then
                If e.Node.FirstNode Is Nothing Then
                    e.Node.Checked = False
                    Exit Sub

                End If
                add_checked(e.Node.Name)
                check_non(e.Node)

            Else
                add_checked(e.Node.Name)
                check_non(e.Node)

            End If

        Else
            ' List entries always carry a trailing backslash, so the node Name must have one added
            ' before lookup.
            If selectedPath.Items.Contains(e.Node.Name + "\") Then
                selectedPath.Items.Remove(e.Node.Name + "\")

            End If


        End If

    End Sub
    ''' <summary>
    ''' Recursively unchecks every descendant. Each change raises AfterCheck, which removes that
    ''' descendant's entry from the list if it has one.
    ''' </summary>
    Sub check_non(ByVal nod As TreeNode)
        For Each nods As TreeNode In nod.Nodes
            nods.Checked = False
            check_non(nods)
        Next


    End Sub
    ''' <summary>
    ''' Walks the subtree depth first and unchecks the first node whose trimmed Name equals path.
    ''' Exit Sub leaves only the current recursion level, so sibling subtrees higher up can still be
    ''' searched after a match.
    ''' </summary>
    Sub check_non(ByVal path As String, ByVal nods As TreeNode)
        If nods.Name.Trim = path.Trim Then
            nods.Checked = False
        Else

            For Each no As TreeNode In nods.Nodes
                If no.Name.Trim = path.Trim Then
                    no.Checked = False
                    Exit Sub
                End If
                check_non(path, no)


            Next

        End If


    End Sub
    ''' <summary>
    ''' Searches the whole tree, root by root, for the node named s.
    ''' </summary>
    Sub check_non(ByVal s As String)
        For Each nod As TreeNode In TreeView1.Nodes
            If nod.Name.Trim = s.Trim Then
                nod.Checked = False
                Exit Sub
            End If
            check_non(s, nod)
        Next

    End Sub

    ''' <summary>
    ''' Entries are compared without their trailing backslash. An exact match does nothing. If path
    ''' is an ancestor of an entry, that entry is removed, its node is unchecked, and the scan
    ''' restarts, because the removal shifts indexes and more descendants may remain. If path is
    ''' inside an existing entry, the user is alerted and path is unchecked. Prefix tests ignore
    ''' case and require a backslash at the boundary. With "C:\a\b\" listed, adding "C:\a" removes
    ''' it. Adding "C:\ab" matches neither case and is appended as "C:\ab\".
    ''' </summary>
    Sub add_checked(ByVal path As String)


        For i As Integer = 0 To selectedPath.Items.Count - 1
            Dim selectedPath_item As String = selectedPath.Items.Item(i).ToString.Substring(0, selectedPath.Items.Item(i).ToString.Length - 1)

            If String.Equals(selectedPath_item, path) Then
                Exit Sub
            ElseIf path.Length < selectedPath_item.Length AndAlso path.ToLower = selectedPath_item.Substring(0, path.Length).ToLower AndAlso selectedPath_item.Substring(path.Length, 1) = "\" Then
                selectedPath.Items.Remove(selectedPath.Items.Item(i))
                check_non(selectedPath_item)
                add_checked(path)
                Exit Sub

            ElseIf path.Length - selectedPath_item.Length > 1 AndAlso selectedPath_item.ToLower = path.Substring(0, selectedPath_item.Length).ToLower AndAlso path.Substring(selectedPath_item.Length, 1) = "\" Then
                MessageBox.Show("Directory already included in the scan since parent directory is already selected", "Alert")
                check_non(path)
                Exit Sub
            End If


        Next
        selectedPath.Items.Add(path & "\")


    End Sub


    ''' <summary>
    ''' Does nothing unless the first child is the blank placeholder, so each folder's children are
    ''' read only once.
    ''' </summary>
    Private Sub TreeView1_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeExpand


        If e.Node.FirstNode.Text <> "" Then


        Else

            ' The placeholder is removed before reading the folder. If GetDirectories fails, for
            ' example because access is denied, the node is left expanded with no children.
            Dim dir As New IO.DirectoryInfo(e.Node.Name + "\")
            If e.Node.Nodes(0).Text = "" Then
                e.Node.Nodes(0).Remove()
            End If

            Try
                Dim subs As IO.DirectoryInfo() = dir.GetDirectories
                For Each item As IO.DirectoryInfo In subs
                    ' The Desktop folder is skipped wherever it appears, because it already has
                    ' its own top-level node.
                    If Not item.FullName.Trim = temporary.desktop.Trim Then


                        Dim sub_node As New TreeNode
                        sub_node.Text = item.Name
                        sub_node.ImageIndex = 2
                        sub_node.SelectedImageIndex = 2
                        sub_node.Name = item.FullName.Trim()
                        e.Node.Nodes.Add(sub_node)

                        sub_node.Nodes.Add("")

                    End If
                Next
            Catch ex As Exception

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Clears the list and unchecks every node, including roots. The resulting AfterCheck events
    ''' find nothing left in the list to remove.
    ''' </summary>
    Private Sub Button_removeall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_removeall.Click
        selectedPath.Items.Clear()
        For Each nod As TreeNode In TreeView1.Nodes
            Me.check_non(nod)
            nod.Checked = False

        Next
    End Sub
    ''' <summary>
    ''' c is the combo box that b_Finished writes into. d is kept by reference, so Timer1_Tick sees
    ''' items added to that same ArrayList after construction.
    ''' </summary>
    Public Sub New(ByVal ismain As Boolean, ByRef c As ComboBox, ByVal d As ArrayList)
        MyBase.New()
        InitializeComponent()
        Is_main = ismain
        combo = c
        drive_list = d

    End Sub

    ''' <summary>
    ''' The hover and leave handlers only swap button images between their normal and hover
    ''' versions.
    ''' </summary>
    Private Sub b_remove_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles b_remove.MouseHover
        b_remove.BackgroundImage = My.Resources.gray_hover

    End Sub
    Private Sub b_remove_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles b_remove.MouseLeave
        b_remove.BackgroundImage = My.Resources.gray

    End Sub
    Private Sub Button_removeall_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_removeall.MouseHover
        Button_removeall.BackgroundImage = My.Resources.gray_hover
    End Sub
    Private Sub Button_removeall_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_removeall.MouseLeave
        Button_removeall.BackgroundImage = My.Resources.gray

    End Sub
    ''' <summary>
    ''' Polls until the drive list has items, stops itself, and then builds the same Desktop and
    ''' drive nodes as drive_load. Any change to the node layout must be made in both places.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If drive_list.Count > 0 Then
            Timer1.Stop()
            TreeView1.CheckBoxes = True
            Dim drive As Drives.Drive
            drive = New Drives.Drive
            Dim node As System.Windows.Forms.TreeNode
            node = New System.Windows.Forms.TreeNode
            node.Text = "Desktop"
            node.ImageIndex = 1
            node.SelectedImageIndex = 1
            node.ToolTipText = temporary.desktop
            node.Name = temporary.desktop.Trim
            Me.TreeView1.Nodes.Add(node)
            For i As Integer = 0 To drive_list.Count - 1
                Try
                    drive = CType(drive_list.Item(i), Drives.Drive)
                    Dim sub_node As New TreeNode
                    sub_node.ImageIndex = 2
                    sub_node.SelectedImageIndex = 2
                    sub_node.Text = drive.driveName
                    sub_node.ToolTipText = drive.driveTool
                    sub_node.Name = drive.driveTool.Trim()
                    Me.TreeView1.Nodes.Add(sub_node)

                    If drive.child = True Then
                        sub_node.Nodes.Add("")
                    End If
                Catch ex As Exception

                End Try

            Next
            Dim sub_dir As New IO.DirectoryInfo(temporary.desktop)
            Try
                Dim subs As IO.DirectoryInfo() = sub_dir.GetDirectories
                For Each item As IO.DirectoryInfo In subs
                    Dim subs_node As New TreeNode
                    subs_node.Text = item.Name
                    subs_node.ImageIndex = 2
                    subs_node.SelectedImageIndex = 2
                    subs_node.Name = item.FullName.Trim()
                    node.Nodes.Add(subs_node)

                    subs_node.Nodes.Add("")

                Next
            Catch ex As Exception

            End Try

        End If

    End Sub
    Private Sub button_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_close.Click
        Me.Close()
    End Sub
    Private Sub button_close_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_close.MouseHover
        Me.button_close.BackgroundImage = My.Resources.bt_xclose_hover
    End Sub
    Private Sub button_close_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_close.MouseLeave
        Me.button_close.BackgroundImage = My.Resources.bt_xclose
    End Sub
    Private Sub button_minimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_minimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub button_minimize_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_minimize.MouseHover
        Me.button_minimize.BackgroundImage = My.Resources.bt_minimize2_hover
    End Sub
    Private Sub button_minimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_minimize.MouseLeave
        Me.button_minimize.BackgroundImage = My.Resources.bt_minimize
    End Sub
    Private Sub b_Cancel_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_Cancel.MouseHover
        Me.b_Cancel.BackgroundImage = My.Resources.white_hover
    End Sub
    Private Sub b_Cancel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_Cancel.MouseLeave
        Me.b_Cancel.BackgroundImage = My.Resources.white
    End Sub
    Private Sub b_Finished_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_Finished.MouseHover
        Me.b_Finished.BackgroundImage = My.Resources.white_hover
    End Sub

    Private Sub b_Finished_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_Finished.MouseLeave
        Me.b_Finished.BackgroundImage = My.Resources.white
    End Sub
    ''' <summary>
    ''' Forces a full repaint after every move of the window.
    ''' </summary>
    Private Sub SearchForm_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Move
        Me.Refresh()
    End Sub
End Class
