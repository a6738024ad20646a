Imports System.Drawing
Imports System.Reflection

Public Class HelpWindowTests

    ' Moves the bar as the user does: ScrollBar raises Scroll from its protected OnScroll.
    Private Shared Sub ScrollTo(bar As ScrollBar, value As Integer)
        ' Setting Value alone raises ValueChanged but not Scroll, so the form's Scroll handling
        ' runs only through the OnScroll call below.
        bar.Value = value
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbPosition, value)})
    End Sub

    <Fact>
    Public Sub VerticalScrollMovesThePictureUp()
        Using form = StartTests.StartMainForm()
            ScrollTo(form.VScrollBar1, 100)
            ' The picture's Top is the negative of the bar's Value, and Label1 shows that value as
            ' text.
            Assert.Equal(-100, form.PictureBox1.Top)
            Assert.Equal("100", form.Label1.Text)

            ' Dragged to the end, the bar stops at Maximum - LargeChange + 1: the picture's bottom row shows.
            ScrollTo(form.VScrollBar1, form.VScrollBar1.Maximum - form.VScrollBar1.LargeChange + 1)
            ' The bar's Maximum is 842 - ClientSize.Height + LargeChange - 1, so the end value is
            ' 842 - ClientSize.Height. That puts Top at -(842 - H), and with an 842-pixel picture
            ' the bottom lands on H.
            Assert.Equal(form.ClientSize.Height, form.PictureBox1.Bottom)
        End Using
    End Sub

    <Fact>
    Public Sub HorizontalScrollMovesThePictureLeft()
        Using form = StartTests.StartMainForm()
            ' At 400 by 300 the window is narrower than the 595-pixel picture, so the horizontal
            ' bar has a range that reaches 50.
            form.Size = New Size(400, 300)
            ScrollTo(form.HScrollBar1, 50)
            Assert.Equal(-50, form.PictureBox1.Left)
            Assert.Equal("50", form.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResizeSetsTheScrollBarsAndCentresANarrowPicture()
        Using form = StartTests.StartMainForm()
            form.Size = New Size(605, 900)
            Assert.False(form.VScrollBar1.Visible)
            Assert.Equal(0, form.VScrollBar1.Minimum)
            ' With the whole picture height in view, the vertical range collapses to 0..0.
            Assert.Equal(0, form.VScrollBar1.Maximum)

            form.Size = New Size(800, 441)
            Assert.False(form.HScrollBar1.Visible)
            ' When the form is wider than the picture, the picture is centred, which leaves a left
            ' margin of 102 at this size.
            Assert.Equal(102, form.PictureBox1.Left)

            form.Size = New Size(400, 300)
            Assert.True(form.VScrollBar1.Visible)
            Assert.True(form.HScrollBar1.Visible)
            ' Each Maximum is set so that its top reachable Value is the picture size minus the
            ' client size.
            Assert.Equal(842 - form.ClientSize.Height + form.VScrollBar1.LargeChange - 1, form.VScrollBar1.Maximum)
            Assert.Equal(595 - form.ClientSize.Width + form.HScrollBar1.LargeChange - 1, form.HScrollBar1.Maximum)
        End Using
    End Sub

    <Fact>
    Public Sub ZoomFitsThePictureToTheWindow()
        Using form = StartTests.StartMainForm()
            ' Button1 starts hidden, and PerformClick does nothing on a button that cannot be
            ' selected.
            form.Button1.Visible = True
            form.Button1.PerformClick()
            ' The picture takes the form's outer Size, not its ClientSize.
            Assert.Equal(form.Size, form.PictureBox1.Size)
            Assert.Equal(PictureBoxSizeMode.Zoom, form.PictureBox1.SizeMode)
        End Using
    End Sub
End Class
