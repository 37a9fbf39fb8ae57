Option Strict Off
Option Explicit On

Partial Public Class TALLEZO
    Inherits System.Windows.Forms.Form

    Public WithEvents CboBAUD As System.Windows.Forms.ComboBox

    Private Sub openPort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles openPort.Click

        ' Opening is skipped when the port is already open, so the settings below are never
        ' changed on a live port.
        If SerialPort1.IsOpen = True Then
            Exit Sub
        End If

        ' Any error while applying the selected baud rate and port name lands at ErrorHandler1
        ' with the no-ports message.
        On Error GoTo ErrorHandler1


        SerialPort1.BaudRate = CboBAUD.SelectedItem


            SerialPort1.Parity = IO.Ports.Parity.None
            SerialPort1.StopBits = IO.Ports.StopBits.One
        ' autoCOMS chooses the list supplying the port name: portChoice when true, PortMAN when
        ' false.
        If (autoCOMS) Then
            SerialPort1.PortName = portChoice.SelectedItem
        End If
        If autoCOMS = False Then
            SerialPort1.PortName = PortMAN.SelectedItem
        End If
            SerialPort1.DataBits = 8


        ' From here a failed Open reports the port as unavailable and starts Timer1.
        On Error GoTo ErrorHandler


        SerialPort1.Open()

        openPort.Enabled = False
            closePort.Enabled = True


        data = ""

        ' TextBox1 in sendCommand shows the shared data field rather than cmd, so data is set
        ' before the call.
        data = "J 4"

        sendCommand(data)


        Exit Sub

ErrorHandler:

        MsgBox(SerialPort1.PortName & " is Unavailable", MsgBoxStyle.Exclamation)

        Timer1.Start()

        Exit Sub

ErrorHandler1:

        MsgBox("No serial ports are available?", MsgBoxStyle.Exclamation)

        Exit Sub
    End Sub

    Private Sub closePort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles closePort.Click

        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()

            closePort.Enabled = False
            openPort.Enabled = True
            ' Closing also clears the text box showing the last command.
            TextBox1.Text = ""
        End If


    End Sub

    Public Function sendCommand(ByRef cmd As String)

        If Not (SerialPort1.IsOpen) Then
            MsgBox(SerialPort1.PortName & " is not connected")
            Exit Function
        End If
        ' Both acknowledgement indicators, here and on dance, are reset with their flags before
        ' each send.
        PicACK.BackColor = System.Drawing.Color.LightGray
        PicFACK.BackColor = System.Drawing.Color.LightGray

        dance.PicACK.BackColor = System.Drawing.Color.LightGray
        dance.PicFACK.BackColor = System.Drawing.Color.LightGray

        FAcknowledgeRX = False
        AcknowledgeRX = False

        TextBox1.Text = data

        On Error GoTo ErrorHandler

        SerialPort1.Write(cmd)

        ' Each command is terminated with CR LF, and write errors are silently swallowed.
        SerialPort1.Write(vbCrLf)

        Exit Function

ErrorHandler:
        Exit Function


    End Function

End Class
