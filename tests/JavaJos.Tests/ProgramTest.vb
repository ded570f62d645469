Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Runs each test in a fresh working directory that holds the program's shipped data files, as the
''' program runs beside JavaJos.exe; closes each message box as it opens and every screen at the end.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Friend ReadOnly Forms As JavaJos.My.MyProject.MyForms = JavaJos.My.MyProject.Forms
    Protected MessageBoxes As Integer
    Private ReadOnly closer As New Timer With {.Interval = 50}
    Private ReadOnly oldDirectory As String = Environment.CurrentDirectory
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(folder)
        For Each name In {"jumlahplayer.txt", "CurrentPlayer.txt", "Soal.txt"}
            File.Copy(Path.Combine(Application.StartupPath, name), Path.Combine(folder, name))
        Next
        Environment.CurrentDirectory = folder
        AddHandler closer.Tick, AddressOf CloseMessageBoxes
        closer.Start()
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            MessageBoxes += 1
            box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        ' My.Forms keeps each default instance in a public m_ field; a disposed one is made anew.
        For Each field In GetType(JavaJos.My.MyProject.MyForms).GetFields()
            Dim screen As Form = TryCast(field.GetValue(Forms), Form)
            If screen IsNot Nothing Then screen.Dispose()
        Next
        Environment.CurrentDirectory = oldDirectory
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Clicks a control as the user does: its Click handlers run.
    ''' </summary>
    Protected Shared Sub Press(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Waits until the screen is the active window, which player.belajar reads.
    ''' </summary>
    Protected Shared Sub WaitActive(ByVal screen As Form)
        For i = 1 To 100
            Application.DoEvents()
            If Form.ActiveForm Is screen Then Return
            Threading.Thread.Sleep(50)
        Next
    End Sub

    ''' <summary>
    ''' Adds a player and makes it current, as Form_newname does.
    ''' </summary>
    Protected Shared Sub NewPlayer(ByVal name As String)
        Dim player As New JavaJos.player With {.Player = name, .Temp = name}
        player.Tambah()
        player.nama()
    End Sub

    Protected Shared Function ShownScreen(ByVal name As String) As Form
        Return Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = name AndAlso f.Visible)
    End Function
End Class
