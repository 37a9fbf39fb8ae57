Imports System.Reflection
Imports WindowsTALLEZO.My

''' <summary>
''' Joins the "forms" collection so that it shares the form thread's run order and the robot fixture
''' with the other screen tests.
''' </summary>
<Collection("forms")>
Public Class StartScreenTests

    ''' <summary>
    ''' Returns the 1-based number of the start-screen page shown, after asserting that exactly one
    ''' model button is visible and that its matching label is the only visible label; if only
    ''' BtnWHEELS shows, shown is {2} and the result is 3.
    ''' </summary>
    Private Shared Function ShownPage() As Integer
        Dim idx = Forms.Index
        Dim pages() As Control = {idx.BTNTallezo, idx.BTNTallezoPLUS, idx.BtnWHEELS, idx.BtnQUAD, idx.BtnARMS, idx.BTNTITO}
        Dim labels() As Control = {idx.LblTALLEZO, idx.LblPLUS, idx.LblWHEELS, idx.LblQUAD, idx.LblARMS, idx.LblTITO}
        Dim shown = Enumerable.Range(0, 6).Where(Function(i) pages(i).Visible).ToList()
        Assert.Single(shown)
        Assert.Equal(shown, Enumerable.Range(0, 6).Where(Function(i) labels(i).Visible).ToList())
        Return shown(0) + 1
    End Function

    <Fact>
    Public Sub StartOpensTheStartScreenOnPageOne()
        Run(Sub()
                Start()
                Dim app As New MyApplication()
                ' OnCreateMainForm is protected, so it is called by reflection, as the
                ' application's own startup would call it.
                GetType(MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
                ' MainForm is protected on WindowsFormsApplicationBase, so reflection reads it to
                ' confirm that it is the Index default instance.
                Assert.Same(Forms.Index, GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
                Assert.True(app.SaveMySettingsOnExit)
                Assert.Equal(1, ShownPage())
            End Sub)
    End Sub

    <Fact>
    Public Sub ArrowsStepThroughSixPagesAndStopAtTheEnds()
        Run(Sub()
                Start()
                ' Going back on page 1 leaves the screen on page 1.
                Forms.Index.Button1.PerformClick()
                Assert.Equal(1, ShownPage())
                For page = 2 To 6
                    Forms.Index.Button2.PerformClick()
                    Assert.Equal(page, ShownPage())
                Next
                ' Going forward on page 6 leaves the screen on page 6.
                Forms.Index.Button2.PerformClick()
                Assert.Equal(6, ShownPage())
                For page = 5 To 1 Step -1
                    Forms.Index.Button1.PerformClick()
                    Assert.Equal(page, ShownPage())
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingAModelSavesItAloneAndLaysOutTheControlPanel()
        Dim titles() = {"TALLEZO", "TALLEZO PLUS", "TALLEZO ROVER", "TALLEZO QUADRUPED", "TALLEZO WITH ARMS", "NEW TITO"}
        Run(Sub()
                For p = 1 To 6
                    ' The loop variable is copied into a local so that the lambdas below capture
                    ' this iteration's value.
                    Dim page = p
                    Start()
                    Choose(page)
                    ' Reload re-reads the stored settings, so the flags show what Choose saved and
                    ' not only what is held in memory.
                    MySettings.Default.Reload()
                    Dim flags() = {MySettings.Default.TYPE_TALLEZO, MySettings.Default.TYPE_PLUS, MySettings.Default.TYPE_ROVER,
                                   MySettings.Default.TYPE_QUAD, MySettings.Default.TYPE_ARMS, MySettings.Default.TYPE_TITO}
                    ' Only the chosen model's flag is set; page 3 gives False, False, True, False,
                    ' False, False.
                    Assert.Equal(Enumerable.Range(1, 6).Select(Function(i) i = page), flags)
                    Assert.False(Forms.Index.Visible)
                    Dim panel = Forms.TALLEZO
                    Assert.True(panel.Visible)
                    Assert.Equal(titles(page - 1), panel.Label53.Text)
                    Assert.NotNull(panel.Button48.BackgroundImage)
                    ' The NeoPixel panel shows only for models 2 and 5. The model 3 rover swaps
                    ' the controls panel for a joystick, and model 4 swaps the moves panel for the
                    ' quadruped one.
                    Assert.Equal(page = 2 Or page = 5, panel.PanelNEOPIXEL.Visible)
                    Assert.Equal(page = 3, panel.PanelJOYSTICK.Visible)
                    Assert.Equal(page <> 3, panel.PanelCONTROLS.Visible)
                    Assert.Equal(page = 4, panel.PnlQUAD.Visible)
                    Assert.Equal(page <> 4, panel.PnlMOVES.Visible)
                    Assert.Equal(page <> 6, panel.Button14.Enabled)
                    ' Button49 shows the arms panel, and only model 5 shows it.
                    panel.Button49.PerformClick()
                    Assert.Equal(page = 5, panel.PnlARMS.Visible)
                    panel.Button51.PerformClick()
                    Assert.Equal(page = 6, panel.Panel1.Visible)
                    Assert.Equal(If(page = 6, "CLOCK", "SOUND DETECT"), panel.Label63.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpAndAboutOpenTheHelpScreen()
        Run(Sub()
                Start()
                Forms.Index.BTNHelp.PerformClick()
                Assert.True(Forms.Help.Visible)
                Forms.Help.BTNExit.PerformClick()
                Assert.False(Forms.Help.Visible)
                Choose(1)
                ' Button50 on the control panel opens the same help screen.
                Forms.TALLEZO.Button50.PerformClick()
                Assert.True(Forms.Help.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitSavesTheSettingsAndClosesTheProgram()
        Run(Sub()
                Start()
                Dim idx = Forms.Index
                ' The flag is flipped, so the saved value has to differ from what was stored
                ' before; after Reload, the old value would show if exit had not saved.
                MySettings.Default.TYPE_TITO = Not MySettings.Default.TYPE_TITO
                Dim wanted = MySettings.Default.TYPE_TITO
                idx.BTNExit.PerformClick()
                MySettings.Default.Reload()
                Assert.Equal(wanted, MySettings.Default.TYPE_TITO)
                Assert.False(idx.Visible)
            End Sub)
    End Sub
End Class
