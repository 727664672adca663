''' <summary>
''' Paints a Button itself in one of three looks, chosen from two flags that the mouse events set: a
''' white face, a light vertical gradient, or a darker gradient. Mouse enter raises Hover. The hover
''' event switches to Checked and repaints. Mouse leave clears both flags. Only the hover handler
''' and text changes ask for a repaint, so the other flag changes show at the next paint. Every look
''' draws a 16 x 16 image at (3, 3) and the text 25 px from the left.
''' </summary>
Public Class FacebookButton
    Inherits Button

    ''' <summary>
    ''' Paint tests this flag before Checked, so it selects the first branch.
    ''' </summary>
    Private Hover As Boolean = False

    Private Checked As Boolean = False

    ''' <summary>
    ''' No Invalidate here, so the Hover look appears only when some other event causes a paint.
    ''' </summary>
    Private Sub FacebookButton_MouseEnter(sender As Object, e As System.EventArgs) Handles MyBase.MouseEnter
        Checked = False
        Hover = True
    End Sub

    Private Sub FacebookButton_MouseHover(sender As Object, e As System.EventArgs) Handles MyBase.MouseHover
        Hover = False
        Checked = True
        Invalidate()
    End Sub

    Private Sub FacebookButton_MouseLeave(sender As Object, e As System.EventArgs) Handles MyBase.MouseLeave
        Hover = False
        Checked = False
    End Sub

    Private Sub FacebookButton_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        Dim G As Graphics = e.Graphics
        Dim FullRect As New Rectangle(0, 0, Width, Height)
        Dim GradientRect As New Rectangle(1, 1, Width - 2, Height - 2)
        Dim ImageRect As New Rectangle(3, 3, 16, 16)

        ' The text top is Height / 2 - Font.Size + 2; for Height 23 and an 8.25 pt font that gives
        ' 11.5 - 8.25 + 2 = 5.25 px.
        If Hover Then
            Dim Gradient As New System.Drawing.Drawing2D.LinearGradientBrush(GradientRect, Color.FromArgb(250, 250, 250), Color.FromArgb(220, 220, 220), Drawing2D.LinearGradientMode.Vertical)
            G.FillRectangle(New SolidBrush(Color.FromArgb(166, 168, 163)), FullRect)
            G.FillRectangle(Gradient, GradientRect)
            G.DrawString(Text, Font, New SolidBrush(Color.FromArgb(45, 45, 43)), 25, Me.Height / 2 - Me.Font.Size + 2)
            ' Drawing a Nothing Image throws, so the catch draws the system information icon in
            ' the same 16 x 16 box instead.
            Try
                G.DrawImage(Image, ImageRect)
            Catch ex As Exception
                G.DrawImage(SystemIcons.Information.ToBitmap, ImageRect)
            End Try
        ElseIf Checked Then
            Dim Gradient As New System.Drawing.Drawing2D.LinearGradientBrush(GradientRect, Color.FromArgb(250, 250, 250), Color.FromArgb(200, 200, 200), Drawing2D.LinearGradientMode.Vertical)
            G.FillRectangle(New SolidBrush(Color.FromArgb(186, 188, 183)), FullRect)
            G.FillRectangle(Gradient, GradientRect)
            G.DrawString(Text, Font, New SolidBrush(Color.FromArgb(45, 45, 43)), 25, Me.Height / 2 - Me.Font.Size + 2)
            Try
                G.DrawImage(Image, ImageRect)
            Catch ex As Exception
                G.DrawImage(SystemIcons.Information.ToBitmap, ImageRect)
            End Try
        Else
            G.FillRectangle(New SolidBrush(Color.FromArgb(166, 168, 163)), FullRect)
            G.FillRectangle(Brushes.White, GradientRect)
            G.DrawString(Text, Font, New SolidBrush(Color.FromArgb(45, 45, 43)), 25, Me.Height / 2 - Me.Font.Size + 2)
            Try
                G.DrawImage(Image, ImageRect)
            Catch ex As Exception
                G.DrawImage(SystemIcons.Information.ToBitmap, ImageRect)
            End Try
        End If

    End Sub

    Private Sub FacebookButton_TextChanged(sender As Object, e As System.EventArgs) Handles MyBase.TextChanged
        Invalidate()
    End Sub

End Class
