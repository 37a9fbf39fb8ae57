Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class dance
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents BtnMOVE14down As System.Windows.Forms.Button
    ''' <summary>
    ''' Declaring each control WithEvents lets methods subscribe through Handles clauses, and
    ''' assigning a new control to the field moves those subscriptions from the old control to the
    ''' new one. Friend makes the fields visible to any code in the same assembly, not just this
    ''' form.
    ''' </summary>
    Friend WithEvents BtnMOVE14up As System.Windows.Forms.Button
    ''' <summary>
    ''' Moves 9 through 14 each get the same three fields: an up button, a down button and a times
    ''' label. Code that touches one move's controls by name has to repeat that work for each
    ''' number.
    ''' </summary>
    Friend WithEvents LblMOVE13times As System.Windows.Forms.Label
    Friend WithEvents BtnMOVE13down As System.Windows.Forms.Button
    Friend WithEvents BtnMOVE13up As System.Windows.Forms.Button
    Friend WithEvents LblMOVE12times As System.Windows.Forms.Label
    Friend WithEvents BtnMOVE12down As System.Windows.Forms.Button
    Friend WithEvents BtnMOVE12up As System.Windows.Forms.Button
    Friend WithEvents LblMOVE11times As System.Windows.Forms.Label
    Friend WithEvents BtnMOVE11down As System.Windows.Forms.Button
    Friend WithEvents BtnMOVE11up As System.Windows.Forms.Button
    Friend WithEvents LblMOVE10times As System.Windows.Forms.Label
    Friend WithEvents BtnMOVE10down As System.Windows.Forms.Button
    Friend WithEvents BtnMOVE10up As System.Windows.Forms.Button
    Friend WithEvents LblMOVE9times As System.Windows.Forms.Label
    Friend WithEvents BtnMOVE9down As System.Windows.Forms.Button
    Friend WithEvents BtnMOVE9up As System.Windows.Forms.Button
    ''' <summary>
    ''' These labels carry only a number in their names, so the declarations do not tell one from
    ''' another. Each one's role has to be found from where it is used.
    ''' </summary>
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    ''' <summary>
    ''' A field declared without New holds Nothing until something assigns it, so reading a property
    ''' such as Image before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents PicSFART2a As System.Windows.Forms.PictureBox
    Friend WithEvents PicSFART1a As System.Windows.Forms.PictureBox
    Friend WithEvents PicSHAPPYSHORTa As System.Windows.Forms.PictureBox
    Friend WithEvents PicSSHAPPYa As System.Windows.Forms.PictureBox
    Friend WithEvents PicSHAPPYa As System.Windows.Forms.PictureBox
    Friend WithEvents PicSCUDDLYa As System.Windows.Forms.PictureBox
    Friend WithEvents PicSOHOOH2a As System.Windows.Forms.PictureBox
    Friend WithEvents PicSOHOOHa As System.Windows.Forms.PictureBox
    Friend WithEvents PicSSURPRISEa As System.Windows.Forms.PictureBox
    Friend WithEvents PicSCONFUSEDa As System.Windows.Forms.PictureBox
    Friend WithEvents PicSMODE1a As System.Windows.Forms.PictureBox
    Friend WithEvents PicSSADa As System.Windows.Forms.PictureBox
    Friend WithEvents PicSSLEEPINGa As System.Windows.Forms.PictureBox
    Friend WithEvents PicSFART3a As System.Windows.Forms.PictureBox
    Friend WithEvents PicGLOVE As System.Windows.Forms.PictureBox
    Friend WithEvents PicGSAD As System.Windows.Forms.PictureBox
    Friend WithEvents PicGVICTORY As System.Windows.Forms.PictureBox
    Friend WithEvents PicGANGRY As System.Windows.Forms.PictureBox
    Friend WithEvents PicGSLEEPING As System.Windows.Forms.PictureBox
    Friend WithEvents PicGMAGIC As System.Windows.Forms.PictureBox
    Friend WithEvents PicGCONFUSED As System.Windows.Forms.PictureBox
    Friend WithEvents PicGFAIL As System.Windows.Forms.PictureBox
    Friend WithEvents PicGFRETFUL As System.Windows.Forms.PictureBox
    Friend WithEvents PicGFART As System.Windows.Forms.PictureBox
    Friend WithEvents PicGSHAPPY As System.Windows.Forms.PictureBox
    Friend WithEvents PicGHAPPY As System.Windows.Forms.PictureBox
    Friend WithEvents PicGWAVE As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, and only while Enabled is True. A Tick
    ''' cannot run while that thread is busy, so the Interval is a lower bound rather than an exact
    ''' period. For example, with Interval 1000, a handler that blocks for 3 seconds pushes back
    ''' every later Tick.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Like the other pictures, these hold Nothing until assigned and are reached only through the
    ''' field name.
    ''' </summary>
    Friend WithEvents PicFACK As System.Windows.Forms.PictureBox
    Friend WithEvents PicACK As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each timer has its own Enabled flag and Interval, so stopping one leaves the other running.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Button3 and Button5 are WithEvents, so a Click handler bound by a Handles clause fires for
    ''' whichever Button object the field currently holds.
    ''' </summary>
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label

    ''' <summary>
    ''' Integer fields start at 0, so any size or position read before it is set gives 0, not an
    ''' error.
    ''' </summary>
    Dim circleheight As Integer
    Dim circlewidth As Integer
    Dim circleX As Integer
    Dim circleY As Integer
    ''' <summary>
    ''' Point is a structure holding both an X and a Y. Each of these fields carries a full
    ''' coordinate pair whatever its name says, and each starts at (0, 0).
    ''' </summary>
    Dim NewX As Point
    Dim NewY As Point
    ''' <summary>
    ''' Being Public, this field can be replaced from outside the form. Any code here that reads it
    ''' must cope with another caller having changed it or left it Nothing.
    ''' </summary>
    Public USERPIC As PictureBox
    ''' <summary>
    ''' Single gives about seven significant digits, so positions built up from many small steps may
    ''' drift by a fraction of a pixel.
    ''' </summary>
    Dim xx As Single
    Dim YY As Single
    ''' <summary>
    ''' These two have no As clause, so under Option Strict Off they are typed Object and every use
    ''' binds at run time. Turning Option Strict On makes this line a compile error until a type is
    ''' given.
    ''' </summary>
    Dim startX
    Dim startY
    ''' <summary>
    ''' The short names here and the longer sPictureBox and sLabel below are separate fields, so
    ''' setting one leaves the other unchanged.
    ''' </summary>
    Dim s As PictureBox
    Dim sl As Label
    Dim sLabel As Label
    Dim sPictureBox As PictureBox
    ''' <summary>
    ''' Public, so code outside the form can read or overwrite this index between uses.
    ''' </summary>
    Public sPictureBoxIndex As Integer
    ''' <summary>
    ''' Boolean fields start False.
    ''' </summary>
    Dim MoveLabel As Boolean
    Dim MovePicture As Boolean
    Dim labelinfo As String
    Dim tempA As Single
    Dim m_Drawing As Boolean
    Dim m_DrawingENABLE As Boolean
    ''' <summary>
    ''' Bitmap and Graphics wrap GDI+ resources that are released through Dispose, not as soon as
    ''' the field is overwritten.
    ''' </summary>
    Dim m_BufferBitmap As Bitmap
    ''' <summary>
    ''' Public exposure lets other code draw through this Graphics object as well.
    ''' </summary>
    Public m_BufferGraphics As Graphics
    ''' <summary>
    ''' Each name on this line has its own As clause, so every one is a typed Integer that starts at
    ''' 0, unlike the untyped startX and startY above.
    ''' </summary>
    Dim m_X1 As Integer, m_Y1 As Integer
    Dim m_X2 As Integer, m_Y2 As Integer
    Dim m_X3 As Integer, m_Y3 As Integer
    ''' <summary>
    ''' Brush is abstract, so this field can only hold a concrete subclass such as SolidBrush, or
    ''' Nothing.
    ''' </summary>
    Dim myBrush As Brush
    Dim userpicheight As Integer
    Dim userpicwidth As Integer
    Dim picheight As Integer
    Dim picwidth As Integer
    Dim pictemp As Integer
    ''' <summary>
    ''' These Public Singles can be set from outside before or after the form uses them.
    ''' </summary>
    Public NEWpictwidth As Single
    Public NEWpictheight As Single
    Public NEWtextwidth As Single
    Public NEWtextheight As Single
    Dim TopMarginOffset As Single
    Dim dimensions As Single
    Dim measure_X1 As Integer
    Dim measure_Y1 As Integer
    Dim measure_X2 As Integer
    Dim measure_Y2 As Integer
    Dim measure_ZX As Integer
    Dim measure_ZY As Integer
    ''' <summary>
    ''' This Single starts at 0, so using it as a multiplier before it is set gives 0.
    ''' </summary>
    Dim fidlefactor_mm As Single
    Dim labelSTRING As String
    Dim idSTRING As String
    Dim sound As Boolean
    Dim movement As Boolean
    Dim gesture As Boolean
    ''' <summary>
    ''' String fields start as Nothing, and calling a member such as Length on one before it is
    ''' assigned throws.
    ''' </summary>
    Dim DanceTX_data As String
    Dim DanceData As String
    ''' <summary>
    ''' Starts at 0 until something assigns it.
    ''' </summary>
    Dim timeremaining As Integer
    ''' <summary>
    ''' Both flags start False and are set on their own, so one being True says nothing about the
    ''' other.
    ''' </summary>
    Dim DANCEAcknowledgeRX As Boolean
    Dim DANCEFAcknowledgeRX As Boolean
End Class
