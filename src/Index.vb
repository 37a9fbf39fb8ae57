''' <summary>
''' A start screen that pages through six model choices one at a time and opens the TALLEZO form for
''' the one the user picks. Button1 and Button2 move the whichTallezo page back or forward, and each
''' time they show only the button and label of that page's model. Clicking that model's button sets
''' six boolean settings so that only its own flag is True, saves them, hides this form and shows
''' TALLEZO. Help opens a separate form, and Exit saves the settings and ends the application.
''' </summary>
Public Class Index
    ''' <summary>
    ''' Page of the model being shown, from 1 to 6: 1 TALLEZO, 2 PLUS, 3 WHEELED, 4 QUADRUPED, 5
    ''' ARMS, 6 NEW TITO. It starts at 1 to match the controls shown by Index_Load.
    ''' </summary>
    Dim whichTallezo As Integer = 1
    ''' <summary>
    ''' Assigns all six TYPE flags rather than only the new one, so a flag left True by an earlier
    ''' choice or an earlier run is cleared and exactly one model stays selected. Every model button
    ''' follows this same pattern.
    ''' </summary>
    Private Sub BTNTallezo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNTallezo.Click
        My.Settings.TYPE_TALLEZO = True
        My.Settings.TYPE_PLUS = False
        My.Settings.TYPE_ROVER = False
        My.Settings.TYPE_QUAD = False
        My.Settings.TYPE_ARMS = False
        My.Settings.TYPE_TITO = False
        ' Saving before OpenScreen means the chosen flag is already stored by the time TALLEZO is
        ' shown.
        My.Settings.Save()
        OpenScreen()
    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form, including this one if it is hidden, so no form
    ''' needs closing first. Saving here also stores any setting changed while the app ran.
    ''' </summary>
    Private Sub BTNExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNExit.Click
        My.Settings.Save()
        Windows.Forms.Application.Exit()
    End Sub
    Private Sub OpenScreen()
        ' Hiding rather than closing keeps this form and its whichTallezo value alive, so if it is
        ' shown again it returns to the page the user left.
        Me.Hide()
        ' Shows the default instance of TALLEZO, so repeated calls reuse the same form.
        TALLEZO.Show()
    End Sub

    ''' <summary>
    ''' Page 2: same pattern as BTNTallezo_Click, with only TYPE_PLUS set to True.
    ''' </summary>
    Private Sub BTNTallezoPLUS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNTallezoPLUS.Click
        My.Settings.TYPE_TALLEZO = False
        My.Settings.TYPE_PLUS = True
        My.Settings.TYPE_ROVER = False
        My.Settings.TYPE_QUAD = False
        My.Settings.TYPE_ARMS = False
        My.Settings.TYPE_TITO = False
        My.Settings.Save()
        OpenScreen()
    End Sub

    ''' <summary>
    ''' Page 3: this handler is wired to BtnWHEELS and selects the model through the TYPE_ROVER
    ''' flag, not a flag named after WHEELED.
    ''' </summary>
    Private Sub BTNTallezoWHEELED_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWHEELS.Click
        My.Settings.TYPE_TALLEZO = False
        My.Settings.TYPE_PLUS = False
        My.Settings.TYPE_ROVER = True
        My.Settings.TYPE_QUAD = False
        My.Settings.TYPE_ARMS = False
        My.Settings.TYPE_TITO = False
        My.Settings.Save()
        OpenScreen()
    End Sub

    ''' <summary>
    ''' Show is modeless, so this form stays open and usable while Help is visible.
    ''' </summary>
    Private Sub BTNHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNHelp.Click
        Help.Show()
    End Sub

    ''' <summary>
    ''' Shows page 1 on start. This must match the starting value of whichTallezo, or the arrows
    ''' would step from a model that is not shown.
    ''' </summary>
    Private Sub Index_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BTNTallezo.Visible = True
        BTNTallezoPLUS.Visible = False
        BtnWHEELS.Visible = False
        BtnQUAD.Visible = False
        LblTALLEZO.Visible = True
        LblPLUS.Visible = False
        LblWHEELS.Visible = False
        LblQUAD.Visible = False
        BtnARMS.Visible = False
        LblARMS.Visible = False
        BTNTITO.Visible = False
        LblTITO.Visible = False
    End Sub

    ''' <summary>
    ''' Steps back one page. For example, on page 4 it gives 3, so the WHEELED button and label are
    ''' shown. On page 1 it gives 0, which is reset to 1, and page 1 is redrawn.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        whichTallezo = whichTallezo - 1
        ' Clamps at the first page instead of wrapping around to page 6, so the value never falls
        ' below 1.
        If whichTallezo = 0 Then
            whichTallezo = 1
        End If

        ' Each page block sets all twelve controls, so the controls of the previous page are
        ' hidden without tracking which page that was. Because the value is always 1 to 6 here,
        ' only one of these separate If blocks matches.
        If whichTallezo = 1 Then
            BTNTallezo.Visible = True
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = True
            LblPLUS.Visible = False
            LblWHEELS.Visible = False
            LblQUAD.Visible = False
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If
        If whichTallezo = 2 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = True
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = False
            LblPLUS.Visible = True
            LblWHEELS.Visible = False
            LblQUAD.Visible = False
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If

        If whichTallezo = 3 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = True
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = False
            LblPLUS.Visible = False
            LblWHEELS.Visible = True
            LblQUAD.Visible = False
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If

        If whichTallezo = 4 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = True
            LblTALLEZO.Visible = False
            LblPLUS.Visible = False
            LblWHEELS.Visible = False
            LblQUAD.Visible = True
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If
        If whichTallezo = 5 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = False
            LblPLUS.Visible = False
            LblWHEELS.Visible = False
            LblQUAD.Visible = False
            BtnARMS.Visible = True
            LblARMS.Visible = True
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If
        If whichTallezo = 6 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = False
            LblPLUS.Visible = False
            LblWHEELS.Visible = False
            LblQUAD.Visible = False
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = True
            LblTITO.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Steps forward one page. For example, on page 5 it gives 6 and shows the NEW TITO button and
    ''' label. On page 6 it gives 7, which is set back to 6, and page 6 is redrawn.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        whichTallezo = whichTallezo + 1

        ' Clamps at the last page, so the value never rises above 6 and always matches one of the
        ' blocks below.
        If whichTallezo = 7 Then
            whichTallezo = 6
        End If
        ' These six blocks repeat the ones in Button1_Click, and page 1 also repeats Index_Load.
        ' Adding a model means adding a page block to both arrow handlers, raising the 7 and 6
        ' limits, and adding a flag to every model click handler.
        If whichTallezo = 1 Then
            BTNTallezo.Visible = True
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = True
            LblPLUS.Visible = False
            LblWHEELS.Visible = False
            LblQUAD.Visible = False
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If
        If whichTallezo = 2 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = True
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = False
            LblPLUS.Visible = True
            LblWHEELS.Visible = False
            LblQUAD.Visible = False
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If

        If whichTallezo = 3 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = True
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = False
            LblPLUS.Visible = False
            LblWHEELS.Visible = True
            LblQUAD.Visible = False
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If

        If whichTallezo = 4 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = True
            LblTALLEZO.Visible = False
            LblPLUS.Visible = False
            LblWHEELS.Visible = False
            LblQUAD.Visible = True
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If

        If whichTallezo = 5 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = False
            LblPLUS.Visible = False
            LblWHEELS.Visible = False
            LblQUAD.Visible = False
            BtnARMS.Visible = True
            LblARMS.Visible = True
            BTNTITO.Visible = False
            LblTITO.Visible = False
        End If
        If whichTallezo = 6 Then
            BTNTallezo.Visible = False
            BTNTallezoPLUS.Visible = False
            BtnWHEELS.Visible = False
            BtnQUAD.Visible = False
            LblTALLEZO.Visible = False
            LblPLUS.Visible = False
            LblWHEELS.Visible = False
            LblQUAD.Visible = False
            BtnARMS.Visible = False
            LblARMS.Visible = False
            BTNTITO.Visible = True
            LblTITO.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Page 4: same pattern as BTNTallezo_Click, with only TYPE_QUAD set to True.
    ''' </summary>
    Private Sub BtnQUAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQUAD.Click
        My.Settings.TYPE_TALLEZO = False
        My.Settings.TYPE_PLUS = False
        My.Settings.TYPE_ROVER = False
        My.Settings.TYPE_QUAD = True
        My.Settings.TYPE_ARMS = False
        My.Settings.TYPE_TITO = False
        My.Settings.Save()
        OpenScreen()
    End Sub
    Private rs As New Resizer

    Private Sub Index_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Page 5: same pattern as BTNTallezo_Click, with only TYPE_ARMS set to True.
    ''' </summary>
    Private Sub BtnARMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnARMS.Click
        My.Settings.TYPE_TALLEZO = False
        My.Settings.TYPE_PLUS = False
        My.Settings.TYPE_ROVER = False
        My.Settings.TYPE_QUAD = False
        My.Settings.TYPE_ARMS = True
        My.Settings.TYPE_TITO = False
        My.Settings.Save()
        OpenScreen()
    End Sub

    ''' <summary>
    ''' Page 6, the last page reached by Button2: only TYPE_TITO is set to True before TALLEZO is
    ''' shown.
    ''' </summary>
    Private Sub BTNTITO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNTITO.Click
        My.Settings.TYPE_TALLEZO = False
        My.Settings.TYPE_PLUS = False
        My.Settings.TYPE_ROVER = False
        My.Settings.TYPE_QUAD = False
        My.Settings.TYPE_ARMS = False
        My.Settings.TYPE_TITO = True
        My.Settings.Save()
        OpenScreen()
    End Sub
End Class
