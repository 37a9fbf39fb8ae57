Partial Class TALLEZO
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.openPort = New System.Windows.Forms.Button()
        Me.closePort = New System.Windows.Forms.Button()
        Me.portChoice = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.moonLeft = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.LblRIGHTLEG = New System.Windows.Forms.Label()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.LblLEFTLEG = New System.Windows.Forms.Label()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.LblRIGHTFOOT = New System.Windows.Forms.Label()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.LblLEFTFOOT = New System.Windows.Forms.Label()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.LblPORT = New System.Windows.Forms.Label()
        Me.BTNCLOSE = New System.Windows.Forms.Button()
        Me.LblPORT2 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.LblRIGHTARM = New System.Windows.Forms.Label()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.LblLEFTARM = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PicFACK = New System.Windows.Forms.PictureBox()
        Me.PicACK = New System.Windows.Forms.PictureBox()
        Me.PnlSOUND = New System.Windows.Forms.Panel()
        Me.PnlGESTURES = New System.Windows.Forms.Panel()
        Me.PnlMOVES = New System.Windows.Forms.Panel()
        Me.PnlCALIBRATE = New System.Windows.Forms.Panel()
        Me.PnlARMS = New System.Windows.Forms.Panel()
        Me.PnlMODE = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LabelBATT = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.rangetext = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PnlMOUTH = New System.Windows.Forms.Panel()
        Me.PnlQUAD = New System.Windows.Forms.Panel()
        Me.GroupCOMMS = New System.Windows.Forms.Panel()
        Me.clear = New System.Windows.Forms.Button()
        Me.M1 = New System.Windows.Forms.Button()
        Me.M2 = New System.Windows.Forms.Button()
        Me.M3 = New System.Windows.Forms.Button()
        Me.M4 = New System.Windows.Forms.Button()
        Me.M5 = New System.Windows.Forms.Button()
        Me.M6 = New System.Windows.Forms.Button()
        Me.M7 = New System.Windows.Forms.Button()
        Me.M8 = New System.Windows.Forms.Button()
        Me.M9 = New System.Windows.Forms.Button()
        Me.M10 = New System.Windows.Forms.Button()
        Me.M11 = New System.Windows.Forms.Button()
        Me.M12 = New System.Windows.Forms.Button()
        Me.M13 = New System.Windows.Forms.Button()
        Me.M14 = New System.Windows.Forms.Button()
        Me.M15 = New System.Windows.Forms.Button()
        Me.M16 = New System.Windows.Forms.Button()
        Me.M17 = New System.Windows.Forms.Button()
        Me.M18 = New System.Windows.Forms.Button()
        Me.M19 = New System.Windows.Forms.Button()
        Me.M20 = New System.Windows.Forms.Button()
        Me.M21 = New System.Windows.Forms.Button()
        Me.M22 = New System.Windows.Forms.Button()
        Me.M23 = New System.Windows.Forms.Button()
        Me.M24 = New System.Windows.Forms.Button()
        Me.M25 = New System.Windows.Forms.Button()
        Me.M26 = New System.Windows.Forms.Button()
        Me.M27 = New System.Windows.Forms.Button()
        Me.M28 = New System.Windows.Forms.Button()
        Me.M29 = New System.Windows.Forms.Button()
        Me.M30 = New System.Windows.Forms.Button()
        Me.SEND = New System.Windows.Forms.Button()
        Me.PanelCONTROLS = New System.Windows.Forms.Panel()
        Me.PanelJOYSTICK = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.LblY = New System.Windows.Forms.Label()
        Me.LblX = New System.Windows.Forms.Label()
        Me.PanelNEOPIXEL = New System.Windows.Forms.Panel()
        Me.HScrollBarBLUE = New System.Windows.Forms.HScrollBar()
        Me.HScrollBarGREEN = New System.Windows.Forms.HScrollBar()
        Me.HScrollBarRED = New System.Windows.Forms.HScrollBar()
        Me.LabelBLUE = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.LabelRED = New System.Windows.Forms.Label()
        Me.LabelGREEN = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.ButtonRGB = New System.Windows.Forms.Button()
        Me.BTNExit = New System.Windows.Forms.Button()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.BTNHelp = New System.Windows.Forms.Button()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TxtSCROLL = New System.Windows.Forms.TextBox()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.PortMAN = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.CboBAUD = New System.Windows.Forms.ComboBox()
        Me.Panel2.SuspendLayout()
        CType(Me.PicFACK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicACK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSOUND.SuspendLayout()
        Me.PnlGESTURES.SuspendLayout()
        Me.PnlMOVES.SuspendLayout()
        Me.PnlCALIBRATE.SuspendLayout()
        Me.PnlARMS.SuspendLayout()
        Me.PnlMODE.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PnlQUAD.SuspendLayout()
        Me.GroupCOMMS.SuspendLayout()
        Me.PnlMOUTH.SuspendLayout()
        Me.PanelCONTROLS.SuspendLayout()
        Me.PanelJOYSTICK.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNEOPIXEL.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.portChoice)
        Me.Panel2.Controls.Add(Me.LblPORT2)
        Me.Panel2.Controls.Add(Me.openPort)
        Me.Panel2.Controls.Add(Me.closePort)
        Me.Panel2.Controls.Add(Me.PicACK)
        Me.Panel2.Controls.Add(Me.PicFACK)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Location = New System.Drawing.Point(3, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(162, 160)
        Me.Panel2.TabIndex = 431
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(71, 24)
        Me.CheckBox1.TabIndex = 432
        Me.CheckBox1.Text = "AUTO"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'portChoice
        '
        Me.portChoice.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.portChoice.Location = New System.Drawing.Point(3, 30)
        Me.portChoice.Name = "portChoice"
        Me.portChoice.Size = New System.Drawing.Size(150, 26)
        Me.portChoice.TabIndex = 433
        '
        'LblPORT2
        '
        Me.LblPORT2.AutoSize = True
        Me.LblPORT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPORT2.ForeColor = System.Drawing.Color.White
        Me.LblPORT2.Location = New System.Drawing.Point(3, 33)
        Me.LblPORT2.Name = "LblPORT2"
        Me.LblPORT2.Size = New System.Drawing.Size(6, 20)
        Me.LblPORT2.TabIndex = 434
        Me.LblPORT2.Text = ""
        Me.LblPORT2.Visible = False
        '
        'openPort
        '
        Me.openPort.BackColor = System.Drawing.Color.MediumOrchid
        Me.openPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.openPort.ForeColor = System.Drawing.Color.White
        Me.openPort.Location = New System.Drawing.Point(3, 64)
        Me.openPort.Name = "openPort"
        Me.openPort.Size = New System.Drawing.Size(75, 40)
        Me.openPort.TabIndex = 435
        Me.openPort.Text = "OPEN"
        Me.openPort.UseVisualStyleBackColor = False
        '
        'closePort
        '
        Me.closePort.BackColor = System.Drawing.Color.MediumOrchid
        Me.closePort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closePort.ForeColor = System.Drawing.Color.White
        Me.closePort.Enabled = False
        Me.closePort.Location = New System.Drawing.Point(82, 64)
        Me.closePort.Name = "closePort"
        Me.closePort.Size = New System.Drawing.Size(75, 40)
        Me.closePort.TabIndex = 436
        Me.closePort.Text = "CLOSE"
        Me.closePort.UseVisualStyleBackColor = False
        '
        'PicACK
        '
        Me.PicACK.BackColor = System.Drawing.Color.LightGray
        Me.PicACK.Location = New System.Drawing.Point(3, 112)
        Me.PicACK.Name = "PicACK"
        Me.PicACK.Size = New System.Drawing.Size(25, 25)
        Me.PicACK.TabIndex = 437
        Me.PicACK.TabStop = False
        '
        'PicFACK
        '
        Me.PicFACK.BackColor = System.Drawing.Color.LightGray
        Me.PicFACK.Location = New System.Drawing.Point(33, 112)
        Me.PicFACK.Name = "PicFACK"
        Me.PicFACK.Size = New System.Drawing.Size(25, 25)
        Me.PicFACK.TabIndex = 438
        Me.PicFACK.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(62, 114)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 13)
        Me.Label10.TabIndex = 439
        Me.Label10.Text = "TX"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(85, 111)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1.TabIndex = 440
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(62, 137)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 441
        Me.Label11.Text = "RX"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(85, 134)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(72, 20)
        Me.TextBox2.TabIndex = 442
        '
        'PnlSOUND
        '
        Me.PnlSOUND.Controls.Add(Me.Label46)
        Me.PnlSOUND.Controls.Add(Me.Button16)
        Me.PnlSOUND.Controls.Add(Me.Label15)
        Me.PnlSOUND.Controls.Add(Me.Button42)
        Me.PnlSOUND.Controls.Add(Me.Label38)
        Me.PnlSOUND.Controls.Add(Me.Button44)
        Me.PnlSOUND.Controls.Add(Me.Label40)
        Me.PnlSOUND.Controls.Add(Me.Button17)
        Me.PnlSOUND.Controls.Add(Me.Label16)
        Me.PnlSOUND.Controls.Add(Me.Button15)
        Me.PnlSOUND.Controls.Add(Me.Label14)
        Me.PnlSOUND.Controls.Add(Me.Button43)
        Me.PnlSOUND.Controls.Add(Me.Label39)
        Me.PnlSOUND.Controls.Add(Me.Button45)
        Me.PnlSOUND.Controls.Add(Me.Label41)
        Me.PnlSOUND.Controls.Add(Me.Button38)
        Me.PnlSOUND.Controls.Add(Me.Label34)
        Me.PnlSOUND.Controls.Add(Me.Button41)
        Me.PnlSOUND.Controls.Add(Me.Label37)
        Me.PnlSOUND.Controls.Add(Me.Button3)
        Me.PnlSOUND.Controls.Add(Me.Label13)
        Me.PnlSOUND.Controls.Add(Me.Button40)
        Me.PnlSOUND.Controls.Add(Me.Label36)
        Me.PnlSOUND.Controls.Add(Me.Button39)
        Me.PnlSOUND.Controls.Add(Me.Label35)
        Me.PnlSOUND.Controls.Add(Me.Button74)
        Me.PnlSOUND.Controls.Add(Me.Label74)
        Me.PnlSOUND.Controls.Add(Me.Button75)
        Me.PnlSOUND.Controls.Add(Me.Label75)
        Me.PnlSOUND.Controls.Add(Me.Button72)
        Me.PnlSOUND.Controls.Add(Me.Label72)
        Me.PnlSOUND.Controls.Add(Me.Button73)
        Me.PnlSOUND.Controls.Add(Me.Label73)
        Me.PnlSOUND.Location = New System.Drawing.Point(604, 56)
        Me.PnlSOUND.Name = "PnlSOUND"
        Me.PnlSOUND.Size = New System.Drawing.Size(513, 519)
        Me.PnlSOUND.TabIndex = 443
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(150, 474)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(167, 24)
        Me.Label46.TabIndex = 444
        Me.Label46.Text = "TALLEZO SOUNDS"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.LightGray
        Me.Button16.Location = New System.Drawing.Point(13, 29)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(70, 70)
        Me.Button16.TabIndex = 445
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(8, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 18)
        Me.Label15.TabIndex = 446
        Me.Label15.Text = "SOUND 2"
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.LightGray
        Me.Button42.Location = New System.Drawing.Point(118, 29)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(70, 70)
        Me.Button42.TabIndex = 447
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(108, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 18)
        Me.Label38.TabIndex = 448
        Me.Label38.Text = "SURPRISE"
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.LightGray
        Me.Button44.Location = New System.Drawing.Point(223, 29)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(70, 70)
        Me.Button44.TabIndex = 449
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(229, 6)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(58, 18)
        Me.Label40.TabIndex = 450
        Me.Label40.Text = "OHOOH"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.LightGray
        Me.Button17.Location = New System.Drawing.Point(328, 29)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(70, 70)
        Me.Button17.TabIndex = 451
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(323, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 18)
        Me.Label16.TabIndex = 452
        Me.Label16.Text = "OHOOH 2"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.LightGray
        Me.Button15.Location = New System.Drawing.Point(13, 145)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(70, 70)
        Me.Button15.TabIndex = 453
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(14, 122)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 18)
        Me.Label14.TabIndex = 454
        Me.Label14.Text = "CUDDLY"
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.LightGray
        Me.Button43.Location = New System.Drawing.Point(118, 145)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(70, 70)
        Me.Button43.TabIndex = 455
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(108, 122)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(90, 18)
        Me.Label39.TabIndex = 456
        Me.Label39.Text = "SLEEPING"
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.LightGray
        Me.Button45.Location = New System.Drawing.Point(223, 145)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(70, 70)
        Me.Button45.TabIndex = 457
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(229, 122)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 18)
        Me.Label41.TabIndex = 458
        Me.Label41.Text = "HAPPY"
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.LightGray
        Me.Button38.Location = New System.Drawing.Point(328, 145)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(70, 70)
        Me.Button38.TabIndex = 459
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(323, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 18)
        Me.Label34.TabIndex = 460
        Me.Label34.Text = "S HAPPY"
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.LightGray
        Me.Button41.Location = New System.Drawing.Point(13, 262)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(70, 70)
        Me.Button41.TabIndex = 461
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(3, 239)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(90, 18)
        Me.Label37.TabIndex = 462
        Me.Label37.Text = "CONFUSED"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Location = New System.Drawing.Point(118, 262)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 70)
        Me.Button3.TabIndex = 463
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(108, 239)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 18)
        Me.Label13.TabIndex = 464
        Me.Label13.Text = "CONFUSED"
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.LightGray
        Me.Button40.Location = New System.Drawing.Point(223, 262)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(70, 70)
        Me.Button40.TabIndex = 465
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(239, 239)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(38, 18)
        Me.Label36.TabIndex = 466
        Me.Label36.Text = "SAD"
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.LightGray
        Me.Button39.Location = New System.Drawing.Point(328, 262)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(70, 70)
        Me.Button39.TabIndex = 467
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(302, 239)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(122, 18)
        Me.Label35.TabIndex = 468
        Me.Label35.Text = "HAPPY SHORT"
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.LightGray
        Me.Button74.Location = New System.Drawing.Point(13, 377)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(70, 70)
        Me.Button74.TabIndex = 469
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(14, 354)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(69, 18)
        Me.Label74.TabIndex = 470
        Me.Label74.Text = "FART 1"
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.LightGray
        Me.Button75.Location = New System.Drawing.Point(118, 377)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(70, 70)
        Me.Button75.TabIndex = 471
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(119, 354)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(69, 18)
        Me.Label75.TabIndex = 472
        Me.Label75.Text = "FART 2"
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.LightGray
        Me.Button72.Location = New System.Drawing.Point(223, 377)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(70, 70)
        Me.Button72.TabIndex = 473
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(224, 354)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(69, 18)
        Me.Label72.TabIndex = 474
        Me.Label72.Text = "FART 3"
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.LightGray
        Me.Button73.Location = New System.Drawing.Point(328, 377)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(70, 70)
        Me.Button73.TabIndex = 475
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(329, 354)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(69, 18)
        Me.Label73.TabIndex = 476
        Me.Label73.Text = "MODE 1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(19, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 18)
        Me.Label1.TabIndex = 477
        Me.Label1.Text = "HAPPY"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(113, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 18)
        Me.Label8.TabIndex = 478
        Me.Label8.Text = "S HAPPY"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(239, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 18)
        Me.Label9.TabIndex = 479
        Me.Label9.Text = "SAD"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(318, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 18)
        Me.Label12.TabIndex = 480
        Me.Label12.Text = "SLEEPING"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(24, 122)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 18)
        Me.Label19.TabIndex = 481
        Me.Label19.Text = "FART"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(108, 122)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 18)
        Me.Label20.TabIndex = 482
        Me.Label20.Text = "CONFUSED"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(234, 122)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 18)
        Me.Label21.TabIndex = 483
        Me.Label21.Text = "LOVE"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(334, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 18)
        Me.Label2.TabIndex = 484
        Me.Label2.Text = "ANGRY"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(323, 239)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 18)
        Me.Label22.TabIndex = 485
        Me.Label22.Text = "VICTORY"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(11, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 18)
        Me.Label4.TabIndex = 486
        Me.Label4.Text = "MOONWALK"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(116, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 18)
        Me.Label5.TabIndex = 487
        Me.Label5.Text = "MOONWALK"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(222, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 18)
        Me.Label6.TabIndex = 488
        Me.Label6.Text = "UP DOWN"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(330, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 18)
        Me.Label7.TabIndex = 489
        Me.Label7.Text = "SWING"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Gold
        Me.Button6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(85, 88)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(70, 70)
        Me.Button6.TabIndex = 490
        Me.Button6.Text = "mode"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(300, 303)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 20)
        Me.Label17.TabIndex = 491
        Me.Label17.Text = "DISTANCE"
        '
        'rangetext
        '
        Me.rangetext.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rangetext.Location = New System.Drawing.Point(295, 412)
        Me.rangetext.Name = "rangetext"
        Me.rangetext.Size = New System.Drawing.Size(75, 26)
        Me.rangetext.TabIndex = 492
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(398, 303)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 20)
        Me.Label18.TabIndex = 493
        Me.Label18.Text = "SPEED"
        '
        'PortMAN
        '
        Me.PortMAN.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortMAN.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8", "COM9"})
        Me.PortMAN.Location = New System.Drawing.Point(141, 26)
        Me.PortMAN.Name = "PortMAN"
        Me.PortMAN.Size = New System.Drawing.Size(105, 26)
        Me.PortMAN.TabIndex = 494
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TALLEZO))
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(233, 239)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 18)
        Me.Label23.TabIndex = 377
        Me.Label23.Text = "WAVE"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(125, 239)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(61, 18)
        Me.Label24.TabIndex = 376
        Me.Label24.Text = "MAGIC"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(10, 239)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 18)
        Me.Label25.TabIndex = 375
        Me.Label25.Text = "FRETFUL"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(116, 122)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 18)
        Me.Label26.TabIndex = 382
        Me.Label26.Text = "CRUSAITO"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(11, 122)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(92, 18)
        Me.Label27.TabIndex = 383
        Me.Label27.Text = "CRUSAITO"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(296, 122)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(128, 18)
        Me.Label28.TabIndex = 384
        Me.Label28.Text = "TIPTOE SWING"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(233, 122)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(54, 18)
        Me.Label29.TabIndex = 385
        Me.Label29.Text = "JUMP"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(118, 239)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 18)
        Me.Label30.TabIndex = 390
        Me.Label30.Text = "FLAPPING"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(13, 239)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 18)
        Me.Label31.TabIndex = 391
        Me.Label31.Text = "FLAPPING"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(333, 239)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(54, 18)
        Me.Label32.TabIndex = 392
        Me.Label32.Text = "BEND"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(236, 239)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(54, 18)
        Me.Label33.TabIndex = 393
        Me.Label33.Text = "BEND"
        '
        'PnlGESTURES
        '
        Me.PnlGESTURES.Controls.Add(Me.Button71)
        Me.PnlGESTURES.Controls.Add(Me.Label71)
        Me.PnlGESTURES.Controls.Add(Me.Label45)
        Me.PnlGESTURES.Controls.Add(Me.Button11)
        Me.PnlGESTURES.Controls.Add(Me.Button10)
        Me.PnlGESTURES.Controls.Add(Me.Button12)
        Me.PnlGESTURES.Controls.Add(Me.Button13)
        Me.PnlGESTURES.Controls.Add(Me.Label1)
        Me.PnlGESTURES.Controls.Add(Me.Label8)
        Me.PnlGESTURES.Controls.Add(Me.Label9)
        Me.PnlGESTURES.Controls.Add(Me.Label12)
        Me.PnlGESTURES.Controls.Add(Me.Button25)
        Me.PnlGESTURES.Controls.Add(Me.Button24)
        Me.PnlGESTURES.Controls.Add(Me.Button23)
        Me.PnlGESTURES.Controls.Add(Me.Button22)
        Me.PnlGESTURES.Controls.Add(Me.Label21)
        Me.PnlGESTURES.Controls.Add(Me.Label20)
        Me.PnlGESTURES.Controls.Add(Me.Label19)
        Me.PnlGESTURES.Controls.Add(Me.Label2)
        Me.PnlGESTURES.Controls.Add(Me.Button28)
        Me.PnlGESTURES.Controls.Add(Me.Button29)
        Me.PnlGESTURES.Controls.Add(Me.Button27)
        Me.PnlGESTURES.Controls.Add(Me.Label22)
        Me.PnlGESTURES.Controls.Add(Me.Button26)
        Me.PnlGESTURES.Controls.Add(Me.Label25)
        Me.PnlGESTURES.Controls.Add(Me.Label23)
        Me.PnlGESTURES.Controls.Add(Me.Label24)
        Me.PnlGESTURES.Location = New System.Drawing.Point(620, 43)
        Me.PnlGESTURES.Name = "PnlGESTURES"
        Me.PnlGESTURES.Size = New System.Drawing.Size(513, 519)
        Me.PnlGESTURES.TabIndex = 395
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.LightGray
        Me.Button71.BackgroundImage = CType(resources.GetObject("Button71.BackgroundImage"), System.Drawing.Image)
        Me.Button71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button71.Location = New System.Drawing.Point(13, 377)
        Me.Button71.Margin = New System.Windows.Forms.Padding(0)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(70, 70)
        Me.Button71.TabIndex = 380
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(28, 354)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(41, 18)
        Me.Label71.TabIndex = 381
        Me.Label71.Text = "FAIL"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(134, 474)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(184, 24)
        Me.Label45.TabIndex = 379
        Me.Label45.Text = "TALLEZO GESTURES"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.LightGray
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button11.Location = New System.Drawing.Point(223, 29)
        Me.Button11.Margin = New System.Windows.Forms.Padding(0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(70, 70)
        Me.Button11.TabIndex = 337
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.LightGray
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button10.Location = New System.Drawing.Point(328, 29)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(70, 70)
        Me.Button10.TabIndex = 336
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.LightGray
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button12.Location = New System.Drawing.Point(13, 29)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(70, 70)
        Me.Button12.TabIndex = 338
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.LightGray
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button13.Location = New System.Drawing.Point(118, 29)
        Me.Button13.Margin = New System.Windows.Forms.Padding(0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(70, 70)
        Me.Button13.TabIndex = 339
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.LightGray
        Me.Button25.BackgroundImage = CType(resources.GetObject("Button25.BackgroundImage"), System.Drawing.Image)
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button25.Location = New System.Drawing.Point(328, 145)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(70, 70)
        Me.Button25.TabIndex = 363
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.LightGray
        Me.Button24.BackgroundImage = CType(resources.GetObject("Button24.BackgroundImage"), System.Drawing.Image)
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button24.Location = New System.Drawing.Point(223, 145)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(70, 70)
        Me.Button24.TabIndex = 364
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.LightGray
        Me.Button23.BackgroundImage = CType(resources.GetObject("Button23.BackgroundImage"), System.Drawing.Image)
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button23.Location = New System.Drawing.Point(13, 145)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(70, 70)
        Me.Button23.TabIndex = 365
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.LightGray
        Me.Button22.BackgroundImage = CType(resources.GetObject("Button22.BackgroundImage"), System.Drawing.Image)
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button22.Location = New System.Drawing.Point(118, 145)
        Me.Button22.Margin = New System.Windows.Forms.Padding(0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(70, 70)
        Me.Button22.TabIndex = 366
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.LightGray
        Me.Button28.BackgroundImage = CType(resources.GetObject("Button28.BackgroundImage"), System.Drawing.Image)
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button28.Location = New System.Drawing.Point(223, 262)
        Me.Button28.Margin = New System.Windows.Forms.Padding(0)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(70, 70)
        Me.Button28.TabIndex = 372
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.LightGray
        Me.Button29.BackgroundImage = CType(resources.GetObject("Button29.BackgroundImage"), System.Drawing.Image)
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button29.Location = New System.Drawing.Point(328, 262)
        Me.Button29.Margin = New System.Windows.Forms.Padding(0)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(70, 70)
        Me.Button29.TabIndex = 371
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.LightGray
        Me.Button27.BackgroundImage = CType(resources.GetObject("Button27.BackgroundImage"), System.Drawing.Image)
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button27.Location = New System.Drawing.Point(13, 262)
        Me.Button27.Margin = New System.Windows.Forms.Padding(0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(70, 70)
        Me.Button27.TabIndex = 373
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.LightGray
        Me.Button26.BackgroundImage = CType(resources.GetObject("Button26.BackgroundImage"), System.Drawing.Image)
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button26.Location = New System.Drawing.Point(118, 262)
        Me.Button26.Margin = New System.Windows.Forms.Padding(0)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(70, 70)
        Me.Button26.TabIndex = 374
        Me.Button26.UseVisualStyleBackColor = False
        '
        'PnlMOVES
        '
        Me.PnlMOVES.Controls.Add(Me.Button70)
        Me.PnlMOVES.Controls.Add(Me.Label70)
        Me.PnlMOVES.Controls.Add(Me.Button67)
        Me.PnlMOVES.Controls.Add(Me.Button68)
        Me.PnlMOVES.Controls.Add(Me.Label67)
        Me.PnlMOVES.Controls.Add(Me.Label68)
        Me.PnlMOVES.Controls.Add(Me.Label69)
        Me.PnlMOVES.Controls.Add(Me.Button69)
        Me.PnlMOVES.Controls.Add(Me.Label44)
        Me.PnlMOVES.Controls.Add(Me.Button8)
        Me.PnlMOVES.Controls.Add(Me.Button9)
        Me.PnlMOVES.Controls.Add(Me.Button34)
        Me.PnlMOVES.Controls.Add(Me.Button35)
        Me.PnlMOVES.Controls.Add(Me.Label7)
        Me.PnlMOVES.Controls.Add(Me.Button36)
        Me.PnlMOVES.Controls.Add(Me.Label6)
        Me.PnlMOVES.Controls.Add(Me.Label30)
        Me.PnlMOVES.Controls.Add(Me.Label5)
        Me.PnlMOVES.Controls.Add(Me.Label31)
        Me.PnlMOVES.Controls.Add(Me.Label4)
        Me.PnlMOVES.Controls.Add(Me.Label32)
        Me.PnlMOVES.Controls.Add(Me.moonLeft)
        Me.PnlMOVES.Controls.Add(Me.Label33)
        Me.PnlMOVES.Controls.Add(Me.Button7)
        Me.PnlMOVES.Controls.Add(Me.Button37)
        Me.PnlMOVES.Controls.Add(Me.Button30)
        Me.PnlMOVES.Controls.Add(Me.Button33)
        Me.PnlMOVES.Controls.Add(Me.Label29)
        Me.PnlMOVES.Controls.Add(Me.Button31)
        Me.PnlMOVES.Controls.Add(Me.Label28)
        Me.PnlMOVES.Controls.Add(Me.Button32)
        Me.PnlMOVES.Controls.Add(Me.Label27)
        Me.PnlMOVES.Controls.Add(Me.Label26)
        Me.PnlMOVES.Location = New System.Drawing.Point(604, 56)
        Me.PnlMOVES.Name = "PnlMOVES"
        Me.PnlMOVES.Size = New System.Drawing.Size(524, 529)
        Me.PnlMOVES.TabIndex = 396
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.LightGray
        Me.Button70.BackgroundImage = CType(resources.GetObject("Button70.BackgroundImage"), System.Drawing.Image)
        Me.Button70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button70.Location = New System.Drawing.Point(324, 377)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(70, 70)
        Me.Button70.TabIndex = 402
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(307, 354)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(105, 18)
        Me.Label70.TabIndex = 403
        Me.Label70.Text = "ASCENDING"
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.LightGray
        Me.Button67.BackgroundImage = CType(resources.GetObject("Button67.BackgroundImage"), System.Drawing.Image)
        Me.Button67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button67.Location = New System.Drawing.Point(227, 377)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(70, 70)
        Me.Button67.TabIndex = 396
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.LightGray
        Me.Button68.BackgroundImage = CType(resources.GetObject("Button68.BackgroundImage"), System.Drawing.Image)
        Me.Button68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button68.Location = New System.Drawing.Point(21, 377)
        Me.Button68.Margin = New System.Windows.Forms.Padding(0)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(70, 70)
        Me.Button68.TabIndex = 397
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(111, 354)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(101, 18)
        Me.Label67.TabIndex = 398
        Me.Label67.Text = "SHAKE LEG"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(6, 354)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(101, 18)
        Me.Label68.TabIndex = 399
        Me.Label68.Text = "SHAKE LEG"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(231, 354)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 18)
        Me.Label69.TabIndex = 400
        Me.Label69.Text = "JITTER"
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.LightGray
        Me.Button69.BackgroundImage = CType(resources.GetObject("Button69.BackgroundImage"), System.Drawing.Image)
        Me.Button69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button69.Location = New System.Drawing.Point(126, 377)
        Me.Button69.Margin = New System.Windows.Forms.Padding(0)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(70, 70)
        Me.Button69.TabIndex = 401
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(124, 479)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(207, 24)
        Me.Label44.TabIndex = 395
        Me.Label44.Text = "TALLEZO MOVEMENTS"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LightGray
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button8.Location = New System.Drawing.Point(324, 29)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(70, 70)
        Me.Button8.TabIndex = 327
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LightGray
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button9.Location = New System.Drawing.Point(126, 29)
        Me.Button9.Margin = New System.Windows.Forms.Padding(0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(70, 70)
        Me.Button9.TabIndex = 334
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.LightGray
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button34.Location = New System.Drawing.Point(324, 262)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(70, 70)
        Me.Button34.TabIndex = 388
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.LightGray
        Me.Button35.BackgroundImage = CType(resources.GetObject("Button35.BackgroundImage"), System.Drawing.Image)
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button35.Location = New System.Drawing.Point(227, 262)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(70, 70)
        Me.Button35.TabIndex = 387
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.LightGray
        Me.Button36.BackgroundImage = CType(resources.GetObject("Button36.BackgroundImage"), System.Drawing.Image)
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button36.Location = New System.Drawing.Point(21, 262)
        Me.Button36.Margin = New System.Windows.Forms.Padding(0)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(70, 70)
        Me.Button36.TabIndex = 389
        Me.Button36.UseVisualStyleBackColor = False
        '
        'moonLeft
        '
        Me.moonLeft.BackColor = System.Drawing.Color.LightGray
        Me.moonLeft.BackgroundImage = CType(resources.GetObject("moonLeft.BackgroundImage"), System.Drawing.Image)
        Me.moonLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.moonLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.moonLeft.Location = New System.Drawing.Point(21, 29)
        Me.moonLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.moonLeft.Name = "moonLeft"
        Me.moonLeft.Size = New System.Drawing.Size(70, 70)
        Me.moonLeft.TabIndex = 328
        Me.moonLeft.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LightGray
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button7.Location = New System.Drawing.Point(227, 29)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(70, 70)
        Me.Button7.TabIndex = 326
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.LightGray
        Me.Button37.BackgroundImage = CType(resources.GetObject("Button37.BackgroundImage"), System.Drawing.Image)
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button37.Location = New System.Drawing.Point(126, 262)
        Me.Button37.Margin = New System.Windows.Forms.Padding(0)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(70, 70)
        Me.Button37.TabIndex = 394
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.LightGray
        Me.Button30.BackgroundImage = CType(resources.GetObject("Button30.BackgroundImage"), System.Drawing.Image)
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button30.Location = New System.Drawing.Point(324, 145)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(70, 70)
        Me.Button30.TabIndex = 380
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.LightGray
        Me.Button33.BackgroundImage = CType(resources.GetObject("Button33.BackgroundImage"), System.Drawing.Image)
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button33.Location = New System.Drawing.Point(126, 145)
        Me.Button33.Margin = New System.Windows.Forms.Padding(0)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(70, 70)
        Me.Button33.TabIndex = 386
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.LightGray
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button31.Location = New System.Drawing.Point(227, 145)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(70, 70)
        Me.Button31.TabIndex = 379
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.LightGray
        Me.Button32.BackgroundImage = CType(resources.GetObject("Button32.BackgroundImage"), System.Drawing.Image)
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button32.Location = New System.Drawing.Point(21, 145)
        Me.Button32.Margin = New System.Windows.Forms.Padding(0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(70, 70)
        Me.Button32.TabIndex = 381
        Me.Button32.UseVisualStyleBackColor = False
        '
        'LabelBATT
        '
        Me.LabelBATT.AutoSize = True
        Me.LabelBATT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBATT.ForeColor = System.Drawing.Color.White
        Me.LabelBATT.Location = New System.Drawing.Point(505, 422)
        Me.LabelBATT.Name = "LabelBATT"
        Me.LabelBATT.Size = New System.Drawing.Size(24, 20)
        Me.LabelBATT.TabIndex = 400
        Me.LabelBATT.Text = "%"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(471, 303)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(90, 20)
        Me.Label43.TabIndex = 399
        Me.Label43.Text = "BATTERY"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(13, 211)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 20)
        Me.Label47.TabIndex = 404
        Me.Label47.Text = "MOVES"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(119, 383)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 20)
        Me.Label48.TabIndex = 405
        Me.Label48.Text = "MOUTH"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(1, 384)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(107, 20)
        Me.Label49.TabIndex = 406
        Me.Label49.Text = "GESTURES"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(-2, 471)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(108, 20)
        Me.Label50.TabIndex = 407
        Me.Label50.Text = "CALIBRATE"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(7, 297)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(84, 20)
        Me.Label51.TabIndex = 408
        Me.Label51.Text = "SOUNDS"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(121, 470)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(69, 20)
        Me.Label52.TabIndex = 409
        Me.Label52.Text = "ABOUT"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(135, 25)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(183, 20)
        Me.Label53.TabIndex = 410
        Me.Label53.Text = "TALLEZO"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(126, 297)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(61, 20)
        Me.Label54.TabIndex = 412
        Me.Label54.Text = "MODE"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(120, 211)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(70, 20)
        Me.Label55.TabIndex = 414
        Me.Label55.Text = "DANCE"
        '
        'PnlCALIBRATE
        '
        Me.PnlCALIBRATE.Controls.Add(Me.Label106)
        Me.PnlCALIBRATE.Controls.Add(Me.PnlARMS)
        Me.PnlCALIBRATE.Controls.Add(Me.Label83)
        Me.PnlCALIBRATE.Controls.Add(Me.Label60)
        Me.PnlCALIBRATE.Controls.Add(Me.Label66)
        Me.PnlCALIBRATE.Controls.Add(Me.Label65)
        Me.PnlCALIBRATE.Controls.Add(Me.Label64)
        Me.PnlCALIBRATE.Controls.Add(Me.LblRIGHTLEG)
        Me.PnlCALIBRATE.Controls.Add(Me.Button65)
        Me.PnlCALIBRATE.Controls.Add(Me.Button66)
        Me.PnlCALIBRATE.Controls.Add(Me.LblLEFTLEG)
        Me.PnlCALIBRATE.Controls.Add(Me.Button63)
        Me.PnlCALIBRATE.Controls.Add(Me.Button64)
        Me.PnlCALIBRATE.Controls.Add(Me.LblRIGHTFOOT)
        Me.PnlCALIBRATE.Controls.Add(Me.Button61)
        Me.PnlCALIBRATE.Controls.Add(Me.Button62)
        Me.PnlCALIBRATE.Controls.Add(Me.LblLEFTFOOT)
        Me.PnlCALIBRATE.Controls.Add(Me.Button60)
        Me.PnlCALIBRATE.Controls.Add(Me.Button59)
        Me.PnlCALIBRATE.Controls.Add(Me.Button58)
        Me.PnlCALIBRATE.Controls.Add(Me.Button57)
        Me.PnlCALIBRATE.Controls.Add(Me.Label59)
        Me.PnlCALIBRATE.Controls.Add(Me.Button56)
        Me.PnlCALIBRATE.Controls.Add(Me.Label58)
        Me.PnlCALIBRATE.Controls.Add(Me.Button55)
        Me.PnlCALIBRATE.Controls.Add(Me.Label57)
        Me.PnlCALIBRATE.Controls.Add(Me.Button54)
        Me.PnlCALIBRATE.Controls.Add(Me.Label56)
        Me.PnlCALIBRATE.Controls.Add(Me.Button53)
        Me.PnlCALIBRATE.Location = New System.Drawing.Point(601, 15)
        Me.PnlCALIBRATE.Name = "PnlCALIBRATE"
        Me.PnlCALIBRATE.Size = New System.Drawing.Size(503, 593)
        Me.PnlCALIBRATE.TabIndex = 415
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Red
        Me.Label106.Location = New System.Drawing.Point(331, 472)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(129, 18)
        Me.Label106.TabIndex = 434
        Me.Label106.Text = "(MAX/MIN +-20)"
        '
        'PnlARMS
        '
        Me.PnlARMS.Controls.Add(Me.LblRIGHTARM)
        Me.PnlARMS.Controls.Add(Me.Button98)
        Me.PnlARMS.Controls.Add(Me.Button87)
        Me.PnlARMS.Controls.Add(Me.Label109)
        Me.PnlARMS.Controls.Add(Me.Button88)
        Me.PnlARMS.Controls.Add(Me.Button97)
        Me.PnlARMS.Controls.Add(Me.LblLEFTARM)
        Me.PnlARMS.Controls.Add(Me.Label108)
        Me.PnlARMS.Controls.Add(Me.Button91)
        Me.PnlARMS.Controls.Add(Me.Button96)
        Me.PnlARMS.Location = New System.Drawing.Point(18, 305)
        Me.PnlARMS.Name = "PnlARMS"
        Me.PnlARMS.Size = New System.Drawing.Size(415, 150)
        Me.PnlARMS.TabIndex = 433
        '
        'LblRIGHTARM
        '
        Me.LblRIGHTARM.AutoSize = True
        Me.LblRIGHTARM.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRIGHTARM.ForeColor = System.Drawing.Color.White
        Me.LblRIGHTARM.Location = New System.Drawing.Point(175, 96)
        Me.LblRIGHTARM.Name = "LblRIGHTARM"
        Me.LblRIGHTARM.Size = New System.Drawing.Size(30, 31)
        Me.LblRIGHTARM.TabIndex = 443
        Me.LblRIGHTARM.Text = "0"
        Me.LblRIGHTARM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.LightGray
        Me.Button98.BackgroundImage = CType(resources.GetObject("Button98.BackgroundImage"), System.Drawing.Image)
        Me.Button98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button98.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button98.Location = New System.Drawing.Point(-1, 2)
        Me.Button98.Margin = New System.Windows.Forms.Padding(0)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(70, 70)
        Me.Button98.TabIndex = 434
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.LightGray
        Me.Button87.BackgroundImage = CType(resources.GetObject("Button87.BackgroundImage"), System.Drawing.Image)
        Me.Button87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button87.Location = New System.Drawing.Point(229, 76)
        Me.Button87.Margin = New System.Windows.Forms.Padding(0)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(70, 70)
        Me.Button87.TabIndex = 442
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(306, 28)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(89, 18)
        Me.Label109.TabIndex = 435
        Me.Label109.Text = "LEFT ARM"
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.LightGray
        Me.Button88.BackgroundImage = CType(resources.GetObject("Button88.BackgroundImage"), System.Drawing.Image)
        Me.Button88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button88.Location = New System.Drawing.Point(92, 76)
        Me.Button88.Margin = New System.Windows.Forms.Padding(0)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(70, 70)
        Me.Button88.TabIndex = 441
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.LightGray
        Me.Button97.BackgroundImage = CType(resources.GetObject("Button97.BackgroundImage"), System.Drawing.Image)
        Me.Button97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button97.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button97.Location = New System.Drawing.Point(-1, 79)
        Me.Button97.Margin = New System.Windows.Forms.Padding(0)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(70, 70)
        Me.Button97.TabIndex = 436
        Me.Button97.UseVisualStyleBackColor = False
        '
        'LblLEFTARM
        '
        Me.LblLEFTARM.AutoSize = True
        Me.LblLEFTARM.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLEFTARM.ForeColor = System.Drawing.Color.White
        Me.LblLEFTARM.Location = New System.Drawing.Point(175, 22)
        Me.LblLEFTARM.Name = "LblLEFTARM"
        Me.LblLEFTARM.Size = New System.Drawing.Size(30, 31)
        Me.LblLEFTARM.TabIndex = 440
        Me.LblLEFTARM.Text = "0"
        Me.LblLEFTARM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(311, 98)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(100, 18)
        Me.Label108.TabIndex = 437
        Me.Label108.Text = "RIGHT ARM"
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.LightGray
        Me.Button91.BackgroundImage = CType(resources.GetObject("Button91.BackgroundImage"), System.Drawing.Image)
        Me.Button91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button91.Location = New System.Drawing.Point(229, 2)
        Me.Button91.Margin = New System.Windows.Forms.Padding(0)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(70, 70)
        Me.Button91.TabIndex = 439
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.LightGray
        Me.Button96.BackgroundImage = CType(resources.GetObject("Button96.BackgroundImage"), System.Drawing.Image)
        Me.Button96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button96.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button96.Location = New System.Drawing.Point(92, 2)
        Me.Button96.Margin = New System.Windows.Forms.Padding(0)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(70, 70)
        Me.Button96.TabIndex = 438
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(293, 533)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(160, 20)
        Me.Label83.TabIndex = 432
        Me.Label83.Text = "Turn ON/OFF Tallezo "
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(180, 470)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(62, 18)
        Me.Label60.TabIndex = 431
        Me.Label60.Text = "CLEAR"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(21, 533)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(269, 20)
        Me.Label66.TabIndex = 430
        Me.Label66.Text = " then press SAVE to store them."
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(23, 515)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(312, 20)
        Me.Label65.TabIndex = 429
        Me.Label65.Text = "Use the Buttons to adjust each servo "
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(23, 472)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(50, 18)
        Me.Label64.TabIndex = 428
        Me.Label64.Text = "SAVE"
        '
        'LblRIGHTLEG
        '
        Me.LblRIGHTLEG.AutoSize = True
        Me.LblRIGHTLEG.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRIGHTLEG.ForeColor = System.Drawing.Color.White
        Me.LblRIGHTLEG.Location = New System.Drawing.Point(192, 253)
        Me.LblRIGHTLEG.Name = "LblRIGHTLEG"
        Me.LblRIGHTLEG.Size = New System.Drawing.Size(30, 31)
    End Sub

End Class
