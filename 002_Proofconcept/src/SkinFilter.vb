''' <summary>
''' Returns the fraction of a bitmap's sampled pixels whose log-scaled opponent colour, expressed as
''' a hue angle and a saturation, falls in either of two bands. L does the log scaling for both
''' ProcessFilter and RGB, which fills whole-image arrays in the fields. sortfour and nineorder pick
''' the middle of nine integers.
''' </summary>
Public Class SkinFilter
    Private MAD(,) As Integer
    Private RG(,) As Integer
    Private BY(,) As Integer
    Private intensity(,) As Integer
    Private SCALE As Integer
    Private r, b, m As Integer
    Private hue, saturation As Double

    Public Sub New()

    End Sub

    Public Function ProcessFilter(ByVal orginal As Bitmap) As Single
        Dim count As Integer = 0
        Dim total As Integer = 0
        ' Dividing gives a Double that is rounded into the Integer: 640x480 gives 1120 / 320 =
        ' 3.5, rounded to 4, so every fourth pixel of every fourth row is read.
        SCALE = (orginal.Width + orginal.Height) / 320
        ' A width plus height under 160 rounds to 0, and a Step of 0 would never advance the
        ' loops.
        If SCALE = 0 Then SCALE = 1
        For y = 0 To orginal.Height - 1 Step SCALE
            For x = 0 To orginal.Width - 1 Step SCALE
                Dim currentPixel As Color = orginal.GetPixel(x, y)
                m = L(currentPixel.G)
                r = L(currentPixel.R) - m
                b = L(currentPixel.B) - (m + L(currentPixel.R)) / 2
                m = (Math.Log10(currentPixel.R + 1) + Math.Log10(currentPixel.B + 1) + Math.Log10(currentPixel.G + 1)) / 3
                hue = Math.Atan2(r, b) * 180 / Math.PI
                saturation = Math.Sqrt(r ^ 2 + b ^ 2)

                ' Example: R=220, G=170, B=140 give L values 246, 234 and 226, so r = 12 and b =
                ' 226 - 240 = -14; hue = Atan2(12, -14) ≈ 139.4 degrees and saturation ≈ 18.4 fall
                ' in the first band, so the pixel counts.
                If (m < 4.5 And 120 < hue And hue < 160 And 10 < saturation And saturation < 60) Or _
                (m < 4.5 And 150 < hue And hue < 180 And 20 < saturation And saturation < 80) Then
                    count += 1
                End If
                total += 1
            Next
        Next
        Return count / total
    End Function

    Public Function MedianFilter(r As Bitmap) As Integer
        For i = 0 To r.Width
        Next
        Return 1
    End Function

    Public Sub RGB(ByVal image As Bitmap)
        ReDim intensity(image.Width, image.Height)
        ReDim RG(image.Width, image.Height)
        ReDim BY(image.Width, image.Height)
        ReDim MAD(image.Width, image.Height)
        For x = 0 To image.Width - 1
            For y = 0 To image.Height - 1
                Dim currentPixel As Color = image.GetPixel(x, y)
                intensity(x, y) = (L(currentPixel.R) + L(currentPixel.B) + L(currentPixel.G)) / 3
                RG(x, y) = L(currentPixel.R) - intensity(x, y)
                BY(x, y) = L(currentPixel.B) - (intensity(x, y) + L(currentPixel.R)) / 2
            Next
        Next
    End Sub

    'transform intensity into logarithm:
    ' from 0 -> 0
    ' to 255 -> 253
    Public Function L(ByVal g As Integer) As Integer
        L = 105 * Math.Log10(g + 1)
    End Function

    ''' <summary>
    ''' Sorts the four ByRef values ascending: the minimum ends in a, the maximum in d, and the
    ''' other two are ordered into b and c.
    ''' </summary>
    Public Sub sortfour(ByRef a As Integer, ByRef b As Integer, ByRef c As Integer, ByRef d As Integer)
        Dim t, u, v As Integer
        If (a > b) Then
            t = a
            a = b
        Else
            t = b
        End If
        If (c > d) Then
            u = d
            d = c
        Else
            u = c
        End If
        If (a > u) Then
            v = a
            a = u
        Else
            v = u
        End If
        If (d < t) Then
            u = d
            d = t
        Else
            u = t
        End If
        If (v <= u) Then
            b = v
            c = u
        Else
            b = u
            c = v
        End If
    End Sub

    Public Function nineorder(ByVal order As Integer, ByVal a As Integer, ByVal b As Integer, ByVal c As Integer, ByVal d As Integer, ByVal e As Integer, ByVal f As Integer, ByVal g As Integer, ByVal h As Integer, ByVal i As Integer) As Integer
        Dim u, v As Integer
        sortfour(a, b, c, d)
        sortfour(e, f, g, h)
        sortfour(a, b, e, f)
        sortfour(c, d, g, h)
        sortfour(c, d, e, f)
        ' With the eight values sorted into a..h, d and e are the middle pair, and the middle of
        ' d, i and e is the median of all nine; for example, 1..8 with i = 9 returns 5.
        u = d : v = e
        If (i <= u) Then Return u
        If (i <= v) Then Return i
        Return v
    End Function

End Class
