' Handles two main-form events: it restores the default hint text when the pointer leaves
' PictureBox3, and it opens the registration dialog modally.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        ToolTip.Text = "Hover over an item for more information"
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        Form2.ShowDialog()
    End Sub
End Class
