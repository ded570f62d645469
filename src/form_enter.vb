''' <summary>
''' Player entry menu: its three pictures lead to making a new player, loading a saved one, or back
''' to Form1, each showing its target and then closing this screen.
''' </summary>
Public Class form_enter

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Form_newname.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        form_load.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Form1 was hidden, not closed, so the same menu shows again.
        Form1.Show()
        Me.Close()
    End Sub
End Class
