' Sets up the main form, holding helper objects as fields and gathering thirteen designer text
' boxes into an array so they can be reached by number.
Option Strict Off
Option Explicit On
Partial Public Class TermComsMain
    Inherits System.Windows.Forms.Form
    Private sw As New TermComs.wsSOLVARA.WaspFlags
    Private tk As New TermComs.wsSOLVARA.Tracks
    Private pnt As New TermComsPrint
    Private rst As New TermResult
    ''' <summary>
    ''' Only indexes 1 to 13 are filled, so index 0 stays Nothing.
    ''' </summary>
    Public b(13) As TextBox
    Public InedaBypass As Boolean = False
    'Required by the Windows Form Designer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' This runs after InitializeComponent because the designer boxes are Nothing until then.
        b(1) = b1
        b(2) = b2
        b(3) = b3
        b(4) = b4
        b(5) = b5
        b(6) = b6
        b(7) = b7
        b(8) = b8
        b(9) = b9
        b(10) = b10
        b(11) = b11
        b(12) = b12
        b(13) = b13
    End Sub

    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
End Class
