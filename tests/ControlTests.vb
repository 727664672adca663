''' <summary>
''' Renders each custom control off screen through Render and checks single pixels and pixel counts
''' of the bitmap against expected colors. Several tests change state between renders and compare
''' the new bitmap with the earlier one. They change it by calling protected mouse handlers through
''' Raise, or by setting Image, TopImage, Value or BackColor. Count tallies exact ARGB matches in a
''' rectangle. A result below the rectangle's area means some other color was drawn there, and one
''' equal to the area means nothing else was.
''' </summary>
Public Class ControlTests

    ''' <summary>
    ''' The header, container and progress bar tests share this as the expected bar color;
    ''' AssertPixel compares ToArgb, so alpha must match too.
    ''' </summary>
    Private Shared ReadOnly Blue As Color = Color.FromArgb(57, 85, 154)

    <Fact>
    Public Sub ButtonLookFollowsTheMouse()
        Using button As New FacebookButton() With {.Size = New Size(120, 23)}
            ' Three pixels in from the bottom-right corner, the point whose color is compared
            ' across mouse states.
            Dim inner As New Point(button.Width - 3, button.Height - 3)
            Dim plain = Render(button)
            AssertPixel(Color.White, plain, inner.X, inner.Y)
            ' With no Image the information icon fills 3,3 to 18,18; the gap before the text stays white.
            Assert.True(Count(plain, New Rectangle(3, 3, 16, 16), Color.White) < 256)
            ' The 5 by 16 strip holds 80 pixels, so every one of them must be white.
            Assert.Equal(80, Count(plain, New Rectangle(19, 3, 5, 16), Color.White))

            ' Reflection invokes the protected handler directly, so no real mouse or window
            ' message is needed.
            Raise(button, "OnMouseEnter", EventArgs.Empty)
            Dim hover = Render(button)
            AssertPixel(Color.FromArgb(166, 168, 163), hover, 0, 0)
            Assert.NotEqual(Color.White.ToArgb(), hover.GetPixel(inner.X, inner.Y).ToArgb())

            Raise(button, "OnMouseHover", EventArgs.Empty)
            Dim checked = Render(button)
            AssertPixel(Color.FromArgb(186, 188, 183), checked, 0, 0)
            ' Hover follows enter here, and its face must be darker than the enter face: a lower
            ' red channel at the same point.
            Assert.True(checked.GetPixel(inner.X, inner.Y).R < hover.GetPixel(inner.X, inner.Y).R)

            Raise(button, "OnMouseLeave", EventArgs.Empty)
            AssertPixel(Color.White, Render(button), inner.X, inner.Y)
        End Using
    End Sub

    <Fact>
    Public Sub HeaderAndButtonContainerDrawTheBlueBar()
        Using header As New FacebookHeader() With {.Width = 300, .HeadText = "Timeline"},
              container As New FacebookButtonContainer() With {.Width = 300}
            Dim bar = Render(header)
            ' The bar color appears at 5,5 and the HeadText adds white pixels inside the 100 by 30
            ' area.
            AssertPixel(Blue, bar, 5, 5)
            Assert.True(Count(bar, New Rectangle(15, 4, 100, 30), Color.White) > 0)
            AssertPixel(Blue, Render(container), 5, 30)

            ' A transparent BackColor must leave the blue bar unchanged at the same points.
            header.BackColor = Color.Transparent
            container.BackColor = Color.Transparent
            AssertPixel(Blue, Render(header), 5, 5)
            AssertPixel(Blue, Render(container), 5, 30)
        End Using
    End Sub

    <Fact>
    Public Sub ExtraPanelDrawsImageDividerFooterAndWrappedBody()
        Using panel As New FacebookExtraPanel() With {.Size = New Size(300, 200), .TopImage = Filled(Color.Red, 32), .FooterText = "F",
                                                      .TextBody = String.Join(" ", Enumerable.Repeat("wrap", 40))}
            Dim card = Render(panel)
            ' A 32 px image drawn from 6,6 covers 6 to 37, so 37,37 is its last red pixel and
            ' 38,38 lies past it.
            AssertPixel(Color.Red, card, 6, 6)
            AssertPixel(Color.Red, card, 37, 37)
            AssertPixel(Color.White, card, 38, 38)
            AssertPixel(Color.FromArgb(230, 230, 230), card, 150, 40)
            AssertPixel(Color.FromArgb(236, 239, 244), card, 290, 172)
            ' The body runs on below its first line and leaves the 6 px right margin blank.
            Assert.True(Count(card, New Rectangle(6, 62, 288, 40), Color.White) < 288 * 40)
            ' The 5 by 120 strip at x 294 has 600 pixels, and all must be white, so no wrapped
            ' word reaches the right margin.
            Assert.Equal(5 * 120, Count(card, New Rectangle(294, 45, 5, 120), Color.White))

            ' With TopImage set to Nothing the information icon stands in its place.
            panel.TopImage = Nothing
            Assert.True(Count(Render(panel), New Rectangle(6, 6, 32, 32), Color.White) < 32 * 32)
        End Using
    End Sub

    <Fact>
    Public Sub ProgressBarFillsValuePixels()
        ' A white BackColor makes the unfilled part white, so the end of the fill can be read
        ' exactly.
        Using bar As New FacebookProgressBar() With {.BackColor = Color.White, .Value = 50}
            Dim half = Render(bar)
            AssertPixel(Blue, half, 2, 10)
            AssertPixel(Blue, half, 47, 10)
            AssertPixel(Color.White, half, 48, 10)

            ' A value 20 above MaxValue must still render, filling to Width - 3.
            bar.Value = bar.MaxValue + 20
            AssertPixel(Blue, Render(bar), bar.Width - 3, 10)
        End Using
    End Sub

    <Fact>
    Public Sub PictureBoxesDrawImageOrInformationIcon()
        Dim lightBlue = Color.FromArgb(240, 243, 248)
        Using picture As New FacebookPictureBox() With {.Image = Filled(Color.Red, 110)},
              epic As New FacebookEpicBox() With {.Size = New Size(100, 60), .Image = Filled(Color.Red, 50)}
            Dim framed = Render(picture)
            AssertPixel(Color.FromArgb(178, 178, 178), framed, 0, 0)
            AssertPixel(Color.FromArgb(254, 254, 254), framed, 4, 4)
            AssertPixel(Color.Red, framed, 6, 6)
            AssertPixel(Color.Red, framed, 113, 113)
            Dim stretched = Render(epic)
            ' A 50 px image reads red at 97,57, far past its own size, so the box scales it to the
            ' control.
            AssertPixel(Color.Red, stretched, 50, 30)
            AssertPixel(Color.Red, stretched, 97, 57)

            picture.Image = Nothing
            epic.Image = Nothing
            ' Fewer than all 12100 pixels being light blue shows something else is drawn where the
            ' image was.
            Assert.True(Count(Render(picture), New Rectangle(5, 5, 110, 110), lightBlue) < 110 * 110)
            Assert.True(Count(Render(epic), New Rectangle(0, 3, 100, 57), epic.BackColor) < 100 * 57)
        End Using
    End Sub

    <Fact>
    Public Sub PanelsDrawBorderAndFill()
        Using panel As New FacebookPanel() With {.Size = New Size(100, 100)},
              subPanel As New FacebookSubPanel() With {.Size = New Size(100, 100)}
            Dim border = Color.FromArgb(198, 203, 223)
            Dim plain = Render(panel)
            AssertPixel(border, plain, 0, 0)
            AssertPixel(Color.White, plain, 50, 97)
            ' The bottom border sits at y 98, one row above the last, with the white fill reaching
            ' y 97.
            AssertPixel(border, plain, 50, 98)
            Dim light = Render(subPanel)
            AssertPixel(Color.FromArgb(222, 222, 222), light, 0, 0)
            AssertPixel(Color.FromArgb(240, 243, 248), light, 50, 50)
            AssertPixel(Color.FromArgb(222, 222, 222), light, 99, 99)
        End Using
    End Sub

End Class
