' Stand-in for UrlHistoryLibrary, the wrapper around Internet Explorer's history store (a Windows
' COM store this machine lacks). The history is a plain text file, one entry a line, fields
' separated by tabs: URL, Title, LastVisited, Expires, Flags (dates as yyyy-MM-dd HH:mm:ss),
' kept at <ApplicationData>/UrlHistory/history.txt. DeleteHistoryEntry removes the lines of a URL.

Namespace UrlHistoryLibrary

    Public Structure STATURL
        Public URL As String
        Public Title As String
        Public LastVisited As DateTime
        Public Expires As DateTime
        Public Flags As Integer
    End Structure

    Public Class UrlHistoryWrapperClass

        Public Shared ReadOnly Property StorePath As String
            Get
                Return TextStore.StorePath("UrlHistory", "history.txt")
            End Get
        End Property

        Public Function GetEnumerator() As STATURLEnumerator
            Return New STATURLEnumerator()
        End Function

        Public Sub DeleteHistoryEntry(ByVal url As String, ByVal flags As Integer)
            If Not File.Exists(StorePath) Then Return
            Dim kept As New List(Of String)
            For Each line As String In File.ReadAllLines(StorePath)
                If line.Split(ControlChars.Tab)(0) <> url Then kept.Add(line)
            Next
            File.WriteAllLines(StorePath, kept.ToArray())
        End Sub

        Private Shared Function Read() As List(Of STATURL)
            Dim entries As New List(Of STATURL)
            For Each f As String() In TextStore.Rows(StorePath, 5)
                entries.Add(New STATURL With {.URL = f(0), .Title = f(1), .LastVisited = ParseDate(f(2)), .Expires = ParseDate(f(3)), .Flags = CInt(f(4))})
            Next
            Return entries
        End Function

        Public Class STATURLEnumerator
            Private entries As List(Of STATURL)
            Private position As Integer

            Friend Sub New()
                Reset()
            End Sub

            Public Function MoveNext() As Boolean
                position += 1
                Return position < entries.Count
            End Function

            Public ReadOnly Property Current As STATURL
                Get
                    Return entries(position)
                End Get
            End Property

            Public Sub Reset()
                entries = Read()
                position = -1
            End Sub
        End Class
    End Class

End Namespace
