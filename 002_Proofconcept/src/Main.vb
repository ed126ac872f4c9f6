''' <summary>
''' Main window of a file scanner. The constructor shows a loading form and starts a background
''' thread that fills `drives`. `Main_Load` then resolves the special folders, reads or creates the
''' stored lists, reads the stored URL strings, offers to close other windowed programs and finally
''' closes the loading form. The Scan button first runs `validateScan`, which keeps a registry
''' counter that stops scans after the third. It then splits the typed paths into `GlobarVar.dris`
''' and opens the scanning dialog. Results saved earlier are read back through `ResultsBinder` into
''' the same `GlobarVar` and `temporary` fields that a scan fills, and the results form is shown.
''' </summary>
Public Class Main

#Region "Variable "
    ''' <summary>
    ''' Set by `validateScan` on each Scan click and read right after it. False means the trial
    ''' count is used up.
    ''' </summary>
    Private allowScan As Boolean = False
    Private loadingForm As New Loading(False)
    ''' <summary>
    ''' Runs `drive_load` off the UI thread. It is started in the constructor, so `drives` may still
    ''' be filling while the form loads.
    ''' </summary>
    Private OT As New Threading.Thread(New System.Threading.ThreadStart(AddressOf Me.drive_load))
    Public drives As New ArrayList
#End Region

    Private Const WM_NCHITTEST As Integer = &H84
    Private Const HTCLIENT As Integer = 1
    Private Const HTCAPTION As Integer = 2
    ''' <summary>
    ''' Reporting HTCAPTION for hits in the client area lets the user drag the borderless form by
    ''' its body.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case (m.Msg)
            Case WM_NCHITTEST
                MyBase.WndProc(m)
                If (m.Result = New IntPtr(HTCLIENT)) Then
                    m.Result = New IntPtr(HTCAPTION)
                End If
            Case Else
                ' The mask 65520 clears the low four bits of wParam, so 61490 And 65520 = 61488.
                ' The message is dropped without reaching the base handler whenever the masked
                ' value equals 61488 and m.Msg is 274.
                If (m.Msg = 274 AndAlso (m.WParam.ToInt32() And 65520) = 61488) Then Return
                MyBase.WndProc(m)
        End Select
    End Sub
    Private Sub select_scan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles select_scan.Click
        Dim pff As New FullVersion(2)
        pff.ShowDialog()
    End Sub

    Private Sub scan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scan.Click
        validateScan()

        If allowScan Then
            Dim exist As Boolean = False
            ' Stores the raw text before splitting, so `Main_Activated` can put it back into the
            ' box later.
            GlobarVar.path = selected_path.Text
            GlobarVar.dris = New ArrayList
            GlobarVar.dris.Clear()
            Dim delimiterChars() As Char = {""""c}
            If Not selected_path.Text = "" Then
                ' Paths may be quoted so several fit in one box. For `"C:\a" "D:\b"` the parts are
                ' "", "C:\a", " ", "D:\b" and "". Blank parts are skipped, which leaves "C:\a\"
                ' and "D:\b\".
                Dim words() As String = Me.selected_path.Text.Split(delimiterChars)
                Dim s As String
                For Each s In words
                    Dim split1 As String = s.Trim
                    ' Quotes around a path leave blank parts, which would become the drive root.
                    If split1 = "" Then Continue For
                    If Not split1.EndsWith("\") Then
                        split1 = split1 & "\"
                    End If
                    ' Every non-blank part is queued, even one that does not exist. `exist` only
                    ' needs one existing folder for the scan to start.
                    GlobarVar.dris.Add(split1)
                    If System.IO.Directory.Exists(split1) Then
                        exist = True
                    End If
                Next
            End If
            If exist Then
                ' The scan works from `config2`, so the current configuration is copied in just
                ' before the dialog opens.
                GlobarVar.config2 = GlobarVar.config
                Dim scan_form As New Scaning()
                scan_form.ShowDialog()
            Else
                MsgBox("URL entered does not exist. Please enter a new URL.", MsgBoxStyle.OkOnly)
            End If
        Else
            ' Reached when `validateScan` refuses the scan. This dialog is opened with argument 1,
            ' while the other two buttons use 2.
            Dim porn As New FullVersion(1)
            porn.ShowDialog()
        End If
    End Sub

    Public Sub New()
        MyBase.New()
        ' Shown before `InitializeComponent` so the loading form is visible while the controls are
        ' built and the drive thread runs. `Main_Load` closes it.
        loadingForm.Show()
        InitializeComponent()
        OT.Start()
    End Sub
    Private Sub Main_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Picks up any path that other forms stored in `GlobarVar.path` while this window was
        ' inactive.
        selected_path.Text = GlobarVar.path
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Pixels painted in the back color become see-through. Only the images and controls stay
        ' visible.
        TransparencyKey = BackColor

        Dim appname As String = "Proof_concept"
        ' These extensions are appended on every load of this form. Other code reads the list to
        ' decide which files are treated as text.
        GlobarVar.TextFileExt.Add(".txt")
        GlobarVar.TextFileExt.Add(".doc")
        GlobarVar.TextFileExt.Add(".rtf")
        GlobarVar.TextFileExt.Add(".htm")
        GlobarVar.TextFileExt.Add(".html")
        Dim processes() As Process = Process.GetProcesses
        Dim pcount As Integer = 0
        ' Counts processes that own a main window, leaving out explorer and this program's own
        ' name, compared case-insensitively. A process that exits mid-check throws and is skipped.
        For i As Integer = 0 To processes.Length - 1
            Try
                If processes(i).MainWindowHandle <> IntPtr.Zero And processes(i).ProcessName <> "explorer" And Not String.Equals(processes(i).ProcessName.Trim(), appname, StringComparison.InvariantCultureIgnoreCase) Then
                    pcount = pcount + 1
                End If
            Catch ex As Exception
                'Process has already exited.
            End Try
        Next

        ' Must run first, because the two files below are located through
        ' `temporary.aplication_data` and `temporary.exe_path`, which this call sets.
        special_folders()
        Try

            ' The file holds five ArrayLists written one after another. They must be read back in
            ' the same order they are written below, or the wrong list ends up in each field.
            Dim safe_address As String = temporary.aplication_data + "\safe.dat"
            If IO.File.Exists(safe_address) Then
                Dim safe_file As IO.FileStream
                safe_file = IO.File.Open(safe_address, IO.FileMode.OpenOrCreate)
                Try
                    Dim binary As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                    GlobarVar.Saflist = CType(binary.Deserialize(safe_file), ArrayList)
                    GlobarVar.ImageSafelist = CType(binary.Deserialize(safe_file), ArrayList)
                    GlobarVar.VideoSafelist = CType(binary.Deserialize(safe_file), ArrayList)
                    GlobarVar.AudioSafelist = CType(binary.Deserialize(safe_file), ArrayList)
                    GlobarVar.DisguisedSafelist = CType(binary.Deserialize(safe_file), ArrayList)
                Finally
                    safe_file.Close()
                End Try
            Else
                ' With no file yet, the current in-memory lists are written out, creating the file
                ' for the next start. A failure here is silently ignored.
                Try
                    Dim safe_file As IO.FileStream
                    safe_file = IO.File.Open(safe_address, IO.FileMode.OpenOrCreate)
                    Dim binary As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter

                    binary.Serialize(safe_file, GlobarVar.Saflist)
                    binary.Serialize(safe_file, GlobarVar.ImageSafelist)
                    binary.Serialize(safe_file, GlobarVar.VideoSafelist)
                    binary.Serialize(safe_file, GlobarVar.AudioSafelist)
                    binary.Serialize(safe_file, GlobarVar.DisguisedSafelist)
                    safe_file.Close()
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' Two strings are read in sequence, first into `web` and then into `three`. When the
            ' file is missing, both fields keep their existing values.
            Dim address As String = temporary.exe_path + "\urls.dat"
            If IO.File.Exists(address) Then
                Dim urlFile As IO.FileStream
                urlFile = IO.File.Open(address, IO.FileMode.OpenOrCreate)
                Try
                    Dim binary As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                    GlobarVar.web = CStr(binary.Deserialize(urlFile))
                    GlobarVar.three = CStr(binary.Deserialize(urlFile))
                Finally
                    urlFile.Close()
                End Try
            Else

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If pcount > 0 Then
            If System.Windows.Forms.MessageBox.Show("Porn Terminator Delete Porn Pro has detected " + pcount.ToString + " other application(s) running." + System.Environment.NewLine + "It is strongly recommended to close other applications while running Porn Terminator Delete Porn Pro." + System.Environment.NewLine & "Do you wish to close other running applications now?", "Continue?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                ' Reuses the process array taken at load time. Any process that has exited since,
                ' or that cannot be killed, throws and is skipped.
                For i As Integer = 0 To processes.Length - 1
                    Try
                        If processes(i).MainWindowHandle <> IntPtr.Zero And processes(i).ProcessName <> "explorer" And Not String.Equals(processes(i).ProcessName.Trim(), appname, StringComparison.InvariantCultureIgnoreCase) Then
                            processes(i).Kill()
                        End If
                    Catch ex As Exception
                        'Process has already exited. 
                    End Try
                Next
            End If
        End If
        ' Closed last, so the loading form stays up through all file reading and the prompt.
        loadingForm.Close()
    End Sub
    ''' <summary>
    ''' Adds a machine-wide Run entry pointing at the executable path with "Proof_concept" replaced
    ''' by "reminder". For example, "...\Proof_concept.exe" becomes "...\reminder.exe".
    ''' </summary>
    Private Sub addToStartup()
        Try
            Dim registry As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            Dim checkStartup As String = System.Windows.Forms.Application.ExecutablePath().ToString()
            checkStartup = checkStartup.Replace("Proof_concept", "reminder")

            Dim currentValue As String = CStr(registry.GetValue("ccFullVersionAlert"))
            ' The entry is written only when it is missing or differs. Any failure, such as
            ' missing write access to LocalMachine, is swallowed.
            If currentValue <> checkStartup Then
                registry.CreateSubKey("ccFullVersionAlert")
                registry.SetValue("ccFullVersionAlert", checkStartup)
            Else
            End If
        Catch ex As System.Exception
        End Try

        Try

        Catch ex As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when a response arrives for the fixed base address plus `str`. Error
    ''' statuses and network failures raise exceptions, which become False. The result has no
    ''' declared type, so callers convert it with `CBool`.
    ''' </summary>
    Private Function check_url(ByVal str As String)
        Dim myhh As System.Net.HttpWebRequest
        Dim s1 As System.Net.HttpWebResponse
        Dim uriString As String = "http://www.vendor.example/reminder/" + str

        Try
            myhh = CType(System.Net.HttpWebRequest.Create(uriString), System.Net.HttpWebRequest)
            s1 = CType(myhh.GetResponse, System.Net.HttpWebResponse)
            If myhh.HaveResponse Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Keeps a per-user counter in HKCU\TestKey\TestValue that moves missing→"1"→"2"→"3", one step
    ''' per Scan click. The first three clicks are allowed. From the fourth on, either the "3" value
    ''' or the marker file in the System folder refuses the scan.
    ''' </summary>
    Private Sub validateScan()

        Dim val As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\TestKey", "TestValue", Nothing))
        ' The marker file keeps the count exhausted even if the registry value is removed.
        If val = "3" Or System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\tul.dat") Then
            allowScan = False
        Else
            allowScan = True
            Select Case val
                Case "1"
                    val = "2"
                Case "2"
                    val = "3"
                Case Else
                    val = "1"
            End Select

            ' Reaching "3" happens on the third allowed scan. That scan still runs, but the marker
            ' file is created then, and the startup entry is added only if the remote check
            ' answers.
            If val = "3" Then
                Try
                    System.IO.File.Create(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\tul.dat")
                Catch ex As Exception
                End Try
                If CBool(check_url("r.txt")) Then
                    addToStartup()
                End If
            End If
            ' Any failure to store the counter is ignored. In that case the next click reads the
            ' old value again.
            Try
                My.Computer.Registry.CurrentUser.CreateSubKey("TestKey")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\TestKey", "TestValue", val)
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each folder is resolved in its own Try, so one failure leaves that `temporary` field unset
    ''' without stopping the others.
    ''' </summary>
    Public Sub special_folders()

        Try
            temporary.temporary_folder = System.Environment.GetFolderPath(Environment.SpecialFolder.InternetCache)

        Catch ex As Exception

        End Try
        Try
            temporary.cookie_folder = Environment.GetFolderPath(Environment.SpecialFolder.Cookies)
            ' Takes the name of the folder above the cookies folder. For "X:\A\B\Cookies" the
            ' first step gives "X:\A\B", and the second gives "B".
            temporary.username = temporary.cookie_folder.Substring(0, temporary.cookie_folder.LastIndexOf("\"))
            temporary.username = temporary.username.Substring(temporary.username.LastIndexOf("\") + 1)
        Catch ex As Exception
        End Try

        Try
            ' Creates the per-user data folder up front so the lists file can be written there in
            ' `Main_Load`.
            temporary.aplication_data = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Porn Terminator"
            System.IO.Directory.CreateDirectory(temporary.aplication_data)
        Catch ex As Exception
        End Try

        Try
            temporary.history = System.Environment.GetFolderPath(Environment.SpecialFolder.History)
        Catch ex As Exception
        End Try

        Try
            temporary.favorites = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
        Catch ex As Exception
        End Try

        Try
            ' The current directory is kept only when its path contains the program's folder name.
            ' Otherwise Program Files is used, preferring the " (x86)" folder when it exists.
            temporary.exe_path = Environment.CurrentDirectory
            If Not temporary.exe_path.Contains("Porn Terminator") Then
                Dim program_files As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
                If System.IO.Directory.Exists(program_files + " (x86)") Then
                    program_files = program_files + " (x86)"
                End If
                temporary.exe_path = program_files + "\Porn Terminator"
            End If
        Catch ex As Exception
        End Try
        Try
            temporary.desktop = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub button_config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_config.Click
        Dim cnf As New Configration_form
        cnf.Show()
    End Sub
    Private Sub button_config_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_config.MouseHover
        button_config.BackgroundImage = My.Resources.white_hover_long
    End Sub
    Private Sub button_config_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_config.MouseLeave
        button_config.BackgroundImage = My.Resources.white_long
    End Sub
    Private Sub button_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_about.Click
        Dim aboutForm As New About
        aboutForm.Show()
        Hide()
    End Sub

    Private Sub button_about_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_about.MouseHover
        button_about.BackgroundImage = My.Resources.white_hover_long
    End Sub
    Private Sub button_about_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_about.MouseLeave
        button_about.BackgroundImage = My.Resources.white_long
    End Sub

    Private Sub button_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_help.Click
        Dim CMD As String = "hh.exe"
        ' Opens one page inside the compiled help file through the `ms-its:` protocol. If hh.exe
        ' cannot start, the error is shown as a message.
        Dim args As String = "ms-its:" & temporary.exe_path & "\sbooks.chm::Porn Terminator Help\What is Porn Terminator\Books\What is Porn Terminator\sbookh.htm"
        Try
            System.Diagnostics.Process.Start(CMD, args)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub button_help_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_help.MouseHover
        button_help.BackgroundImage = My.Resources.white_hover
    End Sub
    Private Sub button_help_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_help.MouseLeave
        button_help.BackgroundImage = My.Resources.white
    End Sub

    Private Sub button_load_result_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_load_result.Click
        Dim frm As New Result_view
        OpenFileDialog1.Title = "OPen Results file..."
        OpenFileDialog1.Filter = "Result files (*.dat)|*.dat"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim urlFile As IO.FileStream = Nothing
            Try
                Dim address As String = OpenFileDialog1.FileName
                ' The reads below must follow the exact order in which a results file is written:
                ' seven ArrayLists, the URL and cookie arrays, two more ArrayLists, two counts, a
                ' time string and an Integer array.
                urlFile = IO.File.Open(address, IO.FileMode.OpenOrCreate)
                Dim binary As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                ' Restricts which types the file may bring back. A refused type raises a
                ' SerializationException, which the Catch below shows.
                binary.Binder = New ResultsBinder
                GlobarVar.PornImagFile.Clear()
                GlobarVar.PornImagFileName.Clear()
                GlobarVar.PornTextFile.Clear()
                GlobarVar.PornVideoFile.Clear()
                GlobarVar.PornVideoFileName.Clear()
                GlobarVar.PornAudioFileName.Clear()
                GlobarVar.DisguisedFile.Clear()
                GlobarVar.PornImagFile = CType(binary.Deserialize(urlFile), ArrayList)
                GlobarVar.PornImagFileName = CType(binary.Deserialize(urlFile), ArrayList)
                GlobarVar.PornTextFile = CType(binary.Deserialize(urlFile), ArrayList)
                GlobarVar.PornVideoFile = CType(binary.Deserialize(urlFile), ArrayList)
                GlobarVar.PornVideoFileName = CType(binary.Deserialize(urlFile), ArrayList)
                GlobarVar.PornAudioFileName = CType(binary.Deserialize(urlFile), ArrayList)
                GlobarVar.DisguisedFile = CType(binary.Deserialize(urlFile), ArrayList)
                temporary.urls = CType(binary.Deserialize(urlFile), temporary.URL())
                temporary.cooki = CType(binary.Deserialize(urlFile), temporary.Cookies())
                GlobarVar.PornTypedUrls = CType(binary.Deserialize(urlFile), ArrayList)
                GlobarVar.Porn_favs = CType(binary.Deserialize(urlFile), ArrayList)
                GlobarVar.file_count = CInt(binary.Deserialize(urlFile))
                GlobarVar.urls_count = CInt(binary.Deserialize(urlFile))
                GlobarVar.time = CStr(binary.Deserialize(urlFile))
                GlobarVar.counts = CType(binary.Deserialize(urlFile), Integer())
                urlFile.Close()
                MsgBox("Load Results has been done.", MsgBoxStyle.OkOnly)
            Catch ex As Exception
                MsgBox(ex.Message)
                ' On any failure the results form is not shown. Fields already assigned before the
                ' failure keep their new values.
                Exit Sub
            Finally
                If urlFile IsNot Nothing Then urlFile.Close()
            End Try
            ' Mirrors the Scan path, so the results form sees the current configuration in
            ' `config2`.
            GlobarVar.config2 = GlobarVar.config
            frm.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub button_load_result_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_load_result.MouseHover
        button_load_result.BackgroundImage = My.Resources.white_hover_long
    End Sub
    Private Sub button_load_result_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_load_result.MouseLeave
        button_load_result.BackgroundImage = My.Resources.white_long
    End Sub

    Private Sub Button_custom_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_custom_search.Click
        Dim pff As New FullVersion(2)
        pff.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on the background thread. It adds one `Drives.Drive` per logical drive to `drives`, and
    ''' `child` records what `SearchForm.CheckExists` reports for that drive's root.
    ''' </summary>
    Public Sub drive_load()
        Dim info As Drives.Drive
        info = New Drives.Drive
        Dim disc As New Class1.DiskCollection()
        If disc.Load() Then
            For Each driveInfo As Class1.DiskCollection.LogicalDriveInfo In disc
                Try

                    ' For a drive named "C" with description "Local Disk", `driveName` becomes "C:
                    ' Local Disk". Its first two characters plus "\" give "C:\" for the check.
                    info.driveName = driveInfo.Name.ToString + ": " + driveInfo.Description
                    info.driveTool = driveInfo.Name.ToString + ": "
                    If SearchForm.CheckExists(info.driveName.Substring(0, 2) + "\") Then
                        info.child = True
                    Else
                        info.child = False
                    End If
                    ' A drive that throws while being described is skipped, and the rest are still
                    ' added.
                    drives.Add(info)
                Catch ex As Exception

                End Try

            Next
        End If
        ' Fallback for when the collection fails to load or yields nothing: each letter from B to
        ' Z is probed by checking whether its root folder exists.
        If drives.Count = 0 Then
            Dim driveLetter As Char = "B"c
            Do
                Dim dPath As String = driveLetter & ":" & "\"
                If System.IO.Directory.Exists(dPath) Then
                    info.driveName = dPath
                    info.driveTool = driveLetter & ":" & " "
                    If SearchForm.CheckExists(info.driveName.Substring(0, 2) + "\") Then
                        info.child = True
                    Else
                        info.child = False
                    End If
                    drives.Add(info)
                End If
                ' Tested before incrementing, so Z is still probed and the loop ends right after
                ' it.
                If driveLetter = "Z"c Then Exit Do
                driveLetter = Chr(Asc(driveLetter) + 1)
            Loop
        End If
    End Sub

    Private Sub Button_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_exit.Click
        Me.Close()
    End Sub

    Private Sub scan_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles scan.MouseHover
        scan.BackgroundImage = My.Resources.green_hover
    End Sub
    Private Sub scan_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles scan.MouseLeave
        scan.BackgroundImage = My.Resources.green
    End Sub
    Private Sub select_scan_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles select_scan.MouseHover
        select_scan.BackgroundImage = My.Resources.blue_hover
    End Sub
    Private Sub select_scan_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles select_scan.MouseLeave
        select_scan.BackgroundImage = My.Resources.blue
    End Sub
    Private Sub Button_custom_search_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_custom_search.MouseHover
        Button_custom_search.BackgroundImage = My.Resources.blue_hover
    End Sub
    Private Sub Button_custom_search_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_custom_search.MouseLeave
        Button_custom_search.BackgroundImage = My.Resources.blue
    End Sub
    Private Sub button_exit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_exit.MouseHover
        button_exit.BackgroundImage = My.Resources.white_hover
    End Sub
    Private Sub button_exit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_exit.MouseLeave
        button_exit.BackgroundImage = My.Resources.white
    End Sub
    Private Sub button_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_close.Click
        Me.Close()
    End Sub

    Private Sub button_close_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_close.MouseHover
        button_close.BackgroundImage = My.Resources.bt_xclose_hover
    End Sub
    Private Sub button_close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_close.MouseLeave
        button_close.BackgroundImage = My.Resources.bt_xclose
    End Sub
    Private Sub button_minimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_minimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub button_minimize_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_minimize.MouseHover
        button_minimize.BackgroundImage = My.Resources.bt_minimize2_hover
    End Sub
    Private Sub button_minimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_minimize.MouseLeave
        button_minimize.BackgroundImage = My.Resources.bt_minimize
    End Sub

    Private Sub Main_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Move
        ' Repaints on every move, so the see-through areas set by `TransparencyKey` are redrawn at
        ' the new position.
        Me.Refresh()
    End Sub

    ''' <summary>Lets a results file bring back only the lists and records that a scan fills.</summary>
    Private Class ResultsBinder
        Inherits System.Runtime.Serialization.SerializationBinder
        ''' <summary>
        ''' Allows ArrayList, primitive types and types defined in this program's own assembly. A
        ''' name that cannot be resolved yields Nothing from `Type.GetType`, so it is refused too.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            Dim found As Type = Type.GetType(typeName & ", " & assemblyName)
            If found Is GetType(ArrayList) OrElse (found IsNot Nothing AndAlso (found.IsPrimitive OrElse found.Assembly Is GetType(Main).Assembly)) Then Return found
            Throw New System.Runtime.Serialization.SerializationException(typeName & " is not part of a results file.")
        End Function
    End Class
End Class
