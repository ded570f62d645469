''' <summary>
''' Lets the user swap five picture boxes to new images, show a matching ImageList5 image when one
''' of them is clicked, and move on to the intermediate form. PictureBox2 sets each box's Tag to an
''' index from 5 to 9, and the shared click handler reads that Tag to choose the image.
''' </summary>
Public Class Form4

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        form_beginner.Close()
        form_intermediate.Show()
        Me.Close()
    End Sub


    Private Sub PicJa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicJa.Click

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.PicHa.Image = My.Resources.kutuk
        ' Each Tag holds the ImageList5 index that the shared handler shows for this box, so an
        ' image and its index must be changed together.
        Me.PicHa.Tag = 5

        Me.PicNa.Image = My.Resources.pedhet
        Me.PicNa.Tag = 6

        Me.PicCa.Image = My.Resources.pitik
        Me.PicCa.Tag = 7

        Me.PicRa.Image = My.Resources.sawiyah
        Me.PicRa.Tag = 8

        Me.PicKa.Image = My.Resources.wedhus
        Me.PicKa.Tag = 9
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CommonPictureBox_ClickHandler(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PicHa.Click, PicNa.Click, PicCa.Click, PicRa.Click, PicKa.Click

        Dim picbox As PictureBox = DirectCast(sender, PictureBox)
        ' The Tag becomes the list index: after PictureBox2 is clicked, PicRa's Tag of 8 shows
        ' image 8. An index past the end of the list throws on the next line.
        Dim imageIndex As Integer = Convert.ToInt32(picbox.Tag)
        Me.PicImage.Image = ImageList5.Images(imageIndex)
    End Sub
End Class
