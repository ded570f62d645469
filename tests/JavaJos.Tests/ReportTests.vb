Imports System.IO
Imports Xunit

Public Class ReportTests
    Inherits ProgramTest

    <Fact>
    Public Sub ReportShowsTheCurrentPlayersLessonsAndLatestScores()
        NewPlayer("Ani")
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
    End Sub
End Class
