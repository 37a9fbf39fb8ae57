' Lets the user drag picture boxes around the form and drop an image onto one of sixteen target
' slots, and records drawing and measuring gestures into an off-screen bitmap that Pic's Paint
' handler shows. Dragging runs down, move, up, with the OKtomove flag shared between the steps.
' pbxNewZoneDown stores the control's location and the screen mouse position. pbxNewZoneMoved
' shifts the control by how far the mouse has travelled and tests it against the slots, and
' pbxNewZoneUp stops the drag. For drawing, dance_MouseDown anchors both end points and copies the
' buffer with SaveSnapshot, dance_MouseMove moves the second point and keeps the ellipse and
' measure values current, and Pic_Paint copies the buffer to the screen through DrawPicture.
Partial Public Class dance
    Inherits System.Windows.Forms.Form

    'for double buffering

    'variables used for measuring

    Sub pbxNewZoneMoved(ByVal sender As Object, ByVal e As EventArgs)




        ' Only runs between pbxNewZoneDown, which sets OKtomove, and pbxNewZoneUp, which clears
        ' it, so moving the mouse without a press does not move the control.
        If OKtomove = True Then

            ' MousePosition is in screen coordinates, like xx and YY taken at the press, so the
            ' difference is how far the mouse has moved since the press whichever control raises
            ' the event.
            startY = MousePosition.Y
            startX = MousePosition.X

            ' The new top-left is the location at the press plus the mouse travel. Example:
            ' pressed at screen (500,300) with the control at (100,50), and the mouse now at
            ' (530,310), gives (130,60).
            NewY.X = startX - xx + NewX.X
            NewY.Y = startY - YY + NewX.Y

            ' sender is typed Object, so Location and Cursor are resolved at run time and sender
            ' must be a control that has them.
            sender.Location = NewY
            Label1.Text = CNT
            sender.Cursor = Cursors.Hand
            LblX.Text = "X-" & sender.Location.X
            LblY.Text = "Y-" & sender.Location.Y

            ' The drop tests look at newPictureBox(CNT), the box at index CNT, not at sender
            ' itself; once a drop empties that box's image, the tests are skipped on later moves.
            If Not newPictureBox(CNT).Image Is Nothing Then
                ' A hit needs the dragged control's top-left corner to be at most 20 pixels right
                ' of and below the slot's top-left corner, inclusive. Example: slot at (120,45)
                ' and NewY (130,60): 130 lies in 120..140 and 60 in 45..65, so the drop happens.
                If NewY.X >= PctMOVE1.Location.X And NewY.X <= PctMOVE1.Location.X + 20 Then
                    If NewY.Y >= PctMOVE1.Location.Y And NewY.Y <= PctMOVE1.Location.Y + 20 Then
                        ' The image is moved rather than shared: the slot shows it as its
                        ' background and the source box is emptied, then the slot's label and id
                        ' variable take labelSTRING and idSTRING.
                        PctMOVE1.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE1.Text = labelSTRING
                        idMOVES1 = idSTRING
                    End If
                End If

                ' Each following slot gets the same test and transfer, checked in order from 1 to
                ' 16 on every move event.
                If NewY.X >= PctMOVE2.Location.X And NewY.X <= PctMOVE2.Location.X + 20 Then
                    If NewY.Y >= PctMOVE2.Location.Y And NewY.Y <= PctMOVE2.Location.Y + 20 Then
                        PctMOVE2.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing

                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE2.Text = labelSTRING
                        idMOVES2 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE3.Location.X And NewY.X <= PctMOVE3.Location.X + 20 Then
                    If NewY.Y >= PctMOVE3.Location.Y And NewY.Y <= PctMOVE3.Location.Y + 20 Then
                        PctMOVE3.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE3.Text = labelSTRING
                        idMOVES3 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE4.Location.X And NewY.X <= PctMOVE4.Location.X + 20 Then
                    If NewY.Y >= PctMOVE4.Location.Y And NewY.Y <= PctMOVE4.Location.Y + 20 Then
                        PctMOVE4.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE4.Text = labelSTRING
                        idMOVES4 = idSTRING
                    End If
                End If


                If NewY.X >= PctMOVE5.Location.X And NewY.X <= PctMOVE5.Location.X + 20 Then
                    If NewY.Y >= PctMOVE5.Location.Y And NewY.Y <= PctMOVE5.Location.Y + 20 Then
                        PctMOVE5.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE5.Text = labelSTRING
                        idMOVES5 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE6.Location.X And NewY.X <= PctMOVE6.Location.X + 20 Then
                    If NewY.Y >= PctMOVE6.Location.Y And NewY.Y <= PctMOVE6.Location.Y + 20 Then
                        PctMOVE6.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE6.Text = labelSTRING
                        idMOVES6 = idSTRING
                    End If
                End If

                If NewY.X >= PctMOVE7.Location.X And NewY.X <= PctMOVE7.Location.X + 20 Then
                    If NewY.Y >= PctMOVE7.Location.Y And NewY.Y <= PctMOVE7.Location.Y + 20 Then
                        PctMOVE7.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE7.Text = labelSTRING
                        idMOVES7 = idSTRING
                    End If
                End If

                If NewY.X >= PctMOVE8.Location.X And NewY.X <= PctMOVE8.Location.X + 20 Then
                    If NewY.Y >= PctMOVE8.Location.Y And NewY.Y <= PctMOVE8.Location.Y + 20 Then
                        PctMOVE8.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE8.Text = labelSTRING
                        idMOVES8 = idSTRING
                    End If
                End If


                ' Slots 9 to 16 also accept a corner up to 40 pixels above the slot, so the
                ' vertical window is 60 pixels tall; with the slot at Y 200, NewY.Y from 160 to
                ' 220 counts.
                If NewY.X >= PctMOVE9.Location.X And NewY.X <= PctMOVE9.Location.X + 20 Then

                    If NewY.Y >= PctMOVE9.Location.Y - 40 And NewY.Y <= PctMOVE9.Location.Y + 20 Then

                        PctMOVE9.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE9.Text = labelSTRING
                        idMOVES9 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE10.Location.X And NewY.X <= PctMOVE10.Location.X + 20 Then

                    If NewY.Y >= PctMOVE10.Location.Y - 40 And NewY.Y <= PctMOVE10.Location.Y + 20 Then

                        PctMOVE10.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE10.Text = labelSTRING
                        idMOVES10 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE11.Location.X And NewY.X <= PctMOVE11.Location.X + 20 Then
                    If NewY.Y >= PctMOVE11.Location.Y - 40 And NewY.Y <= PctMOVE11.Location.Y + 20 Then
                        PctMOVE11.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE11.Text = labelSTRING
                        idMOVES11 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE12.Location.X And NewY.X <= PctMOVE12.Location.X + 20 Then
                    If NewY.Y >= PctMOVE12.Location.Y - 40 And NewY.Y <= PctMOVE12.Location.Y + 20 Then
                        PctMOVE12.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE12.Text = labelSTRING
                        idMOVES12 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE13.Location.X And NewY.X <= PctMOVE13.Location.X + 20 Then
                    If NewY.Y >= PctMOVE13.Location.Y - 40 And NewY.Y <= PctMOVE13.Location.Y + 20 Then
                        PctMOVE13.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE13.Text = labelSTRING
                        idMOVES13 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE14.Location.X And NewY.X <= PctMOVE14.Location.X + 20 Then
                    If NewY.Y >= PctMOVE14.Location.Y - 40 And NewY.Y <= PctMOVE14.Location.Y + 20 Then
                        PctMOVE14.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE14.Text = labelSTRING
                        idMOVES14 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE15.Location.X And NewY.X <= PctMOVE15.Location.X + 20 Then
                    If NewY.Y >= PctMOVE15.Location.Y - 40 And NewY.Y <= PctMOVE15.Location.Y + 20 Then
                        PctMOVE15.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing
                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE15.Text = labelSTRING
                        idMOVES15 = idSTRING
                    End If
                End If
                If NewY.X >= PctMOVE16.Location.X And NewY.X <= PctMOVE16.Location.X + 20 Then
                    If NewY.Y >= PctMOVE16.Location.Y - 40 And NewY.Y <= PctMOVE16.Location.Y + 20 Then

                        PctMOVE16.BackgroundImage = newPictureBox(CNT).Image
                        newPictureBox(CNT).Image = Nothing

                        Label1.Text = "yes"
                        Label7.Visible = False
                        Label57.Visible = False
                        LblMOVE16.Text = labelSTRING
                        idMOVES16 = idSTRING
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the values pbxNewZoneMoved measures from: the control's location and the screen
    ''' mouse position at the press. They must be set before any move so the first offset is zero.
    ''' </summary>
    Sub pbxNewZoneDown(ByVal sender As Object, ByVal e As EventArgs)
        OKtomove = True

        NewX = sender.Location

        YY = MousePosition.Y
        xx = MousePosition.X


        ' s keeps a reference to the control being dragged.
        s = sender

    End Sub


    ''' <summary>
    ''' Clearing the flag ends the drag; the control stays where the last move event put it.
    ''' </summary>
    Sub pbxNewZoneUp(ByVal sender As Object, ByVal e As EventArgs)
        OKtomove = False


    End Sub

    'for double buffering

    Private Sub SaveSnapshot()
        ' The new buffer takes Pic's current size. The old contents are copied in at (0,0), so if
        ' Pic has changed size they are clipped on the right and bottom, or the extra area is left
        ' blank.
        Dim new_bm As New Bitmap(Pic.Size.Width, Pic.Size.Height)
        ' m_BufferGraphics is left pointing at the new bitmap, so later drawing through it lands
        ' in the buffer that Paint shows. The old Graphics and bitmap are disposed once replaced.
        If Not (m_BufferGraphics Is Nothing) Then m_BufferGraphics.Dispose()
        m_BufferGraphics = Graphics.FromImage(new_bm)
        ' On the first call there is no old buffer, so the new bitmap starts blank.
        If Not (m_BufferBitmap Is Nothing) Then
            m_BufferGraphics.DrawImage(m_BufferBitmap, 0, 0)
            m_BufferBitmap.Dispose()
        End If
        m_BufferBitmap = new_bm
    End Sub
    ''' <summary>
    ''' Draws the buffer unscaled at the top-left of gr. Before the first SaveSnapshot it draws
    ''' nothing.
    ''' </summary>
    Public Sub DrawPicture(ByVal gr As Graphics)
        If Not (m_BufferBitmap Is Nothing) Then
            gr.DrawImage(m_BufferBitmap, 0, 0)
        End If
    End Sub

    ''' <summary>
    ''' Every repaint of Pic shows the buffer, so content drawn into m_BufferBitmap comes back after
    ''' the control is covered and redrawn.
    ''' </summary>
    Private Sub Pic_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Pic.Paint
        DrawPicture(e.Graphics)

    End Sub


    ''' <summary>
    ''' Moves the end point of the shape or measurement being drawn to the mouse, and keeps the
    ''' ellipse's corner and size, which dance_MouseUp draws from, in step with the two points.
    ''' </summary>
    Private Sub dance_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Pic.MouseMove, PctMOVE1.MouseMove
        ' m_Drawing is set by dance_MouseDown; while it is false, move events change nothing.
        If m_Drawing Then
            ' e.X and e.Y are relative to whichever control raised the event (the form, Pic or
            ' PctMOVE1), so points from different sources are in different coordinate spaces.
            m_X2 = e.X
            m_Y2 = e.Y
            ' Min and Abs give a proper rectangle for any drag direction. Example: start (50,80)
            ' and mouse at (20,100) give corner (20,80), width 30 and height 20.
            circleX = Math.Min(m_X1, m_X2)
            circleY = Math.Min(m_Y1, m_Y2)
            circlewidth = Math.Abs(m_X2 - m_X1)
            circleheight = Math.Abs(m_Y2 - m_Y1)
            If measure Then
                measure_X2 = e.X
                measure_Y2 = e.Y
                ' measure_ZX and measure_ZY keep their sign: dragging left or up gives negative
                ' values, e.g. start X 50 and mouse X 20 give -30.
                measure_ZX = measure_X2 - measure_X1
                measure_ZY = measure_Y2 - measure_Y1
            End If
        End If
    End Sub

    ''' <summary>
    ''' The arrow, square and circle modes below do the same setup as this one; if more than one
    ''' flag is set, the steps repeat with the same values.
    ''' </summary>
    Private Sub dance_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Pic.MouseDown
        ' Start drawing.


        If m_DrawingENABLE = True Then
            ' The snapshot is taken before drawing starts so the buffer matches Pic's current
            ' size. Both end points start at the press point, so width and height begin at zero.
            m_Drawing = True
            SaveSnapshot()
            m_X1 = e.X
            m_Y1 = e.Y
            m_X2 = m_X1
            m_Y2 = m_Y1
        End If

        If arrow = True Then
            m_Drawing = True
            SaveSnapshot()
            m_X1 = e.X
            m_Y1 = e.Y
            m_X2 = m_X1
            m_Y2 = m_Y1

        End If


        If square = True Then
            m_Drawing = True
            SaveSnapshot()
            m_X1 = e.X
            m_Y1 = e.Y
            m_X2 = m_X1
            m_Y2 = m_Y1

        End If

        If circle = True Then
            m_Drawing = True
            SaveSnapshot()
            m_X1 = e.X
            m_Y1 = e.Y
            m_X2 = m_X1
            m_Y2 = m_Y1

        End If

        'for measuring
        If measure = True Then
            ' Measuring sets its own start point and zeroes the offsets so a previous
            ' measurement's distance does not carry over; it takes no snapshot.
            m_Drawing = True
            measure_X1 = e.X
            measure_Y1 = e.Y
            measure_X2 = measure_X1
            measure_Y2 = measure_Y1
            measure_ZX = 0
            measure_ZY = 0
        End If

    End Sub
End Class
