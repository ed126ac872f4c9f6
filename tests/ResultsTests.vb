Imports System.Drawing
Imports Proof_concept

''' <summary>The results window as the user works it, after a scan of a prepared folder.</summary>
Public Class ResultsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test scans its own new
    ''' picture folder and cache folder.
    ''' </summary>
    Private ReadOnly folder As String = NewFolder()
    Private ReadOnly cache As String = NewFolder()
    ''' <summary>
    ''' Holds the last window Results made, so Dispose can close it when a test leaves it open.
    ''' </summary>
    Private view As Result_view

    ''' <summary>
    ''' Four pictures go into the folder: skin1.jpg drawn with Skin, copy.jpg as its byte-for-byte
    ''' copy, and two drawn with Grey. That makes the "4 files" the summary test expects. Later
    ''' tests expect copy.jpg to go with skin1.jpg when skin1.jpg is deleted.
    ''' </summary>
    Public Sub New()
        ResetTrial()
        GlobarVar.config2 = GlobarVar.config
        Picture(IO.Path.Combine(folder, "skin1.jpg"), Skin)
        File.Copy(IO.Path.Combine(folder, "skin1.jpg"), IO.Path.Combine(folder, "copy.jpg"))
        Picture(IO.Path.Combine(folder, "hot babe.jpg"), Grey)
        Picture(IO.Path.Combine(folder, "grey.jpg"), Grey)
        History("http://www.pornhub-example.test/video", "http://www.weather.test/today")
        ' Only page.htm holds the searched words, with 120 dashes before them and 200 after.
        ' news.htm has none of them, so only the first cache entry is expected in the URL grid.
        File.WriteAllText(IO.Path.Combine(cache, "page.htm"), New String("-"c, 120) & " free porn and sex, nude girls " & New String("-"c, 200))
        File.WriteAllText(IO.Path.Combine(cache, "news.htm"), "quiet news")
        ' IndexPath lies under the user's ApplicationData folder, not under a test folder, so its
        ' directory is made first. File.WriteAllLines does not create folders.
        Dim store As String = WinInet.UrlCache.IndexPath
        Directory.CreateDirectory(IO.Path.GetDirectoryName(store))
        ' Each line needs all four tab-separated fields, because TextStore.Rows(IndexPath, 4)
        ' skips shorter lines. The count must parse with CInt, and the date must match
        ' TextStore.DateFormat exactly, or ParseDate throws.
        File.WriteAllLines(store, {"http://www.sexsite.test/page.htm" & vbTab & IO.Path.Combine(cache, "page.htm") & vbTab & "3" & vbTab & "2026-12-10 10:00:00",
                                   "http://www.news.test/news.htm" & vbTab & IO.Path.Combine(cache, "news.htm") & vbTab & "1" & vbTab & "2026-12-10 10:00:00"})
    End Sub

    ''' <summary>
    ''' The scan reads the folder as it is at this call. Tests that add files with Pictures, Video
    ''' or History must do so before calling it.
    ''' </summary>
    Private Function Results() As Result_view
        view = Scan(folder)
        Return view
    End Function

    ''' <summary>
    ''' Some tests close or dispose the window themselves, so it is closed here only if it is still
    ''' alive. The cache index is deleted because every test shares its path.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If view IsNot Nothing AndAlso Not view.IsDisposed Then CloseForm(view)
        File.Delete(WinInet.UrlCache.IndexPath)
    End Sub

    ''' <summary>Makes skin2.jpg up to skin{last}.jpg: the same picture as skin1.jpg, each with other bytes at its end.</summary>
    Private Sub Pictures(ByVal last As Integer)
        ' Starts at 2 because skin1.jpg already exists. Each file gets its number appended, so its
        ' bytes differ from skin1.jpg and from every other file. This keeps each one from counting
        ' as a copy the way copy.jpg does. Pictures(30) adds 29 files, giving 30 skin rows plus
        ' "hot babe.jpg", 31 in all.
        For i As Integer = 2 To last
            Dim name As String = IO.Path.Combine(folder, "skin" & i & ".jpg")
            File.Copy(IO.Path.Combine(folder, "skin1.jpg"), name)
            File.AppendAllText(name, i.ToString)
        Next
    End Sub

    ''' <summary>The picture tiles of a view panel: five controls a tile after the count label.</summary>
    Private Shared Function Tiles(ByVal panel As Panel) As List(Of Panel)
        ' Control 0 is the count label, and tile k's panel sits at 2 + 5k. Integer division counts
        ' the whole tiles: 11 controls give (11 - 1) \ 5 = 2 tiles, at indexes 2 and 7.
        Return Enumerable.Range(0, (panel.Controls.Count - 1) \ 5).Select(Function(k) CType(panel.Controls(2 + 5 * k), Panel)).ToList()
    End Function

    ''' <summary>
    ''' The rating label is the control just before tile k's panel.
    ''' </summary>
    Private Shared Function Rating(ByVal panel As Panel, ByVal k As Integer) As String
        Return panel.Controls(1 + 5 * k).Text
    End Function

    ''' <summary>
    ''' The check box is the last of tile k's five controls. Index 3 + 5k is the marker whose
    ''' BackColor the click tests read.
    ''' </summary>
    Private Shared Function Check(ByVal panel As Panel, ByVal k As Integer) As CheckBox
        Return CType(panel.Controls(5 + 5 * k), CheckBox)
    End Function

    <Fact>
    Public Sub Summary_shows_counts_time_and_what_was_not_scanned()
        ' The folder holds four pictures. The tab shows two detections: skin1.jpg by colour and
        ' "hot babe.jpg" by name. Audio and text were not part of this scan.
        Results()
        Assert.Contains("Files Scanned is: 4 files.", view.Label_summary.Text)
        Assert.Contains("The Scanning Time is " & GlobarVar.time, view.Label_summary.Text)
        Assert.StartsWith("4 Images scanned in the selected path." & Environment.NewLine & "1 were detected", view.Label_image.Text)
        Assert.EndsWith("(2 Detected)", view.p_image.Text)
        Assert.EndsWith("(Not Scanned)", view.p_audio.Text)
        Assert.EndsWith("(Not Scanned)", view.p_text.Text)
        Assert.StartsWith("Audio Scan was not selected", view.Label1_audio.Text)
        Assert.Equal("2 Porn webs are found", view.Label_internet.Text)
    End Sub

    <Fact>
    Public Sub Images_found_by_skin_and_by_name_show_as_thumbnails()
        ' grey.jpg matches neither by colour nor by name, so two tiles remain. Their thumbnails
        ' are 300 pixels wide, and the name match sits in grid row 1 after skin1.jpg.
        Results()
        Run(Sub()
                Dim shown As List(Of Panel) = Tiles(view.Panel_image_view)
                Assert.Equal(2, shown.Count)
                Assert.True(shown.All(Function(t) t.BackgroundImage.Width = 300))
                Assert.Equal("High", Rating(view.Panel_image_view, 0))
                Assert.Equal("hot babe.jpg", view.datagrid_image1.Rows(1).Cells(0).Value)
                Assert.Equal("Page 1 of 1", view.Label_image_page_count.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Images_page_when_there_are_more_than_a_page()
        ' The test does not fix the page size. It only asks for 1 to 30 tiles on page one, and for
        ' the rest, capped at one page, on page two. With 20 a page, page two holds Math.Min(20,
        ' 11) = 11.
        Pictures(30)
        Results()
        Run(Sub()
                Dim first As Integer = Tiles(view.Panel_image_view).Count
                Assert.Equal(31, view.datagrid_image1.Rows.Count)
                Assert.InRange(first, 1, 30)
                Assert.True(view.Button_image_next.Enabled)
                Click(view.Button_image_next)
                Assert.Equal("2", view.Label_image_page_no.Text)
                Dim second As List(Of Panel) = Tiles(view.Panel_image_view)
                Assert.Equal(Math.Min(first, 31 - first), second.Count)
                Click(view.Button_image_first)
                ' Going back to page one must rebuild the same number of tiles.
                Assert.Equal(first, Tiles(view.Panel_image_view).Count)
                ' The tiles of the page left are gone for good: their pictures are disposed.
                Assert.True(second.All(Function(t) t.IsDisposed))
            End Sub)
    End Sub

    <Fact>
    Public Sub A_click_marks_a_tile_and_select_all_and_none_mark_them_all()
        ' skin1.jpg, skin2.jpg, skin3.jpg and "hot babe.jpg" give at least the three tiles checked
        ' below.
        Pictures(3)
        Results()
        Run(Sub()
                Dim panel As Panel = view.Panel_image_view
                Click(Tiles(panel)(1))
                Assert.True(Check(panel, 1).Checked)
                ' Tile 1's marker is control 3 + 5 = 8, and it turns red when the tile is checked.
                Assert.Equal(Color.Red, panel.Controls(3 + 5).BackColor)
                Assert.False(Check(panel, 0).Checked)
                view.menu_image_select.PerformClick()
                Assert.True(Enumerable.Range(0, 3).All(Function(k) Check(panel, k).Checked))
                view.menu_image_selectnon.PerformClick()
                ' Select none must also put every marker back to Transparent, not just clear the
                ' check boxes.
                Assert.True(Enumerable.Range(0, 3).All(Function(k) Not Check(panel, k).Checked AndAlso panel.Controls(3 + 5 * k).BackColor = Color.Transparent))
            End Sub)
    End Sub

    <Fact>
    Public Sub Open_shows_the_picture_and_its_properties_in_the_viewer()
        Results()
        Dim width As Integer
        ' The viewer form opened by menu_image_open reaches the second delegate, which reads its
        ' picture width and closes it. The one message collected is the properties text, which
        ' includes the file's byte length.
        Dim said As List(Of String) = Run(Sub()
                                              RightClick(Tiles(view.Panel_image_view)(0))
                                              view.menu_image_open.PerformClick()
                                          End Sub, Sub(f)
                                                       width = CType(f, Proof_concept.Image).Panel1.BackgroundImage.Width
                                                       f.Close()
                                                   End Sub)
        Assert.Equal(300, width)
        Assert.Contains("Obscenity", said.Single())
        Assert.Contains("Size                 " & New FileInfo(IO.Path.Combine(folder, "skin1.jpg")).Length & " Byte", said.Single())
    End Sub

    <Fact>
    Public Sub Copy_puts_the_checked_pictures_into_the_chosen_folder()
        Results()
        Dim target As String = NewFolder()
        ' Tile 1 is checked first, so the right click must be what unchecks it. Only row 0's file
        ' may then reach the target folder.
        Dim said As List(Of String) = Run(Sub()
                                              Click(Tiles(view.Panel_image_view)(1))
                                              ' A right click opens the menu and leaves the tile under the mouse alone checked.
                                              RightClick(Tiles(view.Panel_image_view)(0))
                                              Assert.True(view.menu_image.Visible)
                                              Assert.True(Check(view.Panel_image_view, 0).Checked)
                                              Assert.False(Check(view.Panel_image_view, 1).Checked)
                                              view.menu_image_copy.PerformClick()
                                          End Sub, ChooseFolder(Function() view.FolderBrowserDialog1, target), Answer(DialogResult.OK))
        Assert.Equal("Process completed Successfully.", said.Last())
        Assert.Equal({CStr(view.datagrid_image1.Rows(0).Cells(0).Value)}, Directory.GetFiles(target).Select(Function(f) IO.Path.GetFileName(f)))
    End Sub

    <Fact>
    Public Sub Delete_removes_the_picture_its_copies_its_tile_and_its_row()
        Results()
        ' The name match has no copies of its own: only its file goes.
        Run(Sub()
                RightClick(Tiles(view.Panel_image_view)(1))
                view.menu_image_delete.PerformClick()
            End Sub, Answer(DialogResult.Yes), Answer(DialogResult.OK))
        Assert.False(File.Exists(IO.Path.Combine(folder, "hot babe.jpg")))
        Assert.True(File.Exists(IO.Path.Combine(folder, "copy.jpg")))
        Assert.Single(Tiles(view.Panel_image_view))
        ' Deleting skin1.jpg also removes copy.jpg. grey.jpg was never detected, so it stays.
        Dim said As List(Of String) = Run(Sub()
                                              RightClick(Tiles(view.Panel_image_view)(0))
                                              view.menu_image_delete.PerformClick()
                                          End Sub, Answer(DialogResult.Yes), Answer(DialogResult.OK))
        Assert.Equal({"Are you sure you want to delete the selected files?", "Deletion performed successfully."}, said)
        Assert.False(File.Exists(IO.Path.Combine(folder, "skin1.jpg")))
        Assert.False(File.Exists(IO.Path.Combine(folder, "copy.jpg")))
        Assert.True(File.Exists(IO.Path.Combine(folder, "grey.jpg")))
        Assert.Equal(0, view.datagrid_image1.Rows.Count)
        Assert.Empty(Tiles(view.Panel_image_view))
        ' GlobarVar.PornImagFile is shared state, and the deletion must empty it along with the
        ' grid.
        Assert.Empty(GlobarVar.PornImagFile)
    End Sub

    <Fact>
    Public Sub The_safe_list_takes_a_picture_and_gives_it_back_and_is_saved_on_close()
        Results()
        ' Cell 3 of the row holds the path that goes onto the safe list, while cell 0 shows the
        ' "Safe List*" mark.
        Dim picture As String = CStr(view.datagrid_image1.Rows(0).Cells(3).Value)
        Run(Sub()
                RightClick(Tiles(view.Panel_image_view)(0))
                view.menu_image_safe.PerformClick()
            End Sub, Answer(DialogResult.Yes))
        Assert.Contains(picture, GlobarVar.ImageSafelist.Cast(Of String))
        Assert.Equal("Safe List*", view.datagrid_image1.Rows(0).Cells(0).Value)
        Run(Sub()
                RightClick(Tiles(view.Panel_image_view)(0))
                view.menu_image_removesafe.PerformClick()
            End Sub, Answer(DialogResult.Yes))
        Assert.DoesNotContain(picture, GlobarVar.ImageSafelist.Cast(Of String))
        Run(Sub()
                RightClick(Tiles(view.Panel_image_view)(0))
                view.menu_image_safe.PerformClick()
            End Sub, Answer(DialogResult.Yes))
        ' Adding the picture back before closing checks what the window saves on close. Element 1
        ' of SavedSafeLists is the picture list.
        CloseForm(view)
        Assert.Contains(picture, SavedSafeLists()(1).Cast(Of String))
        ' GlobarVar.ImageSafelist outlives this test's window, so it is emptied to keep the next
        ' test clean.
        GlobarVar.ImageSafelist.Clear()
    End Sub

    <Fact>
    Public Sub Properties_tell_of_the_checked_picture()
        Results()
        Dim said As List(Of String) = Run(Sub()
                                              RightClick(Tiles(view.Panel_image_view)(0))
                                              view.menu_image_properties.PerformClick()
                                          End Sub)
        Assert.Contains("Type                JPG", said.Single())
    End Sub

    <Fact>
    Public Sub With_nothing_checked_the_picture_menu_asks_for_a_selection()
        ' With no tile checked, each of the four items only asks for a selection. skin1.jpg must
        ' still exist afterwards.
        Results()
        Dim said As List(Of String) = Run(Sub()
                                              view.menu_image_copy.PerformClick()
                                              view.menu_image_delete.PerformClick()
                                              view.menu_image_safe.PerformClick()
                                              view.menu_image_removesafe.PerformClick()
                                          End Sub)
        Assert.Equal({"Select an image to Copy to..!", "Select an image to Delete..!", "Select an image to add to the safe list..!", "Select an image to remove from the safe list..!"}, said)
        Assert.True(File.Exists(IO.Path.Combine(folder, "skin1.jpg")))
    End Sub

    <Fact>
    Public Sub Videos_found_by_skin_and_by_name_show_a_still_and_open_in_the_player()
        ' The clip's frames are 160 by 120, so its still is expected to be 160 wide.
        ' porn_movie.mp4 is found by its name alone.
        Video(IO.Path.Combine(folder, "skin clip.avi"), "color=c=0xDCAA8C:size=160x120:rate=10 -vf noise=alls=20:allf=t")
        Video(IO.Path.Combine(folder, "porn_movie.mp4"))
        Results()
        Dim played As String = Nothing
        Run(Sub()
                ' Setting SelectedItem sets SelectedTab. Outside BeginInit/EndInit, the
                ' SimpleTabControl then raises ActivatedTab on p_video, which fills the video
                ' page.
                view.SimpleTabControl1.SelectedItem = view.p_video
                Dim stills As List(Of Panel) = Tiles(view.Panel_video_view)
                Assert.Equal(2, stills.Count)
                Assert.True(stills.All(Function(t) t.BackgroundImage.Width = 160))
                Click(stills(1))
                RightClick(stills(0))
                Assert.True(view.menu_video.Visible)
                Assert.False(Check(view.Panel_video_view, 1).Checked)
                view.menu_video_open.PerformClick()
            End Sub, Sub(f)
                         played = CType(f, Player).AxWindowsMediaPlayer1.URL
                         f.Close()
                     End Sub)
        ' The path is built with "\". AxWindowsMediaPlayer.URL returns the string it was given
        ' unchanged, and only FrameGrabber turns "\" into "/" for ffmpeg.
        Assert.Equal(folder & "\skin clip.avi", played)
        ' Delete answered Cancel leaves the page with its own tiles, and a click still marks one.
        Run(Sub()
                RightClick(Tiles(view.Panel_video_view)(0))
                view.menu_video_delete.PerformClick()
            End Sub, Answer(DialogResult.Cancel))
        Run(Sub()
                ' Cancel must leave both tiles: the count label plus five controls for each of the
                ' two tiles.
                Assert.Equal(1 + 5 * 2, view.Panel_video_view.Controls.Count)
                Click(Tiles(view.Panel_video_view)(1))
                Assert.True(Check(view.Panel_video_view, 1).Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub Internet_lists_the_cached_sites_and_their_files_and_deletes_them()
        Results()
        Dim page As String = IO.Path.Combine(cache, "page.htm")
        Dim said As List(Of String) = Run(Sub()
                                              ' Only the cache entry whose page holds the searched
                                              ' words is listed. Cell 1 is its host and cell 3 the
                                              ' words found.
                                              view.SimpleTabControl1.SelectedItem = view.p_enternet
                                              Assert.Equal(1, view.DataGridView_url.Rows.Count)
                                              Assert.Equal("www.sexsite.test", view.DataGridView_url.Rows(0).Cells(1).Value)
                                              Assert.Contains("porn", CStr(view.DataGridView_url.Rows(0).Cells(3).Value))
                                              Assert.Equal("page.htm", view.DataGridView_url_info.Rows(0).Cells(1).Value)
                                              Click(view.CheckBox_internet_temporary)
                                              Assert.True(view.Panel_temporary_internet.Visible)
                                              view.menu_internet_select.PerformClick()
                                              ' Cell 0 is the tick column, and ticking it selects
                                              ' page.htm for deletion.
                                              view.DataGridView_url_info.Rows(0).Cells(0).Value = True
                                              view.menu_internet_delete.PerformClick()
                                          End Sub, Answer(DialogResult.Yes), Answer(DialogResult.OK))
        Assert.Equal("Process completed Successfully.", said.Last())
        Assert.False(File.Exists(page))
        Assert.True(File.Exists(IO.Path.Combine(cache, "news.htm")))
    End Sub

    <Fact>
    Public Sub Internet_lists_show_the_first_20_results_only()
        ' The 21 sites go into both the history and the cache index. File.WriteAllLines replaces
        ' the two entries the constructor wrote.
        Dim sites As IEnumerable(Of String) = Enumerable.Range(1, 21).Select(Function(i) "http://www.sex" & i & ".test/")
        History(sites.ToArray())
        File.WriteAllLines(WinInet.UrlCache.IndexPath, sites.Select(Function(s) s & "a.htm" & vbTab & IO.Path.Combine(cache, "news.htm") & vbTab & "1" & vbTab & "2026-12-10 10:00:00").ToArray())
        Results()
        Run(Sub()
                view.SimpleTabControl1.SelectedItem = view.p_enternet
                For Each grid As DataGridView In {view.DataGridView_url, view.DataGridView_internet_history}
                    Assert.Equal(21, grid.Rows.Count)
                    ' Row 19 is the twentieth site, and row 20 holds the notice instead of the
                    ' twenty-first.
                    Assert.Contains("www.sex20.test", CStr(grid.Rows(19).Cells(1).Value))
                    Assert.Equal("The Free Scan is limited to displaying the first 20 results", grid.Rows(20).Cells(1).Value)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Internet_history_is_listed_and_its_entries_are_deleted_from_the_store()
        Results()
        Dim said As List(Of String) = Run(Sub()
                                              view.SimpleTabControl1.SelectedItem = view.p_enternet
                                              Dim grid As DataGridView = view.DataGridView_internet_history
                                              ' The weather URL is in the store but does not
                                              ' match, so only one row appears.
                                              Assert.Equal("http://www.pornhub-example.test/video", grid.Rows.Cast(Of DataGridViewRow).Single().Cells(1).Value)
                                              ' A right click on a row ticks it and opens the menu beside it.
                                              GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid,
                                                  {New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))})
                                              Assert.True(view.menu_internet.Visible)
                                              view.menu_internet.Close()
                                              Assert.True(CBool(grid.Rows(0).Cells(0).Value))
                                              view.menu_internet_selectnon.PerformClick()
                                              Assert.False(CBool(grid.Rows(0).Cells(0).Value))
                                              view.menu_internet_select.PerformClick()
                                              view.menu_internet_open.PerformClick()
                                              view.menu_internet_delete.PerformClick()
                                          End Sub, Answer(DialogResult.OK), Answer(DialogResult.Yes), Answer(DialogResult.OK))
        Assert.Equal("Process completed Successfully.", said.Last())
        Assert.Empty(view.DataGridView_internet_history.Rows)
        ' DeleteHistoryEntry rewrites history.txt, keeping only the lines whose first field
        ' differs from the deleted URL.
        Assert.Equal({"http://www.weather.test/today"}, File.ReadAllLines(UrlHistoryLibrary.UrlHistoryWrapperClass.StorePath).Select(Function(l) l.Split(ControlChars.Tab)(0)))
    End Sub

    <Fact>
    Public Sub The_demo_locks_show_the_full_version_prompt_and_change_nothing()
        Results()
        ' Each of these controls must answer a click with one prompt and do nothing else.
        Dim locks As Control() = {view.CheckBox_internet_cooki, view.CheckBox_internet_favorite, view.CheckBox_internet_typed_urls,
                                  view.sort_alph_image, view.sort_data_image, view.sort_obsc_image, view.sort_path_image, view.sort_size_image, view.sort_type_image,
                                  view.sort_alph_video, view.sort_date_video, view.sort_obsc_video, view.sort_path_video, view.sort_size_video, view.sort_type_video,
                                  view.Button_image_action, view.Button_video_action, view.Button_internet_action, view.Button_audio_action,
                                  view.b_save_result, view.button_select, view.button_deselect, view.button_delete_select, view.button_delete_all}
        Dim said As List(Of String) = Run(Sub()
                                              For Each page As Boot.UI.SimpleTabPage In {view.p_text, view.p_audio, view.p_disguised}
                                                  view.SimpleTabControl1.SelectedItem = page
                                                  ' Locked pages refuse selection, so p_image stays
                                                  ' selected and each refusal adds one prompt.
                                                  Assert.Same(view.p_image, view.SimpleTabControl1.SelectedItem)
                                              Next
                                              For Each c As Control In locks
                                                  Click(c)
                                              Next
                                              Dim viewer As New Proof_concept.Image(folder & "\skin1.jpg", folder & "\skin1.jpg", "")
                                              viewer.Show()
                                              Click(viewer.Button_delete)
                                          End Sub)
        ' That is three prompts for the pages, one per lock, and one for the viewer's delete
        ' button.
        Assert.Equal(3 + locks.Length + 1, said.Count)
        Assert.All(said, Sub(s) Assert.StartsWith("FullVersion: Feature not available in the demo version", s))
        Assert.True(File.Exists(IO.Path.Combine(folder, "skin1.jpg")))
        Assert.Equal(1, GlobarVar.PornImagFile.Count)
    End Sub

    <Fact>
    Public Sub Help_opens_the_topic_of_the_page_shown()
        Dim bin As String = NewFolder()
        Dim asked As String = IO.Path.Combine(bin, "asked.txt")
        ' A fake hh.exe, placed first on PATH, records its arguments in asked.txt. chmod makes the
        ' script executable.
        File.WriteAllText(IO.Path.Combine(bin, "hh.exe"), "#!/bin/sh" & vbLf & "printf '%s\n' ""$*"" >> """ & asked & """" & vbLf)
        Process.Start("chmod", "+x """ & IO.Path.Combine(bin, "hh.exe") & """").WaitForExit()
        Dim searched As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", bin & ":" & searched)
        Try
            Results()
            Run(Sub()
                    Click(view.B_result_help)
                    view.SimpleTabControl1.SelectedItem = view.p_video
                    Click(view.B_result_help)
                End Sub)
            CloseForm(view)
            Dim config As Configration_form = Nothing
            Run(Sub()
                    Click(MainForm().button_help)
                    config = New Configration_form
                    config.Show()
                    Click(config.button_help)
                    config.Close()
                End Sub)
            ' Four help calls are expected: two from the results pages, one from Main and one from
            ' Configration_form. Pump waits up to 10 for all four lines, since the processes run
            ' on their own.
            Assert.True(Pump(Function() File.Exists(asked) AndAlso File.ReadAllLines(asked).Length = 4, 10))
            ' Mono splits the arguments as a POSIX shell does, so the backslashes of the topics do not reach hh.exe.
            Dim topics As String() = File.ReadAllLines(asked).Select(Function(l) l.Substring(l.IndexOf("::") + 2)).OrderBy(Function(t) t).ToArray()
            Dim folders As String = Product()
            Assert.Equal(New String() {folders & " Help\Configuration Menus\Books\Multimedia Preferences\sbookh.htm",
                          folders & " Help\What is " & folders & "\Books\Image Results\sbookh.htm",
                          folders & " Help\What is " & folders & "\Books\Video Results\sbookh.htm",
                          folders & " Help\What is " & folders & "\Books\What is " & folders & "\sbookh.htm"}.Select(Function(t) t.Replace("\", "")), topics)
        Finally
            ' PATH is restored even when an assertion fails, so later tests do not find the fake
            ' hh.exe.
            Environment.SetEnvironmentVariable("PATH", searched)
        End Try
    End Sub

    <Fact>
    Public Sub New_search_closes_the_results_and_shows_Main_again()
        Results()
        Run(Sub()
                ' Main stays hidden while the results window is shown.
                Assert.False(Proof_concept.My.MyProject.Forms.Main.Visible)
                Click(view.Button_new_search)
                ' New search disposes the window, so Dispose later skips closing it.
                Assert.True(view.IsDisposed)
                Assert.True(Proof_concept.My.MyProject.Forms.Main.Visible)
            End Sub)
    End Sub
End Class
