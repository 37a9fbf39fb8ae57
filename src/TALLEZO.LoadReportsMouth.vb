' Sets up a robot control form and exchanges line-based text commands with the robot over
' SerialPort1. On load it hides every sub-panel, then shows controls for whichever TYPE_ model
' flag is set in My.Settings. Button handlers build command strings in the shared fields data and
' TX_data and pass them to sendCommand, most of them followed by a separate "S". Thirty toggle
' buttons, M1 to M30, each keep an on/off flag and a 0/1 digit, and SEND and clear join those
' digits into an "L 000" frame. Each received line is read on the port's thread and handed to the
' UI thread through Invoke, where myShowStringMethod decodes "&&" reports into battery, distance
' and acknowledge indicators.
Partial Public Class TALLEZO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads and puts every panel and control into its starting state
    ''' before any port is used. The generic hiding comes first so that the per-model blocks further
    ''' down can re-show only the panels their model needs.
    ''' </summary>
    Private Sub TALLEZO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        GroupCOMMS.Visible = False

        ' modeButton starts at 4 so that the first press of Button6 wraps it to 0. The caption is
        ' set here by hand because Button6_Click is not run during load.
        modeButton = 4
        Button6.Text = "mode" & vbLf & "4"

        PnlARMS.Visible = False
        PanelNEOPIXEL.Visible = False

        ' From here to the end of the method, any runtime error makes execution carry on with the
        ' next statement. A failure in port enumeration or in any later assignment is therefore
        ' passed over silently, and loading continues.
        On Error Resume Next

        GetSerialPortNames()

        ' Setting index 0 needs at least one item in each list. With an empty list the assignment
        ' raises an error, which the handler above skips, and that box is left with no selection.
        portChoice.SelectedIndex = 0
        PortMAN.SelectedIndex = 0
        CboBAUD.SelectedIndex = 0

        ' TextBox2 starts hidden, but myShowStringMethod still writes every received line into it.
        TextBox1.Visible = False
        TextBox2.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        PnlSOUND.Visible = False
        PnlMOUTH.Visible = False
        PnlGESTURES.Visible = False
        PnlMOVES.Visible = False
        PnlCALIBRATE.Visible = False
        PnlMODE.Visible = False

        PnlQUAD.Visible = False

        ' The acknowledge indicator starts light grey and turns green only when an "&&A" report
        ' arrives.
        PicACK.BackColor = Color.LightGray
        ' Default caption for every model. Only the TITO block below replaces it.
        Label63.Text = "SOUND DETECT"

        Panel1.Visible = False

        'SETS UP WHICH VERSION OF TALLEZO WE ARE TALKING ABOUT AND IS BEING DISPLAYED..
        If My.Settings.TYPE_TALLEZO Then                                           '9
            ' The model blocks are separate If statements, not an ElseIf chain. If more than one
            ' TYPE_ setting is True, each block runs in turn and the later one wins for shared
            ' controls such as Label53, Button48 and the panel visibility. If none is True, only
            ' the generic resets above apply, and Button19 and Button14 keep whatever state they
            ' already had.
            Button19.Enabled = False
            Label53.Text = "TALLEZO"
            Button48.BackgroundImage = My.Resources.TallezoDIY_TALLEZO_PLAIN
            Button14.Enabled = True
            PanelCONTROLS.Visible = True
            PanelJOYSTICK.Visible = False
        End If

        ' Compared with the plain model, PLUS also enables Button19 and shows the NeoPixel panel.
        If My.Settings.TYPE_PLUS Then                                           '10
            Button19.Enabled = True
            Label53.Text = "TALLEZO PLUS"
            Button48.BackgroundImage = My.Resources.TallezoDIY_TALLEZO_PLUS
            Button14.Enabled = True
            PanelCONTROLS.Visible = True
            PanelJOYSTICK.Visible = False
            PanelNEOPIXEL.Visible = True
        End If

        ' ROVER is the only model that hides PanelCONTROLS and shows PanelJOYSTICK instead.
        If My.Settings.TYPE_ROVER Then                                          '11
            Button19.Enabled = True
            Label53.Text = "TALLEZO ROVER"
            Button48.BackgroundImage = My.Resources.TallezoDIY_TALLEZO_WHEELS
            Button14.Enabled = True
            PanelCONTROLS.Visible = False
            PanelJOYSTICK.Visible = True
        End If

        If My.Settings.TYPE_QUAD Then                                           '12
            Button19.Enabled = True
            Label53.Text = "TALLEZO QUADRUPED"
            Button48.BackgroundImage = My.Resources.TallezoDIY_TALLEZO_PLUS
            Button14.Enabled = True
            PanelCONTROLS.Visible = True
            PanelJOYSTICK.Visible = False
        End If

        ' ARMS is the only model that shows PnlARMS. Like PLUS, it also shows the NeoPixel panel.
        If My.Settings.TYPE_ARMS Then                                           '13
            Button19.Enabled = True
            Label53.Text = "TALLEZO WITH ARMS"
            Button48.BackgroundImage = My.Resources.TallezoDIY_TALLEZO_ARMS
            Button14.Enabled = True
            Label63.Text = "SOUND DETECT"
            PanelCONTROLS.Visible = True
            PanelJOYSTICK.Visible = False
            PnlARMS.Visible = True
            PanelNEOPIXEL.Visible = True

        End If

        ' TITO is the only model that disables Button14, shows Panel1 and relabels Label63 to
        ' "CLOCK". Because it is the last block, its settings override those of any earlier block
        ' that was also True.
        If My.Settings.TYPE_TITO Then                                           '14
            Button19.Enabled = True
            Label53.Text = "NEW TITO"
            Button48.BackgroundImage = My.Resources.tito3A
            Button14.Enabled = False
            Label63.Text = "CLOCK"
            Panel1.Visible = True
            PanelCONTROLS.Visible = True
            PanelJOYSTICK.Visible = False
        End If

        ' PerformClick raises Button46's Click event as if the user had pressed it, so whatever
        ' that handler does happens after the model-specific layout is in place.
        Button46.PerformClick()

        ' Every sub-panel is given the same 525-pixel width here, after all the visibility changes
        ' above.
        PnlMOVES.Width = 525
        PnlSOUND.Width = 525
        PnlMOUTH.Width = 525
        PnlQUAD.Width = 525
        PnlGESTURES.Width = 525
        PnlCALIBRATE.Width = 525
        PnlMODE.Width = 525

        ' Automatic port selection is the starting mode. CheckBox1 is ticked and autoCOMS is set,
        ' and to match, the portChoice list is shown while the manual PortMAN list is hidden.
        CheckBox1.Checked = True
        autoCOMS = True

        portChoice.Visible = True
        PortMAN.Visible = False
    End Sub

    ''' <summary>
    ''' When the form closes, it calls the close-port click handler directly, passing closePort as
    ''' sender and a new EventArgs, so the same cleanup runs as when that button is pressed. Only
    ''' after that is the Index form shown again.
    ''' </summary>
    Private Sub TALLEZO_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        closePort_Click(closePort, New System.EventArgs)
        Index.Show()

    End Sub

    ''' <summary>
    ''' Sends motion command 1 as "M 1 " followed by the current speed, then sends "S" as a separate
    ''' command. For example, speed 5 gives "M 1 5" and then "S". data and TX_data are shared
    ''' fields: every handler clears and overwrites them, and the last string built stays in them
    ''' afterwards.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        data = ""

        TX_data = "M 1 " & speed
        data = TX_data

        sendCommand(data)

        sendCommand("S")

    End Sub

    ''' <summary>
    ''' Same two-step pattern as Button1_Click, with motion number 2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        data = ""

        TX_data = "M 2 " & speed
        data = TX_data

        sendCommand(data)

        sendCommand("S")
    End Sub


    ''' <summary>
    ''' SerialPort1 raises this event on a worker thread, not the UI thread, so the line is not
    ''' applied to controls here. ReadLine blocks until the port's NewLine sequence arrives and
    ''' returns the text without it.
    ''' </summary>
    Public Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived

        ' If ReadLine fails, for example on a timeout, its assignment is skipped and indata1 stays
        ' empty. The Invoke below still runs and passes the empty string on.
        On Error Resume Next

        Dim indata1 As String

        ' Me.Invoke runs the delegate myD1 on the UI thread with indata1 as its single argument.
        ' This handler blocks until that call has finished.
        indata1 = ""
        'Read the data in from the serial port and return it as a string to make processing easier

        indata1 = SerialPort1.ReadLine

        'this prevents the thread from freezing up all the soon as it moves back up..
        'think of this delegate as starting a non responsive thread..

        'first argument to the delgate is myString'
        Me.Invoke(myD1, New Object() {indata1})
    End Sub


    'this code has problems with alternating renders. using thread safe code it somehow renders fully each time. I think what is going on is that the string gets read out of the buffer in bytes, and so when it gets to the UI side it is read properly.
    Public Sub myShowStringMethod(ByVal myString As String)

        ' counters
        Dim lengthofstring As Integer
        ' Decodes one received line. A report is "&&", then a one-letter code, then a value lying
        ' between the first space and the first "%". The codes tested are B, D, A and F; any other
        ' letter, and any line without the "&&" prefix, changes nothing except TextBox2.
        Dim positionofspace As Integer
        Dim positionofpercent As Integer
        Dim stringsection As String
        Dim valuesection As String

        ' Every line is shown here, including lines ignored below, so TextBox2 always holds the
        ' most recent raw text.
        TextBox2.Text = myString  'output values 

        lengthofstring = myString.Length    ' find the count of all characters - used for parsing
        ' positionofspace and positionofpercent hold the zero-based IndexOf result minus one.
        ' IndexOf returns -1 when the character is missing, which leaves the value at -2.
        positionofspace = myString.IndexOf(" ")  ' find position of first space 1
        positionofspace = positionofspace - 1
        positionofpercent = myString.IndexOf("%")
        positionofpercent = positionofpercent - 1

        stringsection = Mid(myString, 1, 2)   ' strip off first two characters

        ' Mid clips to the string's length, so an empty or one-character line simply fails this
        ' prefix test.
        If stringsection = "&&" Then
            ' command
            stringsection = Mid(myString, 3, 1)  ' third character is the command

            ' BATTERY REPORT
            If stringsection = "B" Then

                ' Worked example for "&&B 87%": the space is at index 3 and "%" at index 6, giving
                ' adjusted positions 2 and 5 and a length of 3. Mid is one-based, so Mid(s, 4, 3)
                ' takes the space plus "87", giving " 87" with a leading space and " 87 %" in
                ' LabelBATT. Mid needs a non-negative length, so a line without "%" raises an
                ' error at this point.
                valuesection = Mid(myString, 4, positionofpercent - positionofspace)
                Label1.Text = valuesection
                LabelBATT.Text = valuesection & " %"
            End If

            ' DISTANCE REPORT
            If stringsection = "D" Then

                ' Parsed the same way as the battery value, so distance reports also need a "%"
                ' after the number. For "&&D 120%" the length is 6 - 2 = 4, which yields " 120"
                ' and the text " 120cm".
                valuesection = Mid(myString, 4, positionofpercent - positionofspace)
                rangetext.Text = valuesection & "cm"
            End If

            ' ACKNOWLEDGE REPORT
            If stringsection = "A" Then

                ' An acknowledgement colours PicACK green on this form and the matching indicator
                ' on the dance form, and sets AcknowledgeRX to True.
                PicACK.BackColor = Color.Green
                AcknowledgeRX = True
                dance.PicACK.BackColor = Color.Green

            End If


            ' ACKNOWLEDGE REPORT FROM THE FRONT
            If stringsection = "F" Then

                ' Same as "A", but for the separate front acknowledgement flag and its two
                ' indicators.
                PicFACK.BackColor = Color.Green
                FAcknowledgeRX = True
                dance.PicFACK.BackColor = Color.Green

            End If

        End If

    End Sub



    ''' <summary>
    ''' Bound to Button47's Click event, despite the method name. It sends the single command "B"
    ''' and, unlike the motion handlers, no trailing "S".
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click

        data = ""
        TX_data = "B"
        data = TX_data

        sendCommand(data)
    End Sub

    ''' <summary>
    ''' Motion command 3 with the current speed, followed by "S".
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        data = ""

        TX_data = "M 3 " & speed
        data = TX_data

        sendCommand(data)

        sendCommand("S")
    End Sub

    ''' <summary>
    ''' Builds the "L" frame: "L 000" followed by one digit per toggle, M1 to M30 in order, each 1
    ''' when that toggle is red and 0 when grey. For example, with only M1 and M3 on, the frame is
    ''' "L 000101" followed by twenty-seven zeros. "S" is then sent on its own.
    ''' </summary>
    Private Sub SEND_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEND.Click


        data = ""

        TX_data = "L 000" & M1B & M2B & M3B & M4B & M5B & M6B & M7B & M8B & M9B & M10B & M11B & M12B & M13B & M14B & M15B & M16B & M17B & M18B & M19B & M20B & M21B & M22B & M23B & M24B & M25B & M26B & M27B & M28B & M29B & M30B
        data = TX_data

        sendCommand(data)

        sendCommand("S")
    End Sub

    ''' <summary>
    ''' Motion command 4 with the current speed, followed by "S".
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        data = ""

        TX_data = "M 4 " & speed
        data = TX_data

        sendCommand(data)

        sendCommand("S")
    End Sub

    ''' <summary>
    ''' Cycles modeButton through 0, 1, 2, 3, 4 and back to 0. Because Load starts it at 4, the
    ''' first press sends "J 0". The caption uses a line feed to put "mode" and the number on
    ''' separate lines, and "J n" is followed by "S".
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        modeButton = modeButton + 1

        If modeButton = 5 Then
            modeButton = 0
        End If

        data = ""

        Button6.Text = "mode" & vbLf & modeButton
        TX_data = "J " & modeButton
        data = TX_data

        sendCommand(data)

        sendCommand("S")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Switches all thirty toggles off. Every flag is cleared first, so each If below is always
    ''' taken: every button turns light grey and its digit becomes 0. The frame sent is "L 000"
    ''' followed by thirty zeros, and unlike SEND it is not followed by "S".
    ''' </summary>
    Private Sub clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear.Click

        M1A = False
        M2A = False
        M3A = False
        M4A = False
        M5A = False
        M6A = False
        M7A = False
        M8A = False
        M9A = False
        M10A = False

        M11A = False
        M12A = False
        M13A = False
        M14A = False
        M15A = False
        M16A = False
        M17A = False
        M18A = False
        M19A = False
        M20A = False

        M21A = False
        M22A = False
        M23A = False
        M24A = False
        M25A = False
        M26A = False
        M27A = False
        M28A = False
        M29A = False
        M30A = False

        If M1A = False Then
            M1.BackColor = Color.LightGray
            M1B = 0
        End If

        If M2A = False Then
            M2.BackColor = Color.LightGray
            M2B = 0
        End If

        If M3A = False Then
            M3.BackColor = Color.LightGray
            M3B = 0
        End If

        If M4A = False Then
            M4.BackColor = Color.LightGray
            M4B = 0
        End If

        If M5A = False Then
            M5.BackColor = Color.LightGray
            M5B = 0
        End If
        If M6A = False Then
            M6.BackColor = Color.LightGray
            M6B = 0
        End If
        If M7A = False Then
            M7.BackColor = Color.LightGray
            M7B = 0
        End If
        If M8A = False Then
            M8.BackColor = Color.LightGray
            M8B = 0
        End If
        If M9A = False Then
            M9.BackColor = Color.LightGray
            M9B = 0
        End If
        If M10A = False Then
            M10.BackColor = Color.LightGray
            M10B = 0
        End If

        If M11A = False Then
            M11.BackColor = Color.LightGray
            M11B = 0
        End If
        If M12A = False Then
            M12.BackColor = Color.LightGray
            M12B = 0
        End If
        If M13A = False Then
            M13.BackColor = Color.LightGray
            M13B = 0
        End If
        If M14A = False Then
            M14.BackColor = Color.LightGray
            M14B = 0
        End If
        If M15A = False Then
            M15.BackColor = Color.LightGray
            M15B = 0
        End If
        If M16A = False Then
            M16.BackColor = Color.LightGray
            M16B = 0
        End If
        If M17A = False Then
            M17.BackColor = Color.LightGray
            M17B = 0
        End If
        If M18A = False Then
            M18.BackColor = Color.LightGray
            M18B = 0
        End If
        If M19A = False Then
            M19.BackColor = Color.LightGray
            M19B = 0
        End If
        If M20A = False Then
            M20.BackColor = Color.LightGray
            M20B = 0
        End If
        If M21A = False Then
            M21.BackColor = Color.LightGray
            M21B = 0
        End If
        If M22A = False Then
            M22.BackColor = Color.LightGray
            M22B = 0
        End If
        If M23A = False Then
            M23.BackColor = Color.LightGray
            M23B = 0
        End If
        If M24A = False Then
            M24.BackColor = Color.LightGray
            M24B = 0
        End If
        If M25A = False Then
            M25.BackColor = Color.LightGray
            M25B = 0
        End If
        If M26A = False Then
            M26.BackColor = Color.LightGray
            M26B = 0
        End If
        If M27A = False Then
            M27.BackColor = Color.LightGray
            M27B = 0
        End If
        If M28A = False Then
            M28.BackColor = Color.LightGray
            M28B = 0
        End If
        If M29A = False Then
            M29.BackColor = Color.LightGray
            M29B = 0
        End If
        If M30A = False Then
            M30.BackColor = Color.LightGray
            M30B = 0
        End If


        data = ""

        TX_data = "L 000" & M1B & M2B & M3B & M4B & M5B & M6B & M7B & M8B & M9B & M10B & M11B & M12B & M13B & M14B & M15B & M16B & M17B & M18B & M19B & M20B & M21B & M22B & M23B & M24B & M25B & M26B & M27B & M28B & M29B & M30B
        data = TX_data

        sendCommand(data)
    End Sub


    ''' <summary>
    ''' Each toggle flips its flag, then sets its colour and digit from the new value: on is red and
    ''' 1, off is light grey and 0. Both Ifs test the updated flag, so exactly one of them runs.
    ''' Nothing is sent here; the digit reaches the device only when SEND or clear builds the next
    ''' "L" frame. M2 to M30 repeat this pattern with their own flag, button and digit.
    ''' </summary>
    Private Sub M1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M1.Click

        If M1A = False Then
            M1A = True
        Else
            M1A = False
        End If

        If M1A = True Then
            M1.BackColor = Color.Red
            M1B = 1
        End If
        If M1A = False Then
            M1.BackColor = Color.LightGray
            M1B = 0
        End If
    End Sub

    ''' <summary>
    ''' M2B becomes the second digit after "L 000" in the frame.
    ''' </summary>
    Private Sub M2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2.Click

        If M2A = False Then
            M2A = True
        Else
            M2A = False
        End If

        If M2A = True Then
            M2.BackColor = Color.Red
            M2B = 1
        End If
        If M2A = False Then
            M2.BackColor = Color.LightGray
            M2B = 0
        End If
    End Sub

    Private Sub M3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M3.Click

        If M3A = False Then
            M3A = True
        Else
            M3A = False
        End If

        If M3A = True Then
            M3.BackColor = Color.Red
            M3B = 1
        End If
        If M3A = False Then
            M3.BackColor = Color.LightGray
            M3B = 0
        End If
    End Sub

    Private Sub M4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M4.Click

        If M4A = False Then
            M4A = True
        Else
            M4A = False
        End If

        If M4A = True Then
            M4.BackColor = Color.Red
            M4B = 1
        End If
        If M4A = False Then
            M4.BackColor = Color.LightGray
            M4B = 0
        End If

    End Sub

    Private Sub M5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M5.Click

        If M5A = False Then
            M5A = True
        Else
            M5A = False
        End If

        If M5A = True Then
            M5.BackColor = Color.Red
            M5B = 1
        End If
        If M5A = False Then
            M5.BackColor = Color.LightGray
            M5B = 0
        End If
    End Sub

    Private Sub M6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M6.Click

        If M6A = False Then
            M6A = True
        Else
            M6A = False
        End If

        If M6A = True Then
            M6.BackColor = Color.Red
            M6B = 1
        End If
        If M6A = False Then
            M6.BackColor = Color.LightGray
            M6B = 0
        End If
    End Sub

    Private Sub M7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M7.Click

        If M7A = False Then
            M7A = True
        Else
            M7A = False
        End If

        If M7A = True Then
            M7.BackColor = Color.Red
            M7B = 1
        End If
        If M7A = False Then
            M7.BackColor = Color.LightGray
            M7B = 0
        End If
    End Sub

    Private Sub M8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M8.Click

        If M8A = False Then
            M8A = True
        Else
            M8A = False
        End If

        If M8A = True Then
            M8.BackColor = Color.Red
            M8B = 1
        End If
        If M8A = False Then
            M8.BackColor = Color.LightGray
            M8B = 0
        End If

    End Sub

    Private Sub M9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M9.Click

        If M9A = False Then
            M9A = True
        Else
            M9A = False
        End If

        If M9A = True Then
            M9.BackColor = Color.Red
            M9B = 1
        End If
        If M9A = False Then
            M9.BackColor = Color.LightGray
            M9B = 0
        End If
    End Sub

    Private Sub M10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M10.Click

        If M10A = False Then
            M10A = True
        Else
            M10A = False
        End If

        If M10A = True Then
            M10.BackColor = Color.Red
            M10B = 1
        End If
        If M10A = False Then
            M10.BackColor = Color.LightGray
            M10B = 0
        End If
    End Sub

    Private Sub M11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M11.Click

        If M11A = False Then
            M11A = True
        Else
            M11A = False
        End If

        If M11A = True Then
            M11.BackColor = Color.Red
            M11B = 1
        End If
        If M11A = False Then
            M11.BackColor = Color.LightGray
            M11B = 0
        End If
    End Sub

    Private Sub M12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M12.Click
        If M12A = False Then
            M12A = True
        Else
            M12A = False
        End If

        If M12A = True Then
            M12.BackColor = Color.Red
            M12B = 1
        End If
        If M12A = False Then
            M12.BackColor = Color.LightGray
            M12B = 0
        End If
    End Sub

    Private Sub M13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M13.Click

        If M13A = False Then
            M13A = True
        Else
            M13A = False
        End If

        If M13A = True Then
            M13.BackColor = Color.Red
            M13B = 1
        End If
        If M13A = False Then
            M13.BackColor = Color.LightGray
            M13B = 0
        End If
    End Sub

    Private Sub M14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M14.Click

        If M14A = False Then
            M14A = True
        Else
            M14A = False
        End If

        If M14A = True Then
            M14.BackColor = Color.Red
            M14B = 1
        End If
        If M14A = False Then
            M14.BackColor = Color.LightGray
            M14B = 0
        End If
    End Sub

    ''' <summary>
    ''' M15B becomes the fifteenth digit of the frame, after "L 000" and M1B to M14B.
    ''' </summary>
    Private Sub M15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M15.Click

        If M15A = False Then
            M15A = True
        Else
            M15A = False
        End If

        If M15A = True Then
            M15.BackColor = Color.Red
            M15B = 1
        End If
        If M15A = False Then
            M15.BackColor = Color.LightGray
            M15B = 0
        End If
    End Sub

    Private Sub M16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M16.Click

        If M16A = False Then
            M16A = True
        Else
            M16A = False
        End If

        If M16A = True Then
            M16.BackColor = Color.Red
            M16B = 1
        End If
        If M16A = False Then
            M16.BackColor = Color.LightGray
            M16B = 0
        End If
    End Sub

    Private Sub M17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M17.Click

        If M17A = False Then
            M17A = True
        Else
            M17A = False
        End If

        If M17A = True Then
            M17.BackColor = Color.Red
            M17B = 1
        End If
        If M17A = False Then
            M17.BackColor = Color.LightGray
            M17B = 0
        End If
    End Sub

    Private Sub M18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M18.Click

        If M18A = False Then
            M18A = True
        Else
            M18A = False
        End If

        If M18A = True Then
            M18.BackColor = Color.Red
            M18B = 1
        End If
        If M18A = False Then
            M18.BackColor = Color.LightGray
            M18B = 0
        End If
    End Sub

    Private Sub M19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M19.Click

        If M19A = False Then
            M19A = True
        Else
            M19A = False
        End If

        If M19A = True Then
            M19.BackColor = Color.Red
            M19B = 1
        End If
        If M19A = False Then
            M19.BackColor = Color.LightGray
            M19B = 0
        End If
    End Sub

    Private Sub M20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M20.Click

        If M20A = False Then
            M20A = True
        Else
            M20A = False
        End If

        If M20A = True Then
            M20.BackColor = Color.Red
            M20B = 1
        End If
        If M20A = False Then
            M20.BackColor = Color.LightGray
            M20B = 0
        End If
    End Sub

    Private Sub M21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M21.Click

        If M21A = False Then
            M21A = True
        Else
            M21A = False
        End If

        If M21A = True Then
            M21.BackColor = Color.Red
            M21B = 1
        End If
        If M21A = False Then
            M21.BackColor = Color.LightGray
            M21B = 0
        End If

    End Sub

    Private Sub M22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M22.Click

        If M22A = False Then
            M22A = True
        Else
            M22A = False
        End If

        If M22A = True Then
            M22.BackColor = Color.Red
            M22B = 1
        End If
        If M22A = False Then
            M22.BackColor = Color.LightGray
            M22B = 0
        End If
    End Sub

    Private Sub M23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M23.Click

        If M23A = False Then
            M23A = True
        Else
            M23A = False
        End If

        If M23A = True Then
            M23.BackColor = Color.Red
            M23B = 1
        End If
        If M23A = False Then
            M23.BackColor = Color.LightGray
            M23B = 0
        End If
    End Sub

    Private Sub M24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M24.Click

        If M24A = False Then
            M24A = True
        Else
            M24A = False
        End If

        If M24A = True Then
            M24.BackColor = Color.Red
            M24B = 1
        End If
        If M24A = False Then
            M24.BackColor = Color.LightGray
            M24B = 0
        End If
    End Sub

    Private Sub M25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M25.Click

        If M25A = False Then
            M25A = True
        Else
            M25A = False
        End If

        If M25A = True Then
            M25.BackColor = Color.Red
            M25B = 1
        End If
        If M25A = False Then
            M25.BackColor = Color.LightGray
            M25B = 0
        End If
    End Sub

    Private Sub M26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M26.Click

        If M26A = False Then
            M26A = True
        Else
            M26A = False
        End If

        If M26A = True Then
            M26.BackColor = Color.Red
            M26B = 1
        End If
        If M26A = False Then
            M26.BackColor = Color.LightGray
            M26B = 0
        End If
    End Sub

    Private Sub M27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M27.Click

        If M27A = False Then
            M27A = True
        Else
            M27A = False
        End If

        If M27A = True Then
            M27.BackColor = Color.Red
            M27B = 1
        End If
        If M27A = False Then
            M27.BackColor = Color.LightGray
            M27B = 0
        End If
    End Sub

    Private Sub M28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M28.Click

        If M28A = False Then
            M28A = True
        Else
            M28A = False
        End If

        If M28A = True Then
            M28.BackColor = Color.Red
            M28B = 1
        End If
        If M28A = False Then
            M28.BackColor = Color.LightGray
            M28B = 0
        End If
    End Sub


    Private Sub M29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M29.Click

        If M29A = False Then
            M29A = True
        Else
            M29A = False
        End If

        If M29A = True Then
            M29.BackColor = Color.Red
            M29B = 1
        End If
        If M29A = False Then
            M29.BackColor = Color.LightGray
            M29B = 0
        End If
    End Sub

    ''' <summary>
    ''' M30B is the last digit of the frame, which is built in the fixed order M1B to M30B.
    ''' </summary>
    Private Sub M30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M30.Click

        If M30A = False Then
            M30A = True
        Else
            M30A = False
        End If

        If M30A = True Then
            M30.BackColor = Color.Red
            M30B = 1
        End If
        If M30A = False Then
            M30.BackColor = Color.LightGray
            M30B = 0
        End If
    End Sub

    ''' <summary>
    ''' Motion command 6 with the current speed, followed by "S". The next three handlers use motion
    ''' numbers 7, 5 and 8 in the same way.
    ''' </summary>
    Private Sub moonLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moonLeft.Click

        data = ""

        TX_data = "M 6 " & speed
        data = TX_data

        sendCommand(data)

        sendCommand("S")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        data = ""
        TX_data = "M 7 " & speed
        data = TX_data

        sendCommand(data)

        sendCommand("S")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        data = ""
        TX_data = "M 5 " & speed
        data = TX_data

        sendCommand(data)
        data = data + "S"

        sendCommand("S")
    End Sub

    ''' <summary>
    ''' Passes TX_data straight to sendCommand. It holds the same string as data, so the bytes sent
    ''' match the other motion handlers.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        data = ""
        TX_data = "M 8 " & speed
        data = TX_data

        sendCommand(TX_data)

        sendCommand("S")
    End Sub

    ''' <summary>
    ''' Sends "H 1" with no speed argument, then "S".
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        data = ""
        TX_data = "H 1"
        data = TX_data

        sendCommand(TX_data)

        sendCommand("S")
    End Sub

End Class
