' Shared by the history and URL cache stand-ins: their stores are plain text files under the
' user's application-data folder, one entry a line, fields separated by tabs.
Imports System.Globalization

Friend Module TextStore

    Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

    Function StorePath(ByVal folder As String, ByVal name As String) As String
        Return Path.Combine(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), folder), name)
    End Function

    ''' <summary>The lines of the store split into their fields; lines with fewer fields are skipped.</summary>
    Function Rows(ByVal store As String, ByVal fields As Integer) As List(Of String())
        Dim result As New List(Of String())
        If Not File.Exists(store) Then Return result
        For Each line As String In File.ReadAllLines(store)
            Dim f() As String = line.Split(ControlChars.Tab)
            If f.Length >= fields Then result.Add(f)
        Next
        Return result
    End Function

    Function ParseDate(ByVal text As String) As DateTime
        Return DateTime.ParseExact(text, DateFormat, CultureInfo.InvariantCulture)
    End Function

End Module
