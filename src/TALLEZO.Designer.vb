Partial Class TALLEZO
    Inherits System.Windows.Forms.Form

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
