Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

Public Class MenuTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartMakesForm1TheMainFormAndOverviewGoesThereAndBack()
        Dim app = JavaJos.My.MyProject.Application
        Const hidden = BindingFlags.NonPublic Or BindingFlags.Instance
        ' OnCreateMainForm is called by reflection, as startup would call it, and the protected
        ' MainForm is read back, so Form1 is checked as the startup form without a message loop.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim main As Form = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", hidden).GetValue(app)
        Assert.Same(Forms.Form1, main)

        main.Show()
        ' The overview hides Form1 rather than closing it; its back picture closes the overview,
        ' which disposes it, and shows the same Form1 again.
        Press(Forms.Form1.PictureBox2)
        Dim overview = ShownScreen("Form_overview")
        Assert.NotNull(overview)
        Assert.False(main.Visible)
        Press(overview.Controls("PictureBox1"))
        Assert.True(main.Visible)
        Assert.True(overview.IsDisposed)
    End Sub

    <Fact>
    Public Sub MenuButtonsOpenTheirScreens()
        ' A current player with files is made first, since formreport, opened below, reads that
        ' player's files.
        NewPlayer("Ani")
        Opens(Forms.Form1, Forms.Form1.PictureBox1, "form_enter")
        Opens(Forms.form_enter, Forms.form_enter.PictureBox1, "Form_newname")
        Opens(Forms.form_enter, Forms.form_enter.PictureBox2, "form_load")
        Opens(Forms.form_enter, Forms.form_enter.PictureBox3, "Form1")
        Opens(Forms.form_level, Forms.form_level.PictureBox1, "form_beginner")
        Opens(Forms.form_level, Forms.form_level.PictureBox2, "form_intermediate")
        Opens(Forms.form_level, Forms.form_level.PictureBox3, "formreport")
        Opens(Forms.form_level, Forms.form_level.PictureBox4, "form_enter")
        Opens(Forms.form_intermediate, Forms.form_intermediate.PictureBox1, "Form4")
        Opens(Forms.form_intermediate, Forms.form_intermediate.PictureBox2, "formtes")
        Opens(Forms.form_intermediate, Forms.form_intermediate.PictureBox3, "form_level")
    End Sub

    ''' <summary>
    ''' Shows a screen, clicks one control, and fails if the screen is still visible or the named
    ''' target is not; the target is hidden afterwards, so a later step showing the same screen,
    ''' such as form_enter after Form1, finds only one visible form of that name for
    ''' SingleOrDefault.
    ''' </summary>
    Private Sub Opens(ByVal screen As Form, ByVal button As Control, ByVal target As String)
        screen.Show()
        Press(button)
        Assert.False(screen.Visible, screen.Name & " stays open")
        Dim shown = ShownScreen(target)
        Assert.True(shown IsNot Nothing, screen.Name & " does not open " & target)
        shown.Hide()
    End Sub
End Class
