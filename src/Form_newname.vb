' Registers a new player name and then opens the level form, or goes back to the entry form. The
' save handler rereads jumlahplayer.txt, allows a name only while it has fewer than five entries,
' and rejects blank names, path names and names whose .txt file already exists. It then passes the
' name to a player object.
Imports System.IO

Public Class Form_newname
    Dim xNamaPlayer() As String
    Dim xJumlah As Integer
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Form_enter.Show()
        Me.Close()
    End Sub


    Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim nama_baru As New player
        Dim jumlah As Integer
        ' Entries are CRLF-separated pieces, so a trailing line break counts as one extra empty
        ' entry.
        Dim data() As String = Split(IO.File.ReadAllText("jumlahplayer.txt"), vbCrLf)
        jumlah = data.Count
        If jumlah < 5 Then
            Dim s As String = TextBox1.Text + ".txt"
            Dim fileExists = System.IO.File.Exists(s)
            ' The name becomes the player's file names beside the program, so it must be a plain one.
            If TextBox1.Text = "" Or TextBox1.Text <> IO.Path.GetFileName(TextBox1.Text) Then
                MsgBox("Please type a name without / or \")
            ElseIf fileExists = True Then
                MessageBox.Show("That name already exists! / Asmanipun sampun wonten ! ")
            Else
                nama_baru.Player = TextBox1.Text
                nama_baru.Temp = TextBox1.Text
                nama_baru.Tambah()
                ' The order number is the entry count read before adding, e.g. three entries gives
                ' 3.
                nama_baru.urutan = jumlah
                nama_baru.nama()

                MsgBox("Welcome / Sugeng Rawuh")
                form_level.Show()
                Me.Close()

            End If

        Else
            MsgBox("Sorry it's full, you can't make another name")
        End If
    End Sub

    Private Sub Form_newname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Public Sub New()
        xNamaPlayer = Split(IO.File.ReadAllText("jumlahplayer.txt"), vbCrLf)
        ' UBound yields the last index, one below the count: four entries give 3.
        xJumlah = UBound(xNamaPlayer)
        InitializeComponent()

    End Sub


End Class
