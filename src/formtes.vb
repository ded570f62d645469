' Reads Soal.txt into arrays when the form is created, and formtes_Load fills them before any
' click uses them. Each click on PictureBox2 then adds the next question control, up to ten, and
' shows Label1 after that.
Imports System.IO

Public Class formtes
    Dim xSoal() As String = Split(File.ReadAllText("Soal.txt"), vbNewLine)
    ''' <summary>
    ''' One slot per file line, so a file of 12 lines gives UBound 11 and indices 0 to 11.
    ''' </summary>
    Dim xLabelSoal(UBound(xSoal)) As String
    Dim xNomorSoal(UBound(xSoal)) As String
    Dim xJawaban(UBound(xSoal)) As Integer
    Dim xPicture(UBound(xSoal)) As Integer
    Dim xPointer As Integer = 0
    Dim xUrutan As Integer



    Public Property urutan() As Integer
        Get
            Return xUrutan
        End Get
        Set(ByVal value As Integer)
            xUrutan = value
        End Set
    End Property
    Public Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' xPointer indexes both the arrays and all five image lists, so each list needs ten
        ' images.
        If xPointer < 10 Then
            Dim usc As New Soal
            usc.Left = 170
            usc.Top = 68
            usc.a = xLabelSoal(xPointer)

            usc.refreshSoal(ImageList1.Images(xPointer), ImageList2.Images(xPointer), ImageList3.Images(xPointer), ImageList4.Images(xPointer), ImageList5.Images(xPointer))
            usc.Jawaban = xJawaban(xPointer)
            Me.Controls.Add(usc)

            xPointer = xPointer + 1
        Else
            Label1.Visible = True
        End If
        ' The current score is passed to player on every click, including clicks after the
        ' questions run out.
        Dim objPlayer As New player
        objPlayer.Nilai = CInt(lblSkor.Text)
        objPlayer.skor(CInt(lblSkor.Text))
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        form_intermediate.Show()
        Dim objPlayer As New player

        objPlayer.skor(CInt(lblSkor.Text))
        Me.Close()

    End Sub
    Public Sub formtes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Visible = False
        For i As Integer = 0 To UBound(xSoal)
            ' Each line must hold a comma followed by an integer, so "Q1,3" gives label "Q1" and
            ' answer 3.
            Dim xStringSplit() As String = Split(xSoal(i), ",")
            xLabelSoal(i) = xStringSplit(0)
            xJawaban(i) = CInt(xStringSplit(1))
            xPicture(i) = i
            xNomorSoal(i) = CStr(i)
        Next
        xPointer = 0

    End Sub


End Class
