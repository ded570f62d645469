''' <summary>
''' Clicking the fourth picture box opens form_beginner, then closes this window.
''' </summary>
Public Class Form3

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        form_beginner.Show()
        Me.Close()
    End Sub
End Class
