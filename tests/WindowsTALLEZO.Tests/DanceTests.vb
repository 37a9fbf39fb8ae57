Imports System.Drawing

''' <summary>
''' Joins the "forms" collection, whose fixture calls Finish after every test class has run, killing
''' the robot process that Connect starts.
''' </summary>
<Collection("forms")>
Public Class DanceTests

    ''' <summary>Opens the dance screen from the control panel, connected to the stand-in or not.</summary>
    Private Shared Function OpenDance(connected As Boolean) As WindowsTALLEZO.dance
        ' Start clears the default form instances, so each test begins with new screens and not
        ' ones left over from an earlier test.
        Start()
        Choose(1)
        ' Connect opens the panel's serial port on COM3 and consumes the "J 4" line the robot
        ' receives, so later Expect calls see only what the dance screen sends.
        If connected Then Connect()
        Forms.TALLEZO.Button52.PerformClick()
        ' The default instance is returned because the test then checks that this same instance is
        ' visible.
        Return Forms.dance
    End Function

    ''' <summary>Clicks an icon, as the user does, and gives back the copy it puts on the stage.</summary>
    Private Shared Function Pick(d As WindowsTALLEZO.dance, icon As PictureBox) As PictureBox
        Mouse(icon, "Click")
        ' The newest copy is read from newPictureBox at index CNT; DeleteRemovesTheLastCopy also
        ' relies on that slot holding the last copy made.
        Return d.newPictureBox(d.CNT)
    End Function

    ''' <summary>Drags the copy with the real mouse until its corner lies 5 pixels into the slot.</summary>
    Private Shared Sub Drop(copy As PictureBox, target As PictureBox)
        ' The grip is at (10, 10) inside the copy, the same point that Mouse puts in its
        ' MouseEventArgs, so the event position and the screen cursor agree.
        Dim grip = copy.PointToScreen(New Point(10, 10))
        Cursor.Position = grip
        Mouse(copy, "MouseDown")
        ' The cursor moves by the offset from the copy to the slot plus 5. For example, copy.Left
        ' 100, target.Left 300 and grip.X 500 give 705, a move of 205, so a copy that follows the
        ' cursor ends at 305, which is 5 pixels inside the slot.
        Cursor.Position = New Point(grip.X + target.Left + 5 - copy.Left, grip.Y + target.Top + 5 - copy.Top)
        Mouse(copy, "MouseMove")
        ' The drop happens on MouseUp, after MouseMove has placed the copy over the slot.
        Mouse(copy, "MouseUp")
    End Sub

    <Fact>
    Public Sub DanceButtonOpensTheDanceScreenAndExitClosesIt()
        ' Run executes the test body on the form thread and rethrows any failure, so the asserts
        ' fail the test.
        Run(Sub()
                Dim d = OpenDance(False)
                Assert.True(d.Visible)
                d.BTNExit.PerformClick()
                Assert.True(d.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub PickedIconsOfEachKindDropOntoSlotsWithNameAndPicture()
        Run(Sub()
                Dim d = OpenDance(False)
                ' Each tuple holds the icon, the target slot's picture and label, and the name the
                ' label should show. The three icons come from different groups and go to slots 1,
                ' 2 and 10.
                Dim picks = {Tuple.Create(d.PicJUMP, d.PctMOVE1, d.LblMOVE1, "JUMP"),
                             Tuple.Create(d.PicSCONFUSEDa, d.PctMOVE2, d.LblMOVE2, "CONFUSED"),
                             Tuple.Create(d.PicGHAPPY, d.PctMOVE10, d.LblMOVE10, "HAPPY")}
                For Each p In picks
                    Dim copy = Pick(d, p.Item1)
                    Assert.Same(d.Pic, copy.Parent)
                    Assert.Same(p.Item1.Image, copy.Image)
                    ' Label7 appears as soon as a copy exists on the stage;
                    ' DeleteRemovesTheLastCopy checks that it hides again.
                    Assert.True(d.Label7.Visible)
                    Drop(copy, p.Item2)
                    ' The slot shows the very same Image object as the icon, as its
                    ' BackgroundImage.
                    Assert.Same(p.Item1.Image, p.Item2.BackgroundImage)
                    Assert.Equal(p.Item4, p.Item3.Text)
                    Assert.Null(copy.Image)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub RepeatsStayWithinOneToNine()
        Run(Sub()
                Dim d = OpenDance(False)
                ' The sixteen per-slot repeat controls are Private, so Hidden reads them through
                ' reflection by name.
                For n = 1 To 16
                    Dim up = Hidden(Of Button)(d, "BtnMOVE" & n & "up")
                    Dim down = Hidden(Of Button)(d, "BtnMOVE" & n & "down")
                    Dim times = Hidden(Of Label)(d, "LblMOVE" & n & "times")
                    ' Starting from 1, eight clicks reach 9; the ninth checks that the count stops
                    ' at 9.
                    For i = 1 To 9
                        up.PerformClick()
                    Next
                    Assert.Equal("9", times.Text)
                    ' From 9, eight clicks reach 1; the ninth checks that the count does not go
                    ' below 1.
                    For i = 1 To 9
                        down.PerformClick()
                    Next
                    Assert.Equal("1", times.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ASlotsClearButtonEmptiesIt()
        Run(Sub()
                Dim d = OpenDance(True)
                Drop(Pick(d, d.PicJUMP), d.PctMOVE3)
                Drop(Pick(d, d.PicBEND), d.PctMOVE4)
                ' Slot 3 is raised to 2 repeats first, so the clear must also reset the count to
                ' "1".
                d.BtnMOVE3up.PerformClick()
                d.BtnMOVE3.PerformClick()
                Assert.Equal({"EMPTY", "1"}, {d.LblMOVE3.Text, d.LblMOVE3times.Text})
                Assert.NotSame(d.PicJUMP.Image, d.PctMOVE3.BackgroundImage)
                Assert.Equal("BEND", d.LblMOVE4.Text)
                d.Button1.PerformClick()
                ' Only slot 4 (BEND) is sent, once, as "M 15" followed by "S"; the closing "M
                ' 0","S" pair ends every play.
                Expect("M 15", "S", "M 0", "S")
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetAllEmptiesEverySlotAndItsCommand()
        Run(Sub()
                Dim d = OpenDance(True)
                Drop(Pick(d, d.PicJUMP), d.PctMOVE1)
                Drop(Pick(d, d.PicGSAD), d.PctMOVE16)
                d.BtnMOVE16up.PerformClick()
                d.Button3.PerformClick()
                Assert.Equal({"EMPTY", "EMPTY", "1"}, {d.LblMOVE1.Text, d.LblMOVE16.Text, d.LblMOVE16times.Text})
                d.Button1.PerformClick()
                ' With every slot reset, play sends only the closing "M 0","S" pair.
                Expect("M 0", "S")
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheLastCopy()
        Run(Sub()
                Dim d = OpenDance(False)
                Dim first = Pick(d, d.PicJUMP)
                Dim last = Pick(d, d.PicSSADa)
                ' Button5 removes only the most recent copy; the earlier one stays on the stage.
                d.Button5.PerformClick()
                Assert.True(last.IsDisposed)
                Assert.DoesNotContain(last, d.Pic.Controls.Cast(Of Control)())
                Assert.Contains(first, d.Pic.Controls.Cast(Of Control)())
                Assert.False(d.Label7.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub PlaySendsEachFilledStepAsOftenAsItsRepeats()
        Run(Sub()
                Dim d = OpenDance(True)
                Drop(Pick(d, d.PicSWING), d.PctMOVE2)
                Drop(Pick(d, d.PicSOHOOHa), d.PctMOVE9)
                d.BtnMOVE2up.PerformClick()
                d.BtnMOVE2up.PerformClick()
                d.BtnMOVE9up.PerformClick()
                d.Button1.PerformClick()
                ' Steps go in slot order. Slot 2, raised twice, has 3 repeats, so "M 8" is sent
                ' three times. Slot 9, raised once, has 2 repeats, so "K 4" is sent twice. Each
                ' command is followed by "S".
                Expect("M 8", "S", "M 8", "S", "M 8", "S", "K 4", "S", "K 4", "S", "M 0", "S")
                Assert.Equal(Color.Green, d.PicFACK.BackColor)
                ' kill -STOP pauses the robot process, so it stops answering, and the next play
                ' has to time out.
                Signal("STOP")
                ' Discarding the input buffer stops earlier answers from satisfying the next play.
                Forms.TALLEZO.SerialPort1.DiscardInBuffer()
                ' This delayed CONT resumes the robot even if the click below never returns.
                Threading.Tasks.Task.Delay(40000).ContinueWith(Sub(t) Signal("CONT"))
                d.Button1.PerformClick()
                Signal("CONT")
                ' A play that gets no answer reports "TIME OUT ERROR" in Label55.
                Assert.Equal("TIME OUT ERROR", d.Label55.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PlayWithThePortClosedSaysItIsNotConnected()
        Run(Sub()
                Dim d = OpenDance(False)
                Drop(Pick(d, d.PicJUMP), d.PctMOVE1)
                Dim port = Forms.TALLEZO.SerialPort1.PortName
                ' Boxes closes each message box on a timer tick; exactly one box, naming the port,
                ' is expected.
                Assert.Equal({port & " is not connected"}, Boxes(Sub() d.Button1.PerformClick()))
            End Sub)
    End Sub
End Class
