''' <summary>
''' A panel painted as a white face inside a blue-grey border that is 1 px on the top, left and
''' right and 2 px at the bottom. It repaints on every resize so the border follows the new size.
''' </summary>
Public Class FacebookPanel
    Inherits Panel

    Private Sub FacebookPanel_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim G As Graphics = e.Graphics
        Dim FullRect As New Rectangle(0, 0, Width, Height)
        Dim FillRect As New Rectangle(1, 1, Width - 2, Height - 3)
        G.FillRectangle(New SolidBrush(Color.FromArgb(198, 203, 223)), FullRect)
        G.FillRectangle(New SolidBrush(Color.FromArgb(255, 255, 255)), FillRect)
    End Sub

    Private Sub FacebookPanel_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Resize
        Invalidate()
    End Sub

    Public Sub New()
        BackColor = Color.White
    End Sub
End Class
