''' <summary>
''' A panel drawn as a pale blue-grey face inside a 1 px light grey border, with BackColor set to
''' the same face color. Resize invalidates so the border is redrawn at the new size.
''' </summary>
Public Class FacebookSubPanel
    Inherits Panel

    Private Sub FacebookSubPanel_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim G As Graphics = e.Graphics
        Dim BorderRect As New Rectangle(0, 0, Width, Height)
        Dim FillRect As New Rectangle(1, 1, Width - 2, Height - 2)
        Using BorderBrush As New SolidBrush(Color.FromArgb(222, 222, 222)), FillBrush As New SolidBrush(Color.FromArgb(240, 243, 248))
            G.FillRectangle(BorderBrush, BorderRect)
            G.FillRectangle(FillBrush, FillRect)
        End Using
    End Sub

    Private Sub FacebookSubPanel_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Resize
        Invalidate()
    End Sub

    Public Sub New()
        BackColor = Color.FromArgb(240, 243, 248)
    End Sub

End Class
