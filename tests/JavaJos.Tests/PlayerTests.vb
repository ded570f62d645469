Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class PlayerTests
    Inherits ProgramTest

    ''' <summary>
    ''' Goes through Form_newname's save picture as a user would; closing the screen disposes it, so
    ''' the next call gets a fresh default instance.
    ''' </summary>
    Private Sub AddThroughNewName(ByVal name As String)
        Dim screen = Forms.Form_newname
        screen.Show()
        screen.TextBox1.Text = name
        Press(screen.PictureBox2)
        screen.Close()
    End Sub

    ''' <summary>
    ''' True or false for the lessons file, the test score file and the puzzle score file kept for
    ''' each player.
    ''' </summary>
    Private Shared Function PlayerFiles(ByVal name As String) As Boolean()
        Return {File.Exists(name & ".txt"), File.Exists(name & "skor.txt"), File.Exists(name & "puzzleskor.txt")}
    End Function

    <Fact>
    Public Sub NewPlayersGetTheirFilesBecomeCurrentAndEachGetsALine()
        AddThroughNewName("Ani")
        Assert.Equal({"", "", ""}, {File.ReadAllText("Ani.txt"), File.ReadAllText("Aniskor.txt"), File.ReadAllText("Anipuzzleskor.txt")})
        Assert.Equal("Ani", File.ReadAllText("CurrentPlayer.txt"))
        Assert.NotNull(ShownScreen("form_level"))
        ' Adding Ani raises exactly one message box, counted and closed by the base class timer.
        Assert.Equal(1, MessageBoxes)

        AddThroughNewName("Budi")
        ' The list starts with no names; entries are joined by CrLf and the last one has no
        ' trailing break.
        Assert.Equal("Ani" & vbCrLf & "Budi", File.ReadAllText("jumlahplayer.txt"))
        Assert.Equal("Budi", File.ReadAllText("CurrentPlayer.txt"))
    End Sub

    <Fact>
    Public Sub TakenNameAndSixthNameAreRefused()
        AddThroughNewName("Ani")
        ' A repeated name is refused: the list keeps one Ani and the second attempt raises a
        ' second box.
        AddThroughNewName("Ani")
        Assert.Equal("Ani", File.ReadAllText("jumlahplayer.txt"))
        Assert.Equal(2, MessageBoxes)

        For Each name In {"Budi", "Cici", "Dodi", "Eka"}
            AddThroughNewName(name)
        Next
        ' Five names fill the list, so the sixth, Fani, gets no files and does not become current;
        ' the 7 boxes are two for the Ani attempts, four for Budi to Eka and one refusing Fani.
        AddThroughNewName("Fani")
        Assert.Equal(Join({"Ani", "Budi", "Cici", "Dodi", "Eka"}, vbCrLf), File.ReadAllText("jumlahplayer.txt"))
        Assert.Equal({False, False, False}, PlayerFiles("Fani"))
        Assert.Equal("Eka", File.ReadAllText("CurrentPlayer.txt"))
        Assert.Equal(7, MessageBoxes)
    End Sub

    <Fact>
    Public Sub LoadMakesTheChosenPlayerCurrentAndSetsItsIndex()
        NewPlayer("Ani")
        NewPlayer("Budi")
        NewPlayer("Cici")
        Forms.form_enter.Show()
        Press(Forms.form_enter.PictureBox2)
        Dim load = Forms.form_load
        Assert.Equal({"Ani", "Budi", "Cici"}, load.ListBox1.Items.Cast(Of String)())

        ' Index 1 selects Budi; urutan is Shared, so reading it through a new default instance
        ' after the load screen closed still gives 1.
        load.ListBox1.SelectedIndex = 1
        Press(load.PictureBox1)
        Assert.Equal("Budi", File.ReadAllText("CurrentPlayer.txt"))
        Assert.Equal(1, Forms.form_load.urutan)
        Assert.NotNull(ShownScreen("form_level"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheChosenPlayerAndItsFilesAndKeepsTheOthersInOrder()
        NewPlayer("Ani")
        NewPlayer("Budi")
        NewPlayer("Cici")
        Dim load = Forms.form_load
        load.Show()
        load.ListBox1.SelectedIndex = 1
        ' Deleting index 1 drops Budi's line and all three files, keeps Ani and Cici in order, and
        ' the list is reloaded from the file.
        load.Button1.PerformClick()
        Assert.Equal("Ani" & vbCrLf & "Cici", File.ReadAllText("jumlahplayer.txt"))
        Assert.Equal({False, False, False}, PlayerFiles("Budi"))
        Assert.Equal({True, True, True}, PlayerFiles("Cici"))
        Assert.Equal({"Ani", "Cici"}, load.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub PlayerKeepsLatestScoresAppendsLessonsAndDeletesOneName()
        NewPlayer("Ani")
        NewPlayer("Budi")
        Dim budi As New JavaJos.player
        ' Each skor or skorpuzzle call replaces its file, so only the last value stays, e.g. 30
        ' then 20 leaves 20 and a line break.
        budi.skor(30)
        budi.skor(20)
        budi.NilaiPuzzle = 40
        budi.skorpuzzle()
        budi.NilaiPuzzle = 50
        budi.skorpuzzle()
        Assert.Equal("20" & vbCrLf, File.ReadAllText("Budiskor.txt"))
        Assert.Equal("50" & vbCrLf, File.ReadAllText("Budipuzzleskor.txt"))

        Using lesson As New Form With {.Text = "Lesson"}
            lesson.Show()
            WaitActive(lesson)
            ' belajar appends the active form's title and a line break, so two calls while the
            ' form titled Lesson is active give two lines.
            budi.belajar()
            budi.belajar()
        End Using
        Assert.Equal("Lesson" & vbCrLf & "Lesson" & vbCrLf, File.ReadAllText("Budi.txt"))

        ' The object is Budi but its urutan is set to 0, so the first hapus removes Ani at index 0
        ' with her files; the second then removes Budi, leaving an empty list.
        budi.urutan = 0
        budi.hapus()
        Assert.Equal("Budi", File.ReadAllText("jumlahplayer.txt"))
        Assert.Equal({False, False, False}, PlayerFiles("Ani"))
        budi.hapus()
        Assert.Equal("", File.ReadAllText("jumlahplayer.txt"))
    End Sub
End Class
