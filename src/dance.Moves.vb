' Handles the movement palette: clicking one of five movement pictures copies its image into a new
' 80 by 80 picture box on the Pic surface, sets a display label and an "M n" id for that movement,
' and marks the pending item as a movement. Clicks elsewhere on the form or surface clear the drag
' flag, and loading hides two labels until a first figure is added.
Partial Public Class dance
    Inherits System.Windows.Forms.Form

    ' Movement Related

    Private Sub PicJUMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicJUMP.Click, PicBEND.Click, PicJITTER.Click _
, PicFLAPPING.Click, PicSWING.Click

        'below code describes how figure is selected by user when it is clicked upon

        scalepic = 1
        s = sender
        ' CNT is incremented before use, so each click fills the next slot of newPictureBox and of
        ' the size arrays, and earlier figures keep their slots.
        CNT = CNT + 1
        newPictureBox(CNT) = New PictureBox

        newPictureBox(CNT).Image = s.Image
        newPictureBox(CNT).Height = 80
        newPictureBox(CNT).Width = 80

        ' The five handled controls have distinct names, so exactly one branch matches; an
        ' unmatched name would leave labelSTRING from the previous click.
        If s.Name = "PicJITTER" Then

            labelSTRING = "JITTER"

        End If
        If s.Name = "PicJUMP" Then

            labelSTRING = "JUMP"

        End If
        If s.Name = "PicBEND" Then

            labelSTRING = "BEND"

        End If
        If s.Name = "PicFLAPPING" Then

            labelSTRING = "FLAPPING"

        End If
        If s.Name = "PicSWING" Then

            labelSTRING = "SWING"

        End If

        'ID's sent to arduino are according to filenames on SD card

        If s.Name = "PicJITTER" Then

            idSTRING = "M 19"

        End If
        If s.Name = "PicJUMP" Then

            idSTRING = "M 11"

        End If
        If s.Name = "PicBEND" Then

            idSTRING = "M 15"

        End If
        If s.Name = "PicFLAPPING" Then

            idSTRING = "M 12"

        End If
        If s.Name = "PicSWING" Then

            idSTRING = "M 8"

        End If

        ' Only one of the three kind flags is set, so later code can tell that this item is a
        ' movement rather than a sound or gesture.
        sound = False
        movement = True
        gesture = False

        'Sets all the properties of the newPictureBox
        newPictureBox(CNT).SizeMode = PictureBoxSizeMode.StretchImage
        newPictureBox(CNT).Visible = True
        newPictureBox(CNT).BorderStyle = BorderStyle.None
        newPictureBox(CNT).BackColor = Color.Transparent
        newPictureBox(CNT).BringToFront()
        ' The Tag holds the slot index, so a handler given only the sender can find this figure's
        ' entries in the size arrays.
        newPictureBox(CNT).Tag = CNT
        sPictureBoxHeight(CNT) = newPictureBox(CNT).Height
        sPictureBoxWidth(CNT) = newPictureBox(CNT).Width
        sPictureBoxSize(CNT) = 100
        NewX.X = 625
        NewX.Y = 250
        newPictureBox(CNT).Location = NewX
        Pic.Controls.Add(newPictureBox(CNT))
        YY = MousePosition.Y
        xx = MousePosition.X

        ' Handlers for pictureboxes added on to the surface, these are used to move figures on the surface
        AddHandler newPictureBox(CNT).MouseClick, AddressOf pbxNewZoneClicked
        AddHandler newPictureBox(CNT).MouseMove, AddressOf pbxNewZoneMoved
        AddHandler newPictureBox(CNT).MouseDown, AddressOf pbxNewZoneDown
        AddHandler newPictureBox(CNT).MouseUp, AddressOf pbxNewZoneUp

        Label7.Visible = True
        Label57.Visible = True

        ' This just flips drag, so a first palette click turns it on and a second one turns it
        ' off.
        If drag = True Then
            drag = False

        ElseIf drag = False Then
            drag = True

        End If


    End Sub
    Private Sub dance_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles _
Me.MouseClick, Pic.MouseClick
        ' Clicking empty form or surface always ends drag mode.
        If drag = True Then
            drag = False
        End If
    End Sub
    Sub pbxNewZoneClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        ' Clicking a placed figure also ends drag mode and selects picture moving over label
        ' moving; the button branches below do nothing.
        drag = False
        MovePicture = True
        MoveLabel = False

        If e.Button = Windows.Forms.MouseButtons.Right And sender.Name = "PictureBox243" Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
        End If
    End Sub
    Private Sub dance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'adds double buffering on the surface, this is done to avoid lag
        Timer1.Enabled = False
        Timer2.Enabled = False
        SaveSnapshot()
        Me.DoubleBuffered = True
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        ' Both labels stay hidden until the first figure is created.
        Label7.Visible = False
        Label57.Visible = False
    End Sub
End Class
