' Declares part of a Windows Forms form: a set of digit characters, window hit-test message
' constants, and a constructor that calls InitializeComponent.
Imports Microsoft.VisualBasic
Imports System.IO.Path
Imports System.Drawing.Drawing2D
Imports WMPLib
Imports WMPLib.WMPPlayState
Imports JockerSoft.Media
Imports Class1
Imports Boot.Display
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices.Marshal

Partial Public Class Configration_form
    Inherits System.Windows.Forms.Form

    'Variable that are present is every part of this class
   
    Private no() As Char = New Char() {"0"C, "1"C, "2"C, "3"C, "4"C, "5"C, "6"C, "7"C, "8"C, "9"C}
    ''' <summary>
    ''' 132 is the Windows WM_NCHITTEST message (hex 84); HTCLIENT and HTCAPTION are the standard
    ''' hit-test results for the client area and the title bar.
    ''' </summary>
    Const WM_NCHITTEST As Integer = 132
    Const HTCLIENT As Integer = 1
    Const HTCAPTION As Integer = 2

    ''' <summary>
    ''' InitializeComponent runs first so the form's controls exist before any later constructor
    ''' code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
