' The tests create Windows Forms controls and forms: run them one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ''' <summary>
    ''' Searches child controls at every depth by Name and takes the first match; an empty result
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub TestcenterShowsWithLoadedImages()
        Using form As New Form1()
            ' Show creates the window and raises Load before any property is read.
            form.Show()
            Assert.Equal("PhazebookTimelineUI - Testcenter", form.Text)
            Assert.Equal("PhazebookTimelineUI", CType(Find(form, "FacebookHeader1"), FacebookHeader).HeadText)
            ' The placeholder TopImage is blank, so the 32 px image area stays white.
            Assert.Equal(1024, Count(Render(Find(form, "FacebookExtraPanel3")), New Rectangle(6, 6, 32, 32), Color.White))
        End Using
    End Sub

    <Fact>
    Public Sub ResizingFollowsTheAnchors()
        Using form As New Form1()
            form.Show()
            Dim panel = Find(form, "FacebookPanel1")
            Dim extra3 = Find(form, "FacebookExtraPanel3")
            Dim extra4 = Find(form, "FacebookExtraPanel4")
            ' Sizes and bounds are taken before the resize, so each expected value is relative to
            ' them.
            Dim panelSize = panel.Size, extra3Size = extra3.Size, extra4Bounds = extra4.Bounds
            ' Growing by 100 by 50 fits anchor rules. A control anchored on all sides grows both
            ' ways, one anchored left and right grows only in width, and one anchored right and
            ' bottom moves by both amounts and keeps its size.
            form.ClientSize = New Size(form.ClientSize.Width + 100, form.ClientSize.Height + 50)
            Assert.Equal(New Size(panelSize.Width + 100, panelSize.Height + 50), panel.Size)
            Assert.Equal(New Size(extra3Size.Width + 100, extra3Size.Height), extra3.Size)
            Assert.Equal(New Rectangle(extra4Bounds.X + 100, extra4Bounds.Y + 50, extra4Bounds.Width, extra4Bounds.Height), extra4.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnBlogLinkReachesProcessStart()
        Using form As New Form1()
            form.Show()
            Dim link = Find(form, "LinkLabel1")
            Dim args As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
            ' The press comes first; the mouse-up at the same point then completes the click.
            Raise(link, "OnMouseDown", args)
            ' Invoke wraps what the handler throws in TargetInvocationException, and the test
            ' requires its inner exception to be a Win32Exception.
            Dim thrown = Assert.Throws(Of TargetInvocationException)(Sub() Raise(link, "OnMouseUp", args))
            Assert.IsType(Of Win32Exception)(thrown.InnerException)
        End Using
    End Sub

End Class
