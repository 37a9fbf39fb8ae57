' Resets the form's sixteen move slots and removes one picture box chosen by CNT. Button3's
' handler returns each slot's picture, caption and repeat count to their starting values, then
' blanks the matching idMOVES strings so that all slot state is cleared together. Button5's
' handler disposes one entry of newPictureBox and hides two labels. The class also declares a
' delegate type for methods that take one String.
Partial Public Class dance
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The sixteen slots are written out one by one rather than in a loop, so any slot that is
    ''' added or renumbered needs its own block here and its own idMOVES line below.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        ''CLEAR PICTURES AND LABELS
        PctMOVE1.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE1.Text = "EMPTY"
        ' The count restarts at 1, not 0. The next line shows it through implicit number-to-string
        ' conversion, so a reset slot displays "1".
        numberMOVES1 = 1
        LblMOVE1times.Text = numberMOVES1

        PctMOVE2.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE2.Text = "EMPTY"
        numberMOVES2 = 1
        LblMOVE2times.Text = numberMOVES2


        PctMOVE3.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE3.Text = "EMPTY"
        numberMOVES3 = 1
        LblMOVE3times.Text = numberMOVES3

        PctMOVE4.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE4.Text = "EMPTY"
        numberMOVES4 = 1
        LblMOVE4times.Text = numberMOVES4

        PctMOVE5.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE5.Text = "EMPTY"
        numberMOVES5 = 1
        LblMOVE5times.Text = numberMOVES5

        PctMOVE6.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE6.Text = "EMPTY"
        numberMOVES6 = 1
        LblMOVE6times.Text = numberMOVES6

        PctMOVE7.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE7.Text = "EMPTY"
        numberMOVES7 = 1
        LblMOVE7times.Text = numberMOVES7

        PctMOVE8.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE8.Text = "EMPTY"
        numberMOVES8 = 1
        LblMOVE8times.Text = numberMOVES8

        PctMOVE9.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE9.Text = "EMPTY"
        numberMOVES9 = 1
        LblMOVE9times.Text = numberMOVES9

        PctMOVE10.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE10.Text = "EMPTY"
        numberMOVES10 = 1
        LblMOVE10times.Text = numberMOVES10

        PctMOVE11.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE11.Text = "EMPTY"
        numberMOVES11 = 1
        LblMOVE11times.Text = numberMOVES11

        PctMOVE12.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE12.Text = "EMPTY"
        numberMOVES12 = 1
        LblMOVE12times.Text = numberMOVES12

        PctMOVE13.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE13.Text = "EMPTY"
        numberMOVES13 = 1
        LblMOVE13times.Text = numberMOVES13

        PctMOVE14.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE14.Text = "EMPTY"
        numberMOVES14 = 1
        LblMOVE14times.Text = numberMOVES14

        PctMOVE15.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE15.Text = "EMPTY"
        numberMOVES15 = 1
        LblMOVE15times.Text = numberMOVES15

        PctMOVE16.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
        LblMOVE16.Text = "EMPTY"
        numberMOVES16 = 1
        LblMOVE16times.Text = numberMOVES16

        ''Clear Data
        idMOVES1 = ""
        idMOVES2 = ""
        idMOVES3 = ""
        idMOVES4 = ""
        idMOVES5 = ""
        idMOVES6 = ""
        idMOVES7 = ""
        idMOVES8 = ""
        idMOVES9 = ""
        idMOVES10 = ""
        idMOVES11 = ""
        idMOVES12 = ""
        idMOVES13 = ""
        idMOVES14 = ""
        idMOVES15 = ""
        idMOVES16 = ""

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        ' Dispose releases the control and removes it from its parent's Controls, so it disappears
        ' from the form. CNT must be a valid index into newPictureBox when the button is clicked,
        ' or this line throws.
        newPictureBox(CNT).Dispose()

        ' The two labels are hidden only after the dispose succeeds. If the line above throws,
        ' they stay visible.
        Label7.Visible = False
        Label57.Visible = False


    End Sub

    ''' <summary>
    ''' This delegate is a nested type of dance, so outside code names it dance.myMethodDelegate.
    ''' Any Sub with a single String parameter matches it.
    ''' </summary>
    Public Delegate Sub myMethodDelegate(ByVal [text] As String)

End Class
