<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.judul = New System.Windows.Forms.PictureBox()
        Me.ImageList5 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PicImage = New System.Windows.Forms.PictureBox()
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
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicNa
        '
        Me.PicNa.Image = Global.JavaJos.My.Resources.Resources.gogo4r
        Me.PicNa.Location = New System.Drawing.Point(20, 242)
        Me.PicNa.Size = New System.Drawing.Size(448, 83)
        '
        'PicCa
        '
        Me.PicCa.Image = Global.JavaJos.My.Resources.Resources.gudel
        Me.PicCa.Location = New System.Drawing.Point(20, 319)
        Me.PicCa.Size = New System.Drawing.Size(451, 78)
        '
        'PicRa
        '
        Me.PicRa.Image = CType(resources.GetObject("PicRa.Image"), System.Drawing.Image)
        Me.PicRa.Location = New System.Drawing.Point(15, 397)
        Me.PicRa.Size = New System.Drawing.Size(452, 80)
        '
        'PicKa
        '
        Me.PicKa.Image = Global.JavaJos.My.Resources.Resources.kethek
        Me.PicKa.Location = New System.Drawing.Point(12, 476)
        Me.PicKa.Size = New System.Drawing.Size(462, 83)
        '
        'PicDa
        '
        Me.PicDa.Location = New System.Drawing.Point(530, 524)
        Me.PicDa.Visible = False
        '
        'PicPa
        '
        Me.PicPa.Location = New System.Drawing.Point(526, 524)
        Me.PicPa.Visible = False
        '
        'PicMa
        '
        Me.PicMa.Location = New System.Drawing.Point(526, 524)
        Me.PicMa.Visible = False
        '
        'PicLa
        '
        Me.PicLa.Location = New System.Drawing.Point(530, 524)
        Me.PicLa.Visible = False
        '
        'PicWa
        '
        Me.PicWa.Location = New System.Drawing.Point(526, 524)
        Me.PicWa.Visible = False
        '
        'PicSa
        '
        Me.PicSa.Location = New System.Drawing.Point(530, 524)
        Me.PicSa.Visible = False
        '
        'PicTa
        '
        Me.PicTa.Location = New System.Drawing.Point(526, 524)
        Me.PicTa.Visible = False
        '
        'PicNya
        '
        Me.PicNya.Location = New System.Drawing.Point(526, 524)
        Me.PicNya.Visible = False
        '
        'PicYa
        '
        Me.PicYa.Location = New System.Drawing.Point(530, 524)
        Me.PicYa.Visible = False
        '
        'PicJa
        '
        Me.PicJa.Location = New System.Drawing.Point(530, 529)
        Me.PicJa.Visible = False
        '
        'PicDha
        '
        Me.PicDha.Location = New System.Drawing.Point(526, 524)
        Me.PicDha.Visible = False
        '
        'PicNga
        '
        Me.PicNga.Location = New System.Drawing.Point(526, 524)
        Me.PicNga.Visible = False
        '
        'PicTha
        '
        Me.PicTha.Location = New System.Drawing.Point(526, 529)
        Me.PicTha.Visible = False
        '
        'PicBa
        '
        Me.PicBa.Location = New System.Drawing.Point(526, 524)
        Me.PicBa.Visible = False
        '
        'PicGa
        '
        Me.PicGa.Location = New System.Drawing.Point(526, 524)
        Me.PicGa.Visible = False
        '
        'PicBesar
        '
        Me.PicBesar.Location = New System.Drawing.Point(566, 524)
        Me.PicBesar.Size = New System.Drawing.Size(69, 65)
        Me.PicBesar.Visible = False
        '
        'PicHa
        '
        Me.PicHa.Image = Global.JavaJos.My.Resources.Resources.beyes
        Me.PicHa.Location = New System.Drawing.Point(26, 146)
        Me.PicHa.Size = New System.Drawing.Size(448, 90)
        '
        'PicContoh
        '
        Me.PicContoh.Location = New System.Drawing.Point(566, 524)
        '
        'judul
        '
        Me.judul.BackColor = System.Drawing.Color.Transparent
        Me.judul.Image = Global.JavaJos.My.Resources.Resources.buttonword
        Me.judul.Location = New System.Drawing.Point(438, 38)
        Me.judul.Name = "judul"
        Me.judul.Size = New System.Drawing.Size(139, 138)
        Me.judul.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.judul.TabIndex = 6
        Me.judul.TabStop = False
        '
        'ImageList5
        '
        Me.ImageList5.ImageStream = CType(resources.GetObject("ImageList5.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList5.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList5.Images.SetKeyName(0, "a008-cartoon-crab-clipart1_full.png")
        Me.ImageList5.Images.SetKeyName(1, "ca-304-v04-tiger.png")
        Me.ImageList5.Images.SetKeyName(2, "Kerbau.png")
        Me.ImageList5.Images.SetKeyName(3, "fish 1.png")
        Me.ImageList5.Images.SetKeyName(4, "cartoon-monkey_1.png")
        Me.ImageList5.Images.SetKeyName(5, "kutukg.png")
        Me.ImageList5.Images.SetKeyName(6, "cow.png")
        Me.ImageList5.Images.SetKeyName(7, "300px-chicken_cartoon_04.svg.png")
        Me.ImageList5.Images.SetKeyName(8, "lizard.png")
        Me.ImageList5.Images.SetKeyName(9, "animals-goat.png")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = Global.JavaJos.My.Resources.Resources.buttonnext
        Me.PictureBox2.Location = New System.Drawing.Point(617, 456)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(83, 78)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 29
        Me.PictureBox2.TabStop = False
        '
        'PicImage
        '
        Me.PicImage.BackColor = System.Drawing.Color.Transparent
        Me.PicImage.Location = New System.Drawing.Point(516, 194)
        Me.PicImage.Name = "PicImage"
        Me.PicImage.Size = New System.Drawing.Size(256, 256)
        Me.PicImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicImage.TabIndex = 31
        Me.PicImage.TabStop = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.judul)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PicImage)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.Text = "Word (Tembung)"
        Me.Controls.SetChildIndex(Me.PicImage, 0)
        Me.Controls.SetChildIndex(Me.PicBesar, 0)
        Me.Controls.SetChildIndex(Me.PictureBox2, 0)
        Me.Controls.SetChildIndex(Me.judul, 0)
        Me.Controls.SetChildIndex(Me.CheckBox1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.PictureBox4, 0)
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
        Me.Controls.SetChildIndex(Me.PicContoh, 0)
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
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents judul As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList5 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicImage As System.Windows.Forms.PictureBox
End Class
