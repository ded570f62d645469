<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_belajar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_belajar))
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.aksara = New System.Windows.Forms.PictureBox()
        Me.PicHa = New System.Windows.Forms.PictureBox()
        Me.PicNa = New System.Windows.Forms.PictureBox()
        Me.PicCa = New System.Windows.Forms.PictureBox()
        Me.PicRa = New System.Windows.Forms.PictureBox()
        Me.PicKa = New System.Windows.Forms.PictureBox()
        Me.PicDa = New System.Windows.Forms.PictureBox()
        Me.PicPa = New System.Windows.Forms.PictureBox()
        Me.PicMa = New System.Windows.Forms.PictureBox()
        Me.PicLa = New System.Windows.Forms.PictureBox()
        Me.PicWa = New System.Windows.Forms.PictureBox()
        Me.PicSa = New System.Windows.Forms.PictureBox()
        Me.PicTa = New System.Windows.Forms.PictureBox()
        Me.PicNya = New System.Windows.Forms.PictureBox()
        Me.PicYa = New System.Windows.Forms.PictureBox()
        Me.PicJa = New System.Windows.Forms.PictureBox()
        Me.PicDha = New System.Windows.Forms.PictureBox()
        Me.PicNga = New System.Windows.Forms.PictureBox()
        Me.PicTha = New System.Windows.Forms.PictureBox()
        Me.PicBa = New System.Windows.Forms.PictureBox()
        Me.PicGa = New System.Windows.Forms.PictureBox()
        Me.PicBesar = New System.Windows.Forms.PictureBox()
        Me.PicContoh = New System.Windows.Forms.PictureBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aksara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHa, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PicContoh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.buttonbalik1
        Me.PictureBox4.Location = New System.Drawing.Point(690, 483)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(108, 115)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'aksara
        '
        Me.aksara.BackColor = System.Drawing.Color.Transparent
        Me.aksara.Image = My.Resources.Resources.buttonalpha
        Me.aksara.Location = New System.Drawing.Point(421, 37)
        Me.aksara.Name = "aksara"
        Me.aksara.Size = New System.Drawing.Size(194, 151)
        Me.aksara.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.aksara.TabIndex = 6
        Me.aksara.TabStop = False
        '
        'PicHa
        '
        Me.PicHa.BackColor = System.Drawing.Color.Transparent
        Me.PicHa.Image = My.Resources.Resources.ha
        Me.PicHa.Location = New System.Drawing.Point(12, 175)
        Me.PicHa.Name = "PicHa"
        Me.PicHa.Size = New System.Drawing.Size(85, 74)
        Me.PicHa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicHa.TabIndex = 7
        Me.PicHa.TabStop = False
        Me.PicHa.Tag = "0"
        '
        'PicNa
        '
        Me.PicNa.BackColor = System.Drawing.Color.Transparent
        Me.PicNa.Image = My.Resources.Resources.na
        Me.PicNa.Location = New System.Drawing.Point(109, 175)
        Me.PicNa.Name = "PicNa"
        Me.PicNa.Size = New System.Drawing.Size(85, 74)
        Me.PicNa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicNa.TabIndex = 8
        Me.PicNa.TabStop = False
        Me.PicNa.Tag = "1"
        '
        'PicCa
        '
        Me.PicCa.BackColor = System.Drawing.Color.Transparent
        Me.PicCa.Image = My.Resources.Resources.ca
        Me.PicCa.Location = New System.Drawing.Point(200, 175)
        Me.PicCa.Name = "PicCa"
        Me.PicCa.Size = New System.Drawing.Size(85, 74)
        Me.PicCa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicCa.TabIndex = 9
        Me.PicCa.TabStop = False
        Me.PicCa.Tag = "2"
        '
        'PicRa
        '
        Me.PicRa.BackColor = System.Drawing.Color.Transparent
        Me.PicRa.Image = My.Resources.Resources.ra
        Me.PicRa.Location = New System.Drawing.Point(300, 175)
        Me.PicRa.Name = "PicRa"
        Me.PicRa.Size = New System.Drawing.Size(85, 74)
        Me.PicRa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicRa.TabIndex = 10
        Me.PicRa.TabStop = False
        Me.PicRa.Tag = "3"
        '
        'PicKa
        '
        Me.PicKa.BackColor = System.Drawing.Color.Transparent
        Me.PicKa.Image = My.Resources.Resources.ka
        Me.PicKa.Location = New System.Drawing.Point(400, 175)
        Me.PicKa.Name = "PicKa"
        Me.PicKa.Size = New System.Drawing.Size(85, 74)
        Me.PicKa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicKa.TabIndex = 11
        Me.PicKa.TabStop = False
        Me.PicKa.Tag = "4"
        '
        'PicDa
        '
        Me.PicDa.BackColor = System.Drawing.Color.Transparent
        Me.PicDa.Image = My.Resources.Resources.da
        Me.PicDa.Location = New System.Drawing.Point(12, 271)
        Me.PicDa.Name = "PicDa"
        Me.PicDa.Size = New System.Drawing.Size(85, 74)
        Me.PicDa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDa.TabIndex = 12
        Me.PicDa.TabStop = False
        Me.PicDa.Tag = "5"
        '
        'PicPa
        '
        Me.PicPa.BackColor = System.Drawing.Color.Transparent
        Me.PicPa.Image = My.Resources.Resources.pa
        Me.PicPa.Location = New System.Drawing.Point(12, 370)
        Me.PicPa.Name = "PicPa"
        Me.PicPa.Size = New System.Drawing.Size(85, 74)
        Me.PicPa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPa.TabIndex = 13
        Me.PicPa.TabStop = False
        Me.PicPa.Tag = "10"
        '
        'PicMa
        '
        Me.PicMa.BackColor = System.Drawing.Color.Transparent
        Me.PicMa.Image = My.Resources.Resources.ma
        Me.PicMa.Location = New System.Drawing.Point(12, 462)
        Me.PicMa.Name = "PicMa"
        Me.PicMa.Size = New System.Drawing.Size(85, 74)
        Me.PicMa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicMa.TabIndex = 14
        Me.PicMa.TabStop = False
        Me.PicMa.Tag = "15"
        '
        'PicLa
        '
        Me.PicLa.BackColor = System.Drawing.Color.Transparent
        Me.PicLa.Image = My.Resources.Resources.la
        Me.PicLa.Location = New System.Drawing.Point(400, 271)
        Me.PicLa.Name = "PicLa"
        Me.PicLa.Size = New System.Drawing.Size(85, 74)
        Me.PicLa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicLa.TabIndex = 18
        Me.PicLa.TabStop = False
        Me.PicLa.Tag = "9"
        '
        'PicWa
        '
        Me.PicWa.BackColor = System.Drawing.Color.Transparent
        Me.PicWa.Image = My.Resources.Resources.wa
        Me.PicWa.Location = New System.Drawing.Point(300, 271)
        Me.PicWa.Name = "PicWa"
        Me.PicWa.Size = New System.Drawing.Size(85, 74)
        Me.PicWa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicWa.TabIndex = 17
        Me.PicWa.TabStop = False
        Me.PicWa.Tag = "8"
        '
        'PicSa
        '
        Me.PicSa.BackColor = System.Drawing.Color.Transparent
        Me.PicSa.Image = My.Resources.Resources.sa
        Me.PicSa.Location = New System.Drawing.Point(200, 271)
        Me.PicSa.Name = "PicSa"
        Me.PicSa.Size = New System.Drawing.Size(85, 74)
        Me.PicSa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSa.TabIndex = 16
        Me.PicSa.TabStop = False
        Me.PicSa.Tag = "7"
        '
        'PicTa
        '
        Me.PicTa.BackColor = System.Drawing.Color.Transparent
        Me.PicTa.Image = My.Resources.Resources.ta
        Me.PicTa.Location = New System.Drawing.Point(109, 271)
        Me.PicTa.Name = "PicTa"
        Me.PicTa.Size = New System.Drawing.Size(85, 74)
        Me.PicTa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicTa.TabIndex = 15
        Me.PicTa.TabStop = False
        Me.PicTa.Tag = "6"
        '
        'PicNya
        '
        Me.PicNya.BackColor = System.Drawing.Color.Transparent
        Me.PicNya.Image = My.Resources.Resources.nya
        Me.PicNya.Location = New System.Drawing.Point(400, 370)
        Me.PicNya.Name = "PicNya"
        Me.PicNya.Size = New System.Drawing.Size(85, 74)
        Me.PicNya.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicNya.TabIndex = 22
        Me.PicNya.TabStop = False
        Me.PicNya.Tag = "14"
        '
        'PicYa
        '
        Me.PicYa.BackColor = System.Drawing.Color.Transparent
        Me.PicYa.Image = My.Resources.Resources.ya
        Me.PicYa.Location = New System.Drawing.Point(300, 370)
        Me.PicYa.Name = "PicYa"
        Me.PicYa.Size = New System.Drawing.Size(85, 74)
        Me.PicYa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicYa.TabIndex = 21
        Me.PicYa.TabStop = False
        Me.PicYa.Tag = "13"
        '
        'PicJa
        '
        Me.PicJa.BackColor = System.Drawing.Color.Transparent
        Me.PicJa.Image = My.Resources.Resources.ja
        Me.PicJa.Location = New System.Drawing.Point(200, 370)
        Me.PicJa.Name = "PicJa"
        Me.PicJa.Size = New System.Drawing.Size(85, 74)
        Me.PicJa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicJa.TabIndex = 20
        Me.PicJa.TabStop = False
        Me.PicJa.Tag = "12"
        '
        'PicDha
        '
        Me.PicDha.BackColor = System.Drawing.Color.Transparent
        Me.PicDha.Image = My.Resources.Resources.dha
        Me.PicDha.Location = New System.Drawing.Point(109, 370)
        Me.PicDha.Name = "PicDha"
        Me.PicDha.Size = New System.Drawing.Size(85, 74)
        Me.PicDha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDha.TabIndex = 19
        Me.PicDha.TabStop = False
        Me.PicDha.Tag = "11"
        '
        'PicNga
        '
        Me.PicNga.BackColor = System.Drawing.Color.Transparent
        Me.PicNga.Image = My.Resources.Resources.nga
        Me.PicNga.Location = New System.Drawing.Point(400, 462)
        Me.PicNga.Name = "PicNga"
        Me.PicNga.Size = New System.Drawing.Size(85, 74)
        Me.PicNga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicNga.TabIndex = 26
        Me.PicNga.TabStop = False
        Me.PicNga.Tag = "19"
        '
        'PicTha
        '
        Me.PicTha.BackColor = System.Drawing.Color.Transparent
        Me.PicTha.Image = My.Resources.Resources.tha
        Me.PicTha.Location = New System.Drawing.Point(300, 462)
        Me.PicTha.Name = "PicTha"
        Me.PicTha.Size = New System.Drawing.Size(85, 74)
        Me.PicTha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicTha.TabIndex = 25
        Me.PicTha.TabStop = False
        Me.PicTha.Tag = "18"
        '
        'PicBa
        '
        Me.PicBa.BackColor = System.Drawing.Color.Transparent
        Me.PicBa.Image = My.Resources.Resources.ba
        Me.PicBa.Location = New System.Drawing.Point(200, 462)
        Me.PicBa.Name = "PicBa"
        Me.PicBa.Size = New System.Drawing.Size(85, 74)
        Me.PicBa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBa.TabIndex = 24
        Me.PicBa.TabStop = False
        Me.PicBa.Tag = "17"
        '
        'PicGa
        '
        Me.PicGa.BackColor = System.Drawing.Color.Transparent
        Me.PicGa.Image = My.Resources.Resources.ga
        Me.PicGa.Location = New System.Drawing.Point(109, 462)
        Me.PicGa.Name = "PicGa"
        Me.PicGa.Size = New System.Drawing.Size(85, 74)
        Me.PicGa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicGa.TabIndex = 23
        Me.PicGa.TabStop = False
        Me.PicGa.Tag = "16"
        '
        'PicBesar
        '
        Me.PicBesar.BackColor = System.Drawing.Color.Transparent
        Me.PicBesar.Location = New System.Drawing.Point(554, 212)
        Me.PicBesar.Name = "PicBesar"
        Me.PicBesar.Size = New System.Drawing.Size(185, 184)
        Me.PicBesar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBesar.TabIndex = 27
        Me.PicBesar.TabStop = False
        '
        'PicContoh
        '
        Me.PicContoh.BackColor = System.Drawing.Color.Transparent
        Me.PicContoh.Location = New System.Drawing.Point(564, 429)
        Me.PicContoh.Name = "PicContoh"
        Me.PicContoh.Size = New System.Drawing.Size(97, 79)
        Me.PicContoh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicContoh.TabIndex = 28
        Me.PicContoh.TabStop = False
        Me.PicContoh.Visible = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.DarkRed
        Me.ImageList2.Images.SetKeyName(0, "da.png")
        Me.ImageList2.Images.SetKeyName(1, "ka.png")
        Me.ImageList2.Images.SetKeyName(2, "ra.png")
        Me.ImageList2.Images.SetKeyName(3, "ca.png")
        Me.ImageList2.Images.SetKeyName(4, "na.png")
        Me.ImageList2.Images.SetKeyName(5, "ha.png")
        Me.ImageList2.Images.SetKeyName(6, "nga.png")
        Me.ImageList2.Images.SetKeyName(7, "tha.png")
        Me.ImageList2.Images.SetKeyName(8, "ba.png")
        Me.ImageList2.Images.SetKeyName(9, "ga.png")
        Me.ImageList2.Images.SetKeyName(10, "ma.png")
        Me.ImageList2.Images.SetKeyName(11, "nya.png")
        Me.ImageList2.Images.SetKeyName(12, "ya.png")
        Me.ImageList2.Images.SetKeyName(13, "ja.png")
        Me.ImageList2.Images.SetKeyName(14, "ja.png")
        Me.ImageList2.Images.SetKeyName(15, "ja.png")
        Me.ImageList2.Images.SetKeyName(16, "pa.png")
        Me.ImageList2.Images.SetKeyName(17, "da.png")
        Me.ImageList2.Images.SetKeyName(18, "la.png")
        Me.ImageList2.Images.SetKeyName(19, "ta.png")
        Me.ImageList2.Images.SetKeyName(20, "contoWULU.png")
        Me.ImageList2.Images.SetKeyName(21, "contoSUKU.png")
        Me.ImageList2.Images.SetKeyName(22, "contoTALING.png")
        Me.ImageList2.Images.SetKeyName(23, "contoPEPET.png")
        Me.ImageList2.Images.SetKeyName(24, "contoTALINGTARUNG.png")
        Me.ImageList2.Images.SetKeyName(25, "contoLAYAR.png")
        Me.ImageList2.Images.SetKeyName(26, "contoWIGNYAN.png")
        Me.ImageList2.Images.SetKeyName(27, "contoCECAK.png")
        Me.ImageList2.Images.SetKeyName(28, "contoPANGKON.png")
        Me.ImageList2.Images.SetKeyName(29, "contoPENGKAL.png")
        Me.ImageList2.Images.SetKeyName(30, "contoCAKRA.png")
        Me.ImageList2.Images.SetKeyName(31, "contoCAKRAKERET.png")
        Me.ImageList2.Images.SetKeyName(32, "2.png")
        Me.ImageList2.Images.SetKeyName(33, "4.png")
        Me.ImageList2.Images.SetKeyName(34, "1.png")
        Me.ImageList2.Images.SetKeyName(35, "5.png")
        Me.ImageList2.Images.SetKeyName(36, "3.png")
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.DarkRed
        Me.ImageList1.Images.SetKeyName(0, "ha.png")
        Me.ImageList1.Images.SetKeyName(1, "na.png")
        Me.ImageList1.Images.SetKeyName(2, "ca.png")
        Me.ImageList1.Images.SetKeyName(3, "ra.png")
        Me.ImageList1.Images.SetKeyName(4, "ka.png")
        Me.ImageList1.Images.SetKeyName(5, "da.png")
        Me.ImageList1.Images.SetKeyName(6, "ta.png")
        Me.ImageList1.Images.SetKeyName(7, "sa.png")
        Me.ImageList1.Images.SetKeyName(8, "wa.png")
        Me.ImageList1.Images.SetKeyName(9, "la.png")
        Me.ImageList1.Images.SetKeyName(10, "pa.png")
        Me.ImageList1.Images.SetKeyName(11, "dha.png")
        Me.ImageList1.Images.SetKeyName(12, "ja.png")
        Me.ImageList1.Images.SetKeyName(13, "ya.png")
        Me.ImageList1.Images.SetKeyName(14, "nya.png")
        Me.ImageList1.Images.SetKeyName(15, "ma.png")
        Me.ImageList1.Images.SetKeyName(16, "ga.png")
        Me.ImageList1.Images.SetKeyName(17, "ba.png")
        Me.ImageList1.Images.SetKeyName(18, "ta.png")
        Me.ImageList1.Images.SetKeyName(19, "nga.png")
        Me.ImageList1.Images.SetKeyName(20, "wulu.png")
        Me.ImageList1.Images.SetKeyName(21, "suku.png")
        Me.ImageList1.Images.SetKeyName(22, "taling.png")
        Me.ImageList1.Images.SetKeyName(23, "pepet.png")
        Me.ImageList1.Images.SetKeyName(24, "talingtarung.png")
        Me.ImageList1.Images.SetKeyName(25, "layar.png")
        Me.ImageList1.Images.SetKeyName(26, "wignyan.png")
        Me.ImageList1.Images.SetKeyName(27, "cecak.png")
        Me.ImageList1.Images.SetKeyName(28, "pangkon.png")
        Me.ImageList1.Images.SetKeyName(29, "pengkal.png")
        Me.ImageList1.Images.SetKeyName(30, "cakra.png")
        Me.ImageList1.Images.SetKeyName(31, "cakra keret.png")
        Me.ImageList1.Images.SetKeyName(32, "ha1.png")
        Me.ImageList1.Images.SetKeyName(33, "na1.png")
        Me.ImageList1.Images.SetKeyName(34, "ca1.png")
        Me.ImageList1.Images.SetKeyName(35, "ra1.png")
        Me.ImageList1.Images.SetKeyName(36, "ka1.png")
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(241, 25)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 29
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(222, 20)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "You have finished this lesson !"
        '
        'form_belajar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bgbelajar2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(788, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PicContoh)
        Me.Controls.Add(Me.PicBesar)
        Me.Controls.Add(Me.PicNga)
        Me.Controls.Add(Me.PicTha)
        Me.Controls.Add(Me.PicBa)
        Me.Controls.Add(Me.PicGa)
        Me.Controls.Add(Me.PicNya)
        Me.Controls.Add(Me.PicYa)
        Me.Controls.Add(Me.PicJa)
        Me.Controls.Add(Me.PicDha)
        Me.Controls.Add(Me.PicLa)
        Me.Controls.Add(Me.PicWa)
        Me.Controls.Add(Me.PicSa)
        Me.Controls.Add(Me.PicTa)
        Me.Controls.Add(Me.PicMa)
        Me.Controls.Add(Me.PicPa)
        Me.Controls.Add(Me.PicDa)
        Me.Controls.Add(Me.PicKa)
        Me.Controls.Add(Me.PicRa)
        Me.Controls.Add(Me.PicCa)
        Me.Controls.Add(Me.PicNa)
        Me.Controls.Add(Me.PicHa)
        Me.Controls.Add(Me.aksara)
        Me.Controls.Add(Me.PictureBox4)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form_belajar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alphabet (aksara)"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aksara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHa, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PicContoh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents aksara As System.Windows.Forms.PictureBox
    Public WithEvents PicNa As System.Windows.Forms.PictureBox
    Public WithEvents PicCa As System.Windows.Forms.PictureBox
    Public WithEvents PicRa As System.Windows.Forms.PictureBox
    Public WithEvents PicKa As System.Windows.Forms.PictureBox
    Public WithEvents PicDa As System.Windows.Forms.PictureBox
    Public WithEvents PicPa As System.Windows.Forms.PictureBox
    Public WithEvents PicMa As System.Windows.Forms.PictureBox
    Public WithEvents PicLa As System.Windows.Forms.PictureBox
    Public WithEvents PicWa As System.Windows.Forms.PictureBox
    Public WithEvents PicSa As System.Windows.Forms.PictureBox
    Public WithEvents PicTa As System.Windows.Forms.PictureBox
    Public WithEvents PicNya As System.Windows.Forms.PictureBox
    Public WithEvents PicYa As System.Windows.Forms.PictureBox
    Public WithEvents PicJa As System.Windows.Forms.PictureBox
    Public WithEvents PicDha As System.Windows.Forms.PictureBox
    Public WithEvents PicNga As System.Windows.Forms.PictureBox
    Public WithEvents PicTha As System.Windows.Forms.PictureBox
    Public WithEvents PicBa As System.Windows.Forms.PictureBox
    Public WithEvents PicGa As System.Windows.Forms.PictureBox
    Public WithEvents PicBesar As System.Windows.Forms.PictureBox
    Public WithEvents PicHa As System.Windows.Forms.PictureBox
    Public WithEvents PicContoh As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
