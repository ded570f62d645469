''' <summary>
''' Intermediate-level menu: one picture opens the word lesson Form4, one the ten-question test
''' formtes, and one goes back to form_level; each shows its target before closing this screen.
''' </summary>
Public Class form_intermediate

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Form4.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        formtes.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        form_level.Show()
        Me.Close()
    End Sub
End Class
