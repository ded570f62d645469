Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class PuzzleTests
    Inherits ProgramTest

    Private Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' The pieces (by the home cell of their bitmaps, 1 to 4) on each cell, row by row; a sorted
    ''' 2x2 board reads "1 2 3 4".
    ''' </summary>
    Private Shared Function Board(ByVal js As JavaJos.cJigsaw) As String
        ' Reads the private pieces array by reflection; only entries 1 to 4 are read, and a
        ' piece's cell is row*2+column, e.g. pos (1,0) is cell 1.
        Dim pieces As JavaJos.cJigsaw.Piece() = GetType(JavaJos.cJigsaw).GetField("pieces", Hidden).GetValue(js)
        ' Pieces sharing a cell are joined by + and an empty cell gives an empty entry, so a
        ' broken move shows up in the string.
        Return String.Join(" ", Enumerable.Range(0, 4).Select(Function(cell) String.Join("+",
            Enumerable.Range(1, 4).Where(Function(i) pieces(i).pos.Y * 2 + pieces(i).pos.X = cell))))
    End Function

    ''' <summary>A sorted 2x2 board of aksara/1.jpg in a 200-pixel box.</summary>
    Private Shared Function NewBoard() As JavaJos.cJigsaw
        Dim js As New JavaJos.cJigsaw(New PictureBox With {.Size = New Size(200, 200)})
        js.Dimension = 2
        js.loadImage(Path.Combine(Application.StartupPath, "aksara", "1.jpg"))
        js.generateJigSaw()
        Return js
    End Function

    Private Shared Sub Drag(ByVal picture As PictureBox, ByVal js As JavaJos.cJigsaw, ByVal from As Point, ByVal target As Point)
        For Each step_ In {Tuple.Create("OnMouseDown", from), Tuple.Create("OnMouseUp", target)}
            ' Each point is a cell and becomes a pixel 5 inside that cell's top-left corner, e.g.
            ' cell (1,0) with 100-pixel pieces gives x 105, y 5.
            Dim e As New MouseEventArgs(MouseButtons.Left, 1, step_.Item2.X * js.pieceSizeW + 5, step_.Item2.Y * js.pieceSizeH + 5, 0)
            GetType(Control).GetMethod(step_.Item1, Hidden).Invoke(picture, {e})
        Next
    End Sub

    <Fact>
    Public Sub SolvingTheBoardScoresTenAndSavesTheScore()
        NewPlayer("Ani")
        Forms.form_beginner.Show()
        Press(Forms.form_beginner.PictureBox1)
        Dim puzzle = Forms.form_puzzle
        Assert.True(puzzle.Visible)
        Dim js As JavaJos.cJigsaw = GetType(JavaJos.form_puzzle).GetField("js", Hidden).GetValue(puzzle)

        ' Each drag moves the piece that belongs on the first wrong cell there; a sorted board takes a drag onto itself.
        For tries = 1 To 4
            ' Stops once solving has raised the score from 0.
            If puzzle.lbScore.Text <> "0" Then Exit For
            Dim cells = Board(js).Split(" "c)
            Dim wrong = Enumerable.Range(0, 4).Where(Function(cell) cells(cell) <> CStr(cell + 1)).DefaultIfEmpty(-1).First()
            ' If the board reads 2 1 3 4, wrong is 0 and home is 1, so the piece on cell (1,0) is
            ' dragged to (0,0).
            Dim home = Array.IndexOf(cells, CStr(wrong + 1))
            ' A swap puts at least one piece home, so three drags sort any four-cell board and the
            ' fourth try covers a board that was sorted from the start.
            If wrong = -1 Then
                Drag(puzzle.picBack, js, Point.Empty, Point.Empty)
            Else
                Drag(puzzle.picBack, js, New Point(home Mod 2, home \ 2), New Point(wrong Mod 2, wrong \ 2))
            End If
        Next
        ' Solving adds 10, raises one message box and writes the score to the current player's
        ' puzzle file.
        Assert.Equal("10", puzzle.lbScore.Text)
        Assert.Equal(1, MessageBoxes)
        Assert.Equal("10" & vbCrLf, File.ReadAllText("Anipuzzleskor.txt"))
    End Sub

    <Fact>
    Public Sub BoardStartsSortedSwapsCellsIgnoresCellsOffItAndShufflesEachPieceOnce()
        Dim js = NewBoard()
        Assert.Equal("1 2 3 4", Board(js))
        Assert.True(js.isImgSorted())

        ' Arguments are from column, from row, to column, to row: cells 1 and 2 swap, so pieces 2
        ' and 3 trade places.
        js.movePiece(1, 0, 0, 1)
        Assert.Equal("1 3 2 4", Board(js))
        Assert.False(js.isImgSorted())
        ' Column 2 lies off a 2x2 board, so nothing moves; the next call swaps cells 1 and 2 back.
        js.movePiece(2, 0, 0, 0)
        Assert.Equal("1 3 2 4", Board(js))
        js.movePiece(0, 1, 1, 0)
        Assert.True(js.isImgSorted())

        ' Sorting each shuffled board's entries must give 1 2 3 4, so every piece sits on one cell
        ' and no cell is shared or empty.
        For i = 1 To 20
            js.shuffle()
            Assert.Equal("1 2 3 4", String.Join(" ", Board(js).Split(" "c).OrderBy(Function(id) id)))
        Next
    End Sub

    <Fact>
    Public Sub ShuffleCanMoveTheLastPiece()
        ' Random is seeded from the clock, so each fresh board is shuffled a few milliseconds after the last.
        For board_ = 1 To 200
            Dim js = NewBoard()
            js.shuffle()
            ' The test passes on the first shuffle that puts another piece on cell 3.
            If Board(js).Split(" "c)(3) <> "4" Then Return
            Threading.Thread.Sleep(3)
        Next
        Assert.Fail("The last cell kept its own piece in 200 shuffles.")
    End Sub
End Class
