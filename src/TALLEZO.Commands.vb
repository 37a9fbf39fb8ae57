' Turns clicks on this window into short text commands passed to sendCommand, and also switches
' panels and edits settings. Each command is a letter (H, K, M, D, J, C, G or X) followed by
' space-separated numbers. Most one-shot buttons send their command and then "S" straight away.
' Hold-to-move buttons send a move on MouseDown and "S" on MouseUp, so motion lasts only while the
' button is held. The form fields data and TX_data hold the string just built. speed, set by the
' speed-cycle button, is appended to walk and gesture moves. The four leg and foot trims are kept
' within -20..20 and feed both the live "G" command and the "C" save command. The panel buttons
' place whichever panel they show at the shared point PANELX.
Partial Public Class TALLEZO
    Inherits System.Windows.Forms.Form

    'buttons on PG2 (posture high knee)
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Each handler first clears data, then builds the command in TX_data and copies it back
        ' into data. The command goes out first and the one-character "S" follows in a second
        ' call, so the robot gets two separate messages in that order. Most posture and skill
        ' handlers below repeat this pattern with a different letter and number.
        data = ""
        TX_data = "H 2"
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    ''' <summary>
    ''' Same pattern with "H 3". Here the copy in data is what gets sent, which holds the same text
    ''' as TX_data at that point.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        data = ""
        TX_data = "H 3"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        data = ""
        TX_data = "H 4"
        data = TX_data
        Me.sendCommand(data)
        data = data + "S"
        Me.sendCommand("S")
    End Sub

    ''' <summary>
    ''' The "K" commands keep the same send-then-"S" order as the "H" ones. Only the letter and
    ''' number differ between these handlers.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        data = ""
        TX_data = "K 5"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        data = ""
        TX_data = "K 12"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        data = ""
        TX_data = "K 2"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        data = ""
        TX_data = "K 6"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    ''' <summary>
    ''' "D" is the only command in this group that has no number after its letter.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        data = ""
        TX_data = "D"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' speedmode steps up by one on each click and cycles through 1, 2, 3. The mappings are 1
        ' to speed 1000 with the mid icon, 2 to speed 500, and 3 to speed 1500 with the low icon.
        ' For example, 3 becomes 4, wraps to 1 and sets speed 1000. If speedmode starts at 0, the
        ' first click lands on mode 1.
        speedmode = speedmode + 1 'toggle speed

        ' The wrap has to happen before the three mapping blocks so that 4 never reaches them. Any
        ' other value outside 1..3 after the increment would match no block and leave both speed
        ' and the icon unchanged.
        If speedmode = 4 Then
            speedmode = 1
        End If

        If speedmode = 1 Then
            Button18.BackgroundImage = My.Resources.TALLEZO_APP_icons_speed_mid
            speed = 1000
        End If

        If speedmode = 2 Then
            Button18.BackgroundImage = My.Resources.TALLEZO_APP_icons_speed
            speed = 500
        End If

        If speedmode = 3 Then
            Button18.BackgroundImage = My.Resources.TALLEZO_APP_icons_speed_low
            speed = 1500
        End If
    End Sub

    'buttons on PG3 (walk)

    Private Sub Button2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseDown
        ' Walk buttons append the current speed to the move number as text. For example, with
        ' speed 500 this sends "M 2 500". No "S" follows here, so the move goes on until the
        ' matching MouseUp handler runs.
        data = ""
        TX_data = "M 2 " & speed
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseUp
        ' Releasing the mouse ends the hold that began in MouseDown by sending "S" on its own.
        Me.sendCommand("S")
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        data = ""
        ' Forward and back walking use move numbers 1 and 2; Button5 and Button4 use 4 and 3 in
        ' the same hold-and-release scheme.
        TX_data = "M 1 " & speed 'fw & bw
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub Button5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseDown
        data = ""
        TX_data = "M 4 " & speed
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub Button4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseDown
        data = ""
        TX_data = "M 3 " & speed
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub GetSerialPortNames()
        ' Appends each serial port name the system reports to portChoice. Existing items are not
        ' cleared first, so running this twice would list every port twice.
        Dim i As String

        For Each i In My.Computer.Ports.SerialPortNames
            portChoice.Items.Add(i)
        Next i
    End Sub
    '########################TOGGLE PANELS###########################
    '########################TOGGLE PANELS###########################
    '########################TOGGLE PANELS###########################

    'dims are set and regions toggles
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click 'MOUTH
        ' Every panel button sets PANELX to (580, 10) before placing its panel, so all panels open
        ' at the same spot. Each one then hides every other panel, leaving only the chosen one
        ' visible.
        PANELX.X = 580
        PANELX.Y = 10
        PnlMOUTH.Visible = True
        PnlSOUND.Visible = False
        PnlGESTURES.Visible = False
        PnlMOVES.Visible = False
        PnlCALIBRATE.Visible = False
        PnlQUAD.Visible = False
        PnlMODE.Visible = False
        PnlMOUTH.Location = PANELX
    End Sub

    ''' <summary>
    ''' This is the same show-one, hide-the-rest scheme, with the sound panel as the visible one.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click 'SOUND
        PANELX.X = 580
        PANELX.Y = 10
        PnlSOUND.Visible = True
        PnlMOUTH.Visible = False
        PnlGESTURES.Visible = False
        PnlMOVES.Visible = False
        PnlQUAD.Visible = False
        PnlCALIBRATE.Visible = False
        PnlMODE.Visible = False
        PnlSOUND.Location = PANELX
    End Sub

    ''' <summary>
    ''' This is the same scheme again, showing the gestures panel.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click 'GESTURES
        PANELX.X = 580
        PANELX.Y = 10
        PnlSOUND.Visible = False
        PnlMOUTH.Visible = False
        PnlGESTURES.Visible = True
        PnlMOVES.Visible = False
        PnlQUAD.Visible = False
        PnlCALIBRATE.Visible = False
        PnlMODE.Visible = False
        PnlGESTURES.Location = PANELX
    End Sub

    ''' <summary>
    ''' The moves button hides the five panels that are never its target before it decides between
    ''' the two move panels.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click 'MOVES
        PANELX.X = 580
        PANELX.Y = 10
        PnlSOUND.Visible = False
        PnlMOUTH.Visible = False
        PnlGESTURES.Visible = False
        PnlCALIBRATE.Visible = False
        PnlMODE.Visible = False

        ' The TYPE_QUAD setting chooses between the quad panel and the ordinary moves panel. Both
        ' branches set the visibility of both panels, so if the setting changes between clicks,
        ' the panel shown earlier is still hidden and only one move panel stays visible.
        If My.Settings.TYPE_QUAD = True Then
            PnlQUAD.Visible = True
            PnlMOVES.Visible = False
            PnlQUAD.Location = PANELX
        Else
            PnlMOVES.Visible = True
            PnlQUAD.Visible = False
            PnlMOVES.Location = PANELX
        End If

    End Sub

    ''' <summary>
    ''' This is the same scheme, showing the calibrate panel.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click 'CALIBRATE
        PANELX.X = 580
        PANELX.Y = 10
        PnlSOUND.Visible = False
        PnlMOUTH.Visible = False
        PnlGESTURES.Visible = False
        PnlMOVES.Visible = False
        PnlQUAD.Visible = False
        PnlCALIBRATE.Visible = True
        PnlMODE.Visible = False
        PnlCALIBRATE.Location = PANELX
    End Sub


    'gestures buttons
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ' Gesture buttons pair a move number with the current speed and then send "S" at once,
        ' unlike the held walk buttons. For example, with speed 1000 this sends "M 9 1000" and
        ' then "S".
        data = ""
        TX_data = "M 9 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        data = ""
        TX_data = "M 10 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        data = ""
        TX_data = "M 11 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    ''' <summary>
    ''' The gesture move numbers run from 9 to 20 across these handlers, though not in button-name
    ''' order; this one sends 14.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        data = ""
        TX_data = "M 14 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        data = ""
        TX_data = "M 12 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        data = ""
        TX_data = "M 13 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        data = ""
        TX_data = "M 15 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        data = ""
        TX_data = "M 16 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        data = ""
        TX_data = "M 17 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        data = ""
        TX_data = "M 18 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        data = ""
        TX_data = "M 19 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        data = ""
        TX_data = "M 20 " & speed
        data = TX_data
        Me.sendCommand(TX_data)
        Me.sendCommand("S")
    End Sub


    ''' <summary>
    ''' This second "H" group covers numbers 5 through 13, each sent once and followed by "S".
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        data = ""
        TX_data = "H 5"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        data = ""
        TX_data = "H 6"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        data = ""
        TX_data = "H 7"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        data = ""
        TX_data = "H 8"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        data = ""
        TX_data = "H 9"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        data = ""
        TX_data = "H 10"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        data = ""
        TX_data = "H 11"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        data = ""
        TX_data = "H 12"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        data = ""
        TX_data = "H 13"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    'skills buttons

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' The skill buttons send "K" commands from 3 to 16 in the same send-then-"S" form.
        data = ""
        TX_data = "K 3"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        data = ""
        TX_data = "K 4"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        data = ""
        TX_data = "K 7"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        data = ""
        TX_data = "K 8"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        data = ""
        TX_data = "K 9"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        data = ""
        TX_data = "K 10"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        data = ""
        TX_data = "K 11"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        data = ""
        TX_data = "K 12"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        data = ""
        TX_data = "K 13"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        data = ""
        TX_data = "K 14"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        data = ""
        TX_data = "K 15"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        data = ""
        TX_data = "K 16"
        data = TX_data
        Me.sendCommand(data)
        Me.sendCommand("S")
    End Sub

    'TRIMS
    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click 'SAVE TRIMS
        ' Saving sends the raw trim offsets, not the values shifted by 90 that SendTrims uses, and
        ' it sends no trailing "S".
        data = ""
        ' With arms enabled, two zeros are added in the arm positions. For example, LeftLeg 3,
        ' RightLeg -2, LeftFoot 0 and RightFoot 1 give "C 3 -2 0 1 0 0". Without arms the same
        ' values give "C 3 -2 0 1".
        If My.Settings.TYPE_ARMS = True Then
            TX_data = "C " & LeftLeg & " " & RightLeg & " " & LeftFoot & " " & RightFoot & " 0 0"
        Else
            TX_data = "C " & LeftLeg & " " & RightLeg & " " & LeftFoot & " " & RightFoot
        End If
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click 'UP LEFT FOOT
        ' Each click adds one step to the trim, and the result is held at a ceiling of 20. A click
        ' when the trim is already at 20 keeps it at 20 but still resends the positions.
        LeftFoot = LeftFoot + 1
        If LeftFoot > 20 Then
            LeftFoot = 20
        End If
        LblLEFTFOOT.Text = LeftFoot
        SendTrims()
    End Sub

    ''' <summary>
    ''' Sends every joint position at once, with each trim offset added to 90. VB works out the
    ''' additions before the &amp; joins, so a LeftLeg of -5 becomes "85". With trims limited to
    ''' -20..20, the leg and foot values stay between 70 and 110. With arms enabled, LeftArm and
    ''' RightArm are shifted and added the same way. Because every click resends the full set, the
    ''' robot gets all current values together, not just the joint that changed.
    ''' </summary>
    Private Sub SendTrims()
        data = ""
        If My.Settings.TYPE_ARMS = True Then
            ' For example, with all trims at 0 and arms enabled, this produces "G 90 90 90 90 90
            ' 90".
            TX_data = "G " & 90 + LeftLeg & " " & 90 + RightLeg & " " & 90 + LeftFoot & " " & 90 + RightFoot & " " & 90 + LeftArm & " " & 90 + RightArm
        Else
            TX_data = "G " & 90 + LeftLeg & " " & 90 + RightLeg & " " & 90 + LeftFoot & " " & 90 + RightFoot
        End If
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click 'UP RIGHT FOOT
        RightFoot = RightFoot + 1
        If RightFoot > 20 Then
            RightFoot = 20
        End If
        LblRIGHTFOOT.Text = RightFoot
        SendTrims()
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click 'UP LEFT LEG
        LeftLeg = LeftLeg + 1
        If LeftLeg > 20 Then
            LeftLeg = 20
        End If
        LblLEFTLEG.Text = LeftLeg
        SendTrims()
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click 'UP RIGHT LEG
        RightLeg = RightLeg + 1
        If RightLeg > 20 Then
            RightLeg = 20
        End If
        LblRIGHTLEG.Text = RightLeg
        SendTrims()
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click 'DOWN LEFT FOOT
        ' Down buttons take one step off the trim and hold it at a floor of -20, so the range
        ' around the 90 centre is the same on both sides.
        LeftFoot = LeftFoot - 1
        If LeftFoot < -20 Then
            LeftFoot = -20
        End If
        LblLEFTFOOT.Text = LeftFoot
        SendTrims()
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click 'DOWN RIGHT FOOT
        RightFoot = RightFoot - 1
        If RightFoot < -20 Then
            RightFoot = -20
        End If
        LblRIGHTFOOT.Text = RightFoot
        SendTrims()
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click 'DOWN LEFT LEG
        LeftLeg = LeftLeg - 1
        If LeftLeg < -20 Then
            LeftLeg = -20
        End If
        LblLEFTLEG.Text = LeftLeg
        SendTrims()
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click 'DOWN RIGHT LEG
        RightLeg = RightLeg - 1
        If RightLeg < -20 Then
            RightLeg = -20
        End If
        LblRIGHTLEG.Text = RightLeg
        SendTrims()
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click 'reset trims
        ' Only the four leg and foot trims and their labels go back to 0. No command is sent here,
        ' so the zeroed values reach the robot with the next trim click or save.
        LeftFoot = 0
        LeftLeg = 0
        RightFoot = 0
        RightLeg = 0
        LblLEFTFOOT.Text = LeftFoot
        LblRIGHTFOOT.Text = RightFoot
        LblLEFTLEG.Text = LeftLeg
        LblRIGHTLEG.Text = RightLeg
    End Sub

    'MODE PAGE=====================
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' This is the same show-one scheme, showing the mode panel at PANELX.
        PANELX.X = 580
        PANELX.Y = 10
        PnlMOUTH.Visible = False
        PnlSOUND.Visible = False
        PnlGESTURES.Visible = False
        PnlMOVES.Visible = False
        PnlCALIBRATE.Visible = False
        PnlQUAD.Visible = False
        PnlMODE.Visible = True
        PnlMODE.Location = PANELX
    End Sub
    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        ' Each mode button stores its number, shows it on Button6 as "mode" with the number on a
        ' new line, and sends "J" plus that number. No "S" follows.
        modeButton = 1
        data = ""
        Button6.Text = "mode" & vbLf & modeButton
        data = ""
        data = "J 1"
        Me.sendCommand(data)
    End Sub
    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        modeButton = 2
        data = ""
        Button6.Text = "mode" & vbLf & modeButton
        data = ""
        data = "J 2"
        Me.sendCommand(data)
    End Sub
    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        modeButton = 3
        data = ""
        Button6.Text = "mode" & vbLf & modeButton
        data = ""
        data = "J 3"
        Me.sendCommand(data)
    End Sub
    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        modeButton = 4
        data = ""
        Button6.Text = "mode" & vbLf & modeButton
        data = ""
        data = "J 4"
        Me.sendCommand(data)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Ticking the box sets autoCOMS and shows the automatic port list while hiding the manual
        ' picker, the comms group and the second port label. Unticking does the reverse, so only
        ' one way of choosing a port is visible at a time.
        If (CheckBox1.Checked = True) Then
            autoCOMS = True
            portChoice.Visible = True
            PortMAN.Visible = False
            GroupCOMMS.Visible = False
            LblPORT2.Visible = False
        ElseIf (CheckBox1.Checked = False) Then
            autoCOMS = False
            portChoice.Visible = False
            PortMAN.Visible = True
            GroupCOMMS.Visible = True
            LblPORT2.Visible = True
        End If
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click 'MyTALLEZO HELP
        Help.Show()
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click 'MyTALLEZO DANCE
        dance.Show()
    End Sub


    ''' <summary>
    ''' These held moves, numbered 6 to 13, send only the move number without speed. Like the walk
    ''' buttons, each one stops when the matching MouseUp sends "S".
    ''' </summary>
    Private Sub Button89_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button89.MouseDown
        data = ""
        TX_data = "M 6"
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button89_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button89.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub Button85_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button85.MouseDown
        data = ""
        TX_data = "M 7"
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button85_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button85.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub Button90_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button90.MouseDown
        data = ""
        TX_data = "M 8"
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button90_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button90.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub Button84_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button84.MouseDown
        data = ""
        TX_data = "M 9"
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button84_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button84.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub Button95_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button95.MouseDown
        data = ""
        TX_data = "M 10"
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button95_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button95.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub Button93_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button93.MouseDown
        data = ""
        TX_data = "M 11"
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button93_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button93.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub Button94_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button94.MouseDown
        data = ""
        TX_data = "M 12"
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button94_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button94.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub Button92_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button92.MouseDown
        data = ""
        TX_data = "M 13"
        data = TX_data
        Me.sendCommand(data)
    End Sub

    Private Sub Button92_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button92.MouseUp
        Me.sendCommand("S")
    End Sub

    Private Sub TALLEZO_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize


    End Sub
    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        data = ""
        ' Sends the set time as plain numbers with no zero padding. For example, HRS 7 and MINUTES
        ' 5 send "X 7 5".
        TX_data = "X " & HRS & " " & MINUTES
        data = TX_data
        Me.sendCommand(data)
    End Sub
    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click  'hrs up
        ' Hours wrap from 23 to 0 going up and from 0 to 23 going down. The checks test for
        ' exactly 24 or -1, so they keep HRS in 0..23 only if it starts inside that range.
        HRS = HRS + 1
        If HRS = 24 Then
            HRS = 0
        End If
        Label84.Text = HRS
    End Sub
    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click  'hrs down
        HRS = HRS - 1
        If HRS = -1 Then
            HRS = 23
        End If
        Label84.Text = HRS
    End Sub
    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click  'mins up
        ' Minutes wrap the same way within 0..59. For example, 59 goes up to 0, and 0 goes down to
        ' 59.
        MINUTES = MINUTES + 1
        If MINUTES = 60 Then
            MINUTES = 0
        End If
        Label85.Text = MINUTES
    End Sub
    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click  'mins down
        MINUTES = MINUTES - 1
        If MINUTES = -1 Then
            MINUTES = 59
        End If
        Label85.Text = MINUTES
    End Sub

    Private Sub CboBAUD_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboBAUD.SelectedValueChanged
        ' Both combo handlers write the same "port : baud" text to both labels, so the labels
        ' always show the latest pair whichever box changed last. If one box has no selection yet,
        ' its part appears empty, because & turns Nothing into an empty string.
        Me.LblPORT.Text = Me.PortMAN.SelectedItem & " : " & Me.CboBAUD.SelectedItem
        Me.LblPORT2.Text = Me.PortMAN.SelectedItem & " : " & Me.CboBAUD.SelectedItem
    End Sub

    Private Sub PortMAN_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortMAN.SelectedValueChanged
        Me.LblPORT.Text = Me.PortMAN.SelectedItem & " : " & Me.CboBAUD.SelectedItem
        Me.LblPORT2.Text = Me.PortMAN.SelectedItem & " : " & Me.CboBAUD.SelectedItem
    End Sub

    Private Sub BTNCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCLOSE.Click
        ' Closing only hides the comms group. Unticking CheckBox1 shows it again.
        GroupCOMMS.Visible = False
    End Sub

End Class
