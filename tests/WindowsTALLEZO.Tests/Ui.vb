Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test's form work on one thread with a message loop, as the program does, so the
''' forms' default instances are the ones the forms themselves reach.
''' </summary>
Friend Module Ui
    Private ctx As SynchronizationContext

    Private Function FormThread() As SynchronizationContext
        If ctx Is Nothing Then
            Dim made As SynchronizationContext = Nothing
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    made = New WindowsFormsSynchronizationContext()
                                    SynchronizationContext.SetSynchronizationContext(made)
                                    ready.Set()
                                    ' EXIT on the start screen ends the message loop, so it starts again.
                                    Do
                                        System.Windows.Forms.Application.Run()
                                    Loop
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
            ctx = made
        End If
        Return ctx
    End Function

    Public ReadOnly Property Forms As WindowsTALLEZO.My.MyProject.MyForms
        Get
            Return WindowsTALLEZO.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs the action on the form thread and passes on what it throws.</summary>
    Public Sub Run(action As Action)
        Dim failure As Exception = Nothing
        FormThread().Send(Sub()
                     Try
                         action()
                     Catch ex As Exception
                         failure = ex
                     End Try
                 End Sub, Nothing)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Closes every screen and shows a new start screen, as the program starts.</summary>
    Public Sub Start()
        Forms.dance = Nothing
        Forms.Help = Nothing
        Forms.TALLEZO = Nothing
        Forms.Index = Nothing
        Forms.Index.Show()
    End Sub

    ''' <summary>Steps the start screen to the model's page (1 to 6) and clicks its button.</summary>
    Public Sub Choose(page As Integer)
        For i = 2 To page
            Forms.Index.Button2.PerformClick()
        Next
        Dim buttons() As Button = {Forms.Index.BTNTallezo, Forms.Index.BTNTallezoPLUS, Forms.Index.BtnWHEELS,
                                   Forms.Index.BtnQUAD, Forms.Index.BtnARMS, Forms.Index.BTNTITO}
        buttons(page - 1).PerformClick()
    End Sub

    ''' <summary>Runs the action and closes each message box it opens, giving back their texts.</summary>
    Public Function Boxes(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.GetType().Name = "MessageBoxForm" Then
                                            texts.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Raises a control's own mouse event (Click, MouseDown, MouseMove or MouseUp).</summary>
    Public Sub Mouse(target As Control, name As String)
        GetType(Control).GetMethod("On" & name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
            target, {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})
    End Sub

    ''' <summary>Clicks each button in turn.</summary>
    Public Sub Click(ParamArray buttons() As Button)
        For Each b In buttons
            b.PerformClick()
        Next
    End Sub

    ''' <summary>A control the form keeps Private.</summary>
    Public Function Hidden(Of T)(form As Form, name As String) As T
        Return form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function
End Module
