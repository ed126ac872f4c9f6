' Samples regex matches from names, text and files. file_sample reads a file whole and routes it
' by extension to htmlfile or txtfile, which cut the text to a window, or straight to porn_sample,
' which joins at most five matches. Each sampler overwrites the shared matchcoll field.
Imports System.Text.RegularExpressions

Public Class Text_filter
    Dim regex_check_name As New Regex(GlobarVar.three, RegexOptions.Multiline Or RegexOptions.IgnoreCase)
    Dim regex_hight As New Regex(GlobarVar.three, RegexOptions.Multiline Or RegexOptions.IgnoreCase)
    Dim regex_web As New Regex(GlobarVar.web, RegexOptions.Multiline Or RegexOptions.IgnoreCase)
    Dim regex_allwords As New Regex("\w+", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
    Dim regex_htmltages As New Regex("<(""[^""]*""|'[^']*'|[^'"">])*>", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
    Dim matchcoll, matchcoll2 As MatchCollection

    Sub New()

    End Sub

    Public Function check_name(ByVal name As String) As Boolean
        Return regex_check_name.IsMatch(" " + name + " ")
    End Function

    Public Function porn_sample(ByVal sampletext As String) As String
        Dim returnstr As String = ""
        matchcoll = regex_check_name.Matches(" " + sampletext)
        For i = 0 To matchcoll.Count - 1
            ' Stops after the fifth match or the last one, ending with a period: seven matches
            ' give "a, b, c, d, e.", two give "a, b.", and none give an empty string.
            If i = 4 Or i = matchcoll.Count - 1 Then
                returnstr &= matchcoll(i).Value & "."
                Exit For
            End If
            returnstr &= matchcoll(i).Value & ", "
        Next
        Return returnstr
    End Function

    Public Function web_sample(ByVal sampletext As String) As String
        Dim returnstr As String = ""
        matchcoll = regex_web.Matches(" " + sampletext)
        For i = 0 To matchcoll.Count - 1
            If i = 4 Or i = matchcoll.Count - 1 Then
                returnstr &= matchcoll(i).Value & "."
                Exit For
            End If
            returnstr &= matchcoll(i).Value & ", "
        Next
        Return returnstr
    End Function

    Public Function file_sample(ByVal file As String) As String
        Try
            Dim txtreader As New IO.StreamReader(file)
            Dim stream As String = txtreader.ReadToEnd()
            txtreader.Close()
            If Right(file, 4) = ".htm" Or Right(file, 5) = ".html" Then
                Return htmlfile(stream)
            End If
            If Right(file, 4) = ".txt" Then
                Return txtfile(stream)
            End If
            ' Files of any other extension are sampled over their full text, with no length limit.
            Return porn_sample(stream)
        Catch ex As Exception
        End Try
        ' A file that cannot be read gives no sample.
        Return ""
    End Function

    Public Function txtfile(ByVal txt As String) As String
        txt = " " + txt
        ' The length includes the added space: under 20 gives no sample, 20 to 300 is sampled
        ' whole, and longer text keeps only its first 298 characters, space included.
        Select Case txt.Length
            Case Is < 20
                Return ""
            Case 20 To 300
                Return porn_sample(txt)
        End Select
        If txt.Length > 300 Then Return porn_sample(txt.Substring(0, 298))
    End Function

    Public Function htmlfile(ByVal txt As String) As String
        Select Case txt.Length
            Case Is < 100
                Return ""
        End Select
        ' Text of 100 to 700 characters is sampled whole; longer text skips its first 100
        ' characters and keeps up to 698, so 750 characters keep Min(698, 650) = 650, reaching the
        ' end.
        If txt.Length > 700 Then txt = txt.Substring(100, Math.Min(698, txt.Length - 100))
        Return porn_sample(txt)
    End Function
End Class
