''' <summary>
''' A bar control whose Paint draws a CustomColor border, a BackColor interior, and then a
''' CustomColor fill whose width comes directly from Value in pixels. The Value setter replaces
''' out-of-range input before invalidating, and the MinValue and CustomColor setters also repaint.
''' Brushes are created and disposed within each paint.
''' </summary>
Public Class FacebookProgressBar
    Inherits UserControl

    Private ValueInteger As Integer = 1

    Private MaxValueInteger As Integer = 100

    Private MinValueInteger As Integer = 0

    Private FaceCustomColor As Color = Color.FromArgb(57, 85, 154)

    Public Property Value() As Integer
        Get
            Return ValueInteger
        End Get
        Set(ByVal value As Integer)
            ' Input below MinValue stores 5, and input above MaxValue stores the control's Width,
            ' so at the default 150 px width an input of 500 becomes 150.
            If value < Me.MinValue Then
                Me.ValueInteger = 5
            Else
                Me.ValueInteger = value
            End If
            If Me.ValueInteger > Me.MaxValue Then
                Me.ValueInteger = Me.Width
            End If
            Invalidate()
        End Set
    End Property

    Public Property MaxValue() As Integer
        Get
            Return MaxValueInteger
        End Get
        Set(value As Integer)
            MaxValueInteger = value
        End Set
    End Property

    Public Property MinValue() As Integer
        Get
            Return MinValueInteger
        End Get
        Set(value As Integer)
            MinValueInteger = value
            Invalidate()
        End Set
    End Property

    Public Property CustomColor() As Color
        Get
            Return FaceCustomColor
        End Get
        Set(value As Color)
            FaceCustomColor = value
            Invalidate()
        End Set
    End Property

    Public Sub New()
        Size = New Size(150, 23)
    End Sub

    Private Sub FacebookProgressBar_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim G As Graphics = e.Graphics
        Dim BorderRect As New Rectangle(0, 0, Width, Height)
        Dim FillRect As New Rectangle(1, 1, Width - 2, Height - 2)
        ' The fill starts at x = 2 and is Value - 4 px wide, so Value 50 gives a 46 px fill.
        Dim ValueRect As New Rectangle(2, 2, Value - 4, Height - 4)
        Using CustomBrush As New SolidBrush(CustomColor), BackBrush As New SolidBrush(Me.BackColor)
            G.FillRectangle(CustomBrush, BorderRect)
            G.FillRectangle(BackBrush, FillRect)
            G.FillRectangle(CustomBrush, ValueRect)
        End Using
    End Sub

End Class
