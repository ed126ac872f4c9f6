Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests' one UI thread (the program has one too, and its default form instances are kept per
''' thread), the answers to the dialogs a test's action opens, and the files the tests scan.
''' </summary>
Public Module Ui
    Private host As Control
    Private ReadOnly ready As New ManualResetEvent(False)
    Private uiFailure As Exception
    ''' <summary>When set, called once with the scan's progress window; otherwise the scan runs on.</summary>
    Public ScanHook As Action(Of Form)

    Private Sub Start()
        If host IsNot Nothing Then Return
        Dim t As New Thread(Sub()
                                ' An exception in the UI thread's message loop fails the test that runs then.
                                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                AddHandler Application.ThreadException, Sub(sender, e) uiFailure = e.Exception
                                host = New Control
                                host.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>
    ''' Runs action on the UI thread. Each modal dialog it opens is answered in turn by answers
    ''' (Cancel once they run out); returns what each dialog said.
    ''' </summary>
    Public Function Run(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        Start()
        Dim seen As New List(Of String)
        Dim failure As Exception = Nothing
        host.Invoke(New MethodInvoker(
            Sub()
                Dim answered As New HashSet(Of Form)
                Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick,
                    Sub()
                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                            If Not f.Modal OrElse Not f.Visible OrElse answered.Contains(f) Then Continue For
                            If f.Name = "Scaning" Then
                                answered.Add(f)
                                If ScanHook IsNot Nothing Then ScanHook(f)
                                Continue For
                            End If
                            answered.Add(f)
                            seen.Add(Said(f))
                            If seen.Count <= answers.Length Then answers(seen.Count - 1)(f) Else f.DialogResult = DialogResult.Cancel
                        Next
                    End Sub
                timer.Start()
                Try
                    action()
                Catch ex As Exception
                    failure = ex
                Finally
                    timer.Dispose()
                End Try
            End Sub))
        If failure Is Nothing Then failure = uiFailure
        uiFailure = Nothing
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
        Return seen
    End Function

    ''' <summary>A message box's text, or the dialog's type with the text of its labels.</summary>
    Private Function Said(ByVal f As Form) As String
        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field IsNot Nothing Then Return CStr(field.GetValue(f))
        Return f.GetType().Name & ": " & String.Join(" ", Labels(f).Select(Function(l) l.Text))
    End Function

    Private Function Labels(ByVal c As Control) As IEnumerable(Of Label)
        Return c.Controls.OfType(Of Label).Concat(c.Controls.Cast(Of Control).SelectMany(Function(child) Labels(child)))
    End Function

    Public Function Answer(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>Clicks the dialog's control of that name.</summary>
    Public Function Press(ByVal name As String) As Action(Of Form)
        Return Sub(f) Click(f.Controls.Find(name, True)(0))
    End Function

    ''' <summary>Picks file in a file dialog, as the user types its name and presses Open.</summary>
    Public Function OpenFile(ByVal dialog As Func(Of FileDialog), ByVal file As String) As Action(Of Form)
        Dim part As Func(Of String, Control) = Function(name) CType(GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog()), Control)
        Return Sub(f)
                   part("fileNameComboBox").Text = file
                   Click(part("openSaveButton"))
               End Sub
    End Function

    ''' <summary>Chooses folder in a folder dialog, as the user picks it in the tree and presses OK.</summary>
    Public Function ChooseFolder(ByVal dialog As Func(Of FolderBrowserDialog), ByVal folder As String) As Action(Of Form)
        Return Sub(f)
                   GetType(FolderBrowserDialog).GetField("selectedPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(dialog(), folder)
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>A click as the user makes it, for buttons and for the panels the forms use as buttons.</summary>
    Public Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A right click as the mouse makes it: the right button goes down and comes up at (5, 5) on c.</summary>
    Public Sub RightClick(ByVal c As Control)
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each mouseMessage As Integer In {&H204, &H205}
            wndProc.Invoke(c, New Object() {Message.Create(c.Handle, mouseMessage, New IntPtr(If(mouseMessage = &H204, 2, 0)), New IntPtr(5 << 16 Or 5))})
        Next
    End Sub

    ''' <summary>Lets the UI thread work until done holds; False when it did not within the time.</summary>
    Public Function Pump(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 30) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            If done() Then Return True
            Thread.Sleep(20)
        Loop While Date.Now < until
        Return done()
    End Function

    ''' <summary>The program's main window (its default instance on the UI thread), shown.</summary>
    Public Function MainForm() As Proof_concept.Main
        Dim m As Proof_concept.Main = Proof_concept.My.MyProject.Forms.Main
        If Not m.Visible Then m.Show()
        Return m
    End Function

    ''' <summary>The name of the program's folders, as Main gives its application data folder.</summary>
    Public Function Product() As String
        Run(Sub() MainForm())
        Return Proof_concept.temporary.aplication_data.Substring(Proof_concept.temporary.aplication_data.LastIndexOf("\") + 1)
    End Function

    ''' <summary>Resets the trial's store, as only a test may: the registry count and the marker file.</summary>
    Public Sub ResetTrial()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("TestKey", False)
        File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\tul.dat")
    End Sub

    ''' <summary>The startup entry the program adds for the reminder (a key and a value of one name), made by the test.</summary>
    Public Function RunEntry() As Microsoft.Win32.RegistryKey
        Dim startup As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
        startup.CreateSubKey("ccFullVersionAlert")
        startup.SetValue("ccFullVersionAlert", "reminder.exe")
        Return startup
    End Function

    ''' <summary>Scans folder through Main's Scan button; returns the results window once it has settled.</summary>
    Public Function Scan(ByVal folder As String, ByVal ParamArray answers() As Action(Of Form)) As Proof_concept.Result_view
        Run(Sub()
                Dim m As Proof_concept.Main = MainForm()
                m.selected_path.Text = folder
                Click(m.scan)
            End Sub, answers)
        Return Settle(Proof_concept.GlobarVar.frm_result)
    End Function

    ''' <summary>The results window once its grids, thumbnails and internet count are filled.</summary>
    Public Function Settle(ByVal view As Proof_concept.Result_view) As Proof_concept.Result_view
        Dim loader As Thread = CType(GetType(Proof_concept.Result_view).GetField("OT", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(view), Thread)
        Run(Sub() Pump(Function() view.Visible AndAlso Not loader.IsAlive AndAlso view.p_enternet.Text.Contains("(")))
        Return view
    End Function

    Public Sub CloseForm(ByVal f As Form)
        Run(Sub() f.Close())
    End Sub

    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "pt-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>A noisy 300x300 JPEG of one colour (over 10 KB, so the skin scan looks at it).</summary>
    Public Sub Picture(ByVal file As String, ByVal colour As Color)
        Dim noise As New Random(7)
        Using b As New Bitmap(300, 300)
            For y As Integer = 0 To 299
                For x As Integer = 0 To 299
                    Dim d As Integer = noise.Next(-12, 13)
                    b.SetPixel(x, y, Color.FromArgb(Math.Max(0, Math.Min(255, colour.R + d)), Math.Max(0, Math.Min(255, colour.G + d)), Math.Max(0, Math.Min(255, colour.B + d))))
                Next
            Next
            b.Save(file, ImageFormat.Jpeg)
        End Using
    End Sub

    Public ReadOnly Skin As Color = Color.FromArgb(220, 170, 140)
    Public ReadOnly Grey As Color = Color.FromArgb(128, 128, 128)

    ''' <summary>A two-second video made by ffmpeg from a lavfi source (a test pattern unless given).</summary>
    Public Sub Video(ByVal file As String, Optional ByVal source As String = "testsrc=size=160x120:rate=10 -pix_fmt yuv420p")
        Dim p As Process = Process.Start(New ProcessStartInfo("ffmpeg", "-v error -y -f lavfi -i " & source & " -t 2 """ & file & """") With {.UseShellExecute = False})
        p.WaitForExit()
    End Sub

    ''' <summary>The five safe lists in the program's safe.dat: text, image, video, audio, disguised.</summary>
    Public Function SavedSafeLists() As List(Of ArrayList)
        Dim lists As New List(Of ArrayList)
        Using saved As FileStream = File.OpenRead(Proof_concept.temporary.aplication_data & "\safe.dat")
            Dim binary As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
            For list As Integer = 1 To 5
                lists.Add(CType(binary.Deserialize(saved), ArrayList))
            Next
        End Using
        Return lists
    End Function

    ''' <summary>Writes the history stand-in's store: one line a site, tab-separated.</summary>
    Public Sub History(ByVal ParamArray sites() As String)
        Dim store As String = UrlHistoryLibrary.UrlHistoryWrapperClass.StorePath
        Directory.CreateDirectory(Path.GetDirectoryName(store))
        File.WriteAllLines(store, sites.Select(Function(s) s & vbTab & "title" & vbTab & "2026-12-01 10:00:00" & vbTab & "2027-01-01 10:00:00" & vbTab & "0").ToArray())
    End Sub

    Public Function Paths(ByVal list As ArrayList) As List(Of String)
        Return list.Cast(Of Object).Select(Function(o) If(TypeOf o Is String, CStr(o), CStr(o.fileName))).ToList()
    End Function
End Module
