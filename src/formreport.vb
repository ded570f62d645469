' Shows the current player's saved progress: on load it reads the player name from
' CurrentPlayer.txt and fills three labels with the full text of three files named after it; the
' second picture returns to form_level.
Imports System.IO
Public Class formreport
    Inherits System.Windows.Forms.Form

    Dim kelas As New player
    Dim xNamaFileBelajar As String
    Dim xNamaFileNilai As String
    Dim xNamaFilePuzzle As String

    ''' <summary>
    ''' Copied from form_load.urutan once, when this form is constructed; setting the property later
    ''' replaces it.
    ''' </summary>
    Private xUrutan As Integer = form_load.urutan

    Public Property urutan() As Integer
        Get
            Return xUrutan
        End Get
        Set(ByVal value As Integer)
            xUrutan = value
        End Set
    End Property

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        form_level.Show()
        Me.Close()
    End Sub

    Private Sub formreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xCurrentPlayer As String
        xCurrentPlayer = File.ReadAllText("CurrentPlayer.txt")
        Dim Sr As StreamReader
        Dim Sr3 As StreamReader
        Dim Sr4 As StreamReader

        ' Names append to the raw file text, so the text ana gives ana.txt, anaskor.txt and
        ' anapuzzleskor.txt; each must exist or the reader constructor throws.
        Sr = New StreamReader(xCurrentPlayer + ".txt")
        lblBelajar.Text = Sr.ReadToEnd
        Sr.Close()

        Sr3 = New StreamReader(xCurrentPlayer + "skor.txt")
        lblTes.Text = Sr3.ReadToEnd
        Sr3.Close()

        Sr4 = New StreamReader(xCurrentPlayer + "puzzleskor.txt")
        lblPuzzle.Text = Sr4.ReadToEnd
        Sr4.Close()

    End Sub

    Private Sub lblPuzzle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPuzzle.Click

    End Sub
End Class
