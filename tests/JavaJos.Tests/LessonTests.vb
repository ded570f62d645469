Imports System.IO
Imports Xunit

Public Class LessonTests
    Inherits ProgramTest

    <Fact>
    Public Sub AlphabetLetterShowsItsPicturesAndTheTickRecordsTheLesson()
        ' NewPlayer leaves Ani.txt empty, so the single tick below must give exactly one line.
        NewPlayer("Ani")
        Forms.form_beginner.Show()
        Press(Forms.form_beginner.PictureBox3)
        Dim lesson = Forms.form_belajar
        Assert.True(lesson.Visible)
        Press(lesson.PicNa)
        Assert.NotNull(lesson.PicBesar.Image)
        Assert.NotNull(lesson.PicContoh.Image)

        ' The tick appends the active window's title to the player's file, so the lesson has to be
        ' active before CheckBox1 is set.
        WaitActive(lesson)
        lesson.CheckBox1.Checked = True
        Assert.Equal("Alphabet (aksara)" & vbCrLf, File.ReadAllText("Ani.txt"))
        Assert.True(lesson.Label1.Visible)
    End Sub

    <Fact>
    Public Sub SandhanganShowsItsPicturesAndTheTickRecordsTheLesson()
        NewPlayer("Ani")
        Forms.form_beginner.Show()
        Press(Forms.form_beginner.PictureBox2)
        Dim lesson = Forms.Form3
        Assert.True(lesson.Visible)
        Press(lesson.PicPa)
        Assert.NotNull(lesson.PicBesar.Image)
        Assert.NotNull(lesson.PicContoh.Image)

        ' The same rule holds for the Sandhangan screen: its title, not a fixed text, is what
        ' lands in Ani.txt.
        WaitActive(lesson)
        lesson.CheckBox1.Checked = True
        Assert.Equal("Sandhangan" & vbCrLf, File.ReadAllText("Ani.txt"))
    End Sub

    <Fact>
    Public Sub WordShowsItsPictureAndNextSwapsInTheSecondSet()
        NewPlayer("Ani")
        Forms.form_intermediate.Show()
        Press(Forms.form_intermediate.PictureBox1)
        Dim lesson = Forms.Form4
        Assert.True(lesson.Visible)
        Press(lesson.PicKa)
        Assert.NotNull(lesson.PicImage.Image)

        ' Next retags the five letter pictures 5 to 9, the second set, so the same picture now
        ' stands for another word.
        Press(lesson.PictureBox2)
        Assert.Equal("5 6 7 8 9", String.Join(" ", lesson.PicHa.Tag, lesson.PicNa.Tag, lesson.PicCa.Tag, lesson.PicRa.Tag, lesson.PicKa.Tag))
        ' Clearing the big picture first means the NotNull below proves that the click loaded an
        ' image again.
        lesson.PicImage.Image = Nothing
        Press(lesson.PicKa)
        Assert.NotNull(lesson.PicImage.Image)
    End Sub
End Class
