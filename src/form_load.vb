Public Class form_load
    ''' <summary>
    ''' Shared, so the index stays readable after this form closes (formreport reads form_load.urutan).
    ''' </summary>
    Private Shared xUrutan As Integer

    Public Property urutan() As Integer
        Get
            Return xUrutan
        End Get
        Set(ByVal value As Integer)
            xUrutan = value
        End Set
    End Property

    Private Sub form_load_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tampil()
    End Sub

    ''' <summary>
    ''' Lists one player per line of jumlahplayer.txt, so a name's list index is its line index.
    ''' </summary>
    Private Sub tampil()
        Dim daftar As String = IO.File.ReadAllText("jumlahplayer.txt")
        ListBox1.Items.Clear()
        If daftar <> "" Then
            ListBox1.Items.AddRange(Split(daftar, vbNewLine))
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        Dim pilih As New player
        pilih.Temp = ListBox1.SelectedItem
        pilih.nama()
        urutan = ListBox1.SelectedIndex
        form_level.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        Dim hapus As New player
        hapus.urutan = ListBox1.SelectedIndex
        hapus.hapus()
        tampil()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        form_enter.Show()
        Me.Close()
    End Sub
End Class
