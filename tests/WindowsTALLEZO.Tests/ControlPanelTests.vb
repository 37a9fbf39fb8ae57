Imports System.Drawing
Imports System.IO.Ports
Imports System.Reflection

''' <summary>
''' Tests drive the control-panel form through its real controls and check what it shows, which
''' message boxes it raises, and the command strings it sends over the serial port. Each test runs
''' its body inside Run and mostly reaches the form through Panel. A test usually calls Open, which
''' chooses a page and connects, then clicks buttons and passes Expect the strings that should have
''' been sent, in order. Forget appears before the sends a test wants to check. Boxes gathers
''' message-box texts raised while its action runs. The "forms" collection makes these tests share
''' the default form instances.
''' </summary>
<Collection("forms")>
Public Class ControlPanelTests

    ''' <summary>
    ''' Reads the default TALLEZO instance at each call, so a test that calls Open again reads Panel
    ''' again before making assertions.
    ''' </summary>
    Private Shared Function Panel() As WindowsTALLEZO.TALLEZO
        Return Forms.TALLEZO
    End Function

    ''' <summary>
    ''' The order is fixed: Start, then choose the page, then connect, so the page is already set
    ''' when the port opens.
    ''' </summary>
    Private Shared Sub Open(page As Integer)
        Start()
        Choose(page)
        Connect()
    End Sub

    <Fact>
    Public Sub ConnectOpensTheChosenPortAndCloseClosesIt()
        Run(Sub()
                Start()
                Choose(1)
                Dim p = Panel()
                ' The automatic port list must match exactly what SerialPort.GetPortNames reports
                ' on the test machine.
                Assert.Equal(SerialPort.GetPortNames(), p.portChoice.Items.Cast(Of String)())
                Assert.True(p.portChoice.Visible)
                Assert.False(p.PortMAN.Visible)
                ' Unticking the box swaps the automatic list for the manual port picker and shows
                ' the comms group and its label.
                p.CheckBox1.Checked = False
                Assert.False(p.portChoice.Visible)
                Assert.True(p.PortMAN.Visible And p.GroupCOMMS.Visible And p.LblPORT2.Visible)
                p.PortMAN.SelectedItem = Port
                p.CboBAUD.SelectedItem = "115200"
                ' The port and baud are joined as "port : baud", and both labels show the same
                ' text.
                Assert.Equal("COM3 : 115200", p.LblPORT2.Text)
                Assert.Equal("COM3 : 115200", p.LblPORT.Text)
                p.BTNCLOSE.PerformClick()
                Assert.False(p.GroupCOMMS.Visible)
                ' Forget is called before openPort, so the Expect that follows checks only what
                ' connecting sends ("J 4").
                Forget()
                p.openPort.PerformClick()
                Expect("J 4")
                Assert.True(p.SerialPort1.IsOpen)
                Assert.Equal(115200, p.SerialPort1.BaudRate)
                p.closePort.PerformClick()
                Assert.False(p.SerialPort1.IsOpen)
            End Sub)
    End Sub

    <Fact>
    Public Sub ConnectionMistakesAreReported()
        Run(Sub()
                Start()
                Choose(1)
                Forget()
                Dim p = Panel()
                p.CheckBox1.Checked = False
                p.PortMAN.SelectedItem = Port
                ' With no baud chosen, openPort reports "No serial ports are available?" rather
                ' than opening.
                p.CboBAUD.SelectedIndex = -1
                Assert.Equal({"No serial ports are available?"}, Boxes(Sub() p.openPort.PerformClick()))
                p.CboBAUD.SelectedIndex = 0
                p.PortMAN.SelectedItem = "COM9"
                Assert.Equal({"COM9 is Unavailable"}, Boxes(Sub() p.openPort.PerformClick()))
                ' Button7 on a port that is not open raises the not-connected message twice for a
                ' single click.
                Assert.Equal({"COM9 is not connected", "COM9 is not connected"}, Boxes(Sub() p.Button7.PerformClick()))
                Expect()
                Connect()
                Unplug()
                ' Once the port has been connected and then unplugged, Button7 raises no message
                ' box at all.
                Assert.Empty(Boxes(Sub() p.Button7.PerformClick()))
            End Sub)
    End Sub

    <Fact>
    Public Sub WalkButtonsMoveWhileHeld()
        Run(Sub()
                Open(1)
                Dim p = Panel()
                ' Each press sends "M n 1000" and each release sends "S", so the walk lasts only
                ' while the button is held.
                For Each b In {p.Button1, p.Button2, p.Button4, p.Button5}
                    Mouse(b, "MouseDown")
                    Mouse(b, "MouseUp")
                Next
                Expect("M 1 1000", "S", "M 2 1000", "S", "M 3 1000", "S", "M 4 1000", "S")
                Open(4)
                p = Panel()
                ' On page 4 these eight buttons send moves 6 to 13 with no speed field.
                For Each b In {p.Button89, p.Button85, p.Button90, p.Button84, p.Button95, p.Button93, p.Button94, p.Button92}
                    Mouse(b, "MouseDown")
                    Mouse(b, "MouseUp")
                Next
                Expect("M 6", "S", "M 7", "S", "M 8", "S", "M 9", "S", "M 10", "S", "M 11", "S", "M 12", "S", "M 13", "S")
            End Sub)
    End Sub

    <Fact>
    Public Sub SpeedButtonCyclesTheWalkingSpeed()
        Run(Sub()
                Open(1)
                Dim p = Panel()
                ' Each click swaps the button image and moves the speed on: 500, then 1500, then
                ' back to 1000, which the next walk press sends.
                For Each speed In {500, 1500, 1000}
                    Dim before = p.Button18.BackgroundImage
                    p.Button18.PerformClick()
                    Assert.NotSame(before, p.Button18.BackgroundImage)
                    Mouse(p.Button1, "MouseDown")
                    Expect("M 1 " & speed)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ModeButtonCyclesAndModePageSetsTheMode()
        Run(Sub()
                Open(1)
                Dim p = Panel()
                ' Six clicks run the mode 0, 1, 2, 3, 4 and back to 0, so the cycle has five
                ' values. Each click sends "J m" and then "S".
                For Each m In {0, 1, 2, 3, 4, 0}
                    p.Button6.PerformClick()
                    Assert.Equal("mode" & vbLf & m, p.Button6.Text)
                    Expect("J " & m, "S")
                Next
                p.Button51.PerformClick()
                Dim modes = {p.Button76, p.Button77, p.Button78, p.Button79}
                For m = 1 To 4
                    ' The mode page buttons set modes 1 to 4 directly and send "J m" with no
                    ' following "S".
                    modes(m - 1).PerformClick()
                    Assert.Equal("mode" & vbLf & m, p.Button6.Text)
                    Expect("J " & m)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub MovesPanelSendsItsMoves()
        Run(Sub()
                Open(1)
                Dim p = Panel()
                Click(p.Button7, p.moonLeft, p.Button9, p.Button8, p.Button32, p.Button33, p.Button31, p.Button36,
                      p.Button37, p.Button30, p.Button35, p.Button34, p.Button68, p.Button69, p.Button67, p.Button70)
                ' Range(5, 16) gives moves 5 to 20, one for each of the sixteen buttons in click
                ' order.
                Expect(Enumerable.Range(5, 16).SelectMany(Function(n) {"M " & n & " 1000", "S"}).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub GesturesPanelSendsItsGestures()
        Run(Sub()
                Open(1)
                Dim p = Panel()
                p.Button21.PerformClick()
                Click(p.Button12, p.Button13, p.Button11, p.Button10, p.Button23, p.Button22, p.Button24,
                      p.Button25, p.Button27, p.Button26, p.Button28, p.Button29, p.Button71)
                Expect(Enumerable.Range(1, 13).SelectMany(Function(n) {"H " & n, "S"}).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub SoundsPanelSendsItsSounds()
        Run(Sub()
                Open(1)
                Dim p = Panel()
                p.Button20.PerformClick()
                Click(p.Button16, p.Button42, p.Button44, p.Button17, p.Button15, p.Button43, p.Button45, p.Button38,
                      p.Button39, p.Button40, p.Button41, p.Button3, p.Button74, p.Button75, p.Button72, p.Button73)
                ' Button41 and Button3 both send "K 12", so the sixteen buttons cover sounds 2 to
                ' 16.
                Expect({2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 12, 13, 14, 15, 16}.SelectMany(Function(n) {"K " & n, "S"}).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub MouthSendsTheMatrixAndTheScrollText()
        Run(Sub()
                Open(2)
                Dim p = Panel()
                p.Button19.PerformClick()
                ' M2 is clicked twice and goes back to light grey, so only M1 and M30 stay red.
                Click(p.M1, p.M2, p.M30, p.M2)
                Assert.Equal(Color.Red, p.M1.BackColor)
                Assert.Equal(Color.LightGray, p.M2.BackColor)
                p.SEND.PerformClick()
                ' The bits follow the "L 000" prefix. M1 is the first of 30 and M30 the last,
                ' which gives "1", then 28 zeros, then "1".
                Expect("L 0001" & New String("0"c, 28) & "1", "S")
                p.clear.PerformClick()
                Assert.Equal(Color.LightGray, p.M30.BackColor)
                ' Clear turns every cell grey and sends 30 zeros at once, with no "S" after it.
                Expect("L 000" & New String("0"c, 30))
                Hidden(Of TextBox)(p, "TxtSCROLL").Text = "HELLO"
                p.Button99.PerformClick()
                Expect("R HELLO", "S")
                Dim texts = Boxes(Sub() Hidden(Of Button)(p, "BTNHelp").PerformClick())
                Assert.StartsWith("Valid Characters are:", Assert.Single(texts))
            End Sub)
    End Sub

    <Fact>
    Public Sub ScrollTextOverNineCharactersIsRefused()
        Run(Sub()
                Open(2)
                Dim p = Panel()
                p.Button19.PerformClick()
                Hidden(Of TextBox)(p, "TxtSCROLL").Text = "ABCDEFGHIJ"
                ' Ten characters are over the nine-character limit, so nothing is sent.
                Assert.Equal({"No more than 9 limited characters ONLY"}, Boxes(Sub() p.Button99.PerformClick()))
                Expect()
            End Sub)
    End Sub

    <Fact>
    Public Sub TrimButtonsSendEachServoAngleAndSaveSendsTheTrims()
        Run(Sub()
                Open(1)
                Dim p = Panel()
                p.Button49.PerformClick()
                ' Each click sends all angles as 90 plus that servo's trim. Button64 raises servo
                ' 1 to 91, 66 raises servo 2, 59 raises servo 3 and 62 raises servo 4. Then 60, 61
                ' and 63 step servos 3, 4 and 1 back down, and 64 raises servo 1 again. Saving
                ' with Button57 sends the trims 1 1 0 0.
                Click(p.Button64, p.Button66, p.Button59, p.Button62, p.Button60, p.Button61, p.Button63, p.Button64, p.Button57)
                Assert.Equal("1", p.LblLEFTLEG.Text)
                Expect("G 91 90 90 90", "G 91 91 90 90", "G 91 91 91 90", "G 91 91 91 91", "G 91 91 90 91",
                       "G 91 91 90 90", "G 90 91 90 90", "G 91 91 90 90", "C 1 1 0 0")
                ' Button58 sets all four trim labels back to 0, and the next save sends zeros.
                p.Button58.PerformClick()
                Assert.Equal({"0", "0", "0", "0"}, {p.LblLEFTLEG.Text, p.LblRIGHTLEG.Text, p.LblLEFTFOOT.Text, p.LblRIGHTFOOT.Text})
                p.Button57.PerformClick()
                Expect("C 0 0 0 0")
                Open(5)
                p = Panel()
                p.Button49.PerformClick()
                ' Page 5 adds two arm servos. Button96 and Button91 move servo 5 up and back down,
                ' Button88 raises servo 6 and Button65 lowers servo 2, which gives "C 0 -1 0 0 0
                ' 0".
                Click(p.Button96, p.Button88, p.Button91, p.Button65, p.Button57)
                Assert.Equal("0", p.LblLEFTARM.Text)
                Assert.Equal("1", p.LblRIGHTARM.Text)
                Expect("G 90 90 90 90 91 90", "G 90 90 90 90 91 91", "G 90 90 90 90 90 91", "G 90 89 90 90 90 91", "C 0 -1 0 0 0 0")
            End Sub)
    End Sub

    <Fact>
    Public Sub TrimsAreHeldWithinTwenty()
        Run(Sub()
                Open(5)
                Dim p = Panel()
                p.Button49.PerformClick()
                ' 21 raises from 0 stop at 20. Then 41 lowers go from 20 down to -20 and stop
                ' there.
                For i = 1 To 21
                    Click(p.Button59, p.Button88)
                Next
                Assert.Equal({"20", "20"}, {p.LblLEFTFOOT.Text, p.LblRIGHTARM.Text})
                For i = 1 To 41
                    Click(p.Button60, p.Button87)
                Next
                Assert.Equal({"-20", "-20"}, {p.LblLEFTFOOT.Text, p.LblRIGHTARM.Text})
                Forget()
                ' At the floor a further lower still sends the clamped angle, 90 - 20 = 70.
                Click(p.Button60, p.Button87)
                Expect("G 90 90 70 90 90 70", "G 90 90 70 90 90 70")
            End Sub)
    End Sub

    <Fact>
    Public Sub ClockSetSendsTheChosenTime()
        Run(Sub()
                Open(6)
                Dim p = Panel()
                p.Button51.PerformClick()
                ' Hours go up three times and down once (3 - 1 = 2). Minutes go +1, -1, +1, +1 =
                ' 2, so Button80 sends "X 2 2".
                Click(p.Button82, p.Button82, p.Button82, p.Button81, p.Button86, p.Button83, p.Button86, p.Button86)
                Assert.Equal({"2", "2"}, {p.Label84.Text, p.Label85.Text})
                p.Button80.PerformClick()
                Expect("X 2 2")
            End Sub)
    End Sub

    <Fact>
    Public Sub ClockWrapsBothWays()
        Run(Sub()
                Open(6)
                Dim p = Panel()
                p.Button51.PerformClick()
                ' Going down from 0 wraps to 23 hours and 59 minutes, and going up from there
                ' wraps back to 0.
                Click(p.Button81, p.Button83)
                Assert.Equal({"23", "59"}, {p.Label84.Text, p.Label85.Text})
                Click(p.Button82, p.Button86)
                Assert.Equal({"0", "0"}, {p.Label84.Text, p.Label85.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub ColourSlidersShowTheirValuesAndTheButtonSendsThem()
        Run(Sub()
                Open(2)
                Dim p = Panel()
                ' Setting Value raises no Scroll event, so OnScroll is invoked through reflection
                ' to run the form's scroll handlers.
                Dim onScroll = GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance)
                For Each pair In {Tuple.Create(p.HScrollBarRED, 10), Tuple.Create(p.HScrollBarGREEN, 20), Tuple.Create(p.HScrollBarBLUE, 255)}
                    pair.Item1.Value = pair.Item2
                    onScroll.Invoke(pair.Item1, {New ScrollEventArgs(ScrollEventType.ThumbPosition, pair.Item2)})
                Next
                Assert.Equal({"10", "20", "255"}, {p.LabelRED.Text, p.LabelGREEN.Text, Hidden(Of Label)(p, "LabelBLUE").Text})
                p.ButtonRGB.PerformClick()
                Expect("P 10 20 255", "S")
            End Sub)
    End Sub

    <Fact>
    Public Sub JoystickShowsClampedMotorsAndRecentresOnRelease()
        Run(Sub()
                Start()
                Choose(3)
                Dim pad = Panel().PictureBox1
                Dim origin = pad.PointToScreen(New Point(40, 40))
                Cursor.Position = origin
                Mouse(pad, "MouseDown")
                ' A drag of 300 right and 300 up leaves the pad at (220, 0), so its position is
                ' held inside the area. The motor labels then read L -100 and R 0.
                Cursor.Position = New Point(origin.X + 300, origin.Y - 300)
                Mouse(pad, "MouseMove")
                Assert.Equal(New Point(220, 0), pad.Location)
                Assert.Equal({"L -100", "R 0"}, {Panel().Label104.Text, Panel().Label105.Text})
                Cursor.Position = New Point(origin.X - 400, origin.Y + 150)
                Mouse(pad, "MouseMove")
                Assert.Equal({"L 100", "R -20"}, {Panel().Label104.Text, Panel().Label105.Text})
                ' On release the pad goes back to (114, 99) and both motors read 0.
                Mouse(pad, "MouseUp")
                Assert.Equal(New Point(114, 99), pad.Location)
                Assert.Equal({"L 0", "R 0"}, {Panel().Label104.Text, Panel().Label105.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub ReportsShowDistanceBatteryAndAcknowledgements()
        Run(Sub()
                Open(1)
                Dim p = Panel()
                Answers()
                Assert.Equal(Color.Green, p.PicACK.BackColor)
                ' Sending a command greys the acknowledgement lights on both the panel and the
                ' dance form, and the next answers turn them green again.
                p.Button14.PerformClick()
                Expect("D", "S")
                Dim lights = {p.PicACK, p.PicFACK, Forms.dance.PicACK, Forms.dance.PicFACK}
                Assert.All(lights, Sub(l) Assert.Equal(Color.LightGray, l.BackColor))
                Answers()
                Assert.Equal(" 42cm", p.rangetext.Text)
                Assert.All(lights, Sub(l) Assert.Equal(Color.Green, l.BackColor))
                p.Button47.PerformClick()
                Expect("B")
                Answers()
                Assert.Equal(" 87 %", p.LabelBATT.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachPanelButtonShowsItsPanelAloneAtThePanelSpot()
        Run(Sub()
                Start()
                Choose(2)
                Dim p = Panel()
                Dim panels() As Panel = {p.PnlMOVES, p.PnlSOUND, p.PnlGESTURES, p.PnlMOUTH, p.PnlCALIBRATE, p.PnlMODE, p.PnlQUAD}
                Dim buttons = {p.Button46, p.Button20, p.Button21, p.Button19, p.Button49, p.Button51}
                ' Buttons are clicked from last to first, so each click must also hide the panel
                ' shown by the one before. PnlQUAD has no button here and must stay hidden.
                For i = 5 To 0 Step -1
                    buttons(i).PerformClick()
                    Dim shown = i
                    Assert.Equal(Enumerable.Range(0, 7).Select(Function(k) k = shown), panels.Select(Function(x) x.Visible))
                    Assert.Equal(New Point(580, 10), panels(i).Location)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitOrClosingTheWindowClosesThePortAndShowsTheStartScreen()
        Run(Sub()
                ' Both the Exit button and closing the window directly must close the port and
                ' show the start screen again.
                For Each useExit In {True, False}
                    Open(1)
                    Dim p = Panel()
                    Dim port = p.SerialPort1
                    If useExit Then p.BTNExit.PerformClick() Else p.Close()
                    Assert.False(port.IsOpen)
                    Assert.True(Forms.Index.Visible)
                Next
            End Sub)
    End Sub
End Class
