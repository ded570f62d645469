<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formtes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formtes))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblSkor = New System.Windows.Forms.Label()
        Me.lblTrue = New System.Windows.Forms.Label()
        Me.lblFalse = New System.Windows.Forms.Label()
        Me.ImageList5 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.buttonnext
        Me.PictureBox2.Location = New System.Drawing.Point(473, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 86)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.buttonbalik1
        Me.PictureBox3.Location = New System.Drawing.Point(633, 429)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(132, 143)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "adus.png")
        Me.ImageList1.Images.SetKeyName(1, "bakso.png")
        Me.ImageList1.Images.SetKeyName(2, "jagung.png")
        Me.ImageList1.Images.SetKeyName(3, "kacang.png")
        Me.ImageList1.Images.SetKeyName(4, "kanguru.png")
        Me.ImageList1.Images.SetKeyName(5, "nanas.png")
        Me.ImageList1.Images.SetKeyName(6, "nyamuk (2).png")
        Me.ImageList1.Images.SetKeyName(7, "pelangi.png")
        Me.ImageList1.Images.SetKeyName(8, "pitik.png")
        Me.ImageList1.Images.SetKeyName(9, "sepatu.png")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "1 a.png")
        Me.ImageList2.Images.SetKeyName(1, "1 a.png")
        Me.ImageList2.Images.SetKeyName(2, "a.png")
        Me.ImageList2.Images.SetKeyName(3, "a.png")
        Me.ImageList2.Images.SetKeyName(4, "a.png")
        Me.ImageList2.Images.SetKeyName(5, "a.png")
        Me.ImageList2.Images.SetKeyName(6, "a.png")
        Me.ImageList2.Images.SetKeyName(7, "1 a.png")
        Me.ImageList2.Images.SetKeyName(8, "a.png")
        Me.ImageList2.Images.SetKeyName(9, "a.png")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "b.png")
        Me.ImageList3.Images.SetKeyName(1, "b.png")
        Me.ImageList3.Images.SetKeyName(2, "1b.png")
        Me.ImageList3.Images.SetKeyName(3, "b.png")
        Me.ImageList3.Images.SetKeyName(4, "b.png")
        Me.ImageList3.Images.SetKeyName(5, "1 b.png")
        Me.ImageList3.Images.SetKeyName(6, "b.png")
        Me.ImageList3.Images.SetKeyName(7, "b.png")
        Me.ImageList3.Images.SetKeyName(8, "b.png")
        Me.ImageList3.Images.SetKeyName(9, "b.png")
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "c.png")
        Me.ImageList4.Images.SetKeyName(1, "c.png")
        Me.ImageList4.Images.SetKeyName(2, "c.png")
        Me.ImageList4.Images.SetKeyName(3, "c.png")
        Me.ImageList4.Images.SetKeyName(4, "1 c.png")
        Me.ImageList4.Images.SetKeyName(5, "c.png")
        Me.ImageList4.Images.SetKeyName(6, "1 c.png")
        Me.ImageList4.Images.SetKeyName(7, "c.png")
        Me.ImageList4.Images.SetKeyName(8, "c.png")
        Me.ImageList4.Images.SetKeyName(9, "1 c.png")
        '
        'lblSkor
        '
        Me.lblSkor.AutoSize = True
        Me.lblSkor.BackColor = System.Drawing.Color.Transparent
        Me.lblSkor.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkor.Location = New System.Drawing.Point(675, 37)
        Me.lblSkor.Name = "lblSkor"
        Me.lblSkor.Size = New System.Drawing.Size(24, 25)
        Me.lblSkor.TabIndex = 9
        Me.lblSkor.Tag = "0"
        Me.lblSkor.Text = "0"
        '
        'lblTrue
        '
        Me.lblTrue.AutoSize = True
        Me.lblTrue.BackColor = System.Drawing.Color.Transparent
        Me.lblTrue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrue.Location = New System.Drawing.Point(675, 75)
        Me.lblTrue.Name = "lblTrue"
        Me.lblTrue.Size = New System.Drawing.Size(24, 25)
        Me.lblTrue.TabIndex = 10
        Me.lblTrue.Tag = "0"
        Me.lblTrue.Text = "0"
        '
        'lblFalse
        '
        Me.lblFalse.AutoSize = True
        Me.lblFalse.BackColor = System.Drawing.Color.Transparent
        Me.lblFalse.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFalse.Location = New System.Drawing.Point(675, 114)
        Me.lblFalse.Name = "lblFalse"
        Me.lblFalse.Size = New System.Drawing.Size(24, 25)
        Me.lblFalse.TabIndex = 11
        Me.lblFalse.Tag = "0"
        Me.lblFalse.Text = "0"
        '
        'ImageList5
        '
        Me.ImageList5.ImageStream = CType(resources.GetObject("ImageList5.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList5.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList5.Images.SetKeyName(0, "d.png")
        Me.ImageList5.Images.SetKeyName(1, "d.png")
        Me.ImageList5.Images.SetKeyName(2, "d.png")
        Me.ImageList5.Images.SetKeyName(3, "1d.png")
        Me.ImageList5.Images.SetKeyName(4, "d.png")
        Me.ImageList5.Images.SetKeyName(5, "d.png")
        Me.ImageList5.Images.SetKeyName(6, "d.png")
        Me.ImageList5.Images.SetKeyName(7, "d.png")
        Me.ImageList5.Images.SetKeyName(8, "1 d.png")
        Me.ImageList5.Images.SetKeyName(9, "d.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 143)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(417, 37)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "You have finished this test  !"
        '
        'formtes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = My.Resources.Resources.tes1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(755, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblFalse)
        Me.Controls.Add(Me.lblTrue)
        Me.Controls.Add(Me.lblSkor)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "formtes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Intermediate"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents lblSkor As System.Windows.Forms.Label
    Friend WithEvents lblTrue As System.Windows.Forms.Label
    Friend WithEvents lblFalse As System.Windows.Forms.Label
    Friend WithEvents ImageList5 As System.Windows.Forms.ImageList
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
