' Keeps the repeat counts for moves 3 to 16 in step with their labels, and turns a click on a
' sound or gesture palette picture into a new picture box placed on Pic. Each up button raises its
' own numberMOVES counter and caps it at 9. Each down button lowers it and lifts 0 back to 1, and
' the matching label is rewritten after every change. The picture handlers first advance the
' shared CNT index, then build a fresh 80 by 80 PictureBox in that slot, look up a display text
' and a code from the clicked control's Name, and add the box to Pic with the form's mouse
' handlers attached. Because CNT rises before it is used, newPictureBox and the three size arrays
' must be long enough for the new index.
Partial Public Class dance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lowers the repeat count for move 3. A press at 1 gives 0, which is set back to 1, so
    ''' repeated presses stop at 1.
    ''' </summary>
    Private Sub BtnMOVE3down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE3down.Click

        numberMOVES3 -= 1
        If numberMOVES3 = 0 Then numberMOVES3 = 1
        ' The label is rewritten after the clamp, so it shows the corrected value and never the 0
        ' the counter briefly held.
        LblMOVE3times.Text = numberMOVES3

    End Sub

    Private Sub BtnMOVE4up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE4up.Click

        ' A press at 9 gives 10, which is set back to 9.
        numberMOVES4 += 1
        If numberMOVES4 > 9 Then numberMOVES4 = 9
        LblMOVE4times.Text = numberMOVES4

    End Sub
    ''' <summary>
    ''' Like every down handler here, this one tests only for exactly 0, so it relies on the count
    ''' already being 1 or more before the press.
    ''' </summary>
    Private Sub BtnMOVE4down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE4down.Click

        numberMOVES4 -= 1
        If numberMOVES4 = 0 Then numberMOVES4 = 1
        LblMOVE4times.Text = numberMOVES4

    End Sub

    ''' <summary>
    ''' The remaining up and down pairs through move 16 repeat the same clamp, so changing the 1 to
    ''' 9 range means editing every one of them.
    ''' </summary>
    Private Sub BtnMOVE5up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE5up.Click

        numberMOVES5 += 1
        If numberMOVES5 > 9 Then numberMOVES5 = 9
        LblMOVE5times.Text = numberMOVES5

    End Sub
    Private Sub BtnMOVE5down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE5down.Click

        numberMOVES5 -= 1
        If numberMOVES5 = 0 Then numberMOVES5 = 1
        LblMOVE5times.Text = numberMOVES5

    End Sub

    Private Sub BtnMOVE6up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE6up.Click

        numberMOVES6 += 1
        If numberMOVES6 > 9 Then numberMOVES6 = 9
        LblMOVE6times.Text = numberMOVES6

    End Sub
    Private Sub BtnMOVE6down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE6down.Click

        numberMOVES6 -= 1
        If numberMOVES6 = 0 Then numberMOVES6 = 1
        LblMOVE6times.Text = numberMOVES6

    End Sub
    Private Sub BtnMOVE7up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE7up.Click

        numberMOVES7 += 1
        If numberMOVES7 > 9 Then numberMOVES7 = 9
        LblMOVE7times.Text = numberMOVES7

    End Sub
    Private Sub BtnMOVE7down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE7down.Click

        numberMOVES7 -= 1
        If numberMOVES7 = 0 Then numberMOVES7 = 1
        LblMOVE7times.Text = numberMOVES7

    End Sub


    Private Sub BtnMOVE8up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE8up.Click

        numberMOVES8 += 1
        If numberMOVES8 > 9 Then numberMOVES8 = 9
        LblMOVE8times.Text = numberMOVES8

    End Sub
    Private Sub BtnMOVE8down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE8down.Click

        numberMOVES8 -= 1
        If numberMOVES8 = 0 Then numberMOVES8 = 1
        LblMOVE8times.Text = numberMOVES8

    End Sub

    Private Sub BtnMOVE9up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE9up.Click

        numberMOVES9 += 1
        If numberMOVES9 > 9 Then numberMOVES9 = 9
        LblMOVE9times.Text = numberMOVES9

    End Sub
    Private Sub BtnMOVE9down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE9down.Click

        numberMOVES9 -= 1
        If numberMOVES9 = 0 Then numberMOVES9 = 1
        LblMOVE9times.Text = numberMOVES9

    End Sub

    ''' <summary>
    ''' Move 10 keeps its own counter and label, and nothing in these handlers links one move's
    ''' count to another's.
    ''' </summary>
    Private Sub BtnMOVE10up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE10up.Click

        numberMOVES10 += 1
        If numberMOVES10 > 9 Then numberMOVES10 = 9
        LblMOVE10times.Text = numberMOVES10

    End Sub
    Private Sub BtnMOVE10down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE10down.Click

        numberMOVES10 -= 1
        If numberMOVES10 = 0 Then numberMOVES10 = 1
        LblMOVE10times.Text = numberMOVES10

    End Sub

    Private Sub BtnMOVE11up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE11up.Click

        numberMOVES11 += 1
        If numberMOVES11 > 9 Then numberMOVES11 = 9
        LblMOVE11times.Text = numberMOVES11

    End Sub
    Private Sub BtnMOVE11down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE11down.Click

        numberMOVES11 -= 1
        If numberMOVES11 = 0 Then numberMOVES11 = 1
        LblMOVE11times.Text = numberMOVES11

    End Sub

    Private Sub BtnMOVE12up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE12up.Click

        numberMOVES12 += 1
        If numberMOVES12 > 9 Then numberMOVES12 = 9
        LblMOVE12times.Text = numberMOVES12

    End Sub
    Private Sub BtnMOVE12down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE12down.Click

        numberMOVES12 -= 1
        If numberMOVES12 = 0 Then numberMOVES12 = 1
        LblMOVE12times.Text = numberMOVES12

    End Sub

    Private Sub BtnMOVE13up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE13up.Click

        numberMOVES13 += 1
        If numberMOVES13 > 9 Then numberMOVES13 = 9
        LblMOVE13times.Text = numberMOVES13

    End Sub
    Private Sub BtnMOVE13down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE13down.Click

        numberMOVES13 -= 1
        If numberMOVES13 = 0 Then numberMOVES13 = 1
        LblMOVE13times.Text = numberMOVES13

    End Sub

    Private Sub BtnMOVE14up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE14up.Click

        numberMOVES14 += 1
        If numberMOVES14 > 9 Then numberMOVES14 = 9
        LblMOVE14times.Text = numberMOVES14

    End Sub
    Private Sub BtnMOVE14down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE14down.Click

        numberMOVES14 -= 1
        If numberMOVES14 = 0 Then numberMOVES14 = 1
        LblMOVE14times.Text = numberMOVES14

    End Sub

    Private Sub BtnMOVE15up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE15up.Click

        numberMOVES15 += 1
        If numberMOVES15 > 9 Then numberMOVES15 = 9
        LblMOVE15times.Text = numberMOVES15

    End Sub
    Private Sub BtnMOVE15down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE15down.Click

        numberMOVES15 -= 1
        If numberMOVES15 = 0 Then numberMOVES15 = 1
        LblMOVE15times.Text = numberMOVES15

    End Sub

    Private Sub BtnMOVE16up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE16up.Click

        numberMOVES16 += 1
        If numberMOVES16 > 9 Then numberMOVES16 = 9
        LblMOVE16times.Text = numberMOVES16

    End Sub
    ''' <summary>
    ''' From 2 a press gives 1, and from 1 a press gives 0, which becomes 1 again.
    ''' </summary>
    Private Sub BtnMOVE16down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE16down.Click

        numberMOVES16 -= 1
        If numberMOVES16 = 0 Then numberMOVES16 = 1
        LblMOVE16times.Text = numberMOVES16

    End Sub
    ''' <summary>
    ''' A single handler serves all fourteen sound palette pictures, and the sender's Name alone
    ''' decides which texts the new box gets.
    ''' </summary>
    Private Sub PicSOHOOH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSOHOOHa.Click, PicSCUDDLYa.Click, PicSFART3a.Click, PicSFART1a.Click, PicSFART2a.Click, PicSSURPRISEa.Click, PicSSADa.Click, PicSSLEEPINGa.Click, PicSCONFUSEDa.Click, PicSMODE1a.Click, PicSSHAPPYa.Click, PicSOHOOH2a.Click, PicSHAPPYSHORTa.Click, PicSHAPPYa.Click

        ' scalepic is reset to 1 for every new box.
        scalepic = 1

        ' s holds the clicked control so that its Image and Name can be read below, and it stays
        ' set after the handler returns.
        s = sender

        ' CNT goes up before the new box is stored, so each click fills the next slot and the
        ' boxes placed earlier keep their own slots.
        CNT = CNT + 1

        newPictureBox(CNT) = New PictureBox

        ' The new box shows the palette picture's image, stretched to 80 by 80 by the SizeMode set
        ' further down.
        newPictureBox(CNT).Image = s.Image
        newPictureBox(CNT).Height = 80
        newPictureBox(CNT).Width = 80
        ' Each name matches at most one of these tests, and a sender whose name matches none
        ' leaves labelSTRING as the previous placement set it.
        If s.Name = "PicSOHOOHa" Then labelSTRING = "OHOOH"
        If s.Name = "PicSCONFUSEDa" Then labelSTRING = "CONFUSED"
        If s.Name = "PicSCUDDLYa" Then labelSTRING = "CUDDLY"
        If s.Name = "PicSFART1a" Then labelSTRING = "FART 1"
        If s.Name = "PicSFART2a" Then labelSTRING = "FART 2"
        If s.Name = "PicSFART3a" Then labelSTRING = "FART 3"
        If s.Name = "PicSHAPPYa" Then labelSTRING = "HAPPY"
        If s.Name = "PicSHAPPYSHORTa" Then labelSTRING = "HAPPY SHORT"
        If s.Name = "PicSMODE1a" Then labelSTRING = "MODE 1"
        If s.Name = "PicSOHOOH2a" Then labelSTRING = "OHOOH 2"
        If s.Name = "PicSSADa" Then labelSTRING = "SAD"
        If s.Name = "PicSSHAPPYa" Then labelSTRING = "S HAPPY"
        If s.Name = "PicSSLEEPINGa" Then labelSTRING = "SLEEPING"
        If s.Name = "PicSSURPRISEa" Then labelSTRING = "SURPRISE"

        ' idSTRING is chosen from the same name, so a click on PicSSADa, for example, sets
        ' labelSTRING to SAD and idSTRING to K 11.
        If s.Name = "PicSOHOOHa" Then idSTRING = "K 4"
        If s.Name = "PicSCONFUSEDa" Then idSTRING = "K 12"
        If s.Name = "PicSCUDDLYa" Then idSTRING = "K 6"
        If s.Name = "PicSFART1a" Then idSTRING = "K 13"
        If s.Name = "PicSFART2a" Then idSTRING = "K 14"
        If s.Name = "PicSFART3a" Then idSTRING = "K 15"
        If s.Name = "PicSHAPPYa" Then idSTRING = "K 8"
        If s.Name = "PicSHAPPYSHORTa" Then idSTRING = "K 10"
        If s.Name = "PicSMODE1a" Then idSTRING = "K 16"
        If s.Name = "PicSOHOOH2a" Then idSTRING = "K 5"
        If s.Name = "PicSSADa" Then idSTRING = "K 11"
        If s.Name = "PicSSHAPPYa" Then idSTRING = "K 9"
        If s.Name = "PicSSLEEPINGa" Then idSTRING = "K 7"
        If s.Name = "PicSSURPRISEa" Then idSTRING = "K 3"

        ' After every placement from this handler, these three flags end with sound on and the
        ' other two off.
        sound = True
        movement = False
        gesture = False

        newPictureBox(CNT).SizeMode = PictureBoxSizeMode.StretchImage
        newPictureBox(CNT).Visible = True
        newPictureBox(CNT).BorderStyle = BorderStyle.None

        newPictureBox(CNT).BackColor = Color.Transparent
        newPictureBox(CNT).BringToFront()
        ' Tag stores CNT, which is the box's slot in newPictureBox and in the three size arrays
        ' filled next.
        newPictureBox(CNT).Tag = CNT
        ' At the same index, the size arrays record the starting 80 by 80 and a size value of 100.
        sPictureBoxHeight(CNT) = newPictureBox(CNT).Height
        sPictureBoxWidth(CNT) = newPictureBox(CNT).Width
        sPictureBoxSize(CNT) = 100


        ' Every new box starts at 625, 250 in Pic's coordinates, so boxes placed one after another
        ' stack on top of each other until they are moved.
        NewX.X = 625
        NewX.Y = 250
        newPictureBox(CNT).Location = NewX
        ' Adding the box to Pic makes it a child of Pic, and its location is measured against Pic
        ' from then on.
        Pic.Controls.Add(newPictureBox(CNT))
        ' The cursor's screen position at the moment of the click is kept in YY and xx.
        YY = MousePosition.Y
        xx = MousePosition.X
        ' Sound and gesture copies share the same click, mouse move, down and up handlers.
        AddHandler newPictureBox(CNT).MouseClick, AddressOf Me.pbxNewZoneClicked
        AddHandler newPictureBox(CNT).MouseMove, AddressOf Me.pbxNewZoneMoved
        AddHandler newPictureBox(CNT).MouseDown, AddressOf Me.pbxNewZoneDown
        AddHandler newPictureBox(CNT).MouseUp, AddressOf Me.pbxNewZoneUp

        Label7.Visible = True

        ' Each placement flips drag, so false becomes true and true becomes false, and two
        ' placements in a row leave it as it was.
        If drag = True Then
            drag = False
        ElseIf drag = False Then
            drag = True
        End If


    End Sub
    ''' <summary>
    ''' This follows the same steps as the sound handler, except for the gesture codes and
    ''' Label57 also being shown.
    ''' </summary>
    Private Sub PicGHAPPY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGCONFUSED.Click, PicGMAGIC.Click, PicGFART.Click, PicGWAVE.Click, PicGLOVE.Click, PicGHAPPY.Click, PicGFRETFUL.Click, PicGANGRY.Click, PicGFAIL.Click, PicGSAD.Click, PicGSHAPPY.Click, PicGSLEEPING.Click, PicGVICTORY.Click


        scalepic = 1

        s = sender

        CNT = CNT + 1

        newPictureBox(CNT) = New PictureBox

        newPictureBox(CNT).Image = s.Image
        newPictureBox(CNT).Height = 80
        newPictureBox(CNT).Width = 80
        ' Thirteen gesture pictures share this handler, and as with sounds, a name that matches
        ' none of the tests keeps the previous labelSTRING and idSTRING.
        If s.Name = "PicGCONFUSED" Then labelSTRING = "CONFUSED"
        If s.Name = "PicGMAGIC" Then labelSTRING = "MAGIC"
        If s.Name = "PicGFART" Then labelSTRING = "FART"
        If s.Name = "PicGWAVE" Then labelSTRING = "WAVE"
        If s.Name = "PicGLOVE" Then labelSTRING = "LOVE"
        If s.Name = "PicGHAPPY" Then labelSTRING = "HAPPY"
        If s.Name = "PicGFRETFUL" Then labelSTRING = "FRETFUL"
        If s.Name = "PicGANGRY" Then labelSTRING = "ANGRY"
        If s.Name = "PicGFAIL" Then labelSTRING = "FAIL"
        If s.Name = "PicGSAD" Then labelSTRING = "SAD"
        If s.Name = "PicGSHAPPY" Then labelSTRING = "S HAPPY"
        If s.Name = "PicGSLEEPING" Then labelSTRING = "SLEEPING"
        If s.Name = "PicGVICTORY" Then labelSTRING = "VICTORY"

        ' For example, PicGWAVE gives labelSTRING WAVE and idSTRING H 11, so gesture codes start
        ' with H where the sound handler's start with K.
        If s.Name = "PicGCONFUSED" Then idSTRING = "H 6"
        If s.Name = "PicGMAGIC" Then idSTRING = "H 10"
        If s.Name = "PicGFART" Then idSTRING = "H 5"
        If s.Name = "PicGWAVE" Then idSTRING = "H 11"
        If s.Name = "PicGLOVE" Then idSTRING = "H 7"
        If s.Name = "PicGHAPPY" Then idSTRING = "H 1"
        If s.Name = "PicGFRETFUL" Then idSTRING = "H 9"
        If s.Name = "PicGANGRY" Then idSTRING = "H 8"
        If s.Name = "PicGFAIL" Then idSTRING = "H 13"
        If s.Name = "PicGSAD" Then idSTRING = "H 3"
        If s.Name = "PicGSHAPPY" Then idSTRING = "H 2"
        If s.Name = "PicGSLEEPING" Then idSTRING = "H 4"
        If s.Name = "PicGVICTORY" Then idSTRING = "H 12"

        ' These lines set the same flag values as the sound handler: sound on, movement and
        ' gesture off.
        sound = True
        movement = False
        gesture = False

        newPictureBox(CNT).SizeMode = PictureBoxSizeMode.StretchImage
        newPictureBox(CNT).Visible = True
        newPictureBox(CNT).BorderStyle = BorderStyle.None

        newPictureBox(CNT).BackColor = Color.Transparent
        newPictureBox(CNT).BringToFront()
        ' As in the sound handler, Tag and the size arrays share the CNT index, which keeps all
        ' four matched for this box.
        newPictureBox(CNT).Tag = CNT
        sPictureBoxHeight(CNT) = newPictureBox(CNT).Height
        sPictureBoxWidth(CNT) = newPictureBox(CNT).Width
        sPictureBoxSize(CNT) = 100

        ' Gesture boxes start at the same 625, 250 as sound boxes and can cover them there.
        NewX.X = 625
        NewX.Y = 250
        newPictureBox(CNT).Location = NewX
        Pic.Controls.Add(newPictureBox(CNT))
        YY = MousePosition.Y
        xx = MousePosition.X
        AddHandler newPictureBox(CNT).MouseClick, AddressOf Me.pbxNewZoneClicked
        AddHandler newPictureBox(CNT).MouseMove, AddressOf Me.pbxNewZoneMoved
        AddHandler newPictureBox(CNT).MouseDown, AddressOf Me.pbxNewZoneDown
        AddHandler newPictureBox(CNT).MouseUp, AddressOf Me.pbxNewZoneUp

        Label7.Visible = True
        ' Only this handler shows Label57, while the sound handler shows Label7 alone.
        Label57.Visible = True

        ' The drag flip is the same here, so placing sound and gesture pictures in turn also flips
        ' drag each time.
        If drag = True Then
            drag = False
        ElseIf drag = False Then
            drag = True
        End If

    End Sub

End Class
