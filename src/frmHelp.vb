Public Class frmHelp

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Scrollbar max width of picture 
        doResize()
        PictureBox1.Left = 0 - HScrollBar1.Value
        PictureBox1.Top = 0 - VScrollBar1.Value
        Label1.Visible = False
        Label2.Visible = False
        Button1.Visible = False
    End Sub

    Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        ' A value of 100 moves the picture up 100 pixels, so its row 100 sits at the top.
        PictureBox1.Top = 0 - VScrollBar1.Value
        Label1.Text = VScrollBar1.Value
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        PictureBox1.Left = 0 - HScrollBar1.Value
        Label2.Text = HScrollBar1.Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PictureBox1.Width = Me.Width
        PictureBox1.Height = Me.Height
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
    End Sub

    Private Sub doResize()
        ' 842 and 595 are the picture's height and width, so scrolling stops once the picture's
        ' far edge reaches the client area's edge. Dragging stops at Maximum - LargeChange + 1,
        ' and LargeChange is 10, so 9 is added. A client area taller than 851 gives a negative
        ' Maximum, which also pulls Minimum below zero.
        VScrollBar1.Maximum = (842 - Me.ClientSize.Height + 9)
        HScrollBar1.Maximum = (595 - Me.ClientSize.Width + 9)

        ' Raising Minimum back to 0 also lifts Maximum to 0, leaving no scroll room.
        If VScrollBar1.Minimum < 0 Then VScrollBar1.Minimum = 0
        If HScrollBar1.Minimum < 0 Then HScrollBar1.Minimum = 0

        ' A smaller Maximum pulls Value down without a Scroll event, so the picture follows here.
        PictureBox1.Top = 0 - VScrollBar1.Value
        PictureBox1.Left = 0 - HScrollBar1.Value

        If PictureBox1.Width < Me.Width Then
            HScrollBar1.Visible = False
        Else
            HScrollBar1.Visible = True
        End If

        If PictureBox1.Height < Me.Height Then
            VScrollBar1.Visible = False
        Else
            VScrollBar1.Visible = True
        End If

        If PictureBox1.Width < Me.Width Then
            With PictureBox1
                ' Window width 800 with picture 595 gives 400 - 297.5 = 102.5, stored as 102.
                .Left = (Me.Width / 2) - (PictureBox1.Width / 2)
            End With
        End If
    End Sub

    Private Sub frmHelp_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        doResize()

    End Sub
End Class
