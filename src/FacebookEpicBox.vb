''' <summary>
''' A picture box that stretches its image over the whole control, using the system information icon
''' when Image is Nothing. It then darkens a 2 px band along the top edge and down the left edge.
''' </summary>
Public Class FacebookEpicBox
    Inherits PictureBox

    Private Sub FacebookEpicBox_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim G As Graphics = e.Graphics
        Dim FullRect As New Rectangle(0, 0, Width, Height)

        If Me.Image IsNot Nothing Then
            G.DrawImage(Me.Image, FullRect)
        Else
            G.DrawImage(SystemIcons.Information.ToBitmap, FullRect)
        End If

        ' Translucent 2 px strips across the top edge and down the left edge.
        G.DrawRectangle(New Pen(Color.FromArgb(60, 0, 0, 0)), 0, 0, Width, 2)
        ' The outline drawn just before and this fill overlap, so the edge pixels of each strip
        ' get the alpha-60 black twice.
        G.FillRectangle(New SolidBrush(Color.FromArgb(60, 0, 0, 0)), 0, 0, Width, 2)
        G.DrawRectangle(New Pen(Color.FromArgb(60, 0, 0, 0)), 0, 0, 2, Height)
        G.FillRectangle(New SolidBrush(Color.FromArgb(60, 0, 0, 0)), 0, 0, 2, Height)

    End Sub

    Public Sub New()
        SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

End Class
