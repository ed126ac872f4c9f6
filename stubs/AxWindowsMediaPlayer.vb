' Stand-in for the Windows Media Player ActiveX control (a renderer, which is not rebuilt): it
' shows which file it was given and, where the frame grabber can pull one, a still of it.

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits PictureBox

        Private file As String = ""

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        Public Property URL As String
            Get
                Return file
            End Get
            Set(ByVal value As String)
                file = value
                Try
                    Image = JockerSoft.Media.FrameGrabber.GetFrameFromVideo(value, 0.01)
                Catch ex As Exception
                    Image = Nothing
                End Try
                Invalidate()
            End Set
        End Property

        Public Sub close()
            file = ""
            Image = Nothing
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal pe As PaintEventArgs)
            MyBase.OnPaint(pe)
            TextRenderer.DrawText(pe.Graphics, file, Font, New Point(4, 4), ForeColor)
        End Sub
    End Class

End Namespace
