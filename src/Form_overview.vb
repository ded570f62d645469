''' <summary>
''' A back button that reopens Form1 and closes this form.
''' </summary>
Public Class Form_overview

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Form1.Show()
        Me.Close()
    End Sub
End Class
