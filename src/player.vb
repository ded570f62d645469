' Keeps players on disk as a roster file, jumlahplayer.txt, with one name per line, plus a lesson
' file and two score files for each player. Tambah adds the name set in Player and creates that
' player's empty files, and hapus removes the player at index urutan. belajar, skor and skorpuzzle
' write to the files of the player named in CurrentPlayer.txt. That name is read only when the
' object is built, so after nama a new instance is needed for writes to reach the new player.
Imports System.IO
Public Class player
    Dim xTemp As String
    Dim xFile As String
    Dim xNilai As Integer = 0
    Dim xNilaiPuzzle As Integer = 0
    Dim xNama As String
    Dim xUrutan As Integer = 0
    Dim xNamaTxt As String
    Dim xSkorPuzzleTxt As String
    Dim xSkorTxt As String
    ''' <summary>
    ''' ReadAllText throws if CurrentPlayer.txt is absent, so the file must exist before any player
    ''' is created.
    ''' </summary>
    Dim xCurrent As String = IO.File.ReadAllText("CurrentPlayer.txt")
    Public Property Temp() As String
        Get
            Return xTemp
        End Get
        Set(ByVal value As String)
            xTemp = value
        End Set
    End Property

    Public Property File() As String
        Get
            Return xFile
        End Get
        Set(ByVal value As String)
            xFile = value
        End Set
    End Property

    Public Property Nilai() As Integer
        Get
            Return xNilai
        End Get
        Set(ByVal value As Integer)
            xNilai = value
        End Set
    End Property
    Public Property urutan() As Integer
        Get
            Return xUrutan
        End Get
        Set(ByVal value As Integer)
            xUrutan = value
        End Set
    End Property
    Public Property NilaiPuzzle() As Integer
        Get
            Return xNilaiPuzzle
        End Get
        Set(ByVal value As Integer)
            xNilaiPuzzle = value
        End Set
    End Property

    Public Property Player() As String
        Get
            Return xNama
        End Get
        Set(ByVal value As String)
            xNama = value
        End Set
    End Property
    Sub Tambah()
        Dim daftar = Split(IO.File.ReadAllText("jumlahplayer.txt"), vbNewLine)
        ' An empty list splits into one empty element; only then is the name written without a
        ' leading line break.
        If daftar.Count = 1 And daftar(0) = "" Then
            IO.File.AppendAllText("jumlahplayer.txt", Player)
        Else
            IO.File.AppendAllText("jumlahplayer.txt", vbNewLine & Player)
        End If
        xNamaTxt = xNama & ".txt"
        ' Each StreamWriter creates its file empty, or empties one that already exists, and is closed
        ' so that the player's lessons and scores can be written to it.
        Dim swNama As New IO.StreamWriter(xNamaTxt)
        swNama.Close()

        xSkorTxt = xNama & "skor.txt"
        Dim swSkor As New IO.StreamWriter(xSkorTxt)
        swSkor.Close()

        xSkorPuzzleTxt = xNama & "puzzleskor.txt"
        Dim swSkorPuzzle As New IO.StreamWriter(xSkorPuzzleTxt)
        swSkorPuzzle.Close()

    End Sub
    Sub nama()
        IO.File.WriteAllText("CurrentPlayer.txt", xTemp)
    End Sub
    Sub belajar()
        ' Appends the caption of the active form as one line per call, building a history rather
        ' than replacing it.
        Dim tampung As String = Form.ActiveForm.Text
        IO.File.AppendAllText(xCurrent & ".txt", tampung & vbNewLine)

    End Sub
    Sub skor(ByVal i As Integer)
        ' WriteAllText replaces the file, so only the latest score is kept.
        IO.File.WriteAllText(xCurrent & "skor.txt", i & vbNewLine)
    End Sub
    Sub skorpuzzle()
        IO.File.WriteAllText(xCurrent & "puzzleskor.txt", xNilaiPuzzle & vbNewLine)
    End Sub
    Sub hapus()

        ' The roster is held in memory before its file is deleted and rebuilt. For example, with
        ' "A", "B", "C" and urutan 1, B's files are deleted and the roster becomes "A" and "C".
        Dim daftar = Split(IO.File.ReadAllText("jumlahplayer.txt"), vbNewLine)
        IO.File.Delete("jumlahplayer.txt")
        IO.File.Delete(daftar(xUrutan) & ".txt")
        IO.File.Delete(daftar(xUrutan) & "skor.txt")
        IO.File.Delete(daftar(xUrutan) & "puzzleskor.txt")

        Dim coba As Integer = 1
        For i = 0 To UBound(daftar) Step 1
            ' With a single name the loop appends nothing else, so the empty append recreates the
            ' roster as an empty file that later reads can open.
            If daftar.Count = 1 Then
                IO.File.AppendAllText("jumlahplayer.txt", "")
            End If
            If i = urutan Then

            Else
                ' coba stays 1 until the first kept name is written, so that name gets no leading
                ' line break.
                If coba = 1 Then
                    IO.File.AppendAllText("jumlahplayer.txt", daftar(i))
                    coba = 2
                Else
                    IO.File.AppendAllText("jumlahplayer.txt", vbNewLine & daftar(i))
                End If
            End If
        Next

    End Sub
    Sub tulisulang()
    End Sub
End Class
