<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Index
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Index))
        Me.BTNExit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTNTallezo = New System.Windows.Forms.Button()
        Me.BTNTallezoPLUS = New System.Windows.Forms.Button()
        Me.LblTALLEZO = New System.Windows.Forms.Label()
        Me.LblPLUS = New System.Windows.Forms.Label()
        Me.LblWHEELS = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BTNHelp = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTNTITO = New System.Windows.Forms.Button()
        Me.LblTITO = New System.Windows.Forms.Label()
        Me.BtnARMS = New System.Windows.Forms.Button()
        Me.LblARMS = New System.Windows.Forms.Label()
        Me.LblQUAD = New System.Windows.Forms.Label()
        Me.BtnWHEELS = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtnQUAD = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTNExit
        '
        Me.BTNExit.BackColor = System.Drawing.Color.OrangeRed
        Me.BTNExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNExit.ForeColor = System.Drawing.Color.White
        Me.BTNExit.Location = New System.Drawing.Point(12, 11)
        Me.BTNExit.Name = "BTNExit"
        Me.BTNExit.Size = New System.Drawing.Size(75, 40)
        Me.BTNExit.TabIndex = 0
        Me.BTNExit.Text = "EXIT"
        Me.BTNExit.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(619, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(305, 31)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "SELECT YOUR TALLEZO"
        '
        'BTNTallezo
        '
        Me.BTNTallezo.BackgroundImage = CType(resources.GetObject("BTNTallezo.BackgroundImage"), System.Drawing.Image)
        Me.BTNTallezo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTNTallezo.Location = New System.Drawing.Point(94, 56)
        Me.BTNTallezo.Name = "BTNTallezo"
        Me.BTNTallezo.Size = New System.Drawing.Size(110, 110)
        Me.BTNTallezo.TabIndex = 2
        Me.BTNTallezo.UseVisualStyleBackColor = True
        '
        'BTNTallezoPLUS
        '
        Me.BTNTallezoPLUS.BackgroundImage = CType(resources.GetObject("BTNTallezoPLUS.BackgroundImage"), System.Drawing.Image)
        Me.BTNTallezoPLUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTNTallezoPLUS.Location = New System.Drawing.Point(94, 56)
        Me.BTNTallezoPLUS.Name = "BTNTallezoPLUS"
        Me.BTNTallezoPLUS.Size = New System.Drawing.Size(110, 110)
        Me.BTNTallezoPLUS.TabIndex = 3
        Me.BTNTallezoPLUS.UseVisualStyleBackColor = True
        '
        'LblTALLEZO
        '
        Me.LblTALLEZO.AutoSize = True
        Me.LblTALLEZO.BackColor = System.Drawing.Color.Transparent
        Me.LblTALLEZO.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTALLEZO.ForeColor = System.Drawing.Color.White
        Me.LblTALLEZO.Location = New System.Drawing.Point(102, 12)
        Me.LblTALLEZO.Name = "LblTALLEZO"
        Me.LblTALLEZO.Size = New System.Drawing.Size(94, 31)
        Me.LblTALLEZO.TabIndex = 5
        Me.LblTALLEZO.Text = "TALLEZO"
        '
        'LblPLUS
        '
        Me.LblPLUS.AutoSize = True
        Me.LblPLUS.BackColor = System.Drawing.Color.Transparent
        Me.LblPLUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPLUS.ForeColor = System.Drawing.Color.White
        Me.LblPLUS.Location = New System.Drawing.Point(62, 15)
        Me.LblPLUS.Name = "LblPLUS"
        Me.LblPLUS.Size = New System.Drawing.Size(177, 31)
        Me.LblPLUS.TabIndex = 6
        Me.LblPLUS.Text = "TALLEZO PLUS"
        '
        'LblWHEELS
        '
        Me.LblWHEELS.AutoSize = True
        Me.LblWHEELS.BackColor = System.Drawing.Color.Transparent
        Me.LblWHEELS.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWHEELS.ForeColor = System.Drawing.Color.White
        Me.LblWHEELS.Location = New System.Drawing.Point(22, 15)
        Me.LblWHEELS.Name = "LblWHEELS"
        Me.LblWHEELS.Size = New System.Drawing.Size(243, 31)
        Me.LblWHEELS.TabIndex = 7
        Me.LblWHEELS.Text = "TALLEZO WHEELED"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(6, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 31)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "HELP"
        '
        'BTNHelp
        '
        Me.BTNHelp.BackColor = System.Drawing.Color.MediumOrchid
        Me.BTNHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNHelp.ForeColor = System.Drawing.Color.White
        Me.BTNHelp.Location = New System.Drawing.Point(12, 112)
        Me.BTNHelp.Name = "BTNHelp"
        Me.BTNHelp.Size = New System.Drawing.Size(75, 40)
        Me.BTNHelp.TabIndex = 8
        Me.BTNHelp.Text = "HELP"
        Me.BTNHelp.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(46, 532)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "DESKTOP ver 3.2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(819, 536)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 20)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Alex Rivers"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BTNTITO)
        Me.Panel1.Controls.Add(Me.LblTITO)
        Me.Panel1.Controls.Add(Me.BtnARMS)
        Me.Panel1.Controls.Add(Me.LblARMS)
        Me.Panel1.Controls.Add(Me.LblQUAD)
        Me.Panel1.Controls.Add(Me.BtnWHEELS)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.BTNTallezo)
        Me.Panel1.Controls.Add(Me.BTNTallezoPLUS)
        Me.Panel1.Controls.Add(Me.LblWHEELS)
        Me.Panel1.Controls.Add(Me.LblTALLEZO)
        Me.Panel1.Controls.Add(Me.LblPLUS)
        Me.Panel1.Controls.Add(Me.BtnQUAD)
        Me.Panel1.Location = New System.Drawing.Point(626, 78)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(299, 187)
        Me.Panel1.TabIndex = 12
        '
        'BTNTITO
        '
        Me.BTNTITO.BackgroundImage = Global.WindowsTALLEZO.My.Resources.Resources.tito3A
        Me.BTNTITO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTNTITO.Location = New System.Drawing.Point(93, 57)
        Me.BTNTITO.Name = "BTNTITO"
        Me.BTNTITO.Size = New System.Drawing.Size(110, 110)
        Me.BTNTITO.TabIndex = 20
        Me.BTNTITO.UseVisualStyleBackColor = True
        '
        'LblTITO
        '
        Me.LblTITO.AutoSize = True
        Me.LblTITO.BackColor = System.Drawing.Color.Transparent
        Me.LblTITO.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTITO.ForeColor = System.Drawing.Color.White
        Me.LblTITO.Location = New System.Drawing.Point(69, 14)
        Me.LblTITO.Name = "LblTITO"
        Me.LblTITO.Size = New System.Drawing.Size(155, 31)
        Me.LblTITO.TabIndex = 21
        Me.LblTITO.Text = "NEW TITO"
        '
        'BtnARMS
        '
        Me.BtnARMS.BackgroundImage = CType(resources.GetObject("BtnARMS.BackgroundImage"), System.Drawing.Image)
        Me.BtnARMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnARMS.Location = New System.Drawing.Point(93, 56)
        Me.BtnARMS.Name = "BtnARMS"
        Me.BtnARMS.Size = New System.Drawing.Size(110, 110)
        Me.BtnARMS.TabIndex = 18
        Me.BtnARMS.UseVisualStyleBackColor = True
        '
        'LblARMS
        '
        Me.LblARMS.AutoSize = True
        Me.LblARMS.BackColor = System.Drawing.Color.Transparent
        Me.LblARMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblARMS.ForeColor = System.Drawing.Color.White
        Me.LblARMS.Location = New System.Drawing.Point(15, 13)
        Me.LblARMS.Name = "LblARMS"
        Me.LblARMS.Size = New System.Drawing.Size(266, 31)
        Me.LblARMS.TabIndex = 19
        Me.LblARMS.Text = "TALLEZO WITH ARMS"
        '
        'LblQUAD
        '
        Me.LblQUAD.AutoSize = True
        Me.LblQUAD.BackColor = System.Drawing.Color.Transparent
        Me.LblQUAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQUAD.ForeColor = System.Drawing.Color.White
        Me.LblQUAD.Location = New System.Drawing.Point(6, 15)
        Me.LblQUAD.Name = "LblQUAD"
        Me.LblQUAD.Size = New System.Drawing.Size(286, 31)
        Me.LblQUAD.TabIndex = 17
        Me.LblQUAD.Text = "TALLEZO QUADRUPED"
        '
        'BtnWHEELS
        '
        Me.BtnWHEELS.BackgroundImage = Global.WindowsTALLEZO.My.Resources.Resources.TallezoDIY_TALLEZO_WHEELS
        Me.BtnWHEELS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnWHEELS.Location = New System.Drawing.Point(94, 56)
        Me.BtnWHEELS.Name = "BtnWHEELS"
        Me.BtnWHEELS.Size = New System.Drawing.Size(110, 110)
        Me.BtnWHEELS.TabIndex = 15
        Me.BtnWHEELS.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.GreenYellow
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(237, 78)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 50)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = ">"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.GreenYellow
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(17, 78)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 50)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "<"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BtnQUAD
        '
        Me.BtnQUAD.BackgroundImage = CType(resources.GetObject("BtnQUAD.BackgroundImage"), System.Drawing.Image)
        Me.BtnQUAD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQUAD.Location = New System.Drawing.Point(94, 56)
        Me.BtnQUAD.Name = "BtnQUAD"
        Me.BtnQUAD.Size = New System.Drawing.Size(110, 110)
        Me.BtnQUAD.TabIndex = 16
        Me.BtnQUAD.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(717, 269)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 20)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Click to select"
        '
        'Index
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.DarkBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(980, 632)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BTNHelp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BTNExit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Index"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Index"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTNExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BTNTallezo As System.Windows.Forms.Button
    Friend WithEvents BTNTallezoPLUS As System.Windows.Forms.Button
    Friend WithEvents LblTALLEZO As System.Windows.Forms.Label
    Friend WithEvents LblPLUS As System.Windows.Forms.Label
    Friend WithEvents LblWHEELS As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BTNHelp As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnWHEELS As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LblQUAD As System.Windows.Forms.Label
    Friend WithEvents BtnQUAD As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblARMS As System.Windows.Forms.Label
    Friend WithEvents BtnARMS As System.Windows.Forms.Button
    Friend WithEvents BTNTITO As System.Windows.Forms.Button
    Friend WithEvents LblTITO As System.Windows.Forms.Label

End Class
