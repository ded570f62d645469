Imports System.IO
Imports Xunit

Public Class ReportTests
    Inherits ProgramTest

    <Fact>
    Public Sub ReportShowsTheCurrentPlayersLessonsAndLatestScores()
        NewPlayer("Ani")
        ' The files are written directly after NewPlayer so the three labels can be matched
        ' against known text, trailing line breaks included.
        File.WriteAllText("Ani.txt", "Alphabet (aksara)" & vbCrLf & "Sandhangan" & vbCrLf)
        File.WriteAllText("Aniskor.txt", "70" & vbCrLf)
        File.WriteAllText("Anipuzzleskor.txt", "20" & vbCrLf)
        Forms.form_level.Show()
        Press(Forms.form_level.PictureBox3)
        Dim report = Forms.formreport
        Assert.True(report.Visible)
        Assert.Equal("Alphabet (aksara)" & vbCrLf & "Sandhangan" & vbCrLf, report.lblBelajar.Text)
        Assert.Equal("70" & vbCrLf, report.lblTes.Text)
        Assert.Equal("20" & vbCrLf, report.lblPuzzle.Text)

        ' The report leaves the player's files closed, so the next lesson and scores can be written.
        Dim ani As New JavaJos.player With {.NilaiPuzzle = 30}
        ani.skor(80)
        ani.skorpuzzle()
        File.AppendAllText("Ani.txt", "Words" & vbCrLf)
        ' 80 replaces the 70 the report showed, so skor could open and overwrite the file the
        ' report had read.
        Assert.Equal("80" & vbCrLf, File.ReadAllText("Aniskor.txt"))
    End Sub
End Class
