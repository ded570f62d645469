''' <summary>
''' Shows the image pair picked by each clicked picture box, using the box's Tag as an index into
''' two image lists; the checkbox runs player's belajar once and swaps itself for Label1, and
''' PictureBox4 opens form_beginner and closes this form.
''' </summary>
Public Class form_belajar

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        form_beginner.Show()
        Me.Close()
    End Sub

    Private Sub form_belajar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Visible = False
    End Sub

    Private Sub CommonPictureBox_ClickHandler(ByVal sender As Object, ByVal e As EventArgs) Handles PicDa.Click, PicKa.Click, PicRa.Click, PicCa.Click, PicNa.Click, PicHa.Click, PicNga.Click, PicTha.Click, PicBa.Click, PicGa.Click, PicMa.Click, PicNya.Click, PicYa.Click, PicJa.Click, PicDha.Click, PicLa.Click, PicWa.Click, PicSa.Click, PicTa.Click, PicPa.Click
        Dim clickedPicture = DirectCast(sender, PictureBox)
        ' Each box's Tag must convert to an integer valid in both ImageList1 and ImageList2; for
        ' example, Tag "3" shows the fourth image of each.
        Dim numberTag = Convert.ToInt32(clickedPicture.Tag)
        PicBesar.Image = ImageList1.Images(numberTag)
        PicContoh.Image = ImageList2.Images(numberTag)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Dim objmyPlayer As New player
        objmyPlayer.belajar()
        ' Hiding the checkbox after its first change keeps belajar from being run again.
        Me.CheckBox1.Visible = False
        Me.Label1.Visible = True
    End Sub
End Class
