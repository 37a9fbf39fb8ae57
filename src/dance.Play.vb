' Runs a robot dance over TALLEZO.SerialPort1. The Click handler walks through sixteen numbered
' steps, sends each step's move id numberMOVESn times, each followed by "S", and blocks on
' ReadLine until a reply line leaves DANCEFAcknowledgeRX True. DANCEsendCommand writes one
' command, resets both acknowledgment flags first and reads one reply line. In the shown code,
' myShowStringMethod is the only place that sets those flags True. TimeOut is the shared failure
' flag, set by Timer1_Tick or by the Click handler's error handler; a True value seen in a wait
' loop ends the run before the closing "M 0" and "S" commands, while Timer2_Tick counts
' timeremaining down for Label56.
Partial Public Class dance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the steps strictly in order from 1 to 16 and stops at the first timeout, so later steps
    ''' are skipped and the closing commands are not sent. For each move, the wait loop must follow
    ''' the "S" send, because only the flag reset done inside DANCEsendCommand makes that loop wait
    ''' for a fresh acknowledgment.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Timer1 fires TimeOut after 5000 ms. Timer2 drives the on-screen countdown that starts
        ' from the same 5000. Neither ticks while this runs, so a serial read gives up after the
        ' same time.
        Timer1.Interval = 5000
        ' ReadTimeout is assigned only here, so the later Timer1.Interval assignments between
        ' steps change the timer but never the limit on a serial read.
        TALLEZO.SerialPort1.ReadTimeout = Timer1.Interval
        timeremaining = Timer1.Interval
        Timer1.Enabled = True
        Timer2.Enabled = True
        ' TimeOut must be cleared on every run: it stays True after a timed-out run and would
        ' otherwise end the first wait loop right after its first line is read.
        TimeOut = False
        Label55.Text = "START"
        ' Label54 joins the move ids of steps 1 to 8 only, with no separator between them; steps 9
        ' to 16 never appear there.
        Label54.Text = idMOVES1 + idMOVES2 + idMOVES3 + idMOVES4 + idMOVES5 + idMOVES6 + idMOVES7 + idMOVES8
        ' This is checked after the timers are enabled, so they are switched off when this exits.
        If TALLEZO.SerialPort1.IsOpen = False Then
            Timer1.Enabled = False
            Timer2.Enabled = False
            MsgBox(TALLEZO.SerialPort1.PortName + " is not connected")
            Exit Sub
        End If
        ' From here on, errors raised in this method jump to TimedOut. Errors inside
        ' DANCEsendCommand do not reach this handler, because that function has its own handler
        ' and returns quietly.
        On Error GoTo TimedOut
        '******************************************
        'Step1
        '******************************************
        If idMOVES1 > "" Then
            Label55.Text = "STEP1"
            ' Worked example: numberMOVES1 = 3 sends the id and then "S" three times, with a wait
            ' for the acknowledgment after each pair. A count of 0 or less sends nothing for this
            ' step.
            For i As Integer = 1 To numberMOVES1
                DanceData = idMOVES1
                DANCEsendCommand(DanceData)
                ' The second call resets both flags again, so an acknowledgment produced by the
                ' reply to the id is cleared. If the single line read inside this call already
                ' sets DANCEFAcknowledgeRX, the loop below reads nothing.
                DANCEsendCommand("S")
                ' The loop runs until DANCEFAcknowledgeRX is True. Lines of any other form are
                ' read and handed on, and reading continues.
                Do While DANCEFAcknowledgeRX = False
                    ' TimeOut is checked only after ReadLine returns. A silent robot leaves this
                    ' call blocked until SerialPort.ReadLine itself returns or throws its timeout
                    ' exception, which ends the run at TimedOut.
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    ' Invoke runs myD1 with the line synchronously; called from this Click handler
                    ' it runs on the UI thread, so any flag it sets is seen when the While
                    ' condition is checked again.
                    Me.Invoke(myD1, str)
                    ' "WAITING" is set only after a line has arrived, so the label does not change
                    ' while ReadLine is blocked.
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                ' Step N shows "NEXT STEPN" after each move and "NEXT STEP" followed by N+1 once
                ' its closing wait ends; step 1 shows a plain "NEXT STEP" after each move.
                Label55.Text = "NEXT STEP"
            Next

            ' timeremaining goes back to 5000 before each step's closing wait, so the countdown
            ' value restarts for each step rather than running once for the whole dance.
            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            ' After a For loop that ran at least once, the flag is already True and this loop
            ' reads nothing. It reads only when numberMOVES1 is 0 or less and the flag is still
            ' False from an earlier command.
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP2"
        End If

        '******************************************
        'Step2
        '******************************************
        If idMOVES2 > "" Then
            Label55.Text = "STEP2"
            For i As Integer = 1 To numberMOVES2
                DanceData = idMOVES2
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP2"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP3"
        End If

        '******************************************
        'Step3
        '******************************************
        If idMOVES3 > "" Then
            Label55.Text = "STEP3"
            For i As Integer = 1 To numberMOVES3
                DanceData = idMOVES3
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP3"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP4"
        End If

        '******************************************
        'Step4
        '******************************************
        If idMOVES4 > "" Then
            Label55.Text = "STEP4"
            For i As Integer = 1 To numberMOVES4
                DanceData = idMOVES4
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP4"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP5"
        End If

        '******************************************
        'Step5
        '******************************************
        If idMOVES5 > "" Then
            Label55.Text = "STEP5"
            For i As Integer = 1 To numberMOVES5
                DanceData = idMOVES5
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP5"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP6"
        End If

        '******************************************
        'Step6
        '******************************************
        If idMOVES6 > "" Then
            Label55.Text = "STEP6"
            For i As Integer = 1 To numberMOVES6
                DanceData = idMOVES6
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP6"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP7"
        End If

        '******************************************
        'Step7
        '******************************************
        If idMOVES7 > "" Then
            Label55.Text = "STEP7"
            For i As Integer = 1 To numberMOVES7
                DanceData = idMOVES7
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP7"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP8"
        End If

        '******************************************
        'Step8
        '******************************************
        If idMOVES8 > "" Then
            Label55.Text = "STEP8"
            For i As Integer = 1 To numberMOVES8
                DanceData = idMOVES8
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP8"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP9"
        End If

        '******************************************
        'Step9
        '******************************************
        If idMOVES9 > "" Then
            Label55.Text = "STEP9"
            For i As Integer = 1 To numberMOVES9
                DanceData = idMOVES9
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP9"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP10"
        End If

        '******************************************
        'Step10
        '******************************************
        If idMOVES10 > "" Then
            Label55.Text = "STEP10"
            For i As Integer = 1 To numberMOVES10
                DanceData = idMOVES10
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP10"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP11"
        End If

        '******************************************
        'Step11
        '******************************************
        If idMOVES11 > "" Then
            Label55.Text = "STEP11"
            For i As Integer = 1 To numberMOVES11
                DanceData = idMOVES11
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP11"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP12"
        End If

        '******************************************
        'Step12
        '******************************************
        If idMOVES12 > "" Then
            Label55.Text = "STEP12"
            For i As Integer = 1 To numberMOVES12
                DanceData = idMOVES12
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP12"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP13"
        End If

        '******************************************
        'Step13
        '******************************************
        If idMOVES13 > "" Then
            Label55.Text = "STEP13"
            For i As Integer = 1 To numberMOVES13
                DanceData = idMOVES13
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP13"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP14"
        End If

        '******************************************
        'Step14
        '******************************************
        If idMOVES14 > "" Then
            Label55.Text = "STEP14"
            For i As Integer = 1 To numberMOVES14
                DanceData = idMOVES14
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP14"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP15"
        End If

        '******************************************
        'Step15
        '******************************************
        If idMOVES15 > "" Then
            Label55.Text = "STEP15"
            For i As Integer = 1 To numberMOVES15
                DanceData = idMOVES15
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP15"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            Label55.Text = "NEXT STEP16"
        End If

        '******************************************
        'Step16
        '******************************************
        If idMOVES16 > "" Then
            Label55.Text = "STEP16"
            For i As Integer = 1 To numberMOVES16
                DanceData = idMOVES16
                DANCEsendCommand(DanceData)
                DANCEsendCommand("S")
                Do While DANCEFAcknowledgeRX = False
                    Dim str = TALLEZO.SerialPort1.ReadLine
                    Me.Invoke(myD1, str)
                    Label55.Text = "WAITING"
                    If TimeOut Then
                        GoTo exit1
                    End If
                Loop
                Label55.Text = "NEXT STEP16"
            Next

            Timer1.Interval = 5000
            timeremaining = Timer1.Interval
            Do While DANCEFAcknowledgeRX = False
                Dim str = TALLEZO.SerialPort1.ReadLine
                Me.Invoke(myD1, str)
                Label55.Text = "WAITING"
                If TimeOut Then
                    GoTo exit1
                End If
            Loop
            ' Step 16's "DONE" is replaced at once by "FINISHED", since no step follows it.
            Label55.Text = "DONE"
        End If

        ' This point is reached only when no wait loop saw TimeOut and no error jumped to
        ' TimedOut.
        Label55.Text = "FINISHED"
        ' The closing "M 0" and "S" pair has no wait loop, so only the single line read inside
        ' each DANCEsendCommand is taken in before the timers stop.
        DANCEsendCommand("M 0")
        DANCEsendCommand("S")

' Reached on normal completion and on timeout, and both ways the timers stop here. A timeout
' skips the closing "M 0" and "S" commands.
exit1:
        Timer1.Enabled = False
        Timer2.Enabled = False
        ' Only the timeout path changes Label55 here; a completed run keeps showing "FINISHED".
        If TimeOut Then
            Label55.Text = "TIME OUT ERROR"
        End If
        ' Without this Exit Sub, execution would fall into TimedOut and mark every finished run as
        ' timed out.
        Exit Sub

' A serial read that times out, or a port that fails, ends the run as a time out.
TimedOut:
        TimeOut = True
        ' Resume, not GoTo, clears the active error so the code at exit1 runs normally: the timers
        ' stop and "TIME OUT ERROR" is shown.
        Resume exit1
    End Sub

    ''' <summary>
    ''' Sends one command line and reads one reply line, and returns no value, so callers use it
    ''' only for these effects. With the port closed it shows a message and returns without touching
    ''' the flags, so a wait loop that follows sees the flag values from before the call.
    ''' </summary>
    Public Function DANCEsendCommand(ByRef cmd As String)
        If TALLEZO.SerialPort1.IsOpen = False Then
            MsgBox(TALLEZO.SerialPort1.PortName + " is not connected")
            Exit Function
        End If
        ' Both flags are cleared before the write so that a reply to this command is not taken for
        ' the acknowledgment of an earlier one; the wait loops in Button1_Click depend on this
        ' reset.
        DANCEAcknowledgeRX = False
        DANCEFAcknowledgeRX = False
        PicACK.BackColor = Color.LightGray
        PicFACK.BackColor = Color.LightGray
        ' An error in the write, the read or the Invoke jumps to the label just before End
        ' Function, so the function returns quietly. A read timeout here therefore does not end
        ' the run; the caller goes on to its own wait loop.
        On Error GoTo SerialPort_ErrorReceived
        TALLEZO.SerialPort1.Write(cmd)
        TALLEZO.SerialPort1.Write(vbNewLine)
        ' Exactly one line is read, whatever it holds. With the 5000 ms ReadTimeout set in
        ' Button1_Click, a device that does not answer holds this call for that long before the
        ' handler ends it.
        Dim str = TALLEZO.SerialPort1.ReadLine
        Me.Invoke(myD1, str)

        Exit Function
SerialPort_ErrorReceived:
    End Function

    ''' <summary>
    ''' Sets TimeOut, which the wait loops in Button1_Click check after each line. Nothing here
    ''' stops Timer1 or clears the flag; Button1_Click does both.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimeOut = True
    End Sub

    ''' <summary>
    ''' Lowers timeremaining by 1000 on each tick and holds it at 0, so starting from 5000 the label
    ''' shows 4000, 3000, 2000, 1000, 0 and then keeps showing 0.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        timeremaining = timeremaining - 1000
        If timeremaining < 0 Then timeremaining = 0
        Label56.Text = timeremaining
    End Sub

    ''' <summary>
    ''' Handles one reply line. Only lines that start with "&amp;&amp;" are acted on, and then only
    ''' their third character decides the result. Both flags are only ever set True here and cleared
    ''' in DANCEsendCommand.
    ''' </summary>
    Public Sub myShowStringMethod(ByVal myString As String)
        Dim Numchars, P1, P2 As Integer
        Dim oneLine As String
        Numchars = myString.Length
        P2 = myString.IndexOf(" ")
        P2 = P2 - 1
        P1 = myString.IndexOf("%")
        P1 = P1 - 1
        ' Mid is 1-based and does not throw on short input: for "&" it returns "&", which fails
        ' the test, and for "&&" the next Mid returns an empty string, which matches neither
        ' letter.
        oneLine = Mid(myString, 1, 2)
        If oneLine = "&&" Then
            oneLine = Mid(myString, 3, 1)
            ' Example: "&&A ok" has third character "A", so PicACK turns green and
            ' DANCEAcknowledgeRX becomes True. The wait loops do not check this flag.
            If oneLine = "A" Then
                PicACK.BackColor = Color.Green
                DANCEAcknowledgeRX = True
            End If

            ' Example: "&&F" turns PicFACK green and sets DANCEFAcknowledgeRX, which is the
            ' condition that releases every wait loop in Button1_Click.
            If oneLine = "F" Then
                PicFACK.BackColor = Color.Green
                DANCEFAcknowledgeRX = True
            End If
        End If
    End Sub
End Class
