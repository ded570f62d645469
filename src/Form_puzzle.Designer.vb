<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_puzzle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_puzzle))
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.picBack = New System.Windows.Forms.PictureBox()
        Me.picPiece = New System.Windows.Forms.PictureBox()
        Me.timerX = New System.Windows.Forms.Timer(Me.components)
        Me.lbScore = New System.Windows.Forms.Label()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPiece, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = My.Resources.Resources.buttonbalik
        Me.PictureBox9.Location = New System.Drawing.Point(661, 412)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(147, 181)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 8
        Me.PictureBox9.TabStop = False
        '
        'picBack
        '
        Me.picBack.BackColor = System.Drawing.Color.PaleTurquoise
        Me.picBack.Location = New System.Drawing.Point(12, 94)
        Me.picBack.Name = "picBack"
        Me.picBack.Size = New System.Drawing.Size(478, 470)
        Me.picBack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBack.TabIndex = 9
        Me.picBack.TabStop = False
        '
        'picPiece
        '
        Me.picPiece.BackColor = System.Drawing.Color.MistyRose
        Me.picPiece.Location = New System.Drawing.Point(12, 94)
        Me.picPiece.Name = "picPiece"
        Me.picPiece.Size = New System.Drawing.Size(124, 70)
        Me.picPiece.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPiece.TabIndex = 10
        Me.picPiece.TabStop = False
        Me.picPiece.Visible = False
        '
        'timerX
        '
        Me.timerX.Interval = 250
        '
        'lbScore
        '
        Me.lbScore.AutoSize = True
        Me.lbScore.BackColor = System.Drawing.Color.Transparent
        Me.lbScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbScore.Location = New System.Drawing.Point(698, 38)
        Me.lbScore.Name = "lbScore"
        Me.lbScore.Size = New System.Drawing.Size(20, 24)
        Me.lbScore.TabIndex = 11
        Me.lbScore.Text = "0"
        '
        'form_puzzle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.tes1
        Me.ClientSize = New System.Drawing.Size(800, 576)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbScore)
        Me.Controls.Add(Me.picPiece)
        Me.Controls.Add(Me.picBack)
        Me.Controls.Add(Me.PictureBox9)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_puzzle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Puzzle!"
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPiece, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents picBack As System.Windows.Forms.PictureBox
    Friend WithEvents picPiece As System.Windows.Forms.PictureBox
    Friend WithEvents timerX As System.Windows.Forms.Timer
    Friend WithEvents lbScore As System.Windows.Forms.Label
End Class
