''' <summary>
''' Level menu, shown once a player is made or loaded: its pictures open the beginner or
''' intermediate screens, the current player's report of lessons and scores, or the entry menu, each
''' closing this screen.
''' </summary>
Public Class form_level

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        form_beginner.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        form_intermediate.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        formreport.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        form_enter.Show()
        Me.Close()
    End Sub
End Class
