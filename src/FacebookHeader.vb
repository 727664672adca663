' A top-docked 38 px title bar that fills with BackColor, draws a 1 px translucent dark line along
' its bottom edge, and writes HeadText in white bold 18 pt Verdana at (15, 4). Setting HeadText
' repaints, and a Transparent BackColor is replaced by the default blue.
Imports System.Drawing.Drawing2D
Public Class FacebookHeader
    Inherits Panel

    Private HeadTextString As String = "FacebookHeader"

    Public Property HeadText() As String
        Get
            Return HeadTextString
        End Get
        Set(value As String)
            HeadTextString = value
            Invalidate()
        End Set
    End Property

    Private Sub FacebookHeader_BackColorChanged(sender As Object, e As System.EventArgs) Handles MyBase.BackColorChanged
        ' The reassignment raises BackColorChanged once more, and that pass sees a non-transparent
        ' color and does nothing.
        If BackColor = Color.Transparent Then
            BackColor = Color.FromArgb(57, 85, 154)
        End If
    End Sub

    Private Sub FacebookHeader_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim G As Graphics = e.Graphics
        Dim LowLine As New Rectangle(0, Height - 1, Width, 1)
        Dim FullRect As New Rectangle(0, 0, Width, Height)
        G.FillRectangle(New SolidBrush(BackColor), FullRect)
        G.FillRectangle(New SolidBrush(Color.FromArgb(60, 0, 0, 0)), LowLine)
        G.DrawString(HeadText, Me.Font, Brushes.White, FullRect.X + 15, FullRect.Y + 4)
    End Sub

    Public Sub New()
        Height = 38
        Font = New Font("Verdana", 18, FontStyle.Bold)
        BackColor = Color.FromArgb(57, 85, 154)
        Dock = DockStyle.Top
    End Sub

End Class
