''' <summary>
''' Paints a control into a bitmap through DrawToBitmap and reads back its pixels.
''' </summary>
Public Module Painting

    Public Function Render(control As Control) As Bitmap
        Dim bmp As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(bmp, New Rectangle(0, 0, control.Width, control.Height))
        Return bmp
    End Function

    Public Sub AssertPixel(expected As Color, bmp As Bitmap, x As Integer, y As Integer)
        Assert.Equal(expected.ToArgb(), bmp.GetPixel(x, y).ToArgb())
    End Sub

    ''' <summary>
    ''' Counts the pixels of that color inside area.
    ''' </summary>
    Public Function Count(bmp As Bitmap, area As Rectangle, color As Color) As Integer
        Dim found As Integer = 0
        For x As Integer = area.Left To area.Right - 1
            For y As Integer = area.Top To area.Bottom - 1
                If bmp.GetPixel(x, y).ToArgb() = color.ToArgb() Then found += 1
            Next
        Next
        Return found
    End Function

    ''' <summary>
    ''' Calls a control's protected On... method, as the window would on input.
    ''' </summary>
    Public Sub Raise(control As Control, method As String, args As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {args})
    End Sub

    Public Function Filled(color As Color, size As Integer) As Bitmap
        Dim bmp As New Bitmap(size, size)
        Using G As Graphics = Graphics.FromImage(bmp)
            G.Clear(color)
        End Using
        Return bmp
    End Function

End Module
