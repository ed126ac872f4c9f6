''' <summary>
''' Two serializable records keyed by a file name, each pairing string fields with a Single value.
''' </summary>
Module PornOpject
    <Serializable()> Structure Porn
        Dim fileName As String
        Dim obscene As String
        Dim obscenerate As Single
        Dim samples As String
    End Structure

    <Serializable()> Structure PornImage
        Dim fileName As String
        Dim repeated As String
        Dim rat As Single
        Dim w, h As Integer
    End Structure

End Module
