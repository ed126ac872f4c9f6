' Stand-ins for JockerSoft's FrameGrabber and DexterLib's MediaDet (DirectShow wrappers, Windows
' only): both hand on to Debian's ffprobe and ffmpeg. Paths may hold "\" as separator; it is
' turned into "/" before ffmpeg sees the path.
Imports System.Globalization

Namespace JockerSoft.Media

    Public Class FrameGrabber

        ''' <summary>The frame at position (a fraction of the length, 0.01 = 1 %) as a Bitmap.</summary>
        Public Shared Function GetFrameFromVideo(ByVal videoFile As String, ByVal position As Double) As Bitmap
            Dim target As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
            Try
                Ffmpeg.WriteFrame(videoFile, Ffmpeg.Duration(videoFile) * position, "", target)
                Using still As New Bitmap(target)
                    Return New Bitmap(still)
                End Using
            Finally
                File.Delete(target)
            End Try
        End Function
    End Class

    Friend Module Ffmpeg

        Private Function Run(ByVal program As String, ByVal args As String) As String
            Dim info As New ProcessStartInfo(program, args)
            info.UseShellExecute = False
            info.RedirectStandardOutput = True
            info.RedirectStandardError = True
            Using p As Process = Process.Start(info)
                Dim output As String = p.StandardOutput.ReadToEnd()
                p.StandardError.ReadToEnd()
                p.WaitForExit()
                Return output
            End Using
        End Function

        ''' <summary>Length of the media file in seconds; throws when ffprobe cannot read one.</summary>
        Function Duration(ByVal file As String) As Double
            Dim text As String = Run("ffprobe", "-v error -show_entries format=duration -of csv=p=0 """ & file.Replace("\", "/") & """").Trim()
            Dim seconds As Double
            If Not Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, seconds) Then
                Throw New IOException("No video length can be read from " & file)
            End If
            Return seconds
        End Function

        ''' <summary>Writes the frame at seconds into target, scaled when size ("WxH") is given.</summary>
        Sub WriteFrame(ByVal file As String, ByVal seconds As Double, ByVal size As String, ByVal target As String)
            Dim scale As String = If(size = "", "", " -s " & size)
            Run("ffmpeg", "-v error -y -ss " & seconds.ToString(CultureInfo.InvariantCulture) & " -i """ & file.Replace("\", "/") & """ -frames:v 1" & scale & " """ & target.Replace("\", "/") & """")
            If Not IO.File.Exists(target) OrElse New FileInfo(target).Length = 0 Then
                Throw New IOException("No frame can be read from " & file)
            End If
        End Sub
    End Module

End Namespace

Namespace DexterLib

    Public Class MediaDet
        Public Property Filename As String
        Public Property CurrentStream As Integer

        Public Sub WriteBitmapBits(ByVal streamTime As Double, ByVal width As Integer, ByVal height As Integer, ByVal bmpFile As String)
            JockerSoft.Media.Ffmpeg.WriteFrame(Filename, streamTime, width & "x" & height, bmpFile)
        End Sub
    End Class

End Namespace
