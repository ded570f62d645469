<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits JavaJos.form_belajar

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.judul = New System.Windows.Forms.PictureBox()
        CType(Me.PicNa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNya, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicJa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBesar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicContoh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.judul, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicNa
        '
        Me.PicNa.Image = Global.JavaJos.My.Resources.Resources.suku
        Me.PicNa.Location = New System.Drawing.Point(128, 175)
        Me.PicNa.Size = New System.Drawing.Size(115, 109)
        Me.PicNa.Tag = "21"
        '
        'PicCa
        '
        Me.PicCa.Image = Global.JavaJos.My.Resources.Resources.taling
        Me.PicCa.Location = New System.Drawing.Point(249, 174)
        Me.PicCa.Size = New System.Drawing.Size(119, 109)
        Me.PicCa.Tag = "22"
        '
        'PicRa
        '
        Me.PicRa.Image = Global.JavaJos.My.Resources.Resources.talingtarung
        Me.PicRa.Location = New System.Drawing.Point(5, 290)
        Me.PicRa.Size = New System.Drawing.Size(124, 110)
        Me.PicRa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicRa.Tag = "24"
        '
        'PicKa
        '
        Me.PicKa.Image = Global.JavaJos.My.Resources.Resources.layar
        Me.PicKa.Location = New System.Drawing.Point(132, 290)
        Me.PicKa.Size = New System.Drawing.Size(119, 109)
        Me.PicKa.Tag = "25"
        '
        'PicDa
        '
        Me.PicDa.Image = Global.JavaJos.My.Resources.Resources.wignyan
        Me.PicDa.Location = New System.Drawing.Point(253, 289)
        Me.PicDa.Size = New System.Drawing.Size(115, 109)
        Me.PicDa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicDa.Tag = "26"
        '
        'PicPa
        '
        Me.PicPa.Image = Global.JavaJos.My.Resources.Resources.cakra_keret
        Me.PicPa.Location = New System.Drawing.Point(375, 405)
        Me.PicPa.Size = New System.Drawing.Size(114, 113)
        Me.PicPa.Tag = "31"
        '
        'PicMa
        '
        Me.PicMa.Image = Nothing
        Me.PicMa.Location = New System.Drawing.Point(449, 513)
        Me.PicMa.Visible = False
        '
        'PicLa
        '
        Me.PicLa.Image = Global.JavaJos.My.Resources.Resources.cakra
        Me.PicLa.Location = New System.Drawing.Point(254, 405)
        Me.PicLa.Size = New System.Drawing.Size(114, 110)
        Me.PicLa.Tag = "30"
        '
        'PicWa
        '
        Me.PicWa.Image = Global.JavaJos.My.Resources.Resources.pengkal
        Me.PicWa.Location = New System.Drawing.Point(132, 404)
        Me.PicWa.Size = New System.Drawing.Size(118, 111)
        Me.PicWa.Tag = "29"
        '
        'PicSa
        '
        Me.PicSa.Image = Global.JavaJos.My.Resources.Resources.pangkon
        Me.PicSa.Location = New System.Drawing.Point(12, 410)
        Me.PicSa.Size = New System.Drawing.Size(114, 108)
        Me.PicSa.Tag = "28"
        '
        'PicTa
        '
        Me.PicTa.Image = Global.JavaJos.My.Resources.Resources.cecak
        Me.PicTa.Location = New System.Drawing.Point(375, 290)
        Me.PicTa.Size = New System.Drawing.Size(114, 109)
        Me.PicTa.Tag = "27"
        '
        'PicNya
        '
        Me.PicNya.Image = Nothing
        Me.PicNya.Location = New System.Drawing.Point(459, 513)
        Me.PicNya.Visible = False
        '
        'PicYa
        '
        Me.PicYa.Location = New System.Drawing.Point(459, 526)
        Me.PicYa.Visible = False
        '
        'PicJa
        '
        Me.PicJa.Image = Nothing
        Me.PicJa.Location = New System.Drawing.Point(449, 513)
        Me.PicJa.Visible = False
        '
        'PicDha
        '
        Me.PicDha.Image = Nothing
        Me.PicDha.Location = New System.Drawing.Point(459, 513)
        Me.PicDha.Visible = False
        '
        'PicNga
        '
        Me.PicNga.Location = New System.Drawing.Point(437, 513)
        Me.PicNga.Size = New System.Drawing.Size(87, 74)
        Me.PicNga.Tag = "31"
        Me.PicNga.Visible = False
        '
        'PicTha
        '
        Me.PicTha.Image = Global.JavaJos.My.Resources.Resources.pepet
        Me.PicTha.Location = New System.Drawing.Point(375, 174)
        Me.PicTha.Size = New System.Drawing.Size(114, 109)
        Me.PicTha.Tag = "23"
        '
        'PicBa
        '
        Me.PicBa.Location = New System.Drawing.Point(449, 513)
        Me.PicBa.Visible = False
        '
        'PicGa
        '
        Me.PicGa.Image = Nothing
        Me.PicGa.Location = New System.Drawing.Point(449, 513)
        Me.PicGa.Visible = False
        '
        'PicBesar
        '
        Me.PicBesar.Location = New System.Drawing.Point(536, 158)
        Me.PicBesar.Size = New System.Drawing.Size(212, 144)
        '
        'PicHa
        '
        Me.PicHa.Image = Global.JavaJos.My.Resources.Resources.wulu
        Me.PicHa.Location = New System.Drawing.Point(5, 175)
        Me.PicHa.Size = New System.Drawing.Size(121, 109)
        Me.PicHa.Tag = "20"
        '
        'PicContoh
        '
        Me.PicContoh.Location = New System.Drawing.Point(495, 318)
        Me.PicContoh.Size = New System.Drawing.Size(277, 176)
        Me.PicContoh.Visible = True
        '
        'judul
        '
        Me.judul.BackColor = System.Drawing.Color.Transparent
        Me.judul.Image = Global.JavaJos.My.Resources.Resources.buttonsandhangan
        Me.judul.Location = New System.Drawing.Point(437, 19)
        Me.judul.Name = "judul"
        Me.judul.Size = New System.Drawing.Size(132, 133)
        Me.judul.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.judul.TabIndex = 6
        Me.judul.TabStop = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.judul)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "Sandhangan"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.CheckBox1, 0)
        Me.Controls.SetChildIndex(Me.PictureBox4, 0)
        Me.Controls.SetChildIndex(Me.PicContoh, 0)
        Me.Controls.SetChildIndex(Me.PicHa, 0)
        Me.Controls.SetChildIndex(Me.PicNa, 0)
        Me.Controls.SetChildIndex(Me.PicCa, 0)
        Me.Controls.SetChildIndex(Me.PicRa, 0)
        Me.Controls.SetChildIndex(Me.PicKa, 0)
        Me.Controls.SetChildIndex(Me.PicDa, 0)
        Me.Controls.SetChildIndex(Me.PicPa, 0)
        Me.Controls.SetChildIndex(Me.PicMa, 0)
        Me.Controls.SetChildIndex(Me.PicTa, 0)
        Me.Controls.SetChildIndex(Me.PicSa, 0)
        Me.Controls.SetChildIndex(Me.PicWa, 0)
        Me.Controls.SetChildIndex(Me.PicLa, 0)
        Me.Controls.SetChildIndex(Me.PicDha, 0)
        Me.Controls.SetChildIndex(Me.PicJa, 0)
        Me.Controls.SetChildIndex(Me.PicYa, 0)
        Me.Controls.SetChildIndex(Me.PicNya, 0)
        Me.Controls.SetChildIndex(Me.PicGa, 0)
        Me.Controls.SetChildIndex(Me.PicBa, 0)
        Me.Controls.SetChildIndex(Me.PicTha, 0)
        Me.Controls.SetChildIndex(Me.PicNga, 0)
        Me.Controls.SetChildIndex(Me.PicBesar, 0)
        Me.Controls.SetChildIndex(Me.judul, 0)
        CType(Me.PicNa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNya, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicJa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBesar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicContoh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.judul, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents judul As System.Windows.Forms.PictureBox
End Class
