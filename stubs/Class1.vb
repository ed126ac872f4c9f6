' Stand-in for the Class1 drive-listing library (WMI on Windows): DiskCollection lists the ready
' drives System.IO.DriveInfo reports; ThreadList is a plain list of threads.
Public Class Class1

    Public Class DiskCollection
        Implements IEnumerable

        Private ReadOnly drives As New List(Of LogicalDriveInfo)

        Public Function Load() As Boolean
            drives.Clear()
            For Each d As DriveInfo In DriveInfo.GetDrives()
                If d.IsReady Then drives.Add(New LogicalDriveInfo With {.Name = d.Name, .Description = d.DriveType.ToString()})
            Next
            Return drives.Count > 0
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return drives.GetEnumerator()
        End Function

        Public Class LogicalDriveInfo
            Public Property Name As String
            Public Property Description As String
        End Class
    End Class

    Public Class ThreadList
        Inherits List(Of Threading.Thread)
    End Class

End Class
