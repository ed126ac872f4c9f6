''' <summary>
''' Holds a drive record: a name string, a tool string and a child flag.
''' </summary>
Module Drives
    Structure Drive
        Public driveName As String
        Public driveTool As String
        Public child As Boolean
    End Structure
End Module
