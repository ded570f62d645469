Imports System.IO
Imports Xunit

Public Class TestScreenTests
    Inherits ProgramTest

    ''' <summary>
    ''' The questions on the screen, front to back.
    ''' </summary>
    Private Function Questions(ByVal test As JavaJos.formtes) As JavaJos.Soal()
        ' Each question brings itself to the front when it loads, so index 0 is the newest
        ' question.
        Return test.Controls.OfType(Of JavaJos.Soal)().ToArray()
    End Function

    <Fact>
    Public Sub AnswersAreScoredAndTheScoreIsSavedAndReported()
        NewPlayer("Ani")
        Forms.form_intermediate.Show()
        Press(Forms.form_intermediate.PictureBox2)
        Dim test = Forms.formtes
        ' PictureBox2 adds the next question from Soal.txt; the first is adus.
        Press(test.PictureBox2)
        Dim first = Questions(test).Single()
        Assert.Equal("adus", first.a)
        Press(first.PicA)
        Press(test.PictureBox2)
        ' PicA is right for adus and PicB wrong for the newest question, giving 10 points, 1 right
        ' and 1 wrong.
        Press(Questions(test)(0).PicB)
        Assert.Equal({"10", "1", "1"}, {test.lblSkor.Text, test.lblTrue.Text, test.lblFalse.Text})

        Press(test.PictureBox2)
        ' By the third press the running score 10 has been written to the current player's score
        ' file.
        Assert.Equal("10" & vbCrLf, File.ReadAllText("Aniskor.txt"))
        ' Back leads to form_intermediate, then form_level, whose report shows the saved score.
        Press(test.PictureBox3)
        Press(Forms.form_intermediate.PictureBox3)
        Press(Forms.form_level.PictureBox3)
        Assert.Equal("10" & vbCrLf, Forms.formreport.lblTes.Text)
    End Sub

    <Fact>
    Public Sub AQuestionTakesOneAnswerAndTheTenthIsTheLast()
        NewPlayer("Ani")
        Dim test = Forms.formtes
        test.Show()
        Press(test.PictureBox2)
        Dim first = Questions(test).Single()
        Press(first.PicA)
        ' Only the first click counts: the question's answered flag stops the repeat and the later
        ' PicB.
        Press(first.PicA)
        Press(first.PicB)
        Assert.Equal({"10", "1", "0"}, {test.lblSkor.Text, test.lblTrue.Text, test.lblFalse.Text})

        ' Nine more presses make ten questions, with the newest, sepatu, in front of pitik.
        For i = 2 To 10
            Press(test.PictureBox2)
        Next
        Dim all = Questions(test)
        Assert.Equal({"sepatu", "pitik"}, {all(0).a, all(1).a})
        Assert.False(test.Label1.Visible)
        ' The eleventh press adds no question and shows the finished label, which stays at index
        ' 0, in front of every question.
        Press(test.PictureBox2)
        Assert.True(test.Label1.Visible)
        Assert.Equal(10, Questions(test).Length)
        Assert.Equal(0, test.Controls.GetChildIndex(test.Label1))
    End Sub
End Class
