Imports System.IO
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports Microsoft.Win32
Imports UrlHistoryLibrary

''' <summary>
''' Walks the folders in GlobarVar.dris off the UI thread, fills the result lists that Result_view
''' reads, then shows the results window and closes itself.
''' </summary>
Public Class Scaning
#Region "Declerations"
    ''' <summary>
    ''' Runs scan; as a background thread it does not keep the process alive once the forms have
    ''' closed.
    ''' </summary>
    Private walker As Threading.Thread
    ''' <summary>
    ''' Set on the UI thread by Button_stop and polled by scan and walk before each file and folder,
    ''' so a stop takes effect at the next file. Once it is set, the remaining folders and all
    ''' internet checks are skipped, but finish still runs.
    ''' </summary>
    Private stopped As Boolean = False
    Private started As Date
    ''' <summary>
    ''' Written by walk on the worker thread and only read by Timer1_Tick for display, so a stale
    ''' value does no harm.
    ''' </summary>
    Private folder_now As String = ""
    ''' <summary>
    ''' Gives the name checks and word samples that the file and internet scanners share.
    ''' </summary>
    Private filter As New Text_filter
    Private skin As New SkinFilter
    ''' <summary>MD5 of each flagged picture, with its index in PornImagFile.</summary>
    Private flagged_pictures As New Dictionary(Of String, Integer)
    ''' <summary>The first bytes of each kind a disguised file can really be, with its extension.</summary>
    Private ReadOnly signatures As Byte()() = {New Byte() {&HFF, &HD8, &HFF}, New Byte() {&H47, &H49, &H46, &H38}, New Byte() {&H89, &H50, &H4E, &H47}, _
        New Byte() {&H42, &H4D}, New Byte() {&H30, &H26, &HB2, &H75, &H8E, &H66, &HCF, &H11}, New Byte() {0, 0, 1, &HBA}, New Byte() {0, 0, 1, &HB3}}
    ''' <summary>
    ''' Parallel to signatures and own_extensions: entry k is the type reported when signatures(k)
    ''' matches the file's first bytes, so the three arrays must keep the same length and order.
    ''' </summary>
    Private ReadOnly real_types() As String = {".jpg", ".gif", ".png", ".bmp", ".wmv", ".mpg", ".mpg"}
    ''' <summary>The extensions under which each real type is not disguised.</summary>
    Private ReadOnly own_extensions() As String = {".jpg.jpeg.jpe.jfif", ".gif", ".png", ".bmp.dib", ".wmv.asf.wma", ".mpg.mpeg.mpe.m1v.m2v", ".mpg.mpeg.mpe.m1v.m2v"}
#End Region

#Region "Form"
    Private Sub Scaning_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must come before the worker starts, because the worker appends to the lists that are
        ' cleared here.
        reset_results()
        ' Created before the walk because scan_history asks this form for the history items.
        GlobarVar.frm_result = New Result_view
        started = Date.Now
        Timer1.Start()
        walker = New Threading.Thread(AddressOf scan)
        walker.IsBackground = True
        walker.Start()
    End Sub

    ''' <summary>
    ''' Does not abort the thread; the walk ends at its next check, and finish then shows whatever
    ''' was found so far.
    ''' </summary>
    Private Sub Button_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_stop.Click
        stopped = True
        Button_stop.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label_folder.Text = folder_now
        ' The counts indices follow the scanners: 0 is images, 1 videos, 2 audio and 3 texts.
        ' These values are read while the worker is still changing them.
        Label_count.Text = GlobarVar.file_count.ToString & " files scanned: " & GlobarVar.counts(0).ToString & " images, " & GlobarVar.counts(1).ToString & " videos, " & _
            GlobarVar.counts(2).ToString & " audio, " & GlobarVar.counts(3).ToString & " texts, " & GlobarVar.urls_count.ToString & " internet entries"
    End Sub

    ''' <summary>Runs on the UI thread once the walk has ended.</summary>
    Private Sub finish()
        Timer1.Stop()
        Dim elapsed As TimeSpan = Date.Now - started
        ' Hours come from TotalHours, so they go past 24: 26 h 5 min 3 s gives "26:05:03".
        GlobarVar.time = Math.Floor(elapsed.TotalHours).ToString & ":" & elapsed.Minutes.ToString("00") & ":" & elapsed.Seconds.ToString("00")
        ' The result form is shown before this form closes.
        GlobarVar.frm_result.Show()
        Me.Close()
    End Sub
#End Region

#Region "Scan"
    ''' <summary>Empties what an earlier scan or a loaded result left.</summary>
    Private Sub reset_results()
        ' The lists are cleared in place rather than replaced, so anything else holding a
        ' reference to them still sees the current results.
        For Each list As ArrayList In New ArrayList() {GlobarVar.ImagFile, GlobarVar.TextFile, GlobarVar.VideoFile, GlobarVar.DisguisedFile, GlobarVar.PornImagFile, GlobarVar.PornImagFileName, _
                GlobarVar.PornTextFile, GlobarVar.PornVideoFile, GlobarVar.PornVideoFileName, GlobarVar.PornAudioFileName, GlobarVar.Porn_favs, GlobarVar.PornTypedUrls}
            list.Clear()
        Next
        ' Four slots, indices 0 to 3, one for each kind counted in Timer1_Tick.
        GlobarVar.counts = New Integer(3) {}
        GlobarVar.file_count = 0
        GlobarVar.urls_count = 0
        GlobarVar.AudioFileCount = 0
        ' ReDim (0) leaves one element; scan_temporary and scan_cookies also build arrays whose
        ' slot 0 is an empty entry.
        ReDim temporary.urls(0)
        ReDim temporary.cooki(0)
        GlobarVar.history_list = New ArrayList
        GlobarVar.history_list_text = New ArrayList
    End Sub

    ''' <summary>
    ''' Runs on the worker thread: first the file walk over every chosen folder, then the internet
    ''' checks chosen by config2.fileType.
    ''' </summary>
    Private Sub scan()
        For Each dir As String In GlobarVar.dris
            If stopped Then Exit For
            ' TrimEnd turns "C:\" into "C:", and walk then appends its own "\", so paths never get
            ' a doubled separator.
            walk(dir.TrimEnd("\"c), "*", AddressOf check_file)
        Next
        If Not stopped Then
            If GlobarVar.config2.fileType(11) Then scan_history()
            If GlobarVar.config2.fileType(4) Then scan_temporary()
            If GlobarVar.config2.fileType(3) Then scan_cookies()
            If GlobarVar.config2.fileType(6) Then scan_favorites()
            If GlobarVar.config2.fileType(5) Then scan_typed_urls()
        End If
        ' BeginInvoke hands finish to the UI thread, since the form and the timer may only be
        ' touched there. This happens whether or not the scan was stopped.
        Me.BeginInvoke(New MethodInvoker(AddressOf finish))
    End Sub

    ''' <summary>
    ''' Hands look every file of folder and its subfolders that fits pattern; a folder that cannot
    ''' be read is skipped.
    ''' </summary>
    Private Sub walk(ByVal folder As String, ByVal pattern As String, ByVal look As Action(Of String, FileInfo))
        folder_now = folder
        ' The trailing "\" makes a bare drive such as "C:" mean the root, not the current folder
        ' on that drive.
        Dim dir As New DirectoryInfo(folder & "\")
        ' One Try covers the whole folder. If GetFiles, GetDirectories or look throws, the rest of
        ' this folder and its unvisited subfolders are skipped, and the walk carries on in the
        ' parent folder.
        Try
            ' Files come before subfolders, and recursion is depth first, so a deep tree means
            ' deep recursion.
            For Each info As FileInfo In dir.GetFiles(pattern)
                If stopped Then Exit Sub
                look(folder & "\" & info.Name, info)
            Next
            For Each subdir As DirectoryInfo In dir.GetDirectories()
                If stopped Then Exit Sub
                walk(folder & "\" & subdir.Name, pattern, look)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A file can go to several scanners: an image is also checked for disguise. file_count counts
    ''' every file visited, whatever its type.
    ''' </summary>
    Private Sub check_file(ByVal path As String, ByVal info As FileInfo)
        Dim config As Configuration.configration = GlobarVar.config2
        ' Lowercased, so the configured extension lists must hold lowercase extensions with the
        ' leading dot.
        Dim ext As String = info.Extension.ToLower
        GlobarVar.file_count += 1
        ' An exception in one scanner skips the scanners after it for this file only.
        Try
            If config.fileType(0) AndAlso config.imageType.Contains(ext) AndAlso Not GlobarVar.ImageSafelist.Contains(path) AndAlso _
               in_range(info.CreationTime, config.imageCreatedFrom, config.imageCreatedTo) AndAlso _
               in_range(info.LastWriteTime, config.imageModifiedFrom, config.imageModifiedTo) AndAlso _
               in_range(info.LastAccessTime, config.imageAccessedFrom, config.imageAccessedTo) Then
                scan_image(path, info)
            End If
            If config.fileType(1) AndAlso config.videoType.Contains(ext) AndAlso Not GlobarVar.VideoSafelist.Contains(path) AndAlso _
               in_range(info.CreationTime, config.videoCreatedFrom, config.videoCreatedTo) AndAlso _
               in_range(info.LastWriteTime, config.videoModifiedFrom, config.videoModifiedTo) AndAlso _
               in_range(info.LastAccessTime, config.videoAccessedFrom, config.videoAccessedTo) Then
                scan_video(path, info)
            End If
            ' Audio has no date filters, unlike images and videos.
            If config.fileType(2) AndAlso config.audioType.Contains(ext) AndAlso Not GlobarVar.AudioSafelist.Contains(path) Then
                scan_audio(path, info)
            End If
            ' A ".doc" file also needs fileType(10). With fileType(15), only files under 250 KiB
            ' (256000 bytes) are read.
            If config.fileType(12) AndAlso GlobarVar.TextFileExt.Contains(ext) AndAlso (ext <> ".doc" OrElse config.fileType(10)) AndAlso _
               (Not config.fileType(15) OrElse info.Length < 250 * 1024) AndAlso Not GlobarVar.Saflist.Contains(path) Then
                scan_text(path, info)
            End If
            ' Runs on every file whatever its extension, reading its first bytes.
            If config.fileType(9) AndAlso Not GlobarVar.DisguisedSafelist.Contains(path) Then
                scan_disguised(path, ext)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>A range whose From equals its To is off.</summary>
    Private Function in_range(ByVal value As Date, ByVal from As Date, ByVal too As Date) As Boolean
        ' Both ends are inclusive. If from is later than too and the two differ, no date fits, so
        ' the file is skipped.
        Return from = too OrElse (value >= from AndAlso value <= too)
    End Function

    Private Sub scan_image(ByVal path As String, ByVal info As FileInfo)
        Dim config As Configuration.configration = GlobarVar.config2
        ' Every matching image is counted and listed, even one too small or too large to analyse.
        GlobarVar.ImagFile.Add(path)
        GlobarVar.counts(0) += 1
        ' Sizes are in bytes, with both bounds inclusive; a skinScanRate of 0 turns the pixel
        ' analysis off.
        If config.skinScanRate > 0 AndAlso info.Length >= config.imageSmaller AndAlso info.Length <= config.imageLarger Then
            Try
                ' Read through a stream: System.IO takes the "\" paths that GDI+ may not.
                Using stream As FileStream = File.OpenRead(path), picture As New Bitmap(stream)
                    If picture.Width >= config.imageWidth AndAlso picture.Height >= config.imageHeight Then
                        Dim rat As Single = skin.ProcessFilter(picture)
                        If rat >= config.skinScanRate Then
                            add_picture(path, rat, picture.Width, picture.Height)
                            ' Leaving here keeps a picture flagged by its pixels out of
                            ' PornImagFileName. A picture that cannot be decoded falls through to
                            ' the name check.
                            Exit Sub
                        End If
                    End If
                End Using
            Catch ex As Exception
            End Try
        End If
        If filter.check_name(info.Name) Then GlobarVar.PornImagFileName.Add(path)
    End Sub

    ''' <summary>Lists a flagged picture, or adds it to the repeated copies of an equal one.</summary>
    Private Sub add_picture(ByVal path As String, ByVal rat As Single, ByVal w As Integer, ByVal h As Integer)
        Dim hash As String
        ' The hash is taken over the whole file, so identical copies under different paths share
        ' one entry. BitConverter gives dash-separated hex pairs.
        Using md5 As MD5 = MD5.Create(), stream As FileStream = File.OpenRead(path)
            hash = BitConverter.ToString(md5.ComputeHash(stream))
        End Using
        Dim pic As New PornOpject.PornImage
        If flagged_pictures.ContainsKey(hash) Then
            pic = GlobarVar.PornImagFile(flagged_pictures(hash))
            ' Each repeated path is followed by a double-quote character, which serves as the
            ' separator. The entry is then written back so that the list holds the change.
            pic.repeated &= path & """"
            GlobarVar.PornImagFile(flagged_pictures(hash)) = pic
        Else
            pic.fileName = path
            pic.rat = rat
            pic.w = w
            pic.h = h
            ' ArrayList.Add returns the new index. It stays valid because PornImagFile is only
            ' appended to during a scan, and each Scaning instance starts with an empty
            ' dictionary.
            flagged_pictures.Add(hash, GlobarVar.PornImagFile.Add(pic))
        End If
    End Sub

    Private Sub scan_video(ByVal path As String, ByVal info As FileInfo)
        Dim config As Configuration.configration = GlobarVar.config2
        GlobarVar.VideoFile.Add(path)
        GlobarVar.counts(1) += 1
        If config.skinScanRate > 0 Then
            Try
                Dim total As Single = 0
                Dim pic As New PornOpject.PornImage
                ' Frames are taken at i/(frames+1) of the video: with frames = 3 that gives 0.25,
                ' 0.5 and 0.75. Their scores are then averaged.
                For i As Integer = 1 To config.frames
                    Using frame As Bitmap = JockerSoft.Media.FrameGrabber.GetFrameFromVideo(path, i / (config.frames + 1))
                        total += skin.ProcessFilter(frame)
                        ' The stored size is that of the last frame grabbed.
                        pic.w = frame.Width
                        pic.h = frame.Height
                    End Using
                Next
                ' With frames = 0 the loop does not run and 0/0 gives NaN, so the comparison below
                ' fails and the name check decides.
                pic.rat = total / config.frames
                If pic.rat >= config.skinScanRate Then
                    pic.fileName = path
                    GlobarVar.PornVideoFile.Add(pic)
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
        End If
        If filter.check_name(info.Name) Then GlobarVar.PornVideoFileName.Add(path)
    End Sub

    ''' <summary>
    ''' Audio is judged by its file name alone.
    ''' </summary>
    Private Sub scan_audio(ByVal path As String, ByVal info As FileInfo)
        GlobarVar.AudioFileCount += 1
        GlobarVar.counts(2) += 1
        If filter.check_name(info.Name) Then
            Dim p As New PornOpject.Porn
            p.fileName = path
            p.obscene = "Name"
            p.samples = filter.porn_sample(info.Name)
            GlobarVar.PornAudioFileName.Add(p)
        End If
    End Sub

    Private Sub scan_text(ByVal path As String, ByVal info As FileInfo)
        Dim config As Configuration.configration = GlobarVar.config2
        GlobarVar.TextFile.Add(path)
        GlobarVar.counts(3) += 1
        Dim by_name As String = ""
        Dim by_content As String = ""
        ' fileType(14) turns on the name check and fileType(13) the content check; either one
        ' alone can flag the file.
        If config.fileType(14) AndAlso filter.check_name(info.Name) Then by_name = filter.porn_sample(info.Name)
        If config.fileType(13) Then by_content = filter.file_sample(path)
        If by_name = "" AndAlso by_content = "" Then Exit Sub
        Dim p As New PornOpject.Porn
        p.fileName = path
        If by_name <> "" AndAlso by_content <> "" Then
            p.obscene = "Name,Content"
            p.samples = by_name & " " & by_content
        ElseIf by_name <> "" Then
            p.obscene = "Name"
            p.samples = by_name
        Else
            p.obscene = "Content"
            p.samples = by_content
        End If
        ' For example, by_name "a, b" and by_content "c" give 2 + 1 = 3.
        p.obscenerate = word_count(by_name) + word_count(by_content)
        GlobarVar.PornTextFile.Add(p)
    End Sub

    ''' <summary>Number of words in a sample of Text_filter ("a, b." holds two).</summary>
    Private Function word_count(ByVal sample As String) As Integer
        ' Counts the commas plus one, so a sample with no commas counts as one word.
        Return If(sample = "", 0, sample.Split(","c).Length)
    End Function

    ''' <summary>A file whose first bytes say picture or video while its extension says otherwise.</summary>
    Private Sub scan_disguised(ByVal path As String, ByVal ext As String)
        ' Twelve bytes cover the longest signature and the AVI test up to index 10. In a shorter
        ' file, the bytes not read stay zero.
        Dim head(11) As Byte
        Using stream As FileStream = File.OpenRead(path)
            stream.Read(head, 0, head.Length)
        End Using
        Dim real As String = ""
        Dim own As String = ""
        ' The loop does not stop at a match, so a later matching signature overrides an earlier
        ' one.
        For k As Integer = 0 To signatures.Length - 1
            Dim same As Boolean = True
            For b As Integer = 0 To signatures(k).Length - 1
                If head(b) <> signatures(k)(b) Then same = False
            Next
            If same Then
                real = real_types(k)
                own = own_extensions(k)
            End If
        Next
        ' AVI: "RIFF", the length, then "AVI ".
        If head(0) = &H52 AndAlso head(1) = &H49 AndAlso head(2) = &H46 AndAlso head(3) = &H46 AndAlso head(8) = &H41 AndAlso head(9) = &H56 AndAlso head(10) = &H49 Then
            real = ".avi"
            own = ".avi"
        End If
        ' own starts with ".", so its first split element is empty and real extensions sit at
        ' index 1 or later. For example, ".jpg.jpeg.jpe.jfif" with "x.jpeg" gives index 2, so it
        ' is not flagged; "x.txt" gives -1 and is flagged. A file with no extension matches the
        ' empty element 0, so it is flagged too.
        If real <> "" AndAlso Array.IndexOf(own.Split("."c), ext.TrimStart("."c)) < 1 Then
            ' DisguisedFile holds pairs, the path then the real extension, so readers must take
            ' two entries at a time.
            GlobarVar.DisguisedFile.Add(path)
            GlobarVar.DisguisedFile.Add(real)
        End If
    End Sub
#End Region

#Region "Internet"
    ''' <summary>The words of the word list in text, else the listed sites it names.</summary>
    Private Function words_in(ByVal site As String, ByVal text As String) As String
        ' Content words take priority; the site list is only consulted when the text yields
        ' nothing.
        words_in = filter.porn_sample(text)
        If words_in = "" Then words_in = filter.web_sample(site)
    End Function

    Private Sub scan_history()
        Dim list As New ArrayList
        ' The result form fills list with the history entries; every entry is counted, whether it
        ' is kept or not.
        GlobarVar.frm_result.GetHistoryItems(list)
        For Each item As STATURL In list
            GlobarVar.urls_count += 1
            Dim words As String = words_in(item.URL, item.URL & " " & item.Title)
            If words <> "" Then
                GlobarVar.history_list.Add(item)
                ' history_list_text gets two entries, the flags and then the words, for each item
                ' added to history_list.
                GlobarVar.history_list_text.Add(item.Flags.ToString)
                GlobarVar.history_list_text.Add(words)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Groups cache entries by host. The owner is taken from the first entry of each host, and
    ''' entries whose URL does not parse are counted but skipped.
    ''' </summary>
    Private Sub scan_temporary()
        Dim sites As New List(Of temporary.URL)
        For Each entry As WinInet.UrlCacheEntry In WinInet.UrlCache.Entries()
            GlobarVar.urls_count += 1
            Dim host As String
            Try
                host = New Uri(entry.SourceUrl).Host
            Catch ex As Exception
                Continue For
            End Try
            Dim index As Integer = sites.FindIndex(Function(s) s.url_name = host)
            If index < 0 Then
                Dim site As New temporary.URL
                site.url_name = host
                site.user_name = owner_of(entry.LocalFile)
                site.keyWords = ""
                site.files = New ArrayList
                sites.Add(site)
                index = sites.Count - 1
            End If
            Dim cached As New temporary.FileName
            cached.file_name = IO.Path.GetFileName(entry.LocalFile)
            cached.folder_name = IO.Path.GetDirectoryName(entry.LocalFile)
            cached.access = entry.LastAccess
            cached.type = IO.Path.GetExtension(entry.LocalFile)
            ' HitCount is capped at 255 because CByte throws above that.
            cached.visit = CByte(Math.Min(entry.HitCount, 255))
            sites(index).files.Add(cached)
            ' Only .htm, .html and .txt files, matched without regard to case and still on disk,
            ' are read for words.
            If Array.IndexOf(New String() {".htm", ".html", ".txt"}, cached.type.ToLower) >= 0 AndAlso File.Exists(entry.LocalFile) Then
                Dim words As String = filter.file_sample(entry.LocalFile)
                If words <> "" Then
                    ' The site is read out, changed and stored back so that the list holds the new
                    ' keyWords.
                    Dim site As temporary.URL = sites(index)
                    site.keyWords = (site.keyWords & " " & words).Trim
                    sites(index) = site
                End If
            End If
        Next
        Dim kept As New List(Of temporary.URL)
        ' The empty entry keeps slot 0 as reset_results leaves it, so real sites start at index 1.
        kept.Add(New temporary.URL)
        ' A host is kept if its files held words or its name matches the site list.
        kept.AddRange(sites.FindAll(Function(s) s.keyWords <> "" OrElse filter.web_sample(s.url_name) <> ""))
        temporary.urls = kept.ToArray
    End Sub

    ''' <summary>With fileType(8) the owner of the file where the system can tell it, else the user.</summary>
    Private Function owner_of(ByVal file As String) As String
        ' The current user name stays as the answer if fileType(8) is off or the owner cannot be
        ' read.
        owner_of = temporary.username
        If GlobarVar.config2.fileType(8) Then
            Try
                owner_of = IO.File.GetAccessControl(file).GetOwner(GetType(NTAccount)).ToString
            Catch ex As Exception
            End Try
        End If
    End Function

    ''' <summary>Internet Explorer cookie files: the third line is host/path.</summary>
    Private Sub scan_cookies()
        Dim found As New List(Of temporary.Cookies)
        ' Slot 0 is left empty as in scan_temporary, so found cookies start at index 1.
        found.Add(New temporary.Cookies)
        If Directory.Exists(temporary.cookie_folder) Then
            For Each info As FileInfo In New DirectoryInfo(temporary.cookie_folder).GetFiles()
                ' Every file in the folder is counted, including any whose third line does not
                ' match.
                GlobarVar.urls_count += 1
                Try
                    Dim lines() As String = File.ReadAllLines(temporary.cookie_folder & "\" & info.Name)
                    If lines.Length > 2 AndAlso filter.web_sample(lines(2)) <> "" Then
                        Dim cookie As New temporary.Cookies
                        cookie.url = lines(2)
                        cookie.file_name = info.Name
                        cookie.user_name = temporary.username
                        cookie.location = temporary.cookie_folder
                        cookie.access = info.LastAccessTime
                        found.Add(cookie)
                    End If
                Catch ex As Exception
                End Try
            Next
        End If
        temporary.cooki = found.ToArray
    End Sub

    Private Sub scan_favorites()
        ' Reusing walk means the stop flag applies here and the folder label shows the favorites
        ' folders.
        If Directory.Exists(temporary.favorites) Then walk(temporary.favorites, "*.url", AddressOf check_favorite)
    End Sub

    Private Sub check_favorite(ByVal path As String, ByVal info As FileInfo)
        GlobarVar.urls_count += 1
        Dim link As New FAV
        link.name = path
        link.url = ""
        ' If several lines start with "URL=", the last one wins. A read failure here is not caught
        ' locally, so walk skips the rest of that folder.
        For Each line As String In File.ReadAllLines(path)
            If line.StartsWith("URL=", StringComparison.OrdinalIgnoreCase) Then link.url = line.Substring(4)
        Next
        link.user = temporary.username
        link.content = words_in(link.url, info.Name & " " & link.url)
        If link.content <> "" Then GlobarVar.Porn_favs.Add(link)
    End Sub

    Private Sub scan_typed_urls()
        ' OpenSubKey without a second argument opens the key read-only; Nothing means the key does
        ' not exist.
        Dim typed As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\TypedURLs")
        If typed Is Nothing Then Exit Sub
        For Each name As String In typed.GetValueNames()
            GlobarVar.urls_count += 1
            ' The value name is what gets stored, not the URL text that was checked.
            If filter.web_sample(CStr(typed.GetValue(name))) <> "" Then GlobarVar.PornTypedUrls.Add(name)
        Next
    End Sub
#End Region

End Class
