Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.Win32
Imports Proof_concept

''' <summary>
''' Covers what the reminder, Main, About and Player forms do as they load or close.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Reminder_removes_the_run_entry_when_it_loads()
        ' The reminder disposes itself while loading, so it is already gone by the time Show
        ' returns, and the Run value has been removed.
        Dim startup As RegistryKey = RunEntry()
        Run(Sub()
                Dim alert As New reminder.FullVersion2
                alert.Show()
                Assert.True(alert.IsDisposed)
            End Sub)
        Assert.Null(startup.GetValue("ccFullVersionAlert"))
    End Sub

    <Fact>
    Public Sub Main_loads_the_safe_lists_the_word_lists_and_the_drives()
        ' Main reads urls.dat from the working directory, which is set to this folder below.
        Dim folder As String = IO.Path.Combine(NewFolder(), Product())
        Directory.CreateDirectory(folder)
        Using words As FileStream = File.Create(IO.Path.Combine(folder, "urls.dat"))
            Dim binary As New BinaryFormatter
            ' The first string becomes GlobarVar.web. The second becomes GlobarVar.three, built
            ' here from the current value with "|zebra" appended.
            binary.Serialize(words, "siteone|sitetwo")
            binary.Serialize(words, GlobarVar.three & "|zebra")
        End Using
        Dim safe As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Product(), "safe.dat")
        ' safe.dat is deleted first, so its presence afterwards shows that Main creates it when it
        ' is missing.
        File.Delete(safe)
        Dim web As String = GlobarVar.web
        Dim three As String = GlobarVar.three
        Dim here As String = Environment.CurrentDirectory
        Try
            Environment.CurrentDirectory = folder
            Run(Sub()
                    Dim m As New Main
                    m.Show()
                    ' Pump keeps polling until the drive list has at least one entry, with 10 as
                    ' its limit.
                    Assert.True(Pump(Function() m.drives.Count > 0, 10))
                    m.Close()
                End Sub)
            Assert.True(File.Exists(safe))
            Assert.Equal("siteone|sitetwo", GlobarVar.web)
            Assert.EndsWith("|zebra", GlobarVar.three)
        Finally
            ' The working directory and both word lists are shared process state, so they are
            ' restored even when an assertion fails.
            Environment.CurrentDirectory = here
            GlobarVar.web = web
            GlobarVar.three = three
        End Try
    End Sub

    <Fact>
    Public Sub About_brings_Main_back_when_it_closes()
        Run(Sub()
                Dim m As Main = MainForm()
                Click(m.button_about)
                ' About hides Main, and closing About makes Main visible again.
                Assert.False(m.Visible)
                Dim about As About = Application.OpenForms.OfType(Of About).Single()
                Assert.Contains("Proof_concept", about.Label_name.Text)
                Click(about.Button_close)
                Assert.True(m.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Player_shows_the_file_it_was_given()
        Dim clip As String = IO.Path.Combine(NewFolder(), "clip.avi")
        Video(clip)
        Run(Sub()
                ' The form's title and the player's URL are both set to the path it was given.
                Dim p As New Player(clip, False)
                p.Show()
                Assert.Equal(clip, p.Text)
                Assert.Equal(clip, p.AxWindowsMediaPlayer1.URL)
                Assert.NotNull(p.AxWindowsMediaPlayer1.Image)
                Click(p.Button_close)
                ' Closing the form empties the player's URL.
                Assert.Equal("", p.AxWindowsMediaPlayer1.URL)
            End Sub)
    End Sub
End Class
