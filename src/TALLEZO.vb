' Declares the controls and working state of a Windows Forms window built around a serial port: a
' port picker with open and close buttons, a timer, text boxes, and many buttons and labels,
' several labels named for the left and right arms, legs and feet. Because the class is Partial,
' these declarations merge at compile time with every other Partial TALLEZO block into one Form,
' where any code can use these fields. Controls are declared WithEvents, so a Handles clause
' naming one is connected when the field is assigned. The plain fields hold time values, flags,
' points and an off-screen drawing buffer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TALLEZO
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields act as properties: assigning a new control detaches the Handles methods
    ''' from the old instance and attaches them to the new one, so replacing a control at run time
    ''' keeps its handlers working.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents openPort As System.Windows.Forms.Button
    Friend WithEvents closePort As System.Windows.Forms.Button
    ''' <summary>
    ''' When nothing is chosen in this ComboBox, SelectedItem is Nothing and SelectedIndex is -1,
    ''' and any code that opens a port from it must handle that case.
    ''' </summary>
    Friend WithEvents portChoice As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SerialPort raises DataReceived, ErrorReceived and PinChanged on a secondary thread, not the
    ''' UI thread, so a handler attached through this field must use Invoke or BeginInvoke before
    ''' touching any label or text box on this form.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handler
    ''' can update controls directly but freezes the window while it runs, and ticks that fall due
    ''' during a long handler are not queued up.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents moonLeft As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents LblRIGHTLEG As System.Windows.Forms.Label
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents LblLEFTLEG As System.Windows.Forms.Label
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents LblRIGHTFOOT As System.Windows.Forms.Label
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents LblLEFTFOOT As System.Windows.Forms.Label
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents LblPORT As System.Windows.Forms.Label
    Friend WithEvents BTNCLOSE As System.Windows.Forms.Button
    Friend WithEvents LblPORT2 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents LblRIGHTARM As System.Windows.Forms.Label
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents LblLEFTARM As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Label106 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts as Nothing rather than an empty String; VB string comparison treats Nothing as equal
    ''' to "", but calling an instance member such as Length on it throws NullReferenceException
    ''' until it is assigned.
    ''' </summary>
    Private TX_data As String 'data sent verbatemly
    Private modeButton As Integer
    ''' <summary>
    ''' Integer fields default to 0, so the clock starts at 0:00:00; nothing here bounds the values,
    ''' so keeping secs and mins within 0 to 59 falls to the code that advances them.
    ''' </summary>
    Private secs As Integer
    Private mins As Integer
    Private hours As Integer
    ''' <summary>
    ''' A second, independent set of time values, also starting at 0; these declarations do not link
    ''' them to secs, mins and hours, so each set is updated separately.
    ''' </summary>
    Private secszero As Integer
    Private minszero As Integer
    Private hourszero As Integer
    Private data As String
    Private PANELX As Point
    ''' <summary>
    ''' Both flags are Public, so code outside the form can read or set them, and both start False;
    ''' they are plain fields with no locking, so writes from a serial event thread and the UI
    ''' thread have no guaranteed order.
    ''' </summary>
    Public AcknowledgeRX As Boolean
    Public FAcknowledgeRX As Boolean
    Private NewX As Point
    Private NewY As Point
    Private xx As Single
    Private YY As Single
    ''' <summary>
    ''' Typed Object, so these start as Nothing, any number stored in them is boxed, and arithmetic
    ''' on them is resolved by late binding at run time.
    ''' </summary>
    Private startX As Object
    Private startY As Object
    ''' <summary>
    ''' Nothing until a PictureBox is assigned, so every use has to come after that assignment.
    ''' </summary>
    Private s As PictureBox
    ''' <summary>
    ''' Three X/Y pairs declared two per line; an unset pair reads as (0, 0), which cannot be told
    ''' apart from a real point at the origin.
    ''' </summary>
    Private m_X1 As Integer, m_Y1 As Integer
    Private m_X2 As Integer, m_Y2 As Integer
    Private m_X3 As Integer, m_Y3 As Integer

    ''' <summary>
    ''' The Bitmap and the Public Graphics both hold GDI+ resources and start as Nothing; if
    ''' m_BufferGraphics comes from Graphics.FromImage on m_BufferBitmap, it must be disposed before
    ''' that bitmap is disposed or replaced, and recreated for each new bitmap.
    ''' </summary>
    Private m_BufferBitmap As Bitmap
    Public m_BufferGraphics As Graphics

    Private temp As Integer
    ''' <summary>
    ''' Both start at 0 and have no range here; VB checks Integer overflow by default, so arithmetic
    ''' pushing them past the Int32 limits throws OverflowException.
    ''' </summary>
    Private leftMOTOR As Integer
    Private rightMOTOR As Integer

End Class
