''' <summary>
''' Acts as a minimize button that swaps between two picture boxes: hovering shows the second image,
''' leaving restores the first, and clicking the hovered image minimizes the planner form.
''' </summary>
Public Class MinimizeFormControl

    Private Sub minimize1PictureBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles minimize1PictureBox.MouseEnter

        minimize1PictureBox.Visible = False
        minimize2PictureBox.Visible = True

    End Sub

    ''' <summary>
    ''' Leave is handled on the second box because it is the visible one once the pointer has
    ''' entered.
    ''' </summary>
    Private Sub minimize2PictureBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minimize2PictureBox.MouseLeave

        minimize1PictureBox.Visible = True
        minimize2PictureBox.Visible = False

    End Sub

    Private Sub minimize2PictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles minimize2PictureBox.Click

        My.Forms.my_Daily_PlannerForm.WindowState = FormWindowState.Minimized

    End Sub

End Class
