Partial Class dance
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dance))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PicSWING = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PicFLAPPING = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PicJUMP = New System.Windows.Forms.PictureBox()
        Me.PicBEND = New System.Windows.Forms.PictureBox()
        Me.PicJITTER = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PicSSURPRISEa = New System.Windows.Forms.PictureBox()
        Me.PicSCONFUSEDa = New System.Windows.Forms.PictureBox()
        Me.PicSMODE1a = New System.Windows.Forms.PictureBox()
        Me.PicSSADa = New System.Windows.Forms.PictureBox()
        Me.PicSSLEEPINGa = New System.Windows.Forms.PictureBox()
        Me.PicSFART3a = New System.Windows.Forms.PictureBox()
        Me.PicSFART2a = New System.Windows.Forms.PictureBox()
        Me.PicSFART1a = New System.Windows.Forms.PictureBox()
        Me.PicSHAPPYSHORTa = New System.Windows.Forms.PictureBox()
        Me.PicSSHAPPYa = New System.Windows.Forms.PictureBox()
        Me.PicSHAPPYa = New System.Windows.Forms.PictureBox()
        Me.PicSCUDDLYa = New System.Windows.Forms.PictureBox()
        Me.PicSOHOOH2a = New System.Windows.Forms.PictureBox()
        Me.PicSOHOOHa = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PicGWAVE = New System.Windows.Forms.PictureBox()
        Me.PicGLOVE = New System.Windows.Forms.PictureBox()
        Me.PicGSAD = New System.Windows.Forms.PictureBox()
        Me.PicGVICTORY = New System.Windows.Forms.PictureBox()
        Me.PicGANGRY = New System.Windows.Forms.PictureBox()
        Me.PicGSLEEPING = New System.Windows.Forms.PictureBox()
        Me.PicGMAGIC = New System.Windows.Forms.PictureBox()
        Me.PicGCONFUSED = New System.Windows.Forms.PictureBox()
        Me.PicGFAIL = New System.Windows.Forms.PictureBox()
        Me.PicGFRETFUL = New System.Windows.Forms.PictureBox()
        Me.PicGFART = New System.Windows.Forms.PictureBox()
        Me.PicGSHAPPY = New System.Windows.Forms.PictureBox()
        Me.PicGHAPPY = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LblY = New System.Windows.Forms.Label()
        Me.LblX = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnMOVE1 = New System.Windows.Forms.Button()
        Me.BtnMOVE2 = New System.Windows.Forms.Button()
        Me.BtnMOVE4 = New System.Windows.Forms.Button()
        Me.BtnMOVE3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblMOVE1 = New System.Windows.Forms.Label()
        Me.LblMOVE2 = New System.Windows.Forms.Label()
        Me.LblMOVE3 = New System.Windows.Forms.Label()
        Me.LblMOVE4 = New System.Windows.Forms.Label()
        Me.PctMOVE4 = New System.Windows.Forms.PictureBox()
        Me.PctMOVE3 = New System.Windows.Forms.PictureBox()
        Me.PctMOVE2 = New System.Windows.Forms.PictureBox()
        Me.PctMOVE1 = New System.Windows.Forms.PictureBox()
        Me.Pic = New System.Windows.Forms.PictureBox()
        Me.LblMOVE8 = New System.Windows.Forms.Label()
        Me.LblMOVE7 = New System.Windows.Forms.Label()
        Me.LblMOVE6 = New System.Windows.Forms.Label()
        Me.LblMOVE5 = New System.Windows.Forms.Label()
        Me.BtnMOVE8 = New System.Windows.Forms.Button()
        Me.BtnMOVE7 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PctMOVE8 = New System.Windows.Forms.PictureBox()
        Me.PctMOVE7 = New System.Windows.Forms.PictureBox()
        Me.BtnMOVE6 = New System.Windows.Forms.Button()
        Me.BtnMOVE5 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PctMOVE6 = New System.Windows.Forms.PictureBox()
        Me.PctMOVE5 = New System.Windows.Forms.PictureBox()
        Me.LblMOVE16 = New System.Windows.Forms.Label()
        Me.LblMOVE15 = New System.Windows.Forms.Label()
        Me.LblMOVE14 = New System.Windows.Forms.Label()
        Me.LblMOVE13 = New System.Windows.Forms.Label()
        Me.BtnMOVE16 = New System.Windows.Forms.Button()
        Me.BtnMOVE15 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PctMOVE16 = New System.Windows.Forms.PictureBox()
        Me.PctMOVE15 = New System.Windows.Forms.PictureBox()
        Me.BtnMOVE14 = New System.Windows.Forms.Button()
        Me.BtnMOVE13 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PctMOVE14 = New System.Windows.Forms.PictureBox()
        Me.PctMOVE13 = New System.Windows.Forms.PictureBox()
        Me.LblMOVE12 = New System.Windows.Forms.Label()
        Me.LblMOVE11 = New System.Windows.Forms.Label()
        Me.LblMOVE10 = New System.Windows.Forms.Label()
        Me.LblMOVE9 = New System.Windows.Forms.Label()
        Me.BtnMOVE12 = New System.Windows.Forms.Button()
        Me.BtnMOVE11 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PctMOVE12 = New System.Windows.Forms.PictureBox()
        Me.PctMOVE11 = New System.Windows.Forms.PictureBox()
        Me.BtnMOVE10 = New System.Windows.Forms.Button()
        Me.BtnMOVE9 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PctMOVE10 = New System.Windows.Forms.PictureBox()
        Me.PctMOVE9 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BTNExit = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnMOVE1up = New System.Windows.Forms.Button()
        Me.BtnMOVE1down = New System.Windows.Forms.Button()
        Me.LblMOVE1times = New System.Windows.Forms.Label()
        Me.LblMOVE2times = New System.Windows.Forms.Label()
        Me.BtnMOVE2down = New System.Windows.Forms.Button()
        Me.BtnMOVE2up = New System.Windows.Forms.Button()
        Me.LblMOVE4times = New System.Windows.Forms.Label()
        Me.BtnMOVE4down = New System.Windows.Forms.Button()
        Me.BtnMOVE4up = New System.Windows.Forms.Button()
        Me.LblMOVE3times = New System.Windows.Forms.Label()
        Me.BtnMOVE3down = New System.Windows.Forms.Button()
        Me.BtnMOVE3up = New System.Windows.Forms.Button()
        Me.LblMOVE6times = New System.Windows.Forms.Label()
        Me.BtnMOVE6down = New System.Windows.Forms.Button()
        Me.BtnMOVE6up = New System.Windows.Forms.Button()
        Me.LblMOVE5times = New System.Windows.Forms.Label()
        Me.BtnMOVE5down = New System.Windows.Forms.Button()
        Me.BtnMOVE5up = New System.Windows.Forms.Button()
        Me.LblMOVE8times = New System.Windows.Forms.Label()
        Me.BtnMOVE8down = New System.Windows.Forms.Button()
        Me.BtnMOVE8up = New System.Windows.Forms.Button()
        Me.LblMOVE7times = New System.Windows.Forms.Label()
        Me.BtnMOVE7down = New System.Windows.Forms.Button()
        Me.BtnMOVE7up = New System.Windows.Forms.Button()
        Me.LblMOVE16times = New System.Windows.Forms.Label()
        Me.BtnMOVE16down = New System.Windows.Forms.Button()
        Me.BtnMOVE16up = New System.Windows.Forms.Button()
        Me.LblMOVE15times = New System.Windows.Forms.Label()
        Me.BtnMOVE15down = New System.Windows.Forms.Button()
        Me.BtnMOVE15up = New System.Windows.Forms.Button()
        Me.LblMOVE14times = New System.Windows.Forms.Label()
        Me.BtnMOVE14down = New System.Windows.Forms.Button()
        Me.BtnMOVE14up = New System.Windows.Forms.Button()
        Me.LblMOVE13times = New System.Windows.Forms.Label()
        Me.BtnMOVE13down = New System.Windows.Forms.Button()
        Me.BtnMOVE13up = New System.Windows.Forms.Button()
        Me.LblMOVE12times = New System.Windows.Forms.Label()
        Me.BtnMOVE12down = New System.Windows.Forms.Button()
        Me.BtnMOVE12up = New System.Windows.Forms.Button()
        Me.LblMOVE11times = New System.Windows.Forms.Label()
        Me.BtnMOVE11down = New System.Windows.Forms.Button()
        Me.BtnMOVE11up = New System.Windows.Forms.Button()
        Me.LblMOVE10times = New System.Windows.Forms.Label()
        Me.BtnMOVE10down = New System.Windows.Forms.Button()
        Me.BtnMOVE10up = New System.Windows.Forms.Button()
        Me.LblMOVE9times = New System.Windows.Forms.Label()
        Me.BtnMOVE9down = New System.Windows.Forms.Button()
        Me.BtnMOVE9up = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PicFACK = New System.Windows.Forms.PictureBox()
        Me.PicACK = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PicSWING, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFLAPPING, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicJUMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBEND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicJITTER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PicSSURPRISEa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSCONFUSEDa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSMODE1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSSADa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSSLEEPINGa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSFART3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSFART2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSFART1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSHAPPYSHORTa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSSHAPPYa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSHAPPYa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSCUDDLYa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSOHOOH2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSOHOOHa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PicGWAVE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGLOVE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGSAD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGVICTORY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGANGRY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGSLEEPING, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGMAGIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGCONFUSED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGFAIL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGFRETFUL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGFART, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGSHAPPY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGHAPPY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctMOVE9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFACK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicACK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Location = New System.Drawing.Point(12, 126)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(206, 466)
        Me.Panel2.TabIndex = 260
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(25, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 13)
        Me.Label14.TabIndex = 240
        Me.Label14.Text = "CLICK on an item to select it"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(47, 425)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 25)
        Me.Button4.TabIndex = 239
        Me.Button4.Text = "HIDE"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(3, 29)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(195, 394)
        Me.TabControl1.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.PicSWING)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.PicFLAPPING)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.PicJUMP)
        Me.TabPage1.Controls.Add(Me.PicBEND)
        Me.TabPage1.Controls.Add(Me.PicJITTER)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(187, 368)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "MOVES"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(95, 396)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 15)
        Me.Label26.TabIndex = 305
        Me.Label26.Text = "SWING"
        '
        'PicSWING
        '
        Me.PicSWING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSWING.Image = CType(resources.GetObject("PicSWING.Image"), System.Drawing.Image)
        Me.PicSWING.Location = New System.Drawing.Point(5, 362)
        Me.PicSWING.Name = "PicSWING"
        Me.PicSWING.Size = New System.Drawing.Size(80, 80)
        Me.PicSWING.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSWING.TabIndex = 304
        Me.PicSWING.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(96, 307)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 15)
        Me.Label25.TabIndex = 303
        Me.Label25.Text = "FLAPPING"
        '
        'PicFLAPPING
        '
        Me.PicFLAPPING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicFLAPPING.Image = CType(resources.GetObject("PicFLAPPING.Image"), System.Drawing.Image)
        Me.PicFLAPPING.Location = New System.Drawing.Point(6, 273)
        Me.PicFLAPPING.Name = "PicFLAPPING"
        Me.PicFLAPPING.Size = New System.Drawing.Size(80, 80)
        Me.PicFLAPPING.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFLAPPING.TabIndex = 302
        Me.PicFLAPPING.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(96, 217)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(39, 15)
        Me.Label24.TabIndex = 301
        Me.Label24.Text = "BEND"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(96, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 15)
        Me.Label9.TabIndex = 300
        Me.Label9.Text = "JUMP"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(95, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 15)
        Me.Label8.TabIndex = 299
        Me.Label8.Text = "JITTER"
        '
        'PicJUMP
        '
        Me.PicJUMP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicJUMP.Image = CType(resources.GetObject("PicJUMP.Image"), System.Drawing.Image)
        Me.PicJUMP.Location = New System.Drawing.Point(6, 94)
        Me.PicJUMP.Name = "PicJUMP"
        Me.PicJUMP.Size = New System.Drawing.Size(80, 80)
        Me.PicJUMP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicJUMP.TabIndex = 7
        Me.PicJUMP.TabStop = False
        '
        'PicBEND
        '
        Me.PicBEND.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBEND.Image = CType(resources.GetObject("PicBEND.Image"), System.Drawing.Image)
        Me.PicBEND.Location = New System.Drawing.Point(6, 183)
        Me.PicBEND.Name = "PicBEND"
        Me.PicBEND.Size = New System.Drawing.Size(80, 80)
        Me.PicBEND.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBEND.TabIndex = 6
        Me.PicBEND.TabStop = False
        '
        'PicJITTER
        '
        Me.PicJITTER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicJITTER.Image = CType(resources.GetObject("PicJITTER.Image"), System.Drawing.Image)
        Me.PicJITTER.Location = New System.Drawing.Point(6, 6)
        Me.PicJITTER.Name = "PicJITTER"
        Me.PicJITTER.Size = New System.Drawing.Size(80, 80)
        Me.PicJITTER.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicJITTER.TabIndex = 5
        Me.PicJITTER.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.PicSSURPRISEa)
        Me.TabPage2.Controls.Add(Me.PicSCONFUSEDa)
        Me.TabPage2.Controls.Add(Me.PicSMODE1a)
        Me.TabPage2.Controls.Add(Me.PicSSADa)
        Me.TabPage2.Controls.Add(Me.PicSSLEEPINGa)
        Me.TabPage2.Controls.Add(Me.PicSFART3a)
        Me.TabPage2.Controls.Add(Me.PicSFART2a)
        Me.TabPage2.Controls.Add(Me.PicSFART1a)
        Me.TabPage2.Controls.Add(Me.PicSHAPPYSHORTa)
        Me.TabPage2.Controls.Add(Me.PicSSHAPPYa)
        Me.TabPage2.Controls.Add(Me.PicSHAPPYa)
        Me.TabPage2.Controls.Add(Me.PicSCUDDLYa)
        Me.TabPage2.Controls.Add(Me.PicSOHOOH2a)
        Me.TabPage2.Controls.Add(Me.PicSOHOOHa)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(187, 368)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "SOUNDS"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PicSSURPRISEa
        '
        Me.PicSSURPRISEa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSSURPRISEa.Image = CType(resources.GetObject("PicSSURPRISEa.Image"), System.Drawing.Image)
        Me.PicSSURPRISEa.Location = New System.Drawing.Point(1, 1058)
        Me.PicSSURPRISEa.Name = "PicSSURPRISEa"
        Me.PicSSURPRISEa.Size = New System.Drawing.Size(80, 80)
        Me.PicSSURPRISEa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSSURPRISEa.TabIndex = 417
        Me.PicSSURPRISEa.TabStop = False
        '
        'PicSCONFUSEDa
        '
        Me.PicSCONFUSEDa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSCONFUSEDa.Image = CType(resources.GetObject("PicSCONFUSEDa.Image"), System.Drawing.Image)
        Me.PicSCONFUSEDa.Location = New System.Drawing.Point(1, 977)
        Me.PicSCONFUSEDa.Name = "PicSCONFUSEDa"
        Me.PicSCONFUSEDa.Size = New System.Drawing.Size(80, 80)
        Me.PicSCONFUSEDa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSCONFUSEDa.TabIndex = 416
        Me.PicSCONFUSEDa.TabStop = False
        '
        'PicSMODE1a
        '
        Me.PicSMODE1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSMODE1a.Image = CType(resources.GetObject("PicSMODE1a.Image"), System.Drawing.Image)
        Me.PicSMODE1a.Location = New System.Drawing.Point(2, 894)
        Me.PicSMODE1a.Name = "PicSMODE1a"
        Me.PicSMODE1a.Size = New System.Drawing.Size(80, 80)
        Me.PicSMODE1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSMODE1a.TabIndex = 415
        Me.PicSMODE1a.TabStop = False
        '
        'PicSSADa
        '
        Me.PicSSADa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSSADa.Image = CType(resources.GetObject("PicSSADa.Image"), System.Drawing.Image)
        Me.PicSSADa.Location = New System.Drawing.Point(2, 813)
        Me.PicSSADa.Name = "PicSSADa"
        Me.PicSSADa.Size = New System.Drawing.Size(80, 80)
        Me.PicSSADa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSSADa.TabIndex = 414
        Me.PicSSADa.TabStop = False
        '
        'PicSSLEEPINGa
        '
        Me.PicSSLEEPINGa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSSLEEPINGa.Image = CType(resources.GetObject("PicSSLEEPINGa.Image"), System.Drawing.Image)
        Me.PicSSLEEPINGa.Location = New System.Drawing.Point(2, 732)
        Me.PicSSLEEPINGa.Name = "PicSSLEEPINGa"
        Me.PicSSLEEPINGa.Size = New System.Drawing.Size(80, 80)
        Me.PicSSLEEPINGa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSSLEEPINGa.TabIndex = 413
        Me.PicSSLEEPINGa.TabStop = False
        '
        'PicSFART3a
        '
        Me.PicSFART3a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSFART3a.Image = CType(resources.GetObject("PicSFART3a.Image"), System.Drawing.Image)
        Me.PicSFART3a.Location = New System.Drawing.Point(2, 651)
        Me.PicSFART3a.Name = "PicSFART3a"
        Me.PicSFART3a.Size = New System.Drawing.Size(80, 80)
        Me.PicSFART3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSFART3a.TabIndex = 412
        Me.PicSFART3a.TabStop = False
        '
        'PicSFART2a
        '
        Me.PicSFART2a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSFART2a.Image = CType(resources.GetObject("PicSFART2a.Image"), System.Drawing.Image)
        Me.PicSFART2a.Location = New System.Drawing.Point(3, 567)
        Me.PicSFART2a.Name = "PicSFART2a"
        Me.PicSFART2a.Size = New System.Drawing.Size(80, 80)
        Me.PicSFART2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSFART2a.TabIndex = 411
        Me.PicSFART2a.TabStop = False
        '
        'PicSFART1a
        '
        Me.PicSFART1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSFART1a.Image = CType(resources.GetObject("PicSFART1a.Image"), System.Drawing.Image)
        Me.PicSFART1a.Location = New System.Drawing.Point(3, 486)
        Me.PicSFART1a.Name = "PicSFART1a"
        Me.PicSFART1a.Size = New System.Drawing.Size(80, 80)
        Me.PicSFART1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSFART1a.TabIndex = 410
        Me.PicSFART1a.TabStop = False
        '
        'PicSHAPPYSHORTa
        '
        Me.PicSHAPPYSHORTa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSHAPPYSHORTa.Image = CType(resources.GetObject("PicSHAPPYSHORTa.Image"), System.Drawing.Image)
        Me.PicSHAPPYSHORTa.Location = New System.Drawing.Point(3, 405)
        Me.PicSHAPPYSHORTa.Name = "PicSHAPPYSHORTa"
        Me.PicSHAPPYSHORTa.Size = New System.Drawing.Size(80, 80)
        Me.PicSHAPPYSHORTa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSHAPPYSHORTa.TabIndex = 409
        Me.PicSHAPPYSHORTa.TabStop = False
        '
        'PicSSHAPPYa
        '
        Me.PicSSHAPPYa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSSHAPPYa.Image = CType(resources.GetObject("PicSSHAPPYa.Image"), System.Drawing.Image)
        Me.PicSSHAPPYa.Location = New System.Drawing.Point(3, 324)
        Me.PicSSHAPPYa.Name = "PicSSHAPPYa"
        Me.PicSSHAPPYa.Size = New System.Drawing.Size(80, 80)
        Me.PicSSHAPPYa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSSHAPPYa.TabIndex = 408
        Me.PicSSHAPPYa.TabStop = False
        '
        'PicSHAPPYa
        '
        Me.PicSHAPPYa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSHAPPYa.Image = CType(resources.GetObject("PicSHAPPYa.Image"), System.Drawing.Image)
        Me.PicSHAPPYa.Location = New System.Drawing.Point(3, 243)
        Me.PicSHAPPYa.Name = "PicSHAPPYa"
        Me.PicSHAPPYa.Size = New System.Drawing.Size(80, 80)
        Me.PicSHAPPYa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSHAPPYa.TabIndex = 407
        Me.PicSHAPPYa.TabStop = False
        '
        'PicSCUDDLYa
        '
        Me.PicSCUDDLYa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSCUDDLYa.Image = CType(resources.GetObject("PicSCUDDLYa.Image"), System.Drawing.Image)
        Me.PicSCUDDLYa.Location = New System.Drawing.Point(3, 162)
        Me.PicSCUDDLYa.Name = "PicSCUDDLYa"
        Me.PicSCUDDLYa.Size = New System.Drawing.Size(80, 80)
        Me.PicSCUDDLYa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSCUDDLYa.TabIndex = 406
        Me.PicSCUDDLYa.TabStop = False
        '
        'PicSOHOOH2a
        '
        Me.PicSOHOOH2a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSOHOOH2a.Image = CType(resources.GetObject("PicSOHOOH2a.Image"), System.Drawing.Image)
        Me.PicSOHOOH2a.Location = New System.Drawing.Point(3, 81)
        Me.PicSOHOOH2a.Name = "PicSOHOOH2a"
        Me.PicSOHOOH2a.Size = New System.Drawing.Size(80, 80)
        Me.PicSOHOOH2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSOHOOH2a.TabIndex = 405
        Me.PicSOHOOH2a.TabStop = False
        '
        'PicSOHOOHa
        '
        Me.PicSOHOOHa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSOHOOHa.Image = CType(resources.GetObject("PicSOHOOHa.Image"), System.Drawing.Image)
        Me.PicSOHOOHa.Location = New System.Drawing.Point(3, 0)
        Me.PicSOHOOHa.Name = "PicSOHOOHa"
        Me.PicSOHOOHa.Size = New System.Drawing.Size(80, 80)
        Me.PicSOHOOHa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSOHOOHa.TabIndex = 404
        Me.PicSOHOOHa.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(90, 29)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(49, 15)
        Me.Label39.TabIndex = 403
        Me.Label39.Text = "OHOOH"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(86, 1086)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(64, 15)
        Me.Label40.TabIndex = 402
        Me.Label40.Text = "SURPRISE"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(86, 1010)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(68, 15)
        Me.Label37.TabIndex = 401
        Me.Label37.Text = "CONFUSED"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(86, 923)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 15)
        Me.Label38.TabIndex = 400
        Me.Label38.Text = "MODE-1"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(86, 679)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(46, 15)
        Me.Label35.TabIndex = 399
        Me.Label35.Text = "FART-3"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(85, 271)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 15)
        Me.Label36.TabIndex = 398
        Me.Label36.Text = "HAPPY"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(86, 843)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(31, 15)
        Me.Label33.TabIndex = 397
        Me.Label33.Text = "SAD"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(86, 761)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 15)
        Me.Label34.TabIndex = 396
        Me.Label34.Text = "SLEEPING"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(86, 598)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(46, 15)
        Me.Label27.TabIndex = 395
        Me.Label27.Text = "FART-2"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(86, 515)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(46, 15)
        Me.Label32.TabIndex = 394
        Me.Label32.Text = "FART-1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(86, 436)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 15)
        Me.Label12.TabIndex = 393
        Me.Label12.Text = "HAPPY SHORT"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(86, 355)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 15)
        Me.Label13.TabIndex = 392
        Me.Label13.Text = "S-HAPPY"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(86, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 15)
        Me.Label11.TabIndex = 391
        Me.Label11.Text = "CUDDLY"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(86, 111)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 15)
        Me.Label10.TabIndex = 390
        Me.Label10.Text = "OHOOH 2"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.PicGWAVE)
        Me.TabPage3.Controls.Add(Me.PicGLOVE)
        Me.TabPage3.Controls.Add(Me.PicGSAD)
        Me.TabPage3.Controls.Add(Me.PicGVICTORY)
        Me.TabPage3.Controls.Add(Me.PicGANGRY)
        Me.TabPage3.Controls.Add(Me.PicGSLEEPING)
        Me.TabPage3.Controls.Add(Me.PicGMAGIC)
        Me.TabPage3.Controls.Add(Me.PicGCONFUSED)
        Me.TabPage3.Controls.Add(Me.PicGFAIL)
        Me.TabPage3.Controls.Add(Me.PicGFRETFUL)
        Me.TabPage3.Controls.Add(Me.PicGFART)
        Me.TabPage3.Controls.Add(Me.PicGSHAPPY)
        Me.TabPage3.Controls.Add(Me.PicGHAPPY)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(187, 368)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "GESTURES"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PicGWAVE
        '
        Me.PicGWAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGWAVE.Image = CType(resources.GetObject("PicGWAVE.Image"), System.Drawing.Image)
        Me.PicGWAVE.Location = New System.Drawing.Point(2, 975)
        Me.PicGWAVE.Name = "PicGWAVE"
        Me.PicGWAVE.Size = New System.Drawing.Size(80, 80)
        Me.PicGWAVE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGWAVE.TabIndex = 432
        Me.PicGWAVE.TabStop = False
        '
        'PicGLOVE
        '
        Me.PicGLOVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGLOVE.Image = CType(resources.GetObject("PicGLOVE.Image"), System.Drawing.Image)
        Me.PicGLOVE.Location = New System.Drawing.Point(3, 896)
        Me.PicGLOVE.Name = "PicGLOVE"
        Me.PicGLOVE.Size = New System.Drawing.Size(80, 80)
        Me.PicGLOVE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGLOVE.TabIndex = 431
        Me.PicGLOVE.TabStop = False
        '
        'PicGSAD
        '
        Me.PicGSAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGSAD.Image = CType(resources.GetObject("PicGSAD.Image"), System.Drawing.Image)
        Me.PicGSAD.Location = New System.Drawing.Point(3, 815)
        Me.PicGSAD.Name = "PicGSAD"
        Me.PicGSAD.Size = New System.Drawing.Size(80, 80)
        Me.PicGSAD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGSAD.TabIndex = 430
        Me.PicGSAD.TabStop = False
        '
        'PicGVICTORY
        '
        Me.PicGVICTORY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGVICTORY.Image = CType(resources.GetObject("PicGVICTORY.Image"), System.Drawing.Image)
        Me.PicGVICTORY.Location = New System.Drawing.Point(3, 734)
        Me.PicGVICTORY.Name = "PicGVICTORY"
        Me.PicGVICTORY.Size = New System.Drawing.Size(80, 80)
        Me.PicGVICTORY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGVICTORY.TabIndex = 429
        Me.PicGVICTORY.TabStop = False
        '
        'PicGANGRY
        '
        Me.PicGANGRY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGANGRY.Image = CType(resources.GetObject("PicGANGRY.Image"), System.Drawing.Image)
        Me.PicGANGRY.Location = New System.Drawing.Point(3, 653)
        Me.PicGANGRY.Name = "PicGANGRY"
        Me.PicGANGRY.Size = New System.Drawing.Size(80, 80)
        Me.PicGANGRY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGANGRY.TabIndex = 428
        Me.PicGANGRY.TabStop = False
        '
        'PicGSLEEPING
        '
        Me.PicGSLEEPING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGSLEEPING.Image = CType(resources.GetObject("PicGSLEEPING.Image"), System.Drawing.Image)
        Me.PicGSLEEPING.Location = New System.Drawing.Point(3, 571)
        Me.PicGSLEEPING.Name = "PicGSLEEPING"
        Me.PicGSLEEPING.Size = New System.Drawing.Size(80, 80)
        Me.PicGSLEEPING.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGSLEEPING.TabIndex = 427
        Me.PicGSLEEPING.TabStop = False
        '
        'PicGMAGIC
        '
        Me.PicGMAGIC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGMAGIC.Image = CType(resources.GetObject("PicGMAGIC.Image"), System.Drawing.Image)
        Me.PicGMAGIC.Location = New System.Drawing.Point(3, 490)
        Me.PicGMAGIC.Name = "PicGMAGIC"
        Me.PicGMAGIC.Size = New System.Drawing.Size(80, 80)
        Me.PicGMAGIC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGMAGIC.TabIndex = 426
        Me.PicGMAGIC.TabStop = False
        '
        'PicGCONFUSED
        '
        Me.PicGCONFUSED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGCONFUSED.Image = CType(resources.GetObject("PicGCONFUSED.Image"), System.Drawing.Image)
        Me.PicGCONFUSED.Location = New System.Drawing.Point(3, 409)
        Me.PicGCONFUSED.Name = "PicGCONFUSED"
        Me.PicGCONFUSED.Size = New System.Drawing.Size(80, 80)
        Me.PicGCONFUSED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGCONFUSED.TabIndex = 425
        Me.PicGCONFUSED.TabStop = False
        '
        'PicGFAIL
        '
        Me.PicGFAIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGFAIL.Image = CType(resources.GetObject("PicGFAIL.Image"), System.Drawing.Image)
        Me.PicGFAIL.Location = New System.Drawing.Point(3, 328)
        Me.PicGFAIL.Name = "PicGFAIL"
        Me.PicGFAIL.Size = New System.Drawing.Size(80, 80)
        Me.PicGFAIL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGFAIL.TabIndex = 424
        Me.PicGFAIL.TabStop = False
        '
        'PicGFRETFUL
        '
        Me.PicGFRETFUL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGFRETFUL.Image = CType(resources.GetObject("PicGFRETFUL.Image"), System.Drawing.Image)
        Me.PicGFRETFUL.Location = New System.Drawing.Point(3, 246)
        Me.PicGFRETFUL.Name = "PicGFRETFUL"
        Me.PicGFRETFUL.Size = New System.Drawing.Size(80, 80)
        Me.PicGFRETFUL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGFRETFUL.TabIndex = 423
        Me.PicGFRETFUL.TabStop = False
        '
        'PicGFART
        '
        Me.PicGFART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGFART.Image = CType(resources.GetObject("PicGFART.Image"), System.Drawing.Image)
        Me.PicGFART.Location = New System.Drawing.Point(3, 165)
        Me.PicGFART.Name = "PicGFART"
        Me.PicGFART.Size = New System.Drawing.Size(80, 80)
        Me.PicGFART.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGFART.TabIndex = 422
        Me.PicGFART.TabStop = False
        '
        'PicGSHAPPY
        '
        Me.PicGSHAPPY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGSHAPPY.Image = CType(resources.GetObject("PicGSHAPPY.Image"), System.Drawing.Image)
        Me.PicGSHAPPY.Location = New System.Drawing.Point(3, 84)
        Me.PicGSHAPPY.Name = "PicGSHAPPY"
        Me.PicGSHAPPY.Size = New System.Drawing.Size(80, 80)
        Me.PicGSHAPPY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGSHAPPY.TabIndex = 421
        Me.PicGSHAPPY.TabStop = False
        '
        'PicGHAPPY
        '
        Me.PicGHAPPY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGHAPPY.Image = CType(resources.GetObject("PicGHAPPY.Image"), System.Drawing.Image)
        Me.PicGHAPPY.Location = New System.Drawing.Point(3, 3)
        Me.PicGHAPPY.Name = "PicGHAPPY"
        Me.PicGHAPPY.Size = New System.Drawing.Size(80, 80)
        Me.PicGHAPPY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGHAPPY.TabIndex = 420
        Me.PicGHAPPY.TabStop = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(93, 1004)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 15)
        Me.Label49.TabIndex = 419
        Me.Label49.Text = "WAVE"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(93, 930)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 15)
        Me.Label53.TabIndex = 418
        Me.Label53.Text = "LOVE"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(93, 847)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(31, 15)
        Me.Label50.TabIndex = 414
        Me.Label50.Text = "SAD"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(93, 768)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(56, 15)
        Me.Label51.TabIndex = 413
        Me.Label51.Text = "VICTORY"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(93, 680)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 15)
        Me.Label52.TabIndex = 412
        Me.Label52.Text = "ANGRY"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(95, 604)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(62, 15)
        Me.Label45.TabIndex = 411
        Me.Label45.Text = "SLEEPING"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(95, 518)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(43, 15)
        Me.Label46.TabIndex = 410
        Me.Label46.Text = "MAGIC"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(95, 438)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(68, 15)
        Me.Label47.TabIndex = 409
        Me.Label47.Text = "CONFUSED"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(95, 358)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(31, 15)
        Me.Label48.TabIndex = 408
        Me.Label48.Text = "FAIL"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(93, 276)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(57, 15)
        Me.Label43.TabIndex = 407
        Me.Label43.Text = "FRETFUL"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(95, 196)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(37, 15)
        Me.Label44.TabIndex = 406
        Me.Label44.Text = "FART"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(94, 114)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 15)
        Me.Label42.TabIndex = 405
        Me.Label42.Text = "SUPER HAPPY"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(94, 35)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 15)
        Me.Label41.TabIndex = 404
        Me.Label41.Text = "HAPPY"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(21, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 15)
        Me.Label18.TabIndex = 295
        Me.Label18.Text = "Position"
        '
        'LblY
        '
        Me.LblY.AutoSize = True
        Me.LblY.BackColor = System.Drawing.Color.White
        Me.LblY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblY.Location = New System.Drawing.Point(115, 65)
        Me.LblY.Name = "LblY"
        Me.LblY.Size = New System.Drawing.Size(47, 15)
        Me.LblY.TabIndex = 294
        Me.LblY.Text = "Label19"
        '
        'LblX
        '
        Me.LblX.AutoSize = True
        Me.LblX.BackColor = System.Drawing.Color.White
        Me.LblX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblX.Location = New System.Drawing.Point(68, 65)
        Me.LblX.Name = "LblX"
        Me.LblX.Size = New System.Drawing.Size(47, 15)
        Me.LblX.TabIndex = 293
        Me.LblX.Text = "Label18"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(68, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 15)
        Me.Label1.TabIndex = 296
        Me.Label1.Text = "Label19"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(250, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 298
        Me.Label2.Text = "STEP 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(353, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 15)
        Me.Label3.TabIndex = 299
        Me.Label3.Text = "STEP 2"
        '
        'BtnMOVE1
        '
        Me.BtnMOVE1.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE1.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE1.Location = New System.Drawing.Point(302, 67)
        Me.BtnMOVE1.Name = "BtnMOVE1"
        Me.BtnMOVE1.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE1.TabIndex = 297
        Me.BtnMOVE1.Text = "X"
        Me.BtnMOVE1.UseVisualStyleBackColor = False
        '
        'BtnMOVE2
        '
        Me.BtnMOVE2.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE2.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE2.Location = New System.Drawing.Point(408, 68)
        Me.BtnMOVE2.Name = "BtnMOVE2"
        Me.BtnMOVE2.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE2.TabIndex = 300
        Me.BtnMOVE2.Text = "X"
        Me.BtnMOVE2.UseVisualStyleBackColor = False
        '
        'BtnMOVE4
        '
        Me.BtnMOVE4.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE4.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE4.Location = New System.Drawing.Point(621, 68)
        Me.BtnMOVE4.Name = "BtnMOVE4"
        Me.BtnMOVE4.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE4.TabIndex = 306
        Me.BtnMOVE4.Text = "X"
        Me.BtnMOVE4.UseVisualStyleBackColor = False
        '
        'BtnMOVE3
        '
        Me.BtnMOVE3.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE3.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE3.Location = New System.Drawing.Point(515, 67)
        Me.BtnMOVE3.Name = "BtnMOVE3"
        Me.BtnMOVE3.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE3.TabIndex = 303
        Me.BtnMOVE3.Text = "X"
        Me.BtnMOVE3.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(566, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 15)
        Me.Label4.TabIndex = 305
        Me.Label4.Text = "STEP 4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(463, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 15)
        Me.Label5.TabIndex = 304
        Me.Label5.Text = "STEP 3"
        '
        'LblMOVE1
        '
        Me.LblMOVE1.AutoSize = True
        Me.LblMOVE1.BackColor = System.Drawing.Color.White
        Me.LblMOVE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE1.Location = New System.Drawing.Point(249, 176)
        Me.LblMOVE1.Name = "LblMOVE1"
        Me.LblMOVE1.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE1.TabIndex = 307
        Me.LblMOVE1.Text = "EMPTY"
        '
        'LblMOVE2
        '
        Me.LblMOVE2.AutoSize = True
        Me.LblMOVE2.BackColor = System.Drawing.Color.White
        Me.LblMOVE2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE2.Location = New System.Drawing.Point(353, 176)
        Me.LblMOVE2.Name = "LblMOVE2"
        Me.LblMOVE2.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE2.TabIndex = 308
        Me.LblMOVE2.Text = "EMPTY"
        '
        'LblMOVE3
        '
        Me.LblMOVE3.AutoSize = True
        Me.LblMOVE3.BackColor = System.Drawing.Color.White
        Me.LblMOVE3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE3.Location = New System.Drawing.Point(460, 176)
        Me.LblMOVE3.Name = "LblMOVE3"
        Me.LblMOVE3.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE3.TabIndex = 309
        Me.LblMOVE3.Text = "EMPTY"
        '
        'LblMOVE4
        '
        Me.LblMOVE4.AutoSize = True
        Me.LblMOVE4.BackColor = System.Drawing.Color.White
        Me.LblMOVE4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE4.Location = New System.Drawing.Point(566, 176)
        Me.LblMOVE4.Name = "LblMOVE4"
        Me.LblMOVE4.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE4.TabIndex = 310
        Me.LblMOVE4.Text = "EMPTY"
        '
        'PctMOVE4
        '
        Me.PctMOVE4.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE4.Location = New System.Drawing.Point(566, 93)
        Me.PctMOVE4.Name = "PctMOVE4"
        Me.PctMOVE4.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE4.TabIndex = 302
        Me.PctMOVE4.TabStop = False
        '
        'PctMOVE3
        '
        Me.PctMOVE3.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE3.Location = New System.Drawing.Point(460, 92)
        Me.PctMOVE3.Name = "PctMOVE3"
        Me.PctMOVE3.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE3.TabIndex = 301
        Me.PctMOVE3.TabStop = False
        '
        'PctMOVE2
        '
        Me.PctMOVE2.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE2.Location = New System.Drawing.Point(353, 93)
        Me.PctMOVE2.Name = "PctMOVE2"
        Me.PctMOVE2.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE2.TabIndex = 297
        Me.PctMOVE2.TabStop = False
        '
        'PctMOVE1
        '
        Me.PctMOVE1.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE1.Location = New System.Drawing.Point(247, 92)
        Me.PctMOVE1.Name = "PctMOVE1"
        Me.PctMOVE1.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE1.TabIndex = 2
        Me.PctMOVE1.TabStop = False
        '
        'Pic
        '
        Me.Pic.Location = New System.Drawing.Point(0, 1)
        Me.Pic.Name = "Pic"
        Me.Pic.Size = New System.Drawing.Size(1140, 646)
        Me.Pic.TabIndex = 4
        Me.Pic.TabStop = False
        '
        'LblMOVE8
        '
        Me.LblMOVE8.AutoSize = True
        Me.LblMOVE8.BackColor = System.Drawing.Color.White
        Me.LblMOVE8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE8.Location = New System.Drawing.Point(993, 175)
        Me.LblMOVE8.Name = "LblMOVE8"
        Me.LblMOVE8.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE8.TabIndex = 326
        Me.LblMOVE8.Text = "EMPTY"
        '
        'LblMOVE7
        '
        Me.LblMOVE7.AutoSize = True
        Me.LblMOVE7.BackColor = System.Drawing.Color.White
        Me.LblMOVE7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE7.Location = New System.Drawing.Point(887, 175)
        Me.LblMOVE7.Name = "LblMOVE7"
        Me.LblMOVE7.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE7.TabIndex = 325
        Me.LblMOVE7.Text = "EMPTY"
        '
        'LblMOVE6
        '
        Me.LblMOVE6.AutoSize = True
        Me.LblMOVE6.BackColor = System.Drawing.Color.White
        Me.LblMOVE6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE6.Location = New System.Drawing.Point(780, 175)
        Me.LblMOVE6.Name = "LblMOVE6"
        Me.LblMOVE6.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE6.TabIndex = 324
        Me.LblMOVE6.Text = "EMPTY"
        '
        'LblMOVE5
        '
        Me.LblMOVE5.AutoSize = True
        Me.LblMOVE5.BackColor = System.Drawing.Color.White
        Me.LblMOVE5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE5.Location = New System.Drawing.Point(676, 175)
        Me.LblMOVE5.Name = "LblMOVE5"
        Me.LblMOVE5.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE5.TabIndex = 323
        Me.LblMOVE5.Text = "EMPTY"
        '
        'BtnMOVE8
        '
        Me.BtnMOVE8.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE8.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE8.Location = New System.Drawing.Point(1048, 67)
        Me.BtnMOVE8.Name = "BtnMOVE8"
        Me.BtnMOVE8.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE8.TabIndex = 322
        Me.BtnMOVE8.Text = "X"
        Me.BtnMOVE8.UseVisualStyleBackColor = False
        '
        'BtnMOVE7
        '
        Me.BtnMOVE7.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE7.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE7.Location = New System.Drawing.Point(942, 66)
        Me.BtnMOVE7.Name = "BtnMOVE7"
        Me.BtnMOVE7.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE7.TabIndex = 319
        Me.BtnMOVE7.Text = "X"
        Me.BtnMOVE7.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(993, 67)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 15)
        Me.Label15.TabIndex = 321
        Me.Label15.Text = "STEP 8"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(890, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 15)
        Me.Label16.TabIndex = 320
        Me.Label16.Text = "STEP 7"
        '
        'PctMOVE8
        '
        Me.PctMOVE8.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE8.Location = New System.Drawing.Point(993, 92)
        Me.PctMOVE8.Name = "PctMOVE8"
        Me.PctMOVE8.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE8.TabIndex = 318
        Me.PctMOVE8.TabStop = False
        '
        'PctMOVE7
        '
        Me.PctMOVE7.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE7.Location = New System.Drawing.Point(887, 91)
        Me.PctMOVE7.Name = "PctMOVE7"
        Me.PctMOVE7.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE7.TabIndex = 317
        Me.PctMOVE7.TabStop = False
        '
        'BtnMOVE6
        '
        Me.BtnMOVE6.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE6.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE6.Location = New System.Drawing.Point(835, 67)
        Me.BtnMOVE6.Name = "BtnMOVE6"
        Me.BtnMOVE6.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE6.TabIndex = 316
        Me.BtnMOVE6.Text = "X"
        Me.BtnMOVE6.UseVisualStyleBackColor = False
        '
        'BtnMOVE5
        '
        Me.BtnMOVE5.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE5.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE5.Location = New System.Drawing.Point(729, 66)
        Me.BtnMOVE5.Name = "BtnMOVE5"
        Me.BtnMOVE5.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE5.TabIndex = 312
        Me.BtnMOVE5.Text = "X"
        Me.BtnMOVE5.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(780, 67)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 15)
        Me.Label17.TabIndex = 315
        Me.Label17.Text = "STEP 6"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(677, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 15)
        Me.Label19.TabIndex = 314
        Me.Label19.Text = "STEP 5"
        '
        'PctMOVE6
        '
        Me.PctMOVE6.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE6.Location = New System.Drawing.Point(780, 92)
        Me.PctMOVE6.Name = "PctMOVE6"
        Me.PctMOVE6.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE6.TabIndex = 313
        Me.PctMOVE6.TabStop = False
        '
        'PctMOVE5
        '
        Me.PctMOVE5.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE5.Location = New System.Drawing.Point(674, 91)
        Me.PctMOVE5.Name = "PctMOVE5"
        Me.PctMOVE5.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE5.TabIndex = 311
        Me.PctMOVE5.TabStop = False
        '
        'LblMOVE16
        '
        Me.LblMOVE16.AutoSize = True
        Me.LblMOVE16.BackColor = System.Drawing.Color.White
        Me.LblMOVE16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE16.Location = New System.Drawing.Point(993, 496)
        Me.LblMOVE16.Name = "LblMOVE16"
        Me.LblMOVE16.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE16.TabIndex = 358
        Me.LblMOVE16.Text = "EMPTY"
        '
        'LblMOVE15
        '
        Me.LblMOVE15.AutoSize = True
        Me.LblMOVE15.BackColor = System.Drawing.Color.White
        Me.LblMOVE15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE15.Location = New System.Drawing.Point(887, 496)
        Me.LblMOVE15.Name = "LblMOVE15"
        Me.LblMOVE15.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE15.TabIndex = 357
        Me.LblMOVE15.Text = "EMPTY"
        '
        'LblMOVE14
        '
        Me.LblMOVE14.AutoSize = True
        Me.LblMOVE14.BackColor = System.Drawing.Color.White
        Me.LblMOVE14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE14.Location = New System.Drawing.Point(780, 496)
        Me.LblMOVE14.Name = "LblMOVE14"
        Me.LblMOVE14.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE14.TabIndex = 356
        Me.LblMOVE14.Text = "EMPTY"
        '
        'LblMOVE13
        '
        Me.LblMOVE13.AutoSize = True
        Me.LblMOVE13.BackColor = System.Drawing.Color.White
        Me.LblMOVE13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE13.Location = New System.Drawing.Point(676, 496)
        Me.LblMOVE13.Name = "LblMOVE13"
        Me.LblMOVE13.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE13.TabIndex = 355
        Me.LblMOVE13.Text = "EMPTY"
        '
        'BtnMOVE16
        '
        Me.BtnMOVE16.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE16.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE16.Location = New System.Drawing.Point(1048, 388)
        Me.BtnMOVE16.Name = "BtnMOVE16"
        Me.BtnMOVE16.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE16.TabIndex = 354
        Me.BtnMOVE16.Text = "X"
        Me.BtnMOVE16.UseVisualStyleBackColor = False
        '
        'BtnMOVE15
        '
        Me.BtnMOVE15.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE15.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE15.Location = New System.Drawing.Point(942, 387)
        Me.BtnMOVE15.Name = "BtnMOVE15"
        Me.BtnMOVE15.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE15.TabIndex = 351
        Me.BtnMOVE15.Text = "X"
        Me.BtnMOVE15.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(993, 388)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 15)
        Me.Label20.TabIndex = 353
        Me.Label20.Text = "STEP 16"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(888, 388)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 15)
        Me.Label21.TabIndex = 352
        Me.Label21.Text = "STEP 15"
        '
        'PctMOVE16
        '
        Me.PctMOVE16.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE16.Location = New System.Drawing.Point(993, 413)
        Me.PctMOVE16.Name = "PctMOVE16"
        Me.PctMOVE16.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE16.TabIndex = 350
        Me.PctMOVE16.TabStop = False
        '
        'PctMOVE15
        '
        Me.PctMOVE15.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE15.Location = New System.Drawing.Point(887, 412)
        Me.PctMOVE15.Name = "PctMOVE15"
        Me.PctMOVE15.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE15.TabIndex = 349
        Me.PctMOVE15.TabStop = False
        '
        'BtnMOVE14
        '
        Me.BtnMOVE14.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE14.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE14.Location = New System.Drawing.Point(835, 388)
        Me.BtnMOVE14.Name = "BtnMOVE14"
        Me.BtnMOVE14.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE14.TabIndex = 348
        Me.BtnMOVE14.Text = "X"
        Me.BtnMOVE14.UseVisualStyleBackColor = False
        '
        'BtnMOVE13
        '
        Me.BtnMOVE13.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE13.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE13.Location = New System.Drawing.Point(729, 387)
        Me.BtnMOVE13.Name = "BtnMOVE13"
        Me.BtnMOVE13.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE13.TabIndex = 344
        Me.BtnMOVE13.Text = "X"
        Me.BtnMOVE13.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(780, 388)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 15)
        Me.Label22.TabIndex = 347
        Me.Label22.Text = "STEP 14"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(677, 388)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 15)
        Me.Label23.TabIndex = 346
        Me.Label23.Text = "STEP 13"
        '
        'PctMOVE14
        '
        Me.PctMOVE14.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE14.Location = New System.Drawing.Point(780, 413)
        Me.PctMOVE14.Name = "PctMOVE14"
        Me.PctMOVE14.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE14.TabIndex = 345
        Me.PctMOVE14.TabStop = False
        '
        'PctMOVE13
        '
        Me.PctMOVE13.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE13.Location = New System.Drawing.Point(674, 412)
        Me.PctMOVE13.Name = "PctMOVE13"
        Me.PctMOVE13.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE13.TabIndex = 343
        Me.PctMOVE13.TabStop = False
        '
        'LblMOVE12
        '
        Me.LblMOVE12.AutoSize = True
        Me.LblMOVE12.BackColor = System.Drawing.Color.White
        Me.LblMOVE12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE12.Location = New System.Drawing.Point(566, 497)
        Me.LblMOVE12.Name = "LblMOVE12"
        Me.LblMOVE12.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE12.TabIndex = 342
        Me.LblMOVE12.Text = "EMPTY"
        '
        'LblMOVE11
        '
        Me.LblMOVE11.AutoSize = True
        Me.LblMOVE11.BackColor = System.Drawing.Color.White
        Me.LblMOVE11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE11.Location = New System.Drawing.Point(460, 497)
        Me.LblMOVE11.Name = "LblMOVE11"
        Me.LblMOVE11.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE11.TabIndex = 341
        Me.LblMOVE11.Text = "EMPTY"
        '
        'LblMOVE10
        '
        Me.LblMOVE10.AutoSize = True
        Me.LblMOVE10.BackColor = System.Drawing.Color.White
        Me.LblMOVE10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE10.Location = New System.Drawing.Point(353, 497)
        Me.LblMOVE10.Name = "LblMOVE10"
        Me.LblMOVE10.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE10.TabIndex = 340
        Me.LblMOVE10.Text = "EMPTY"
        '
        'LblMOVE9
        '
        Me.LblMOVE9.AutoSize = True
        Me.LblMOVE9.BackColor = System.Drawing.Color.White
        Me.LblMOVE9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE9.Location = New System.Drawing.Point(249, 497)
        Me.LblMOVE9.Name = "LblMOVE9"
        Me.LblMOVE9.Size = New System.Drawing.Size(46, 15)
        Me.LblMOVE9.TabIndex = 339
        Me.LblMOVE9.Text = "EMPTY"
        '
        'BtnMOVE12
        '
        Me.BtnMOVE12.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE12.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE12.Location = New System.Drawing.Point(621, 389)
        Me.BtnMOVE12.Name = "BtnMOVE12"
        Me.BtnMOVE12.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE12.TabIndex = 338
        Me.BtnMOVE12.Text = "X"
        Me.BtnMOVE12.UseVisualStyleBackColor = False
        '
        'BtnMOVE11
        '
        Me.BtnMOVE11.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE11.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE11.Location = New System.Drawing.Point(515, 388)
        Me.BtnMOVE11.Name = "BtnMOVE11"
        Me.BtnMOVE11.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE11.TabIndex = 335
        Me.BtnMOVE11.Text = "X"
        Me.BtnMOVE11.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(566, 389)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(52, 15)
        Me.Label28.TabIndex = 337
        Me.Label28.Text = "STEP 12"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(463, 389)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 15)
        Me.Label29.TabIndex = 336
        Me.Label29.Text = "STEP 11"
        '
        'PctMOVE12
        '
        Me.PctMOVE12.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE12.Location = New System.Drawing.Point(566, 414)
        Me.PctMOVE12.Name = "PctMOVE12"
        Me.PctMOVE12.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE12.TabIndex = 334
        Me.PctMOVE12.TabStop = False
        '
        'PctMOVE11
        '
        Me.PctMOVE11.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE11.Location = New System.Drawing.Point(460, 413)
        Me.PctMOVE11.Name = "PctMOVE11"
        Me.PctMOVE11.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE11.TabIndex = 333
        Me.PctMOVE11.TabStop = False
        '
        'BtnMOVE10
        '
        Me.BtnMOVE10.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE10.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE10.Location = New System.Drawing.Point(408, 389)
        Me.BtnMOVE10.Name = "BtnMOVE10"
        Me.BtnMOVE10.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE10.TabIndex = 332
        Me.BtnMOVE10.Text = "X"
        Me.BtnMOVE10.UseVisualStyleBackColor = False
        '
        'BtnMOVE9
        '
        Me.BtnMOVE9.BackColor = System.Drawing.Color.Red
        Me.BtnMOVE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE9.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE9.Location = New System.Drawing.Point(302, 388)
        Me.BtnMOVE9.Name = "BtnMOVE9"
        Me.BtnMOVE9.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE9.TabIndex = 328
        Me.BtnMOVE9.Text = "X"
        Me.BtnMOVE9.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(353, 389)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(52, 15)
        Me.Label30.TabIndex = 331
        Me.Label30.Text = "STEP 10"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(250, 389)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 15)
        Me.Label31.TabIndex = 330
        Me.Label31.Text = "STEP 9"
        '
        'PctMOVE10
        '
        Me.PctMOVE10.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE10.Location = New System.Drawing.Point(353, 414)
        Me.PctMOVE10.Name = "PctMOVE10"
        Me.PctMOVE10.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE10.TabIndex = 329
        Me.PctMOVE10.TabStop = False
        '
        'PctMOVE9
        '
        Me.PctMOVE9.BackgroundImage = My.Resources.Resources.TallezoDIY_Logo_RGB
        Me.PctMOVE9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctMOVE9.Location = New System.Drawing.Point(247, 413)
        Me.PctMOVE9.Name = "PctMOVE9"
        Me.PctMOVE9.Size = New System.Drawing.Size(80, 80)
        Me.PctMOVE9.TabIndex = 327
        Me.PctMOVE9.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LimeGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(587, 590)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(46, 45)
        Me.Button1.TabIndex = 359
        Me.Button1.Text = "PLAY"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(673, 590)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 45)
        Me.Button2.TabIndex = 360
        Me.Button2.Text = "STOP"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(479, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(381, 26)
        Me.Label6.TabIndex = 361
        Me.Label6.Text = "WORK IN PROGRESS - NOT FINISHED"
        '
        'BTNExit
        '
        Me.BTNExit.BackColor = System.Drawing.Color.OrangeRed
        Me.BTNExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNExit.ForeColor = System.Drawing.Color.White
        Me.BTNExit.Location = New System.Drawing.Point(12, 12)
        Me.BTNExit.Name = "BTNExit"
        Me.BTNExit.Size = New System.Drawing.Size(75, 40)
        Me.BTNExit.TabIndex = 362
        Me.BTNExit.Text = "EXIT"
        Me.BTNExit.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(705, 282)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 241
        Me.Label7.Text = "DRAG to position"
        '
        'BtnMOVE1up
        '
        Me.BtnMOVE1up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE1up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE1up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE1up.Location = New System.Drawing.Point(250, 193)
        Me.BtnMOVE1up.Name = "BtnMOVE1up"
        Me.BtnMOVE1up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE1up.TabIndex = 364
        Me.BtnMOVE1up.Text = "+"
        Me.BtnMOVE1up.UseVisualStyleBackColor = False
        '
        'BtnMOVE1down
        '
        Me.BtnMOVE1down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE1down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE1down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE1down.Location = New System.Drawing.Point(303, 193)
        Me.BtnMOVE1down.Name = "BtnMOVE1down"
        Me.BtnMOVE1down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE1down.TabIndex = 365
        Me.BtnMOVE1down.Text = "-"
        Me.BtnMOVE1down.UseVisualStyleBackColor = False
        '
        'LblMOVE1times
        '
        Me.LblMOVE1times.AutoSize = True
        Me.LblMOVE1times.BackColor = System.Drawing.Color.White
        Me.LblMOVE1times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE1times.Location = New System.Drawing.Point(281, 199)
        Me.LblMOVE1times.Name = "LblMOVE1times"
        Me.LblMOVE1times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE1times.TabIndex = 367
        Me.LblMOVE1times.Text = "1"
        Me.LblMOVE1times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMOVE2times
        '
        Me.LblMOVE2times.AutoSize = True
        Me.LblMOVE2times.BackColor = System.Drawing.Color.White
        Me.LblMOVE2times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE2times.Location = New System.Drawing.Point(384, 199)
        Me.LblMOVE2times.Name = "LblMOVE2times"
        Me.LblMOVE2times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE2times.TabIndex = 370
        Me.LblMOVE2times.Text = "1"
        Me.LblMOVE2times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE2down
        '
        Me.BtnMOVE2down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE2down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE2down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE2down.Location = New System.Drawing.Point(406, 193)
        Me.BtnMOVE2down.Name = "BtnMOVE2down"
        Me.BtnMOVE2down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE2down.TabIndex = 369
        Me.BtnMOVE2down.Text = "-"
        Me.BtnMOVE2down.UseVisualStyleBackColor = False
        '
        'BtnMOVE2up
        '
        Me.BtnMOVE2up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE2up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE2up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE2up.Location = New System.Drawing.Point(353, 193)
        Me.BtnMOVE2up.Name = "BtnMOVE2up"
        Me.BtnMOVE2up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE2up.TabIndex = 368
        Me.BtnMOVE2up.Text = "+"
        Me.BtnMOVE2up.UseVisualStyleBackColor = False
        '
        'LblMOVE4times
        '
        Me.LblMOVE4times.AutoSize = True
        Me.LblMOVE4times.BackColor = System.Drawing.Color.White
        Me.LblMOVE4times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE4times.Location = New System.Drawing.Point(597, 199)
        Me.LblMOVE4times.Name = "LblMOVE4times"
        Me.LblMOVE4times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE4times.TabIndex = 376
        Me.LblMOVE4times.Text = "1"
        Me.LblMOVE4times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE4down
        '
        Me.BtnMOVE4down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE4down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE4down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE4down.Location = New System.Drawing.Point(619, 193)
        Me.BtnMOVE4down.Name = "BtnMOVE4down"
        Me.BtnMOVE4down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE4down.TabIndex = 375
        Me.BtnMOVE4down.Text = "-"
        Me.BtnMOVE4down.UseVisualStyleBackColor = False
        '
        'BtnMOVE4up
        '
        Me.BtnMOVE4up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE4up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE4up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE4up.Location = New System.Drawing.Point(566, 193)
        Me.BtnMOVE4up.Name = "BtnMOVE4up"
        Me.BtnMOVE4up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE4up.TabIndex = 374
        Me.BtnMOVE4up.Text = "+"
        Me.BtnMOVE4up.UseVisualStyleBackColor = False
        '
        'LblMOVE3times
        '
        Me.LblMOVE3times.AutoSize = True
        Me.LblMOVE3times.BackColor = System.Drawing.Color.White
        Me.LblMOVE3times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE3times.Location = New System.Drawing.Point(494, 199)
        Me.LblMOVE3times.Name = "LblMOVE3times"
        Me.LblMOVE3times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE3times.TabIndex = 373
        Me.LblMOVE3times.Text = "1"
        Me.LblMOVE3times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE3down
        '
        Me.BtnMOVE3down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE3down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE3down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE3down.Location = New System.Drawing.Point(516, 193)
        Me.BtnMOVE3down.Name = "BtnMOVE3down"
        Me.BtnMOVE3down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE3down.TabIndex = 372
        Me.BtnMOVE3down.Text = "-"
        Me.BtnMOVE3down.UseVisualStyleBackColor = False
        '
        'BtnMOVE3up
        '
        Me.BtnMOVE3up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE3up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE3up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE3up.Location = New System.Drawing.Point(463, 193)
        Me.BtnMOVE3up.Name = "BtnMOVE3up"
        Me.BtnMOVE3up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE3up.TabIndex = 371
        Me.BtnMOVE3up.Text = "+"
        Me.BtnMOVE3up.UseVisualStyleBackColor = False
        '
        'LblMOVE6times
        '
        Me.LblMOVE6times.AutoSize = True
        Me.LblMOVE6times.BackColor = System.Drawing.Color.White
        Me.LblMOVE6times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE6times.Location = New System.Drawing.Point(810, 199)
        Me.LblMOVE6times.Name = "LblMOVE6times"
        Me.LblMOVE6times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE6times.TabIndex = 382
        Me.LblMOVE6times.Text = "1"
        Me.LblMOVE6times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE6down
        '
        Me.BtnMOVE6down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE6down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE6down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE6down.Location = New System.Drawing.Point(832, 193)
        Me.BtnMOVE6down.Name = "BtnMOVE6down"
        Me.BtnMOVE6down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE6down.TabIndex = 381
        Me.BtnMOVE6down.Text = "-"
        Me.BtnMOVE6down.UseVisualStyleBackColor = False
        '
        'BtnMOVE6up
        '
        Me.BtnMOVE6up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE6up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE6up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE6up.Location = New System.Drawing.Point(779, 193)
        Me.BtnMOVE6up.Name = "BtnMOVE6up"
        Me.BtnMOVE6up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE6up.TabIndex = 380
        Me.BtnMOVE6up.Text = "+"
        Me.BtnMOVE6up.UseVisualStyleBackColor = False
        '
        'LblMOVE5times
        '
        Me.LblMOVE5times.AutoSize = True
        Me.LblMOVE5times.BackColor = System.Drawing.Color.White
        Me.LblMOVE5times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE5times.Location = New System.Drawing.Point(707, 199)
        Me.LblMOVE5times.Name = "LblMOVE5times"
        Me.LblMOVE5times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE5times.TabIndex = 379
        Me.LblMOVE5times.Text = "1"
        Me.LblMOVE5times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE5down
        '
        Me.BtnMOVE5down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE5down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE5down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE5down.Location = New System.Drawing.Point(729, 193)
        Me.BtnMOVE5down.Name = "BtnMOVE5down"
        Me.BtnMOVE5down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE5down.TabIndex = 378
        Me.BtnMOVE5down.Text = "-"
        Me.BtnMOVE5down.UseVisualStyleBackColor = False
        '
        'BtnMOVE5up
        '
        Me.BtnMOVE5up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE5up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE5up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE5up.Location = New System.Drawing.Point(676, 193)
        Me.BtnMOVE5up.Name = "BtnMOVE5up"
        Me.BtnMOVE5up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE5up.TabIndex = 377
        Me.BtnMOVE5up.Text = "+"
        Me.BtnMOVE5up.UseVisualStyleBackColor = False
        '
        'LblMOVE8times
        '
        Me.LblMOVE8times.AutoSize = True
        Me.LblMOVE8times.BackColor = System.Drawing.Color.White
        Me.LblMOVE8times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE8times.Location = New System.Drawing.Point(1021, 199)
        Me.LblMOVE8times.Name = "LblMOVE8times"
        Me.LblMOVE8times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE8times.TabIndex = 388
        Me.LblMOVE8times.Text = "1"
        Me.LblMOVE8times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE8down
        '
        Me.BtnMOVE8down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE8down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE8down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE8down.Location = New System.Drawing.Point(1043, 193)
        Me.BtnMOVE8down.Name = "BtnMOVE8down"
        Me.BtnMOVE8down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE8down.TabIndex = 387
        Me.BtnMOVE8down.Text = "-"
        Me.BtnMOVE8down.UseVisualStyleBackColor = False
        '
        'BtnMOVE8up
        '
        Me.BtnMOVE8up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE8up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE8up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE8up.Location = New System.Drawing.Point(990, 193)
        Me.BtnMOVE8up.Name = "BtnMOVE8up"
        Me.BtnMOVE8up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE8up.TabIndex = 386
        Me.BtnMOVE8up.Text = "+"
        Me.BtnMOVE8up.UseVisualStyleBackColor = False
        '
        'LblMOVE7times
        '
        Me.LblMOVE7times.AutoSize = True
        Me.LblMOVE7times.BackColor = System.Drawing.Color.White
        Me.LblMOVE7times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE7times.Location = New System.Drawing.Point(918, 199)
        Me.LblMOVE7times.Name = "LblMOVE7times"
        Me.LblMOVE7times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE7times.TabIndex = 385
        Me.LblMOVE7times.Text = "1"
        Me.LblMOVE7times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE7down
        '
        Me.BtnMOVE7down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE7down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE7down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE7down.Location = New System.Drawing.Point(940, 193)
        Me.BtnMOVE7down.Name = "BtnMOVE7down"
        Me.BtnMOVE7down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE7down.TabIndex = 384
        Me.BtnMOVE7down.Text = "-"
        Me.BtnMOVE7down.UseVisualStyleBackColor = False
        '
        'BtnMOVE7up
        '
        Me.BtnMOVE7up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE7up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE7up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE7up.Location = New System.Drawing.Point(887, 193)
        Me.BtnMOVE7up.Name = "BtnMOVE7up"
        Me.BtnMOVE7up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE7up.TabIndex = 383
        Me.BtnMOVE7up.Text = "+"
        Me.BtnMOVE7up.UseVisualStyleBackColor = False
        '
        'LblMOVE16times
        '
        Me.LblMOVE16times.AutoSize = True
        Me.LblMOVE16times.BackColor = System.Drawing.Color.White
        Me.LblMOVE16times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE16times.Location = New System.Drawing.Point(1021, 520)
        Me.LblMOVE16times.Name = "LblMOVE16times"
        Me.LblMOVE16times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE16times.TabIndex = 412
        Me.LblMOVE16times.Text = "1"
        Me.LblMOVE16times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE16down
        '
        Me.BtnMOVE16down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE16down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE16down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE16down.Location = New System.Drawing.Point(1043, 514)
        Me.BtnMOVE16down.Name = "BtnMOVE16down"
        Me.BtnMOVE16down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE16down.TabIndex = 411
        Me.BtnMOVE16down.Text = "-"
        Me.BtnMOVE16down.UseVisualStyleBackColor = False
        '
        'BtnMOVE16up
        '
        Me.BtnMOVE16up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE16up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE16up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE16up.Location = New System.Drawing.Point(990, 514)
        Me.BtnMOVE16up.Name = "BtnMOVE16up"
        Me.BtnMOVE16up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE16up.TabIndex = 410
        Me.BtnMOVE16up.Text = "+"
        Me.BtnMOVE16up.UseVisualStyleBackColor = False
        '
        'LblMOVE15times
        '
        Me.LblMOVE15times.AutoSize = True
        Me.LblMOVE15times.BackColor = System.Drawing.Color.White
        Me.LblMOVE15times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE15times.Location = New System.Drawing.Point(918, 520)
        Me.LblMOVE15times.Name = "LblMOVE15times"
        Me.LblMOVE15times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE15times.TabIndex = 409
        Me.LblMOVE15times.Text = "1"
        Me.LblMOVE15times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE15down
        '
        Me.BtnMOVE15down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE15down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE15down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE15down.Location = New System.Drawing.Point(940, 514)
        Me.BtnMOVE15down.Name = "BtnMOVE15down"
        Me.BtnMOVE15down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE15down.TabIndex = 408
        Me.BtnMOVE15down.Text = "-"
        Me.BtnMOVE15down.UseVisualStyleBackColor = False
        '
        'BtnMOVE15up
        '
        Me.BtnMOVE15up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE15up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE15up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE15up.Location = New System.Drawing.Point(887, 514)
        Me.BtnMOVE15up.Name = "BtnMOVE15up"
        Me.BtnMOVE15up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE15up.TabIndex = 407
        Me.BtnMOVE15up.Text = "+"
        Me.BtnMOVE15up.UseVisualStyleBackColor = False
        '
        'LblMOVE14times
        '
        Me.LblMOVE14times.AutoSize = True
        Me.LblMOVE14times.BackColor = System.Drawing.Color.White
        Me.LblMOVE14times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE14times.Location = New System.Drawing.Point(810, 520)
        Me.LblMOVE14times.Name = "LblMOVE14times"
        Me.LblMOVE14times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE14times.TabIndex = 406
        Me.LblMOVE14times.Text = "1"
        Me.LblMOVE14times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE14down
        '
        Me.BtnMOVE14down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE14down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE14down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE14down.Location = New System.Drawing.Point(832, 514)
        Me.BtnMOVE14down.Name = "BtnMOVE14down"
        Me.BtnMOVE14down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE14down.TabIndex = 405
        Me.BtnMOVE14down.Text = "-"
        Me.BtnMOVE14down.UseVisualStyleBackColor = False
        '
        'BtnMOVE14up
        '
        Me.BtnMOVE14up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE14up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE14up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE14up.Location = New System.Drawing.Point(779, 514)
        Me.BtnMOVE14up.Name = "BtnMOVE14up"
        Me.BtnMOVE14up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE14up.TabIndex = 404
        Me.BtnMOVE14up.Text = "+"
        Me.BtnMOVE14up.UseVisualStyleBackColor = False
        '
        'LblMOVE13times
        '
        Me.LblMOVE13times.AutoSize = True
        Me.LblMOVE13times.BackColor = System.Drawing.Color.White
        Me.LblMOVE13times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE13times.Location = New System.Drawing.Point(707, 520)
        Me.LblMOVE13times.Name = "LblMOVE13times"
        Me.LblMOVE13times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE13times.TabIndex = 403
        Me.LblMOVE13times.Text = "1"
        Me.LblMOVE13times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE13down
        '
        Me.BtnMOVE13down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE13down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE13down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE13down.Location = New System.Drawing.Point(729, 514)
        Me.BtnMOVE13down.Name = "BtnMOVE13down"
        Me.BtnMOVE13down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE13down.TabIndex = 402
        Me.BtnMOVE13down.Text = "-"
        Me.BtnMOVE13down.UseVisualStyleBackColor = False
        '
        'BtnMOVE13up
        '
        Me.BtnMOVE13up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE13up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE13up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE13up.Location = New System.Drawing.Point(676, 514)
        Me.BtnMOVE13up.Name = "BtnMOVE13up"
        Me.BtnMOVE13up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE13up.TabIndex = 401
        Me.BtnMOVE13up.Text = "+"
        Me.BtnMOVE13up.UseVisualStyleBackColor = False
        '
        'LblMOVE12times
        '
        Me.LblMOVE12times.AutoSize = True
        Me.LblMOVE12times.BackColor = System.Drawing.Color.White
        Me.LblMOVE12times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE12times.Location = New System.Drawing.Point(597, 520)
        Me.LblMOVE12times.Name = "LblMOVE12times"
        Me.LblMOVE12times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE12times.TabIndex = 400
        Me.LblMOVE12times.Text = "1"
        Me.LblMOVE12times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE12down
        '
        Me.BtnMOVE12down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE12down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE12down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE12down.Location = New System.Drawing.Point(619, 514)
        Me.BtnMOVE12down.Name = "BtnMOVE12down"
        Me.BtnMOVE12down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE12down.TabIndex = 399
        Me.BtnMOVE12down.Text = "-"
        Me.BtnMOVE12down.UseVisualStyleBackColor = False
        '
        'BtnMOVE12up
        '
        Me.BtnMOVE12up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE12up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE12up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE12up.Location = New System.Drawing.Point(566, 514)
        Me.BtnMOVE12up.Name = "BtnMOVE12up"
        Me.BtnMOVE12up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE12up.TabIndex = 398
        Me.BtnMOVE12up.Text = "+"
        Me.BtnMOVE12up.UseVisualStyleBackColor = False
        '
        'LblMOVE11times
        '
        Me.LblMOVE11times.AutoSize = True
        Me.LblMOVE11times.BackColor = System.Drawing.Color.White
        Me.LblMOVE11times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE11times.Location = New System.Drawing.Point(494, 520)
        Me.LblMOVE11times.Name = "LblMOVE11times"
        Me.LblMOVE11times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE11times.TabIndex = 397
        Me.LblMOVE11times.Text = "1"
        Me.LblMOVE11times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE11down
        '
        Me.BtnMOVE11down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE11down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE11down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE11down.Location = New System.Drawing.Point(516, 514)
        Me.BtnMOVE11down.Name = "BtnMOVE11down"
        Me.BtnMOVE11down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE11down.TabIndex = 396
        Me.BtnMOVE11down.Text = "-"
        Me.BtnMOVE11down.UseVisualStyleBackColor = False
        '
        'BtnMOVE11up
        '
        Me.BtnMOVE11up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE11up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE11up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE11up.Location = New System.Drawing.Point(463, 514)
        Me.BtnMOVE11up.Name = "BtnMOVE11up"
        Me.BtnMOVE11up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE11up.TabIndex = 395
        Me.BtnMOVE11up.Text = "+"
        Me.BtnMOVE11up.UseVisualStyleBackColor = False
        '
        'LblMOVE10times
        '
        Me.LblMOVE10times.AutoSize = True
        Me.LblMOVE10times.BackColor = System.Drawing.Color.White
        Me.LblMOVE10times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE10times.Location = New System.Drawing.Point(384, 520)
        Me.LblMOVE10times.Name = "LblMOVE10times"
        Me.LblMOVE10times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE10times.TabIndex = 394
        Me.LblMOVE10times.Text = "1"
        Me.LblMOVE10times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE10down
        '
        Me.BtnMOVE10down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE10down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE10down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE10down.Location = New System.Drawing.Point(406, 514)
        Me.BtnMOVE10down.Name = "BtnMOVE10down"
        Me.BtnMOVE10down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE10down.TabIndex = 393
        Me.BtnMOVE10down.Text = "-"
        Me.BtnMOVE10down.UseVisualStyleBackColor = False
        '
        'BtnMOVE10up
        '
        Me.BtnMOVE10up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE10up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE10up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE10up.Location = New System.Drawing.Point(353, 514)
        Me.BtnMOVE10up.Name = "BtnMOVE10up"
        Me.BtnMOVE10up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE10up.TabIndex = 392
        Me.BtnMOVE10up.Text = "+"
        Me.BtnMOVE10up.UseVisualStyleBackColor = False
        '
        'LblMOVE9times
        '
        Me.LblMOVE9times.AutoSize = True
        Me.LblMOVE9times.BackColor = System.Drawing.Color.White
        Me.LblMOVE9times.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMOVE9times.Location = New System.Drawing.Point(281, 520)
        Me.LblMOVE9times.Name = "LblMOVE9times"
        Me.LblMOVE9times.Size = New System.Drawing.Size(15, 15)
        Me.LblMOVE9times.TabIndex = 391
        Me.LblMOVE9times.Text = "1"
        Me.LblMOVE9times.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMOVE9down
        '
        Me.BtnMOVE9down.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE9down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE9down.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE9down.Location = New System.Drawing.Point(303, 514)
        Me.BtnMOVE9down.Name = "BtnMOVE9down"
        Me.BtnMOVE9down.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE9down.TabIndex = 390
        Me.BtnMOVE9down.Text = "-"
        Me.BtnMOVE9down.UseVisualStyleBackColor = False
        '
        'BtnMOVE9up
        '
        Me.BtnMOVE9up.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnMOVE9up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMOVE9up.ForeColor = System.Drawing.Color.White
        Me.BtnMOVE9up.Location = New System.Drawing.Point(250, 514)
        Me.BtnMOVE9up.Name = "BtnMOVE9up"
        Me.BtnMOVE9up.Size = New System.Drawing.Size(25, 25)
        Me.BtnMOVE9up.TabIndex = 389
        Me.BtnMOVE9up.Text = "+"
        Me.BtnMOVE9up.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(103, 606)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(47, 15)
        Me.Label54.TabIndex = 413
        Me.Label54.Text = "Label19"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(886, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(47, 15)
        Me.Label55.TabIndex = 414
        Me.Label55.Text = "Label19"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'PicFACK
        '
        Me.PicFACK.Location = New System.Drawing.Point(1022, 18)
        Me.PicFACK.Name = "PicFACK"
        Me.PicFACK.Size = New System.Drawing.Size(17, 17)
        Me.PicFACK.TabIndex = 421
        Me.PicFACK.TabStop = False
        '
        'PicACK
        '
        Me.PicACK.Location = New System.Drawing.Point(1001, 18)
        Me.PicACK.Name = "PicACK"
        Me.PicACK.Size = New System.Drawing.Size(17, 17)
        Me.PicACK.TabIndex = 420
        Me.PicACK.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(886, 37)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(47, 15)
        Me.Label56.TabIndex = 422
        Me.Label56.Text = "Label19"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.OrangeRed
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(967, 255)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(114, 40)
        Me.Button3.TabIndex = 423
        Me.Button3.Text = "RESET ALL"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Violet
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(967, 301)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(114, 40)
        Me.Button5.TabIndex = 424
        Me.Button5.Text = "DELETE"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(704, 301)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(102, 13)
        Me.Label57.TabIndex = 425
        Me.Label57.Text = "(DELETE if mistake)"
        '
        'dance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1152, 659)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.PicFACK)
        Me.Controls.Add(Me.PicACK)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.LblMOVE16times)
        Me.Controls.Add(Me.BtnMOVE16down)
        Me.Controls.Add(Me.BtnMOVE16up)
        Me.Controls.Add(Me.LblMOVE15times)
        Me.Controls.Add(Me.BtnMOVE15down)
        Me.Controls.Add(Me.BtnMOVE15up)
        Me.Controls.Add(Me.LblMOVE14times)
        Me.Controls.Add(Me.BtnMOVE14down)
        Me.Controls.Add(Me.BtnMOVE14up)
        Me.Controls.Add(Me.LblMOVE13times)
        Me.Controls.Add(Me.BtnMOVE13down)
        Me.Controls.Add(Me.BtnMOVE13up)
        Me.Controls.Add(Me.LblMOVE12times)
        Me.Controls.Add(Me.BtnMOVE12down)
        Me.Controls.Add(Me.BtnMOVE12up)
        Me.Controls.Add(Me.LblMOVE11times)
        Me.Controls.Add(Me.BtnMOVE11down)
        Me.Controls.Add(Me.BtnMOVE11up)
        Me.Controls.Add(Me.LblMOVE10times)
        Me.Controls.Add(Me.BtnMOVE10down)
        Me.Controls.Add(Me.BtnMOVE10up)
        Me.Controls.Add(Me.LblMOVE9times)
        Me.Controls.Add(Me.BtnMOVE9down)
        Me.Controls.Add(Me.BtnMOVE9up)
        Me.Controls.Add(Me.LblMOVE8times)
        Me.Controls.Add(Me.BtnMOVE8down)
        Me.Controls.Add(Me.BtnMOVE8up)
        Me.Controls.Add(Me.LblMOVE7times)
        Me.Controls.Add(Me.BtnMOVE7down)
        Me.Controls.Add(Me.BtnMOVE7up)
        Me.Controls.Add(Me.LblMOVE6times)
        Me.Controls.Add(Me.BtnMOVE6down)
        Me.Controls.Add(Me.BtnMOVE6up)
        Me.Controls.Add(Me.LblMOVE5times)
        Me.Controls.Add(Me.BtnMOVE5down)
        Me.Controls.Add(Me.BtnMOVE5up)
        Me.Controls.Add(Me.LblMOVE4times)
        Me.Controls.Add(Me.BtnMOVE4down)
        Me.Controls.Add(Me.BtnMOVE4up)
        Me.Controls.Add(Me.LblMOVE3times)
        Me.Controls.Add(Me.BtnMOVE3down)
        Me.Controls.Add(Me.BtnMOVE3up)
        Me.Controls.Add(Me.LblMOVE2times)
        Me.Controls.Add(Me.BtnMOVE2down)
        Me.Controls.Add(Me.BtnMOVE2up)
        Me.Controls.Add(Me.LblMOVE1times)
        Me.Controls.Add(Me.BtnMOVE1down)
        Me.Controls.Add(Me.BtnMOVE1up)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BTNExit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LblMOVE16)
        Me.Controls.Add(Me.LblMOVE15)
        Me.Controls.Add(Me.LblMOVE14)
        Me.Controls.Add(Me.LblMOVE13)
        Me.Controls.Add(Me.BtnMOVE16)
        Me.Controls.Add(Me.BtnMOVE15)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PctMOVE16)
        Me.Controls.Add(Me.PctMOVE15)
        Me.Controls.Add(Me.BtnMOVE14)
        Me.Controls.Add(Me.BtnMOVE13)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.PctMOVE14)
        Me.Controls.Add(Me.PctMOVE13)
        Me.Controls.Add(Me.LblMOVE12)
        Me.Controls.Add(Me.LblMOVE11)
        Me.Controls.Add(Me.LblMOVE10)
        Me.Controls.Add(Me.LblMOVE9)
        Me.Controls.Add(Me.BtnMOVE12)
        Me.Controls.Add(Me.BtnMOVE11)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.PctMOVE12)
        Me.Controls.Add(Me.PctMOVE11)
        Me.Controls.Add(Me.BtnMOVE10)
        Me.Controls.Add(Me.BtnMOVE9)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.PctMOVE10)
        Me.Controls.Add(Me.PctMOVE9)
        Me.Controls.Add(Me.LblMOVE8)
        Me.Controls.Add(Me.LblMOVE7)
        Me.Controls.Add(Me.LblMOVE6)
        Me.Controls.Add(Me.LblMOVE5)
        Me.Controls.Add(Me.BtnMOVE8)
        Me.Controls.Add(Me.BtnMOVE7)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PctMOVE8)
        Me.Controls.Add(Me.PctMOVE7)
        Me.Controls.Add(Me.BtnMOVE6)
        Me.Controls.Add(Me.BtnMOVE5)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PctMOVE6)
        Me.Controls.Add(Me.PctMOVE5)
        Me.Controls.Add(Me.LblMOVE4)
        Me.Controls.Add(Me.LblMOVE3)
        Me.Controls.Add(Me.LblMOVE2)
        Me.Controls.Add(Me.LblMOVE1)
        Me.Controls.Add(Me.BtnMOVE4)
        Me.Controls.Add(Me.BtnMOVE3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PctMOVE4)
        Me.Controls.Add(Me.PctMOVE3)
        Me.Controls.Add(Me.BtnMOVE2)
        Me.Controls.Add(Me.BtnMOVE1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PctMOVE2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.LblY)
        Me.Controls.Add(Me.LblX)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PctMOVE1)
        Me.Controls.Add(Me.Pic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "dance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dance"
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage1.PerformLayout
        CType(Me.PicSWING,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicFLAPPING,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicJUMP,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicBEND,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicJITTER,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage2.ResumeLayout(false)
        Me.TabPage2.PerformLayout
        CType(Me.PicSSURPRISEa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSCONFUSEDa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSMODE1a,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSSADa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSSLEEPINGa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSFART3a,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSFART2a,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSFART1a,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSHAPPYSHORTa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSSHAPPYa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSHAPPYa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSCUDDLYa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSOHOOH2a,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicSOHOOHa,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage3.ResumeLayout(false)
        Me.TabPage3.PerformLayout
        CType(Me.PicGWAVE,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGLOVE,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGSAD,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGVICTORY,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGANGRY,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGSLEEPING,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGMAGIC,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGCONFUSED,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGFAIL,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGFRETFUL,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGFART,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGSHAPPY,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicGHAPPY,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Pic,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PctMOVE9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicFACK,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PicACK,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
