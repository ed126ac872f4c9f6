''' <summary>
''' Serializable record of four strings: name, url, user and content.
''' </summary>
<Serializable()> Structure FAV
    Dim name As String
    Dim url As String
    Dim user As String
    Dim content As String
End Structure
