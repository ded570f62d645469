' Cuts a loaded picture into a square grid of tiles, scrambles their places and redraws them into
' one result bitmap shown in the given PictureBox. Calls need the order Dimension, loadImage,
' generateJigSaw, then shuffle and repaintJigSaw, since each uses what the one before set. Tiles
' fill pieces from slot 1, and slot 0 stays empty.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Public Class cJigsaw

    ''' <summary>
    ''' A slot's bmp never moves; swaps exchange only id and pos, which keeps id equal to pos.Y *
    ''' parts + pos.X + 1.
    ''' </summary>
    Structure Piece
        Dim id As Integer
        Dim pos As Point
        Dim bmp As Bitmap
    End Structure

    Dim img As Bitmap
    Dim bmpr As Bitmap 'result bitmap
    Dim g As Graphics

    Dim parts As Integer
    Dim totalCells As Integer
    Dim pieces() As Piece

    Public pieceSizeW As Integer
    Public pieceSizeH As Integer
    Dim picBack As PictureBox

    Public Sub New(ByVal pic As PictureBox)
        picBack = pic
        Dimension = 2  'default dimension
    End Sub

    ''' <summary>
    ''' Resizes the tile array to parts * parts + 1 slots (3 gives slots 0 to 9) and drops old
    ''' tiles, so loadImage and generateJigSaw must run again.
    ''' </summary>
    Public Property Dimension()
        Get
        End Get
        Set(ByVal value)
            parts = value
            totalCells = parts * parts
            ReDim pieces(totalCells)
        End Set
    End Property

    Public Sub loadImage(ByVal fname As String)
        Dim temp As Bitmap = Bitmap.FromFile(fname)

        img = New Bitmap(picBack.Width, picBack.Height)
        g = Graphics.FromImage(img)
        g.DrawImage(temp, 0, 0, picBack.Width, picBack.Height) 'rescale original image
        g.Dispose()
        temp.Dispose()
        ' The division is rounded to the nearest even integer on conversion, not truncated: a
        ' width of 303 with 2 parts gives 152.
        pieceSizeW = picBack.Width / parts  'calculate the piece dimensions
        pieceSizeH = picBack.Height / parts
        bmpr = New Bitmap(picBack.Width, picBack.Height)
    End Sub

    ''' <summary>
    ''' Copies grid cell (x, y) of the scaled image into a new tile bitmap one cell in size.
    ''' </summary>
    Private Sub newPiece(ByVal id As Integer, ByVal x As Integer, ByVal y As Integer)
        pieces(id) = New Piece
        pieces(id).id = id
        pieces(id).pos.X = x
        pieces(id).pos.Y = y

        pieces(id).bmp = New Bitmap(pieceSizeW, pieceSizeH)
        g = Graphics.FromImage(pieces(id).bmp)

        Dim p, q As Integer
        Dim rposr, rposd As Rectangle

        'This operation below is for cropping
        'What it does here is, divided the parent image into a grid (the grid cell dimension is pieceSizeW and pieceSizeH)
        'then grab a specific region depends on the parameters x and y

        p = x * pieceSizeW
        q = y * pieceSizeH

        rposr = New Rectangle(p, q, pieceSizeW - 1, pieceSizeH - 1)
        rposd = New Rectangle(0, 0, pieceSizeW, pieceSizeH)

        g.DrawImage(img, rposd, rposr, GraphicsUnit.Pixel)
        g.Dispose()
    End Sub

    Public Sub generateJigSaw()

        ' With 3 parts the tile at column 1, row 2 gets id 2 * 3 + 1 + 1 = 8.
        Dim n As Integer = 1

        For j As Integer = 0 To parts - 1 'col loop
            For i As Integer = 0 To parts - 1 'row loop
                newPiece(n, i, j)
                n = n + 1
            Next
        Next

    End Sub

    ''' <summary>
    ''' Clears to black, then draws each tile's bitmap at the cell of its pos, which also erases any
    ''' putBlank fill.
    ''' </summary>
    Public Sub repaintJigSaw()
        Dim rposr, rposd As Rectangle
        g = Graphics.FromImage(bmpr)
        g.Clear(Color.Black)

        For i = 1 To totalCells
            rposr = New Rectangle(pieces(i).pos.X * pieceSizeW, pieces(i).pos.Y * pieceSizeH, pieceSizeW - 1, pieceSizeH - 1)
            rposd = New Rectangle(0, 0, pieceSizeW, pieceSizeH)
            g.DrawImage(pieces(i).bmp, rposr, rposd, GraphicsUnit.Pixel)
            rposr = New Rectangle
        Next
        g.Dispose()

        picBack.Image = bmpr
    End Sub

    ''' <summary>
    ''' Each pass swaps id and pos of two random slots, moving tiles without redrawing them; a pass
    ''' that picks one slot twice is skipped.
    ''' </summary>
    Public Sub shuffle()
        Dim rnd As New Random
        Dim id1, id2 As Integer
        Dim tmp As Piece

        ' Random.Next excludes its upper bound, so totalCells + 1 lets every slot be picked.
        For i = 1 To totalCells  'a very quick indexes randomizer
            id1 = rnd.Next(1, totalCells + 1)
            id2 = rnd.Next(1, totalCells + 1)

            If id1 <> id2 Then
                tmp = pieces(id1)

                pieces(id1).id = pieces(id2).id
                pieces(id2).id = tmp.id

                pieces(id1).pos.X = pieces(id2).pos.X
                pieces(id1).pos.Y = pieces(id2).pos.Y

                pieces(id2).pos.X = tmp.pos.X
                pieces(id2).pos.Y = tmp.pos.Y

            End If
        Next

    End Sub

    ''' <summary>
    ''' Logs ids in slot order, for example "1 - 2 - 3 - 4 - " when a 2 by 2 grid is unshuffled.
    ''' </summary>
    Private Sub chkIndices()
        Dim st As String
        For i As Integer = 1 To totalCells
            st = st & pieces(i).id & " - "
        Next
        Debug.WriteLine(st)
    End Sub

    ''' <summary>
    ''' Because id tracks pos, every slot matching its own number means each tile is in its starting
    ''' cell.
    ''' </summary>
    Public Function isImgSorted() As Boolean
        Dim chk As Integer = 0

        For i As Integer = 1 To totalCells
            If pieces(i).id = i Then
                chk = chk + 1
            End If
        Next

        If chk = totalCells Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Takes grid cells, not pixels; if either cell holds no tile, nothing changes and nothing is
    ''' repainted.
    ''' </summary>
    Public Sub movePiece(ByVal xi As Integer, ByVal yi As Integer, ByVal xf As Integer, ByVal yf As Integer)
        Dim b As Integer

        For a As Integer = 1 To totalCells
            If pieces(a).pos.X = xi And pieces(a).pos.Y = yi Then  'find a piece which sits in xi and yi
                For i = 1 To totalCells
                    If pieces(i).pos.X = xf And pieces(i).pos.Y = yf Then  'get the id/index of the piece which sits in xf and yf
                        b = pieces(a).id
                        pieces(a).id = pieces(i).id
                        pieces(i).id = b

                        pieces(a).pos.X = xf
                        pieces(a).pos.Y = yf
                        pieces(i).pos.X = xi
                        pieces(i).pos.Y = yi
                        repaintJigSaw()
                        Return
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills cell (x, y) green on the result and leaves the tiles unchanged.
    ''' </summary>
    Public Sub putBlank(ByVal x As Integer, ByVal y As Integer)
        Dim r As Rectangle
        Dim p, q As Integer

        g = Graphics.FromImage(bmpr)
        p = x * pieceSizeW
        q = y * pieceSizeH
        r = New Rectangle(p, q, pieceSizeW, pieceSizeH)

        g.FillRectangle(Brushes.Green, r)
        g.Dispose()
        picBack.Image = bmpr
    End Sub

End Class
