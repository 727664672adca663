''' <summary>
''' A framed picture box, 120 x 120 by default, drawn as a grey 1 px outline and a near-white 4 px
''' mat. The image, or the system information icon when Image is Nothing, is stretched into the
''' inner rectangle inset 5 px on each side.
''' </summary>
Public Class FacebookPictureBox
    Inherits PictureBox

    Private Sub FacebookPictureBox_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim G As Graphics = e.Graphics
        Dim BorderRect As New Rectangle(0, 0, Width, Height)
        Dim FillRect As New Rectangle(1, 1, Width - 2, Height - 2)
        ' At the default 120 x 120 size the image area is 110 x 110 at (5, 5).
        Dim ImageRect As New Rectangle(5, 5, Width - 10, Height - 10)
        G.FillRectangle(New SolidBrush(Color.FromArgb(178, 178, 178)), BorderRect)
        G.FillRectangle(New SolidBrush(Color.FromArgb(254, 254, 254)), FillRect)
        G.FillRectangle(New SolidBrush(Color.FromArgb(240, 243, 248)), ImageRect)
        If Me.Image IsNot Nothing Then
            G.DrawImage(Me.Image, ImageRect)
        Else
            G.DrawImage(SystemIcons.Information.ToBitmap, ImageRect)
        End If
    End Sub

    Public Sub New()
        Size = New Size(120, 120)
        SizeMode = PictureBoxSizeMode.CenterImage
    End Sub

End Class
