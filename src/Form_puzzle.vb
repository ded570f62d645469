''' <summary>
''' Runs a drag-and-drop picture puzzle. On load it lists the .jpg files in the aksara folder next
''' to the executable and starts a round with a random picture cut into a shuffled grid (Dimension
''' 2). A mouse press copies the pressed cell into the floating picPiece and blanks that cell.
''' Dragging moves the copy, and release passes the drop cell and the origin cell to movePiece. When
''' isImgSorted reports the picture solved, the score rises, a new round starts and the total goes
''' to a player object. xo and yo carry the origin cell from press to release.
''' </summary>
Public Class form_puzzle
    'Declare Variable'
    Private xUrutan As Integer
    Private js As cJigsaw
    Private bmp_piece As Bitmap
    Private pieceSel As Boolean
    Private xo, yo, xd, yd As Integer
    Private files() As String
    ''' <summary>
    ''' Running total across rounds: set to 0 only on load and raised by 10 for each solved picture.
    ''' </summary>
    Private score As Integer

    Public Property urutan() As Integer
        Get
            Return xUrutan
        End Get
        Set(value As Integer)
            xUrutan = value
        End Set
    End Property
    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        form_beginner.Show()
        Me.Close()
    End Sub

    Private Sub form_puzzle_Load(sender As Object, e As EventArgs) Handles Me.Load
        js = New cJigsaw(picBack)

        files = IO.Directory.GetFileSystemEntries(IO.Path.Combine(Application.StartupPath, "aksara"), "*.jpg")
        score = 0
        newTry()
    End Sub

    Private Sub catchPiece(ByVal x As Integer, ByVal y As Integer)
        Dim g As Graphics = Graphics.FromImage(bmp_piece)

        ' Cell to pixel offset: with 100-pixel pieces, cell 2 starts at pixel 200.
        Dim xp As Integer = x * js.pieceSizeW
        Dim yp As Integer = y * js.pieceSizeH
        Dim srcR As Rectangle = New Rectangle(xp, yp, js.pieceSizeW, js.pieceSizeH)
        Dim dstR As Rectangle = New Rectangle(0, 0, js.pieceSizeW, js.pieceSizeH)

        g.DrawImage(picBack.Image, dstR, srcR, GraphicsUnit.Pixel)
        g.Dispose()
        picPiece.Image = bmp_piece
    End Sub

    Private Sub newTry()
        Dim rnd As New Random
        js.Dimension = 2
        ' Random.Next excludes its upper bound, so UBound + 1 lets every file be picked; an empty
        ' folder gives Next(0, 0) = 0 and files(0) then throws.
        js.loadImage(files(rnd.Next(0, UBound(files) + 1)))
        js.generateJigSaw()
        js.shuffle()
        js.repaintJigSaw()
        ' Rebuilt every round at the current piece size, because catchPiece draws a full piece
        ' into it at 0,0.
        bmp_piece = New Bitmap(js.pieceSizeW, js.pieceSizeH)
        picPiece.Width = js.pieceSizeW
        picPiece.Height = js.pieceSizeH
        picPiece.Visible = False
        timerX.Enabled = True
    End Sub

    Private Sub picBack_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picBack.MouseDown
        ' Integer division maps the pressed pixel to a grid cell; MouseUp reads xo and yo from
        ' here as the swap origin.
        xo = e.X \ js.pieceSizeW
        yo = e.Y \ js.pieceSizeH

        picPiece.Visible = True
        ' The piece is copied before putBlank is called on the same cell.
        catchPiece(xo, yo)

        picPiece.Left = picBack.Left + (xo * js.pieceSizeW)
        picPiece.Top = picBack.Top + (yo * js.pieceSizeH)
        pieceSel = True

        js.putBlank(xo, yo)
    End Sub

    Private Sub picBack_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picBack.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And pieceSel Then
            ' e.X and e.Y are relative to picBack, so picBack's offset is added to place
            ' picPiece's top-left corner at the cursor.
            picPiece.Left = picBack.Left + e.X
            picPiece.Top = picBack.Top + e.Y
        End If
    End Sub

    Private Sub picBack_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picBack.MouseUp
        xd = e.X \ js.pieceSizeW
        yd = e.Y \ js.pieceSizeH

        js.movePiece(xd, yd, xo, yo)

        Dim objPlayer As New player

        If js.isImgSorted = True Then
            score = score + 10
            lbScore.Text = score
            MsgBox("Good Job!!")
            newTry()

            ' The player receives the accumulated score, not just this round's 10 points.
            objPlayer.NilaiPuzzle = score
            objPlayer.skorpuzzle()

            objPlayer.NilaiPuzzle = score
            objPlayer.skorpuzzle()

        End If

        ' Runs on every release, solved or not, so MouseMove stops dragging until the next
        ' MouseDown sets pieceSel again.
        picPiece.Visible = False
        pieceSel = False
    End Sub


    Private Sub timerX_Tick(sender As Object, e As EventArgs) Handles timerX.Tick

    End Sub

    Private Sub lbScore_Click(sender As Object, e As EventArgs) Handles lbScore.Click

    End Sub
End Class
