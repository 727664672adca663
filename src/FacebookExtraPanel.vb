' A card-style panel that draws an icon, two header lines, a divider, a wrapped body and a shaded
' footer from five properties. Each property setter stores its value and calls Invalidate, and
' Resize also invalidates, so Paint redraws from the current values and size. The layout is fixed
' in pixels: a 32 x 32 icon at (6, 6), header texts at x = 50, a divider at y = 40, the body from
' y = 45, and a footer strip 29 px above the bottom edge.
Imports System.Drawing.Text
Public Class FacebookExtraPanel
    Inherits Panel

    Private TopTextString As String = "TopText"

    Private TopSubTextString As String = "TopSubText"

    Private FooterTextString As String = "Hier könnte Ihr FooterText stehen ..."

    Private TextBodyString As String = "Hier könnte Ihr Text stehen ..."

    ''' <summary>
    ''' Default icon until TopImage is set; Paint draws the same icon while TopImage is Nothing.
    ''' </summary>
    Private TopPicImage As Bitmap = SystemIcons.Information.ToBitmap

    Public Property TopText() As String
        Get
            Return TopTextString
        End Get
        Set(value As String)
            TopTextString = value
            Invalidate()
        End Set
    End Property

    Public Property TopSubText() As String
        Get
            Return TopSubTextString
        End Get
        Set(value As String)
            TopSubTextString = value
            Invalidate()
        End Set
    End Property

    Public Property FooterText() As String
        Get
            Return FooterTextString
        End Get
        Set(value As String)
            FooterTextString = value
            Invalidate()
        End Set
    End Property

    Public Property TextBody() As String
        Get
            Return TextBodyString
        End Get
        Set(value As String)
            TextBodyString = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Nothing is accepted, and Paint then falls back to the system information icon.
    ''' </summary>
    Public Property TopImage() As Bitmap
        Get
            Return TopPicImage
        End Get
        Set(ByVal value As Bitmap)
            TopPicImage = value
            Invalidate()
        End Set
    End Property

    Private Sub FacebookExtraPanel_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim G As Graphics = e.Graphics
        Dim FullRect As New Rectangle(0, 0, Width, Height)
        ' Height - 3 leaves a 1 px border at the top and a 2 px border at the bottom of the outer
        ' blue-grey fill.
        Dim FillRect As New Rectangle(1, 1, Width - 2, Height - 3)
        Dim ImageRect As New Rectangle(6, 6, 32, 32)
        G.FillRectangle(New SolidBrush(Color.FromArgb(198, 203, 223)), FullRect)
        G.FillRectangle(New SolidBrush(Color.FromArgb(255, 255, 255)), FillRect)
        G.DrawLine(New Pen(Color.FromArgb(230, 230, 230)), 6, 40, Width - 6, 40)
        G.DrawImage(If(TopImage, SystemIcons.Information.ToBitmap), ImageRect)
        ' Created for each paint and disposed after the last DrawString.
        Dim TextFont As New Font("Verdana", 9)
        G.DrawString(TopText, TextFont, New SolidBrush(Color.FromArgb(71, 86, 145)), 50, 8)
        G.DrawString(TopSubText, TextFont, New SolidBrush(Color.FromArgb(119, 119, 119)), 50, 22)
        ' For Height 200 the footer spans y 171 to 195, leaving 5 px below it, and the footer text
        ' starts at y 176.
        Dim FooterRect As New Rectangle(6, Height - 29, Width - 12, 24)
        G.FillRectangle(New SolidBrush(Color.FromArgb(236, 239, 244)), FooterRect)
        G.DrawString(Me.FooterText, TextFont, New SolidBrush(Color.FromArgb(68, 90, 137)), 10, Height - 24)
        ' Body text wraps inside this rectangle, from below the divider down to the footer strip.
        G.DrawString(Me.TextBody, TextFont, Brushes.Black, New Rectangle(6, 45, Width - 12, Height - 74))
        TextFont.Dispose()
    End Sub

    Private Sub FacebookExtraPanel_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Resize
        Invalidate()
    End Sub

    Public Sub New()
        BackColor = Color.White
    End Sub

End Class
