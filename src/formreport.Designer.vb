<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formreport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formreport))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblBelajar = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPuzzle = New System.Windows.Forms.Label()
        Me.lblTes = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.buttonback2
        Me.PictureBox2.Location = New System.Drawing.Point(-15, 451)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(135, 136)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'lblBelajar
        '
        Me.lblBelajar.AutoSize = True
        Me.lblBelajar.BackColor = System.Drawing.Color.Transparent
        Me.lblBelajar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBelajar.Location = New System.Drawing.Point(123, 193)
        Me.lblBelajar.Name = "lblBelajar"
        Me.lblBelajar.Size = New System.Drawing.Size(57, 20)
        Me.lblBelajar.TabIndex = 3
        Me.lblBelajar.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(420, 193)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(237, 25)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Puzzle's Latest Score : "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(420, 359)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 25)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Test's Latest Score  : "
        '
        'lblPuzzle
        '
        Me.lblPuzzle.AutoSize = True
        Me.lblPuzzle.BackColor = System.Drawing.Color.Transparent
        Me.lblPuzzle.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzle.Location = New System.Drawing.Point(503, 254)
        Me.lblPuzzle.Name = "lblPuzzle"
        Me.lblPuzzle.Size = New System.Drawing.Size(102, 33)
        Me.lblPuzzle.TabIndex = 6
        Me.lblPuzzle.Text = "Label1"
        '
        'lblTes
        '
        Me.lblTes.AutoSize = True
        Me.lblTes.BackColor = System.Drawing.Color.Transparent
        Me.lblTes.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTes.Location = New System.Drawing.Point(503, 427)
        Me.lblTes.Name = "lblTes"
        Me.lblTes.Size = New System.Drawing.Size(102, 33)
        Me.lblTes.TabIndex = 7
        Me.lblTes.Text = "Label1"
        '
        'formreport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.report
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(795, 599)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTes)
        Me.Controls.Add(Me.lblPuzzle)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblBelajar)
        Me.Controls.Add(Me.PictureBox2)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "formreport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBelajar As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzle As System.Windows.Forms.Label
    Friend WithEvents lblTes As System.Windows.Forms.Label
End Class
