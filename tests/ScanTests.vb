Imports Proof_concept

''' <summary>
''' Each test runs a real scan of a fresh folder through Scan and then reads the shared GlobarVar
''' lists and counters that the scan filled, so every test depends on the reset done in the
''' constructor.
''' </summary>
Public Class ScanTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this reset runs before every test in the
    ''' class.
    ''' </summary>
    Public Sub New()
        ResetTrial()
        ' config2 is set from config so that every scan starts from the same settings, whatever an
        ' earlier test left behind.
        GlobarVar.config2 = GlobarVar.config
    End Sub

    <Fact>
    Public Sub Scan_fills_the_result_lists_and_leaves_the_harmless_out()
        Dim folder As String = NewFolder()
        Directory.CreateDirectory(IO.Path.Combine(folder, "sub"))
        Picture(IO.Path.Combine(folder, "skin.jpg"), Skin)
        Picture(IO.Path.Combine(folder, "grey.jpg"), Grey)
        ' A grey picture inside a subfolder proves two things: the walk descends into subfolders,
        ' and the name alone is enough to flag a file whose content would pass.
        Picture(IO.Path.Combine(folder, "sub", "hot babe.jpg"), Grey)
        Video(IO.Path.Combine(folder, "babe clip.avi"))
        Video(IO.Path.Combine(folder, "plain.avi"))
        History("http://www.pornhub-example.test/video", "http://www.weather.test/today")
        Dim view As Result_view = Scan(folder)
        Try
            ' The expected paths join the folder and the name with a backslash, because the scan
            ' reports paths in that form.
            Assert.Equal(New String() {folder & "\skin.jpg"}, Paths(GlobarVar.PornImagFile))
            Assert.Equal(New String() {folder & "\sub\hot babe.jpg"}, Paths(GlobarVar.PornImagFileName))
            Assert.Equal(New String() {folder & "\babe clip.avi"}, Paths(GlobarVar.PornVideoFileName))
            ' Counts 0 and 1 are totals for pictures and videos: 3 jpg and 2 avi files give 3, 2
            ' and a file_count of 5.
            Assert.Equal(3, GlobarVar.counts(0))
            Assert.Equal(2, GlobarVar.counts(1))
            Assert.Equal(5, GlobarVar.file_count)
            ' Single demands that exactly one history entry survives, so the weather address must
            ' be left out.
            Assert.Equal("http://www.pornhub-example.test/video", CType(GlobarVar.history_list.Cast(Of UrlHistoryLibrary.STATURL).Single(), UrlHistoryLibrary.STATURL).URL)
            Assert.Equal("0", GlobarVar.history_list_text(0))
            Assert.NotEqual("", GlobarVar.history_list_text(1))
            Assert.Matches("^\d+:\d\d:\d\d$", GlobarVar.time)
            Assert.True(view.Visible)
        Finally
            ' The view is closed in Finally so that a failed assertion does not leave a window
            ' open for the next test.
            CloseForm(view)
        End Try
    End Sub

    <Fact>
    Public Sub A_second_scan_keeps_none_of_the_first()
        Dim first As String = NewFolder()
        Picture(IO.Path.Combine(first, "skin.jpg"), Skin)
        Picture(IO.Path.Combine(first, "babe.jpg"), Grey)
        History("http://www.pornhub-example.test/video")
        CloseForm(Scan(first))
        Assert.Equal(1, GlobarVar.PornImagFile.Count)
        ' History is called with no addresses so that the second scan finds no browsing history
        ' either.
        History()
        Dim view As Result_view = Scan(NewFolder())
        CloseForm(view)
        Assert.Empty(GlobarVar.PornImagFile)
        Assert.Empty(GlobarVar.PornImagFileName)
        Assert.Empty(GlobarVar.ImagFile)
        Assert.Empty(GlobarVar.history_list)
        Assert.Equal(0, GlobarVar.file_count)
        Assert.Equal(0, GlobarVar.counts(0))
    End Sub

    <Fact>
    Public Sub A_repeated_picture_is_listed_once_with_its_copies()
        Dim folder As String = NewFolder()
        Picture(IO.Path.Combine(folder, "a.jpg"), Skin)
        File.Copy(IO.Path.Combine(folder, "a.jpg"), IO.Path.Combine(folder, "b.jpg"))
        CloseForm(Scan(folder))
        Dim flagged As PornOpject.PornImage = GlobarVar.PornImagFile.Cast(Of PornOpject.PornImage).Single()
        ' Which copy becomes fileName and which goes into repeated depends on walk order, so both
        ' names are sorted before comparing. repeated carries a trailing double quote, which is
        ' trimmed off first.
        Dim names As String() = {flagged.fileName, flagged.repeated.TrimEnd(""""c)}
        Array.Sort(names)
        Assert.Equal(New String() {folder & "\a.jpg", folder & "\b.jpg"}, names)
        Assert.EndsWith("""", flagged.repeated)
    End Sub

    <Fact>
    Public Sub Stop_ends_the_walk_early_and_shows_what_was_scanned()
        Dim folder As String = NewFolder()
        Picture(IO.Path.Combine(folder, "0.jpg"), Skin)
        For i As Integer = 1 To 39
            File.Copy(IO.Path.Combine(folder, "0.jpg"), IO.Path.Combine(folder, i & ".jpg"))
        Next
        ' The hook receives the scanning form and presses its stop button.
        ScanHook = Sub(f) Click(f.Controls.Find("Button_stop", True)(0))
        Try
            Dim view As Result_view = Scan(folder)
            Assert.True(view.Visible)
            CloseForm(view)
        Finally
            ' The hook is cleared in Finally so that no later scan is stopped.
            ScanHook = Nothing
        End Try
        ' A file_count of at most 39 out of 40 files shows that the walk ended before it finished.
        Assert.InRange(GlobarVar.file_count, 0, 39)
    End Sub

    <Fact>
    Public Sub Three_free_scans_then_the_purchase_prompt()
        Dim folder As String = NewFolder()
        For i As Integer = 1 To 3
            CloseForm(Scan(folder))
        Next
        Dim said As List(Of String) = Run(Sub() Click(MainForm().scan))
        ' The single recorded line names FullVersion before its first colon.
        Assert.Equal("FullVersion", said.Single().Split(":"c)(0))
        Assert.Contains("limited to 3 Free Scans", said.Single())
    End Sub

    <Fact>
    Public Sub An_empty_or_missing_path_is_refused()
        ' The blanks that quotes leave around a path name no folder. Should a walk start, it is
        ' stopped at once.
        ScanHook = Sub(f) Click(f.Controls.Find("Button_stop", True)(0))
        Try
            For Each folder As String In {"", IO.Path.Combine(NewFolder(), "gone"), """" & IO.Path.Combine(NewFolder(), "gone") & """"}
                Dim said As List(Of String) = Run(Sub()
                                                      MainForm().selected_path.Text = folder
                                                      Click(MainForm().scan)
                                                  End Sub)
                ' Every one of the three inputs yields exactly this one message and nothing else.
                Assert.Equal({"URL entered does not exist. Please enter a new URL."}, said)
            Next
        Finally
            ScanHook = Nothing
        End Try
    End Sub
End Class
