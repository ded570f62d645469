''' <summary>
''' One question of formtes: the word, its picture and four choices a to d; one click answers it.
''' </summary>
Public Class Soal
    Dim xA As String
    Dim xJawaban As Integer
    Dim xDijawab As Boolean = False

    ''' <summary>
    ''' The word of the question, shown on the control.
    ''' </summary>
    Public Property a() As String
        Get
            Return xA
        End Get
        Set(ByVal value As String)
            xA = value
            lblSoal.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The right choice: 1 to 4 for a to d, as Soal.txt gives it.
    ''' </summary>
    Public Property Jawaban() As Integer
        Get
            Return xJawaban
        End Get
        Set(ByVal value As Integer)
            xJawaban = value
        End Set
    End Property

    Public Sub refreshSoal(ByVal gambar As Image, ByVal pilihanA As Image, ByVal pilihanB As Image, ByVal pilihanC As Image, ByVal pilihanD As Image)
        PicSoal.Image = gambar
        PicA.Image = pilihanA
        PicB.Image = pilihanB
        PicC.Image = pilihanC
        PicD.Image = pilihanD
    End Sub

    Private Sub Soal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A new question goes in front of the last one, but stays behind the form's finished label.
        Me.BringToFront()
        DirectCast(ParentForm, formtes).Label1.BringToFront()
    End Sub

    Private Sub Pilihan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicA.Click, PicB.Click, PicC.Click, PicD.Click
        ' Each choice's Tag is its number, 1 to 4; a question takes one answer only.
        If xDijawab Then Exit Sub
        xDijawab = True
        Dim tes As formtes = DirectCast(ParentForm, formtes)
        If Convert.ToInt32(DirectCast(sender, PictureBox).Tag) = xJawaban Then
            tes.lblSkor.Text = CInt(tes.lblSkor.Text) + 10
            tes.lblTrue.Text = CInt(tes.lblTrue.Text) + 1
        Else
            tes.lblFalse.Text = CInt(tes.lblFalse.Text) + 1
        End If
    End Sub
End Class
