' Forms event handlers that drive a device over text commands. Dragging PictureBox1 moves it
' inside a 0–220 by 0–200 area and mixes its position into left and right motor values clamped to
' ±100. Releasing the mouse snaps it back to the centre and zeroes both motors. MouseDown must
' come first because it sets OKtomove and records the starting box and mouse positions that
' MouseMove reads. Other handlers step the arm trims within ±20 and send them with SendTrims, or
' send RGB and scrolling-text commands through sendCommand, each followed by a separate "S"
' command.
Partial Public Class TALLEZO
    Inherits System.Windows.Forms.Form


    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sends the motor command built from speed, then "S", in the same two-step pattern as the
        ' RGB and text buttons.
        data = "" : TX_data = "M 1 " & speed : data = TX_data : sendCommand(data)
        sendCommand("S")

    End Sub
    Sub pbxNewZoneMoved(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseMove
        If OKtomove Then

            startY = MousePosition.Y 'create value to mouse position on Y
            startX = MousePosition.X 'create value to mouse position on X
            ' New location is the box's location at MouseDown plus the mouse travel since then,
            ' e.g. start (114,99) with the mouse moved +10,−5 gives (124,94).
            NewY.X = startX - xx + NewX.X
            NewY.Y = startY - YY + NewX.Y

            ' Clamping and moving only happen for PictureBox1, so the drag area stays 0–220 in X
            ' and 0–200 in Y.
            If sender.Name = "PictureBox1" Then
                If NewY.X < 0 Then NewY.X = 0  '          restrains picture to boundary of box
                If NewY.X > 220 Then NewY.X = 220
                If NewY.Y < 0 Then NewY.Y = 0
                If NewY.Y > 200 Then NewY.Y = 200

                sender.Location = NewY
            End If

            sender.Cursor = Cursors.Hand 'vis change
            LblX.Text = "X-" & sender.Location.X  'this displays the top left corner x variable
            LblY.Text = "Y-" & sender.Location.Y  ' :                  Y

            ' Mixing example: at (220,200) temp is 420, left is 200−220 = −20 and right is 420−220
            ' = 200, clamped to 100. At (0,0) left is 0 and right is −220, clamped to −100.
            temp = sender.Location.Y + sender.Location.X   ' in the sender container, locationPoint has both X and Y variables returned. So forming a sum of the 2 to get new Y
            leftMOTOR = sender.Location.Y - sender.Location.X  ' new Y MINUS X gives the speed difference between the motors
            rightMOTOR = temp - 220                 'above numbers can be changed''
            If leftMOTOR > 100 Then leftMOTOR = 100
            If leftMOTOR < -100 Then leftMOTOR = -100
            If rightMOTOR > 100 Then rightMOTOR = 100
            If rightMOTOR < -100 Then rightMOTOR = -100

            Label104.Text = "L " & leftMOTOR
            Label105.Text = "R " & rightMOTOR
        End If
    End Sub
    Sub pbxNewZoneDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseDown
        OKtomove = True
        ' Captures the box position and the screen mouse position before any MouseMove, because
        ' MouseMove measures movement from these values.
        NewX = sender.location    'these next 3 lines just position the value of locations before mousemove occurs.
        YY = MousePosition.Y
        xx = MousePosition.X
        s = sender
    End Sub
    Sub pbxNewZoneUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseUp
        OKtomove = False ' turn off the move

        If sender.Name = "PictureBox1" Then
            ' Snaps back to (114,99). The motors are zeroed directly below rather than derived
            ' from this position, which would give −15 and −7.
            NewY.x = 114 'destination position           'reset to middle position
            NewY.y = 99
            sender.Location = NewY 'reSETS to values
        End If
        leftMOTOR = 0
        rightMOTOR = 0

        Label104.Text = "L " & leftMOTOR
        Label105.Text = "R " & rightMOTOR

    End Sub
    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        ' Each click steps the trim by 1 and clamps it at 20. SendTrims then sends the full set of
        ' trims, not just this one.
        LeftArm = LeftArm + 1
        If LeftArm > 20 Then LeftArm = 20
        LblLEFTARM.Text = LeftArm
        Call SendTrims() 'sends all the trims to the device
    End Sub


    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        RightArm = RightArm + 1
        If RightArm > 20 Then RightArm = 20
        LblRIGHTARM.Text = RightArm
        Call SendTrims()

    End Sub


    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        LeftArm = LeftArm - 1
        ' Lower trim limit is −20, mirroring the +20 cap on the increment buttons.
        If LeftArm < -20 Then LeftArm = -20

        LblLEFTARM.Text = LeftArm

        Call SendTrims()

    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        RightArm = RightArm - 1
        If RightArm < -20 Then RightArm = -20
        LblRIGHTARM.Text = RightArm


        Call SendTrims()
    End Sub
    Private Sub HScrollBarBLUE_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarBLUE.Scroll
        ' The scroll handlers only update the labels. Nothing is sent until ButtonRGB is clicked.
        LabelBLUE.Text = HScrollBarBLUE.Value
    End Sub

    Private Sub HScrollBarGREEN_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarGREEN.Scroll
        LabelGREEN.Text = HScrollBarGREEN.Value
    End Sub

    Private Sub HScrollBarRED_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarRED.Scroll
        LabelRED.Text = HScrollBarRED.Value
    End Sub

    Private Sub ButtonRGB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRGB.Click
        ' Builds a space-separated command such as "P 255 0 10" from the three scroll bar values.
        data = "" : TX_data = "P " & HScrollBarRED.Value & " " & HScrollBarGREEN.Value & " " & HScrollBarBLUE.Value : data = TX_data : sendCommand(data)
        sendCommand("S")

    End Sub
    Private Sub BTNExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNExit.Click
        Me.Close()
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        ' Text of up to 9 characters is accepted and longer text is rejected before anything is
        ' sent. Characters are not checked against the help list.
        If Len(TxtSCROLL.Text) > 9 Then
            MsgBox("No more than 9 limited characters ONLY", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Sends e.g. "R HELLO", then "S".
        data = "" : TX_data = "R " & TxtSCROLL.Text : data = TX_data : sendCommand(data)
        sendCommand("S")
    End Sub

    Private Sub TxtSCROLL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSCROLL.TextChanged
    End Sub

    Private Sub BTNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNHelp.Click
        MsgBox("Valid Characters are: 0 - 9   A - Z (capitals)  'SPACE'  : ; < >  =  ", MsgBoxStyle.Information, AcceptButton)
    End Sub

    ''' <summary>
    ''' Delegate type for a method taking one string.
    ''' </summary>
    Public Delegate Sub myMethodDelegate(ByVal text As String)
End Class
