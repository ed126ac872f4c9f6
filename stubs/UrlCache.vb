' Stand-in for WinINet's URL cache, the index of Windows' temporary internet files, which this
' machine lacks. The entries are kept in a plain text file, one a line, fields separated by tabs:
' source URL, local file, hit count, last access (yyyy-MM-dd HH:mm:ss), at
' <ApplicationData>/UrlCache/index.txt.

Namespace WinInet

    Public Structure UrlCacheEntry
        Public SourceUrl As String
        Public LocalFile As String
        Public HitCount As Integer
        Public LastAccess As DateTime
    End Structure

    Public Class UrlCache

        Public Shared ReadOnly Property IndexPath As String
            Get
                Return TextStore.StorePath("UrlCache", "index.txt")
            End Get
        End Property

        Public Shared Function Entries() As List(Of UrlCacheEntry)
            Dim result As New List(Of UrlCacheEntry)
            For Each f As String() In TextStore.Rows(IndexPath, 4)
                result.Add(New UrlCacheEntry With {.SourceUrl = f(0), .LocalFile = f(1), .HitCount = CInt(f(2)), .LastAccess = ParseDate(f(3))})
            Next
            Return result
        End Function
    End Class

End Namespace
