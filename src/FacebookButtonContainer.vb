''' <summary>
''' A bottom-docked 40 px panel that fills itself with its BackColor and shades its top 10 px with a
''' gradient from translucent black to clear. The BackColorChanged handler turns a Transparent
''' BackColor back into the default blue, and Paint reads that BackColor each time.
''' </summary>
Public Class FacebookButtonContainer
    Inherits Panel

    Private CustomBC As Color = Color.FromArgb(57, 85, 154)

    Private Property CustomBackcolor() As Color
        Get
            Return CustomBC
        End Get
        Set(ByVal value As Color)
            CustomBC = value
        End Set
    End Property

    Private Sub FacebookButtonContainer_BackColorChanged(sender As Object, e As System.EventArgs) Handles MyBase.BackColorChanged
        ' Reassigning BackColor here raises BackColorChanged again, but the new value is not
        ' Transparent, so the second pass changes nothing.
        If Me.BackColor = Color.Transparent Then
            Me.BackColor = Color.FromArgb(57, 85, 154)
        End If
    End Sub

    Private Sub FacebookButtonContainer_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim G As Graphics = e.Graphics
        Dim GradientRect As New Rectangle(0, 0, Width, 10)
        Dim FullRect As New Rectangle(0, 0, Width, Height)
        Dim Gradient As New System.Drawing.Drawing2D.LinearGradientBrush(GradientRect, Color.FromArgb(70, 0, 0, 0), Color.Transparent, Drawing2D.LinearGradientMode.Vertical)
        G.FillRectangle(New SolidBrush(Me.BackColor), FullRect)
        G.FillRectangle(Gradient, GradientRect)
    End Sub

    Public Sub New()
        Height = 40
        BackColor = Color.FromArgb(57, 85, 154)
        Dock = DockStyle.Bottom
    End Sub

End Class
