Partial Class TALLEZO
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PicFACK As System.Windows.Forms.PictureBox
    Friend WithEvents PicACK As System.Windows.Forms.PictureBox
    Friend WithEvents PnlSOUND As System.Windows.Forms.Panel
    Friend WithEvents PnlGESTURES As System.Windows.Forms.Panel
    Friend WithEvents PnlMOVES As System.Windows.Forms.Panel
    Friend WithEvents PnlCALIBRATE As System.Windows.Forms.Panel
    Friend WithEvents PnlARMS As System.Windows.Forms.Panel
    Friend WithEvents PnlMODE As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LabelBATT As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents rangetext As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PnlMOUTH As System.Windows.Forms.Panel
    Friend WithEvents PnlQUAD As System.Windows.Forms.Panel
    Friend WithEvents GroupCOMMS As System.Windows.Forms.Panel
    Friend WithEvents clear As System.Windows.Forms.Button
    Friend WithEvents M1 As System.Windows.Forms.Button
    Friend WithEvents M2 As System.Windows.Forms.Button
    Friend WithEvents M3 As System.Windows.Forms.Button
    Friend WithEvents M4 As System.Windows.Forms.Button
    Friend WithEvents M5 As System.Windows.Forms.Button
    Friend WithEvents M6 As System.Windows.Forms.Button
    Friend WithEvents M7 As System.Windows.Forms.Button
    Friend WithEvents M8 As System.Windows.Forms.Button
    Friend WithEvents M9 As System.Windows.Forms.Button
    Friend WithEvents M10 As System.Windows.Forms.Button
    Friend WithEvents M11 As System.Windows.Forms.Button
    Friend WithEvents M12 As System.Windows.Forms.Button
    Friend WithEvents M13 As System.Windows.Forms.Button
    Friend WithEvents M14 As System.Windows.Forms.Button
    Friend WithEvents M15 As System.Windows.Forms.Button
    Friend WithEvents M16 As System.Windows.Forms.Button
    Friend WithEvents M17 As System.Windows.Forms.Button
    Friend WithEvents M18 As System.Windows.Forms.Button
    Friend WithEvents M19 As System.Windows.Forms.Button
    Friend WithEvents M20 As System.Windows.Forms.Button
    Friend WithEvents M21 As System.Windows.Forms.Button
    Friend WithEvents M22 As System.Windows.Forms.Button
    Friend WithEvents M23 As System.Windows.Forms.Button
    Friend WithEvents M24 As System.Windows.Forms.Button
    Friend WithEvents M25 As System.Windows.Forms.Button
    Friend WithEvents M26 As System.Windows.Forms.Button
    Friend WithEvents M27 As System.Windows.Forms.Button
    Friend WithEvents M28 As System.Windows.Forms.Button
    Friend WithEvents M29 As System.Windows.Forms.Button
    Friend WithEvents M30 As System.Windows.Forms.Button
    Friend WithEvents SEND As System.Windows.Forms.Button
    Friend WithEvents PanelCONTROLS As System.Windows.Forms.Panel
    Friend WithEvents PanelJOYSTICK As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents LblY As System.Windows.Forms.Label
    Friend WithEvents LblX As System.Windows.Forms.Label
    Friend WithEvents PanelNEOPIXEL As System.Windows.Forms.Panel
    Friend WithEvents HScrollBarBLUE As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBarGREEN As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBarRED As System.Windows.Forms.HScrollBar
    Private WithEvents LabelBLUE As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Private WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents LabelRED As System.Windows.Forms.Label
    Friend WithEvents LabelGREEN As System.Windows.Forms.Label
    Private WithEvents Label112 As System.Windows.Forms.Label
    Private WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents ButtonRGB As System.Windows.Forms.Button
    Friend WithEvents BTNExit As System.Windows.Forms.Button
    Private WithEvents Label117 As System.Windows.Forms.Label
    Private WithEvents BTNHelp As System.Windows.Forms.Button
    Private WithEvents Label116 As System.Windows.Forms.Label
    Private WithEvents Label114 As System.Windows.Forms.Label
    Private WithEvents TxtSCROLL As System.Windows.Forms.TextBox
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Private WithEvents Label113 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TALLEZO))
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.LightGray
        Me.Button19.BackgroundImage = CType(resources.GetObject("Button19.BackgroundImage"), System.Drawing.Image)
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button19.Location = New System.Drawing.Point(125, 404)
        Me.Button19.Margin = New System.Windows.Forms.Padding(0)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(60, 60)
        Me.Button19.TabIndex = 360
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.LightGray
        Me.Button18.BackgroundImage = My.Resources.TALLEZO_APP_icons_speed_mid
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button18.Location = New System.Drawing.Point(385, 331)
        Me.Button18.Margin = New System.Windows.Forms.Padding(0)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 75)
        Me.Button18.TabIndex = 356
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.LightGray
        Me.Button14.BackgroundImage = CType(resources.GetObject("Button14.BackgroundImage"), System.Drawing.Image)
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button14.Location = New System.Drawing.Point(295, 331)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 75)
        Me.Button14.TabIndex = 353
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Lime
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(164, 89)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(70, 70)
        Me.Button5.TabIndex = 291
        Me.Button5.Text = "R"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Lime
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(5, 86)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 70)
        Me.Button4.TabIndex = 290
        Me.Button4.Text = "L"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Lime
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(85, 164)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 70)
        Me.Button2.TabIndex = 287
        Me.Button2.Text = "REV"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(85, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 70)
        Me.Button1.TabIndex = 286
        Me.Button1.Text = "FOR"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PnlMOUTH
        '
        Me.PnlMOUTH.BackgroundImage = CType(resources.GetObject("PnlMOUTH.BackgroundImage"), System.Drawing.Image)
        Me.PnlMOUTH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PnlMOUTH.Controls.Add(Me.Label117)
        Me.PnlMOUTH.Controls.Add(Me.BTNHelp)
        Me.PnlMOUTH.Controls.Add(Me.Label116)
        Me.PnlMOUTH.Controls.Add(Me.Label114)
        Me.PnlMOUTH.Controls.Add(Me.TxtSCROLL)
        Me.PnlMOUTH.Controls.Add(Me.Button99)
        Me.PnlMOUTH.Controls.Add(Me.Label113)
        Me.PnlMOUTH.Controls.Add(Me.clear)
        Me.PnlMOUTH.Controls.Add(Me.M1)
        Me.PnlMOUTH.Controls.Add(Me.M2)
        Me.PnlMOUTH.Controls.Add(Me.M3)
        Me.PnlMOUTH.Controls.Add(Me.M4)
        Me.PnlMOUTH.Controls.Add(Me.M5)
        Me.PnlMOUTH.Controls.Add(Me.M6)
        Me.PnlMOUTH.Controls.Add(Me.M7)
        Me.PnlMOUTH.Controls.Add(Me.M8)
        Me.PnlMOUTH.Controls.Add(Me.M9)
        Me.PnlMOUTH.Controls.Add(Me.M10)
        Me.PnlMOUTH.Controls.Add(Me.M11)
        Me.PnlMOUTH.Controls.Add(Me.M12)
        Me.PnlMOUTH.Controls.Add(Me.M13)
        Me.PnlMOUTH.Controls.Add(Me.M14)
        Me.PnlMOUTH.Controls.Add(Me.M15)
        Me.PnlMOUTH.Controls.Add(Me.M16)
        Me.PnlMOUTH.Controls.Add(Me.M17)
        Me.PnlMOUTH.Controls.Add(Me.M18)
        Me.PnlMOUTH.Controls.Add(Me.M19)
        Me.PnlMOUTH.Controls.Add(Me.M20)
        Me.PnlMOUTH.Controls.Add(Me.M21)
        Me.PnlMOUTH.Controls.Add(Me.Label3)
        Me.PnlMOUTH.Controls.Add(Me.M22)
        Me.PnlMOUTH.Controls.Add(Me.M23)
        Me.PnlMOUTH.Controls.Add(Me.M24)
        Me.PnlMOUTH.Controls.Add(Me.M25)
        Me.PnlMOUTH.Controls.Add(Me.M26)
        Me.PnlMOUTH.Controls.Add(Me.M27)
        Me.PnlMOUTH.Controls.Add(Me.M28)
        Me.PnlMOUTH.Controls.Add(Me.M29)
        Me.PnlMOUTH.Controls.Add(Me.M30)
        Me.PnlMOUTH.Controls.Add(Me.SEND)
        Me.PnlMOUTH.Location = New System.Drawing.Point(672, 12)
        Me.PnlMOUTH.Name = "PnlMOUTH"
        Me.PnlMOUTH.Size = New System.Drawing.Size(464, 593)
        Me.PnlMOUTH.TabIndex = 358
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(51, 538)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(221, 20)
        Me.Label116.TabIndex = 369
        Me.Label116.Text = "9 limited Characters ONLY"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(81, 454)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(169, 25)
        Me.Label114.TabIndex = 368
        Me.Label114.Text = "Scrolling TEXT"
        '
        'TxtSCROLL
        '
        Me.TxtSCROLL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSCROLL.Location = New System.Drawing.Point(59, 486)
        Me.TxtSCROLL.Name = "TxtSCROLL"
        Me.TxtSCROLL.Size = New System.Drawing.Size(134, 26)
        Me.TxtSCROLL.TabIndex = 367
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.MediumOrchid
        Me.Button99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.ForeColor = System.Drawing.Color.White
        Me.Button99.Location = New System.Drawing.Point(197, 483)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(86, 31)
        Me.Button99.TabIndex = 366
        Me.Button99.Text = "SEND"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(67, 519)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(205, 20)
        Me.Label113.TabIndex = 365
        Me.Label113.Text = "Version 9 libraries ONLY"
        '
        'clear
        '
        Me.clear.BackColor = System.Drawing.Color.LightGreen
        Me.clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clear.ForeColor = System.Drawing.Color.White
        Me.clear.Location = New System.Drawing.Point(303, 94)
        Me.clear.Name = "clear"
        Me.clear.Size = New System.Drawing.Size(77, 85)
        Me.clear.TabIndex = 325
        Me.clear.Text = "CLEAR"
        Me.clear.UseVisualStyleBackColor = False
        '
        'M1
        '
        Me.M1.AutoEllipsis = True
        Me.M1.BackColor = System.Drawing.Color.LightGray
        Me.M1.Location = New System.Drawing.Point(62, 153)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(25, 25)
        Me.M1.TabIndex = 294
        Me.M1.UseVisualStyleBackColor = False
        '
        'M2
        '
        Me.M2.AutoEllipsis = True
        Me.M2.BackColor = System.Drawing.Color.LightGray
        Me.M2.Location = New System.Drawing.Point(93, 153)
        Me.M2.Name = "M2"
        Me.M2.Size = New System.Drawing.Size(25, 25)
        Me.M2.TabIndex = 295
        Me.M2.UseVisualStyleBackColor = False
        '
        'M3
        '
        Me.M3.AutoEllipsis = True
        Me.M3.BackColor = System.Drawing.Color.LightGray
        Me.M3.Location = New System.Drawing.Point(124, 153)
        Me.M3.Name = "M3"
        Me.M3.Size = New System.Drawing.Size(25, 25)
        Me.M3.TabIndex = 296
        Me.M3.UseVisualStyleBackColor = False
        '
        'M4
        '
        Me.M4.AutoEllipsis = True
        Me.M4.BackColor = System.Drawing.Color.LightGray
        Me.M4.Location = New System.Drawing.Point(155, 153)
        Me.M4.Name = "M4"
        Me.M4.Size = New System.Drawing.Size(25, 25)
        Me.M4.TabIndex = 297
        Me.M4.UseVisualStyleBackColor = False
        '
        'M5
        '
        Me.M5.AutoEllipsis = True
        Me.M5.BackColor = System.Drawing.Color.LightGray
        Me.M5.Location = New System.Drawing.Point(186, 153)
        Me.M5.Name = "M5"
        Me.M5.Size = New System.Drawing.Size(25, 25)
        Me.M5.TabIndex = 298
        Me.M5.UseVisualStyleBackColor = False
        '
        'M6
        '
        Me.M6.AutoEllipsis = True
        Me.M6.BackColor = System.Drawing.Color.LightGray
        Me.M6.Location = New System.Drawing.Point(217, 153)
        Me.M6.Name = "M6"
        Me.M6.Size = New System.Drawing.Size(25, 25)
        Me.M6.TabIndex = 299
        Me.M6.UseVisualStyleBackColor = False
        '
        'M7
        '
        Me.M7.AutoEllipsis = True
        Me.M7.BackColor = System.Drawing.Color.LightGray
        Me.M7.Location = New System.Drawing.Point(62, 184)
        Me.M7.Name = "M7"
        Me.M7.Size = New System.Drawing.Size(25, 25)
        Me.M7.TabIndex = 300
        Me.M7.UseVisualStyleBackColor = False
        '
        'M8
        '
        Me.M8.AutoEllipsis = True
        Me.M8.BackColor = System.Drawing.Color.LightGray
        Me.M8.Location = New System.Drawing.Point(93, 184)
        Me.M8.Name = "M8"
        Me.M8.Size = New System.Drawing.Size(25, 25)
        Me.M8.TabIndex = 301
        Me.M8.UseVisualStyleBackColor = False
        '
        'M9
        '
        Me.M9.AutoEllipsis = True
        Me.M9.BackColor = System.Drawing.Color.LightGray
        Me.M9.Location = New System.Drawing.Point(124, 184)
        Me.M9.Name = "M9"
        Me.M9.Size = New System.Drawing.Size(25, 25)
        Me.M9.TabIndex = 302
        Me.M9.UseVisualStyleBackColor = False
        '
        'M10
        '
        Me.M10.AutoEllipsis = True
        Me.M10.BackColor = System.Drawing.Color.LightGray
        Me.M10.Location = New System.Drawing.Point(155, 184)
        Me.M10.Name = "M10"
        Me.M10.Size = New System.Drawing.Size(25, 25)
        Me.M10.TabIndex = 303
        Me.M10.UseVisualStyleBackColor = False
        '
        'M11
        '
        Me.M11.AutoEllipsis = True
        Me.M11.BackColor = System.Drawing.Color.LightGray
        Me.M11.Location = New System.Drawing.Point(186, 184)
        Me.M11.Name = "M11"
        Me.M11.Size = New System.Drawing.Size(25, 25)
        Me.M11.TabIndex = 304
        Me.M11.UseVisualStyleBackColor = False
        '
        'M12
        '
        Me.M12.AutoEllipsis = True
        Me.M12.BackColor = System.Drawing.Color.LightGray
        Me.M12.Location = New System.Drawing.Point(217, 184)
        Me.M12.Name = "M12"
        Me.M12.Size = New System.Drawing.Size(25, 25)
        Me.M12.TabIndex = 305
        Me.M12.UseVisualStyleBackColor = False
        '
        'M13
        '
        Me.M13.AutoEllipsis = True
        Me.M13.BackColor = System.Drawing.Color.LightGray
        Me.M13.Location = New System.Drawing.Point(62, 215)
        Me.M13.Name = "M13"
        Me.M13.Size = New System.Drawing.Size(25, 25)
        Me.M13.TabIndex = 306
        Me.M13.UseVisualStyleBackColor = False
        '
        'M14
        '
        Me.M14.AutoEllipsis = True
        Me.M14.BackColor = System.Drawing.Color.LightGray
        Me.M14.Location = New System.Drawing.Point(93, 215)
        Me.M14.Name = "M14"
        Me.M14.Size = New System.Drawing.Size(25, 25)
        Me.M14.TabIndex = 307
        Me.M14.UseVisualStyleBackColor = False
        '
        'M15
        '
        Me.M15.AutoEllipsis = True
        Me.M15.BackColor = System.Drawing.Color.LightGray
        Me.M15.Location = New System.Drawing.Point(124, 215)
        Me.M15.Name = "M15"
        Me.M15.Size = New System.Drawing.Size(25, 25)
        Me.M15.TabIndex = 308
        Me.M15.UseVisualStyleBackColor = False
        '
        'M16
        '
        Me.M16.AutoEllipsis = True
        Me.M16.BackColor = System.Drawing.Color.LightGray
        Me.M16.Location = New System.Drawing.Point(155, 215)
        Me.M16.Name = "M16"
        Me.M16.Size = New System.Drawing.Size(25, 25)
        Me.M16.TabIndex = 309
        Me.M16.UseVisualStyleBackColor = False
        '
        'M17
        '
        Me.M17.AutoEllipsis = True
        Me.M17.BackColor = System.Drawing.Color.LightGray
        Me.M17.Location = New System.Drawing.Point(186, 215)
        Me.M17.Name = "M17"
        Me.M17.Size = New System.Drawing.Size(25, 25)
        Me.M17.TabIndex = 310
        Me.M17.UseVisualStyleBackColor = False
        '
        'M18
        '
        Me.M18.AutoEllipsis = True
        Me.M18.BackColor = System.Drawing.Color.LightGray
        Me.M18.Location = New System.Drawing.Point(217, 215)
        Me.M18.Name = "M18"
        Me.M18.Size = New System.Drawing.Size(25, 25)
        Me.M18.TabIndex = 311
        Me.M18.UseVisualStyleBackColor = False
        '
        'M19
        '
        Me.M19.AutoEllipsis = True
        Me.M19.BackColor = System.Drawing.Color.LightGray
        Me.M19.Location = New System.Drawing.Point(62, 246)
        Me.M19.Name = "M19"
        Me.M19.Size = New System.Drawing.Size(25, 25)
        Me.M19.TabIndex = 312
        Me.M19.UseVisualStyleBackColor = False
        '
        'M20
        '
        Me.M20.AutoEllipsis = True
        Me.M20.BackColor = System.Drawing.Color.LightGray
        Me.M20.Location = New System.Drawing.Point(93, 246)
        Me.M20.Name = "M20"
        Me.M20.Size = New System.Drawing.Size(25, 25)
        Me.M20.TabIndex = 313
        Me.M20.UseVisualStyleBackColor = False
        '
        'M21
        '
        Me.M21.AutoEllipsis = True
        Me.M21.BackColor = System.Drawing.Color.LightGray
        Me.M21.Location = New System.Drawing.Point(124, 246)
        Me.M21.Name = "M21"
        Me.M21.Size = New System.Drawing.Size(25, 25)
        Me.M21.TabIndex = 314
        Me.M21.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(39, 369)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(219, 24)
        Me.Label3.TabIndex = 335
        Me.Label3.Text = "MOUTH LED DISPLAY"
        '
        'M22
        '
        Me.M22.AutoEllipsis = True
        Me.M22.BackColor = System.Drawing.Color.LightGray
        Me.M22.Location = New System.Drawing.Point(155, 246)
        Me.M22.Name = "M22"
        Me.M22.Size = New System.Drawing.Size(25, 25)
        Me.M22.TabIndex = 315
        Me.M22.UseVisualStyleBackColor = False
        '
        'M23
        '
        Me.M23.AutoEllipsis = True
        Me.M23.BackColor = System.Drawing.Color.LightGray
        Me.M23.Location = New System.Drawing.Point(186, 246)
        Me.M23.Name = "M23"
        Me.M23.Size = New System.Drawing.Size(25, 25)
        Me.M23.TabIndex = 316
        Me.M23.UseVisualStyleBackColor = False
        '
        'M24
        '
        Me.M24.AutoEllipsis = True
        Me.M24.BackColor = System.Drawing.Color.LightGray
        Me.M24.Location = New System.Drawing.Point(217, 246)
        Me.M24.Name = "M24"
        Me.M24.Size = New System.Drawing.Size(25, 25)
        Me.M24.TabIndex = 317
        Me.M24.UseVisualStyleBackColor = False
        '
        'M25
        '
        Me.M25.AutoEllipsis = True
        Me.M25.BackColor = System.Drawing.Color.LightGray
        Me.M25.Location = New System.Drawing.Point(62, 277)
        Me.M25.Name = "M25"
        Me.M25.Size = New System.Drawing.Size(25, 25)
        Me.M25.TabIndex = 318
        Me.M25.UseVisualStyleBackColor = False
        '
        'M26
        '
        Me.M26.AutoEllipsis = True
        Me.M26.BackColor = System.Drawing.Color.LightGray
        Me.M26.Location = New System.Drawing.Point(93, 277)
        Me.M26.Name = "M26"
        Me.M26.Size = New System.Drawing.Size(25, 25)
        Me.M26.TabIndex = 319
        Me.M26.UseVisualStyleBackColor = False
        '
        'M27
        '
        Me.M27.AutoEllipsis = True
        Me.M27.BackColor = System.Drawing.Color.LightGray
        Me.M27.Location = New System.Drawing.Point(124, 277)
        Me.M27.Name = "M27"
        Me.M27.Size = New System.Drawing.Size(25, 25)
        Me.M27.TabIndex = 320
        Me.M27.UseVisualStyleBackColor = False
        '
        'M28
        '
        Me.M28.AutoEllipsis = True
        Me.M28.BackColor = System.Drawing.Color.LightGray
        Me.M28.Location = New System.Drawing.Point(155, 277)
        Me.M28.Name = "M28"
        Me.M28.Size = New System.Drawing.Size(25, 25)
        Me.M28.TabIndex = 321
        Me.M28.UseVisualStyleBackColor = False
        '
        'M29
        '
        Me.M29.AutoEllipsis = True
        Me.M29.BackColor = System.Drawing.Color.LightGray
        Me.M29.Location = New System.Drawing.Point(186, 277)
        Me.M29.Name = "M29"
        Me.M29.Size = New System.Drawing.Size(25, 25)
        Me.M29.TabIndex = 322
        Me.M29.UseVisualStyleBackColor = False
        '
        'M30
        '
        Me.M30.AutoEllipsis = True
        Me.M30.BackColor = System.Drawing.Color.LightGray
        Me.M30.Location = New System.Drawing.Point(217, 277)
        Me.M30.Name = "M30"
        Me.M30.Size = New System.Drawing.Size(25, 25)
        Me.M30.TabIndex = 323
        Me.M30.UseVisualStyleBackColor = False
        '
        'SEND
        '
        Me.SEND.BackColor = System.Drawing.Color.MediumOrchid
        Me.SEND.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEND.ForeColor = System.Drawing.Color.White
        Me.SEND.Location = New System.Drawing.Point(303, 189)
        Me.SEND.Name = "SEND"
        Me.SEND.Size = New System.Drawing.Size(77, 85)
        Me.SEND.TabIndex = 324
        Me.SEND.Text = "SEND"
        Me.SEND.UseVisualStyleBackColor = False
        '
        'PanelCONTROLS
        '
        Me.PanelCONTROLS.Controls.Add(Me.Button6)
        Me.PanelCONTROLS.Controls.Add(Me.Button1)
        Me.PanelCONTROLS.Controls.Add(Me.Button2)
        Me.PanelCONTROLS.Controls.Add(Me.Button4)
        Me.PanelCONTROLS.Controls.Add(Me.Button5)
        Me.PanelCONTROLS.Location = New System.Drawing.Point(319, 18)
        Me.PanelCONTROLS.Name = "PanelCONTROLS"
        Me.PanelCONTROLS.Size = New System.Drawing.Size(242, 253)
        Me.PanelCONTROLS.TabIndex = 419
        '
        'PanelJOYSTICK
        '
        Me.PanelJOYSTICK.BackgroundImage = CType(resources.GetObject("PanelJOYSTICK.BackgroundImage"), System.Drawing.Image)
        Me.PanelJOYSTICK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelJOYSTICK.Controls.Add(Me.Label104)
        Me.PanelJOYSTICK.Controls.Add(Me.Label105)
        Me.PanelJOYSTICK.Controls.Add(Me.LblY)
        Me.PanelJOYSTICK.Controls.Add(Me.PictureBox1)
        Me.PanelJOYSTICK.Controls.Add(Me.LblX)
        Me.PanelJOYSTICK.Controls.Add(Me.Label42)
        Me.PanelJOYSTICK.Controls.Add(Me.Label101)
        Me.PanelJOYSTICK.Controls.Add(Me.Label102)
        Me.PanelJOYSTICK.Controls.Add(Me.Label103)
        Me.PanelJOYSTICK.Location = New System.Drawing.Point(294, 3)
        Me.PanelJOYSTICK.Name = "PanelJOYSTICK"
        Me.PanelJOYSTICK.Size = New System.Drawing.Size(290, 290)
        Me.PanelJOYSTICK.TabIndex = 420
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.White
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Location = New System.Drawing.Point(240, 240)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(47, 15)
        Me.Label104.TabIndex = 424
        Me.Label104.Text = "Label19"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Location = New System.Drawing.Point(240, 261)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(47, 15)
        Me.Label105.TabIndex = 423
        Me.Label105.Text = "Label18"
        '
        'LblY
        '
        Me.LblY.AutoSize = True
        Me.LblY.BackColor = System.Drawing.Color.White
        Me.LblY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblY.Location = New System.Drawing.Point(3, 260)
        Me.LblY.Name = "LblY"
        Me.LblY.Size = New System.Drawing.Size(47, 15)
        Me.LblY.TabIndex = 422
        Me.LblY.Text = "Label19"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(112, 99)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 301
        Me.PictureBox1.TabStop = False
        '
        'LblX
        '
        Me.LblX.AutoSize = True
        Me.LblX.BackColor = System.Drawing.Color.White
        Me.LblX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblX.Location = New System.Drawing.Point(3, 241)
        Me.LblX.Name = "LblX"
        Me.LblX.Size = New System.Drawing.Size(47, 15)
        Me.LblX.TabIndex = 421
        Me.LblX.Text = "Label18"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(50, 130)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(21, 24)
        Me.Label42.TabIndex = 305
        Me.Label42.Text = "L"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(224, 134)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(24, 24)
        Me.Label101.TabIndex = 304
        Me.Label101.Text = "R"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(127, 211)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(52, 24)
        Me.Label102.TabIndex = 303
        Me.Label102.Text = "REV"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(124, 49)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(53, 24)
        Me.Label103.TabIndex = 302
        Me.Label103.Text = "FOR"
        '
        'PanelNEOPIXEL
        '
        Me.PanelNEOPIXEL.Controls.Add(Me.ButtonRGB)
        Me.PanelNEOPIXEL.Controls.Add(Me.Label112)
        Me.PanelNEOPIXEL.Controls.Add(Me.Label115)
        Me.PanelNEOPIXEL.Controls.Add(Me.LabelRED)
        Me.PanelNEOPIXEL.Controls.Add(Me.LabelGREEN)
        Me.PanelNEOPIXEL.Controls.Add(Me.LabelBLUE)
        Me.PanelNEOPIXEL.Controls.Add(Me.Label111)
        Me.PanelNEOPIXEL.Controls.Add(Me.Label110)
        Me.PanelNEOPIXEL.Controls.Add(Me.Label107)
        Me.PanelNEOPIXEL.Controls.Add(Me.HScrollBarBLUE)
        Me.PanelNEOPIXEL.Controls.Add(Me.HScrollBarGREEN)
        Me.PanelNEOPIXEL.Controls.Add(Me.HScrollBarRED)
        Me.PanelNEOPIXEL.Location = New System.Drawing.Point(289, 453)
        Me.PanelNEOPIXEL.Name = "PanelNEOPIXEL"
        Me.PanelNEOPIXEL.Size = New System.Drawing.Size(272, 163)
        Me.PanelNEOPIXEL.TabIndex = 421
        '
        'ButtonRGB
        '
        Me.ButtonRGB.BackColor = System.Drawing.Color.MediumOrchid
        Me.ButtonRGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRGB.ForeColor = System.Drawing.Color.White
        Me.ButtonRGB.Location = New System.Drawing.Point(106, 114)
        Me.ButtonRGB.Name = "ButtonRGB"
        Me.ButtonRGB.Size = New System.Drawing.Size(86, 24)
        Me.ButtonRGB.TabIndex = 364
        Me.ButtonRGB.Text = "SEND"
        Me.ButtonRGB.UseVisualStyleBackColor = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(80, 7)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(141, 20)
        Me.Label112.TabIndex = 363
        Me.Label112.Text = "RGB NEOPIXEL"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(39, 139)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(205, 20)
        Me.Label115.TabIndex = 362
        Me.Label115.Text = "Version 9 libraries ONLY"
        '
        'LabelRED
        '
        Me.LabelRED.AutoSize = True
        Me.LabelRED.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRED.ForeColor = System.Drawing.Color.White
        Me.LabelRED.Location = New System.Drawing.Point(223, 37)
        Me.LabelRED.Name = "LabelRED"
        Me.LabelRED.Size = New System.Drawing.Size(19, 20)
        Me.LabelRED.TabIndex = 361
        Me.LabelRED.Text = "0"
        '
        'LabelGREEN
        '
        Me.LabelGREEN.AutoSize = True
        Me.LabelGREEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGREEN.ForeColor = System.Drawing.Color.White
        Me.LabelGREEN.Location = New System.Drawing.Point(223, 64)
        Me.LabelGREEN.Name = "LabelGREEN"
        Me.LabelGREEN.Size = New System.Drawing.Size(19, 20)
        Me.LabelGREEN.TabIndex = 360
        Me.LabelGREEN.Text = "0"
        '
        'LabelBLUE
        '
        Me.LabelBLUE.AutoSize = True
        Me.LabelBLUE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBLUE.ForeColor = System.Drawing.Color.White
        Me.LabelBLUE.Location = New System.Drawing.Point(223, 94)
        Me.LabelBLUE.Name = "LabelBLUE"
        Me.LabelBLUE.Size = New System.Drawing.Size(19, 20)
        Me.LabelBLUE.TabIndex = 359
        Me.LabelBLUE.Text = "0"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(8, 32)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(47, 20)
        Me.Label111.TabIndex = 358
        Me.Label111.Text = "RED"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(6, 63)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(72, 20)
        Me.Label110.TabIndex = 357
        Me.Label110.Text = "GREEN"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(9, 91)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(56, 20)
        Me.Label107.TabIndex = 356
        Me.Label107.Text = "BLUE"
        '
        'HScrollBarBLUE
        '
        Me.HScrollBarBLUE.Location = New System.Drawing.Point(86, 94)
        Me.HScrollBarBLUE.Maximum = 255
        Me.HScrollBarBLUE.Name = "HScrollBarBLUE"
        Me.HScrollBarBLUE.Size = New System.Drawing.Size(131, 17)
        Me.HScrollBarBLUE.TabIndex = 2
        '
        'HScrollBarGREEN
        '
        Me.HScrollBarGREEN.Location = New System.Drawing.Point(86, 65)
        Me.HScrollBarGREEN.Maximum = 255
        Me.HScrollBarGREEN.Name = "HScrollBarGREEN"
        Me.HScrollBarGREEN.Size = New System.Drawing.Size(131, 17)
        Me.HScrollBarGREEN.TabIndex = 1
        '
        'HScrollBarRED
        '
        Me.HScrollBarRED.Location = New System.Drawing.Point(86, 37)
        Me.HScrollBarRED.Maximum = 255
        Me.HScrollBarRED.Name = "HScrollBarRED"
        Me.HScrollBarRED.Size = New System.Drawing.Size(131, 17)
        Me.HScrollBarRED.TabIndex = 0
        '
        'BTNExit
        '
        Me.BTNExit.BackColor = System.Drawing.Color.OrangeRed
        Me.BTNExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNExit.ForeColor = System.Drawing.Color.White
        Me.BTNExit.Location = New System.Drawing.Point(59, 567)
        Me.BTNExit.Name = "BTNExit"
        Me.BTNExit.Size = New System.Drawing.Size(75, 40)
        Me.BTNExit.TabIndex = 422
        Me.BTNExit.Text = "EXIT"
        Me.BTNExit.UseVisualStyleBackColor = False
        '
        'BTNHelp
        '
        Me.BTNHelp.BackColor = System.Drawing.Color.Goldenrod
        Me.BTNHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNHelp.ForeColor = System.Drawing.Color.White
        Me.BTNHelp.Location = New System.Drawing.Point(293, 483)
        Me.BTNHelp.Name = "BTNHelp"
        Me.BTNHelp.Size = New System.Drawing.Size(65, 31)
        Me.BTNHelp.TabIndex = 370
        Me.BTNHelp.Text = "HELP"
        Me.BTNHelp.UseVisualStyleBackColor = False
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(9, 395)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(378, 16)
        Me.Label117.TabIndex = 371
        Me.Label117.Text = "Click on a square to set it ON, click again to set it OFF"
        '
        'TALLEZO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkBlue
        Me.ClientSize = New System.Drawing.Size(1167, 653)
        Me.Controls.Add(Me.BTNExit)
        Me.Controls.Add(Me.PanelNEOPIXEL)
        Me.Controls.Add(Me.PanelCONTROLS)
        Me.Controls.Add(Me.GroupCOMMS)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.LabelBATT)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.rangetext)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PnlMOUTH)
        Me.Controls.Add(Me.PnlQUAD)
        Me.Controls.Add(Me.PanelJOYSTICK)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.PnlCALIBRATE)
        Me.Controls.Add(Me.PnlMOVES)
        Me.Controls.Add(Me.PnlSOUND)
        Me.Controls.Add(Me.PnlGESTURES)
        Me.Controls.Add(Me.PnlMODE)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TALLEZO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TALLEZO"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PicFACK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicACK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSOUND.ResumeLayout(False)
        Me.PnlSOUND.PerformLayout()
        Me.PnlGESTURES.ResumeLayout(False)
        Me.PnlGESTURES.PerformLayout()
        Me.PnlMOVES.ResumeLayout(False)
        Me.PnlMOVES.PerformLayout()
        Me.PnlCALIBRATE.ResumeLayout(False)
        Me.PnlCALIBRATE.PerformLayout()
        Me.PnlARMS.ResumeLayout(False)
        Me.PnlARMS.PerformLayout()
        Me.PnlMODE.ResumeLayout(False)
        Me.PnlMODE.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PnlQUAD.ResumeLayout(False)
        Me.PnlQUAD.PerformLayout()
        Me.GroupCOMMS.ResumeLayout(False)
        Me.GroupCOMMS.PerformLayout()
        Me.PnlMOUTH.ResumeLayout(False)
        Me.PnlMOUTH.PerformLayout()
        Me.PanelCONTROLS.ResumeLayout(False)
        Me.PanelJOYSTICK.ResumeLayout(False)
        Me.PanelJOYSTICK.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNEOPIXEL.ResumeLayout(False)
        Me.PanelNEOPIXEL.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
