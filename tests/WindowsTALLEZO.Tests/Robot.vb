Imports System.Diagnostics
Imports System.IO
Imports System.Threading

''' <summary>
''' Starts the robot stand-in (stubs/robot, built by "make -C stubs") once, linked as COM3 in the
''' working folder, and collects the lines it receives; connects the control panel to it.
''' </summary>
Friend Module Robot
    Public Const Port As String = "COM3"
    Private robotProcess As Process
    Private ReadOnly received As New List(Of String)

    ''' <summary>Starts the stand-in if need be and forgets what it has received so far.</summary>
    Public Sub Forget()
        If robotProcess Is Nothing Then
            Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            Do Until File.Exists(Path.Combine(dir.FullName, "stubs", "robot"))
                dir = dir.Parent
            Loop
            Dim link = Path.Combine(Environment.CurrentDirectory, Port)
            Dim info As New ProcessStartInfo(Path.Combine(dir.FullName, "stubs", "robot"), """" & link & """ 87 42") With {
                .UseShellExecute = False, .RedirectStandardOutput = True}
            robotProcess = Process.Start(info)
            AddHandler robotProcess.OutputDataReceived, Sub(sender, e)
                                                            If e.Data IsNot Nothing Then SyncLock received : received.Add(e.Data) : End SyncLock
                                                        End Sub
            robotProcess.BeginOutputReadLine()
            Do Until File.Exists(link)
                Thread.Sleep(20)
            Loop
        End If
        Thread.Sleep(100)
        SyncLock received : received.Clear() : End SyncLock
    End Sub

    ''' <summary>Stops the stand-in once every test has run.</summary>
    Public Sub Finish()
        If robotProcess IsNot Nothing Then robotProcess.Kill()
    End Sub

    ''' <summary>Ends the stand-in, as the robot is unplugged; the next Forget starts a new one.</summary>
    Public Sub Unplug()
        robotProcess.Kill()
        robotProcess.WaitForExit()
        robotProcess = Nothing
    End Sub

    ''' <summary>Stops ("STOP") or resumes ("CONT") the stand-in, as the robot falls silent or answers again.</summary>
    Public Sub Signal(name As String)
        Process.Start("kill", "-" & name & " " & robotProcess.Id).WaitForExit()
    End Sub

    ''' <summary>Checks that the stand-in has received exactly these lines since the last check.</summary>
    Public Sub Expect(ParamArray lines() As String)
        Dim deadline = DateTime.Now.AddSeconds(5)
        Do
            SyncLock received
                If received.Count >= lines.Length Then Exit Do
            End SyncLock
            Thread.Sleep(20)
        Loop While DateTime.Now < deadline
        Thread.Sleep(100)
        Dim got As List(Of String)
        SyncLock received
            got = New List(Of String)(received)
            received.Clear()
        End SyncLock
        Assert.Equal(lines, got)
    End Sub

    ''' <summary>Connects the shown control panel to the stand-in through the manual port list.</summary>
    Public Sub Connect()
        Forget()
        Dim panel = Forms.TALLEZO
        panel.CheckBox1.Checked = False
        panel.PortMAN.SelectedItem = Port
        panel.CboBAUD.SelectedIndex = 0
        panel.openPort.PerformClick()
        Expect("J 4")
    End Sub

    ''' <summary>Hands every line the robot has answered to the panel, as Windows raises DataReceived.</summary>
    Public Sub Answers()
        Dim panel = Forms.TALLEZO
        Do While panel.SerialPort1.BytesToRead > 0
            panel.SerialPort_DataReceived(panel.SerialPort1, Nothing)
        Loop
    End Sub
End Module

''' <summary>Every test class runs in this one collection, which stops the stand-in at the end.</summary>
<CollectionDefinition("forms")>
Public Class FormsCollection
    Implements ICollectionFixture(Of StandIn)
End Class

Public Class StandIn
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub
End Class
