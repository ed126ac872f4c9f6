''' <summary>
''' Holds one serializable settings object that sets which file types are scanned and limits each
''' scan by extension, file size, picture dimensions and created, accessed and modified date ranges.
''' The constructor fills in every default: the check states of the file-type array, an 80 by 80
''' picture size, the size bounds and the lists of image, video and audio extensions. Because the
''' class is marked serializable, an instance with these values can be written out and read back
''' whole.
''' </summary>
Module Configuration
#Region "Decleration"
    <Serializable()> Public Class configration
#Region "Decleration"
        ''' <summary>
        ''' Declared with upper bound 15, so the array has 16 check states, at indexes 0 to 15.
        ''' </summary>
        Public fileType(15) As Boolean     'File Types
        'image configruation
        Public imageType As New ArrayList
        Public skinScanRate As Single = 0.35
        Public imageSmaller As Integer
        Public imageLarger As Integer
        Public imageWidth As Integer
        Public imageHeight As Integer
        ''' <summary>
        ''' The constructor never sets the date fields, so each one keeps Date.MinValue until other
        ''' code assigns it.
        ''' </summary>
        Public imageCreatedFrom As Date
        Public imageCreatedTo As Date
        Public imageAccessedFrom As Date
        Public imageAccessedTo As Date
        Public imageModifiedFrom As Date
        Public imageModifiedTo As Date
        Public Const defult_size As Byte = 80

        'Video configruation
        Public videoType As New ArrayList
        ''' <summary>
        ''' A Byte, so the frame count can only range from 0 to 255.
        ''' </summary>
        Public frames As Byte = 3
        Public videoCreatedFrom As Date
        Public videoCreatedTo As Date
        Public videoAccessedFrom As Date
        Public videoAccessedTo As Date
        Public videoModifiedFrom As Date
        Public videoModifiedTo As Date

        'Audio configruation
        Public audioType As New ArrayList
#End Region
#Region "Set configuration"
        ''' <summary>
        ''' The loop first checks every file type, then unchecks indexes 2, 3, 5, 6, 7, 9, 10 and
        ''' 12, which leaves 8 of the 16 types checked.
        ''' </summary>
        Sub New()
            'in file type array true mean checked and false mean Unchecked
            For i As Integer = 0 To fileType.Length - 1
                fileType(i) = True
            Next
            fileType(2) = False
            fileType(3) = False
            fileType(5) = False
            fileType(6) = False
            fileType(7) = False
            fileType(9) = False
            fileType(10) = False
            fileType(12) = False
            '
            imageWidth = defult_size
            imageHeight = defult_size
            imageLarger = 20000000
            imageSmaller = 10240
            imageType.Add(".jpeg")
            imageType.Add(".jpg")
            videoType.Add(".mpeg")
            videoType.Add(".mpg")
            videoType.Add(".mp4")
            videoType.Add(".avi")
            videoType.Add(".wmv")
            audioType.Add(".mp3")
            audioType.Add(".wav")
        End Sub
#End Region
    End Class
#End Region
End Module
