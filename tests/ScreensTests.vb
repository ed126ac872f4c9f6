Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.Win32
Imports Proof_concept

''' <summary>
''' Covers loading saved results, the configuration screen, the purchase prompt and closing Main.
''' </summary>
Public Class ScreensTests

    ''' <summary>A results file: the objects one after another, as Main reads them back.</summary>
    Private Shared Function ResultsFile(ByVal objects As IEnumerable(Of Object)) As String
        ' A fresh folder keeps each results file apart from the other tests.
        Dim saved As String = IO.Path.Combine(NewFolder(), "results.dat")
        Using stream As FileStream = File.Create(saved)
            Dim binary As New BinaryFormatter
            For Each list As Object In objects
                ' Each Serialize call writes a separate object graph straight after the previous
                ' one, so a reader must deserialize the same number of objects in the same order.
                binary.Serialize(stream, list)
            Next
        End Using
        Return saved
    End Function

    <Fact>
    Public Sub Load_results_opens_a_saved_results_file()
        Dim picture As New PornOpject.PornImage With {.fileName = "c:\gone\a.jpg", .rat = 0.5}
        ' Fifteen objects are written in order: seven ArrayLists, one-element URL and Cookies
        ' arrays, two more ArrayLists, the integers 42 and 7, the time text and the per-type
        ' counts. The first list holds one content-flagged picture and the second holds one
        ' name-flagged path.
        Dim lists As Object() = {New ArrayList({picture}), New ArrayList({"c:\gone\babe.jpg"}), New ArrayList, New ArrayList, New ArrayList, New ArrayList, New ArrayList,
                                 New temporary.URL(0) {}, New temporary.Cookies(0) {}, New ArrayList, New ArrayList, 42, 7, "1:02:03", New Integer() {5, 0, 0, 0}}
        Dim saved As String = ResultsFile(lists)
        Dim view As Result_view = Nothing
        Dim said As List(Of String) = Run(Sub()
                                              Click(MainForm().button_load_result)
                                              view = Application.OpenForms.OfType(Of Result_view).Last()
                                          End Sub, OpenFile(Function() MainForm().OpenFileDialog1, saved), Answer(DialogResult.OK))
        Settle(view)
        Assert.Equal("Load Results has been done.", said.Last())
        ' 42 is the eleventh-index integer in the list and 1:02:03 the time text. The first entry
        ' of the counts array, 5, becomes the image total.
        Assert.Contains("Files Scanned is: 42 files.", view.Label_summary.Text)
        Assert.Contains("The Scanning Time is 1:02:03", view.Label_summary.Text)
        Assert.StartsWith("5 Images scanned", view.Label_image.Text)
        ' The two detections are the single PornImage in the first list plus the single path in
        ' the second.
        Assert.EndsWith("(2 Detected)", view.p_image.Text)
        CloseForm(view)
        ' A file that holds other kinds of objects, and one that ends early, are refused with the
        ' reason, no results open, and the file is let go.
        For Each refused As String In {ResultsFile(lists.Take(6).Concat({New ArrayList({New Hashtable})}).Concat(lists.Skip(7))), ResultsFile(lists.Take(3))}
            said = Run(Sub()
                           Click(MainForm().button_load_result)
                           ' Main stays visible because no result view takes its place.
                           Assert.True(Proof_concept.My.MyProject.Forms.Main.Visible)
                       End Sub, OpenFile(Function() MainForm().OpenFileDialog1, refused))
            Assert.Equal(2, said.Count)
            Assert.NotEqual("Load Results has been done.", said.Last())
            ' Opening with FileShare.None throws if the loader still holds a handle on the file.
            File.Open(refused, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
        Next
    End Sub

    <Fact>
    Public Sub Configuration_shows_the_settings_clears_safe_lists_and_saves_them_on_close()
        ' One safe entry is seeded in each list, so the clear can be seen to touch only the image
        ' list.
        GlobarVar.ImageSafelist.Add("c:\kept.jpg")
        GlobarVar.VideoSafelist.Add("c:\kept.avi")
        Run(Sub()
                Click(MainForm().button_config)
                Dim config As Configration_form = Application.OpenForms.OfType(Of Configration_form).Single()
                ' Main is hidden while the configuration form is open.
                Assert.False(Proof_concept.My.MyProject.Forms.Main.Visible)
                Assert.Equal(GlobarVar.config.fileType(0), config.CheckBox_image.Checked)
                Assert.Equal(GlobarVar.config.fileType(12), config.CheckBox_text.Checked)
                Assert.Equal(3, config.TrackBar1_image.Value)
                Assert.Equal("10", config.TextBox1_smaller.Text)
                ' With only the image box checked, Button_safe clears the image safe list and
                ' leaves the video list untouched.
                config.CheckBox_safe_image.Checked = True
                Click(config.Button_safe)
                Click(config.Button_exit)
                Assert.True(MainForm().Visible)
            End Sub)
        Assert.Empty(GlobarVar.ImageSafelist)
        ' The saved file holds the image safe list at index 1 and the video safe list at index 2.
        Dim lists As List(Of ArrayList) = SavedSafeLists()
        Assert.Empty(lists(1))
        Assert.Equal({"c:\kept.avi"}, lists(2).Cast(Of String))
        ' GlobarVar is shared by every test, so the seeded video entry is removed here.
        GlobarVar.VideoSafelist.Clear()
    End Sub

    <Fact>
    Public Sub Configuration_changes_are_locked_in_the_demo()
        Dim said As New List(Of String)
        ' Each of these four buttons must refuse the change with one message and close the form.
        For Each button As String In {"Button_done", "Button_defult", "Button_save_configration", "Button_load_configration"}
            Dim config As Configration_form = Nothing
            said.AddRange(Run(Sub()
                                  config = New Configration_form
                                  config.Show()
                                  Click(config.Controls.Find(button, True)(0))
                              End Sub))
            Assert.True(config.IsDisposed)
        Next
        Assert.Equal(4, said.Count)
        Assert.All(said, Sub(s) Assert.Contains("does not allow you to change", s))
    End Sub

    <Fact>
    Public Sub Purchase_removes_the_run_entry_and_closes_the_prompt()
        ' The key is kept so that, after the purchase, both a value and a subkey named
        ' ccFullVersionAlert can be checked as gone.
        Dim startup As RegistryKey = RunEntry()
        Run(Sub()
                Dim prompt As New FullVersion(1)
                prompt.Show()
                Assert.Contains("is limited to 3 Free Scans", prompt.Label3.Text)
                Click(prompt.Button_purchase)
                Assert.True(prompt.IsDisposed)
            End Sub)
        Assert.Null(startup.GetValue("ccFullVersionAlert"))
        Assert.Null(startup.OpenSubKey("ccFullVersionAlert"))
    End Sub

    <Fact>
    Public Sub Cancel_and_the_close_box_close_the_prompt()
        ' Both the cancel button and the close box must dispose the prompt.
        Run(Sub()
                For Each button As String In {"Button_cancel", "button_close"}
                    Dim prompt As New FullVersion(2)
                    prompt.Show()
                    Click(prompt.Controls.Find(button, True)(0))
                    Assert.True(prompt.IsDisposed)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub The_close_box_and_Exit_close_Main()
        Run(Sub()
                ' Each button is tried on a fresh Main, because closing disposes the window.
                For Each button As String In {"button_close", "button_exit"}
                    Dim window As New Main
                    window.Show()
                    Click(window.Controls.Find(button, True)(0))
                    Assert.True(window.IsDisposed)
                Next
            End Sub)
    End Sub
End Class
