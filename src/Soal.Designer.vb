<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Soal
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lblSoal = New System.Windows.Forms.Label()
        Me.PicSoal = New System.Windows.Forms.PictureBox()
        Me.PicA = New System.Windows.Forms.PictureBox()
        Me.PicB = New System.Windows.Forms.PictureBox()
        Me.PicC = New System.Windows.Forms.PictureBox()
        Me.PicD = New System.Windows.Forms.PictureBox()
        CType(Me.PicSoal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSoal
        '
        Me.lblSoal.BackColor = System.Drawing.Color.Transparent
        Me.lblSoal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoal.Location = New System.Drawing.Point(0, 0)
        Me.lblSoal.Name = "lblSoal"
        Me.lblSoal.Size = New System.Drawing.Size(450, 40)
        Me.lblSoal.TabIndex = 0
        Me.lblSoal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicSoal
        '
        Me.PicSoal.BackColor = System.Drawing.Color.White
        Me.PicSoal.Location = New System.Drawing.Point(125, 45)
        Me.PicSoal.Name = "PicSoal"
        Me.PicSoal.Size = New System.Drawing.Size(200, 180)
        Me.PicSoal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSoal.TabIndex = 1
        Me.PicSoal.TabStop = False
        '
        'PicA
        '
        Me.PicA.BackColor = System.Drawing.Color.White
        Me.PicA.Location = New System.Drawing.Point(10, 240)
        Me.PicA.Name = "PicA"
        Me.PicA.Size = New System.Drawing.Size(100, 100)
        Me.PicA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicA.TabIndex = 2
        Me.PicA.TabStop = False
        Me.PicA.Tag = "1"
        '
        'PicB
        '
        Me.PicB.BackColor = System.Drawing.Color.White
        Me.PicB.Location = New System.Drawing.Point(120, 240)
        Me.PicB.Name = "PicB"
        Me.PicB.Size = New System.Drawing.Size(100, 100)
        Me.PicB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicB.TabIndex = 3
        Me.PicB.TabStop = False
        Me.PicB.Tag = "2"
        '
        'PicC
        '
        Me.PicC.BackColor = System.Drawing.Color.White
        Me.PicC.Location = New System.Drawing.Point(230, 240)
        Me.PicC.Name = "PicC"
        Me.PicC.Size = New System.Drawing.Size(100, 100)
        Me.PicC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicC.TabIndex = 4
        Me.PicC.TabStop = False
        Me.PicC.Tag = "3"
        '
        'PicD
        '
        Me.PicD.BackColor = System.Drawing.Color.White
        Me.PicD.Location = New System.Drawing.Point(340, 240)
        Me.PicD.Name = "PicD"
        Me.PicD.Size = New System.Drawing.Size(100, 100)
        Me.PicD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicD.TabIndex = 5
        Me.PicD.TabStop = False
        Me.PicD.Tag = "4"
        '
        'Soal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Controls.Add(Me.PicD)
        Me.Controls.Add(Me.PicC)
        Me.Controls.Add(Me.PicB)
        Me.Controls.Add(Me.PicA)
        Me.Controls.Add(Me.PicSoal)
        Me.Controls.Add(Me.lblSoal)
        Me.Name = "Soal"
        Me.Size = New System.Drawing.Size(450, 350)
        CType(Me.PicSoal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSoal As System.Windows.Forms.Label
    Friend WithEvents PicSoal As System.Windows.Forms.PictureBox
    Friend WithEvents PicA As System.Windows.Forms.PictureBox
    Friend WithEvents PicB As System.Windows.Forms.PictureBox
    Friend WithEvents PicC As System.Windows.Forms.PictureBox
    Friend WithEvents PicD As System.Windows.Forms.PictureBox
End Class
