' Holds the form's state and handles its construction and disposal. Thirty Boolean flags M1A–M30A
' start False and thirty Integers M1B–M30B start 0; the speed, limb, time, drag and neopixel
' fields take the fixed starting values shown. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container before the base form.
Partial Public Class TALLEZO
    Inherits System.Windows.Forms.Form

#Region "Variables"

    Private M1A As Boolean = False

    Private M2A As Boolean = False

    Private M3A As Boolean = False

    Private M4A As Boolean = False

    Private M5A As Boolean = False

    Private M6A As Boolean = False

    Private M7A As Boolean = False

    Private M8A As Boolean = False

    Private M9A As Boolean = False

    Private M10A As Boolean = False

    Private M11A As Boolean = False

    Private M12A As Boolean = False

    Private M13A As Boolean = False

    Private M14A As Boolean = False

    Private M15A As Boolean = False

    Private M16A As Boolean = False

    Private M17A As Boolean = False

    Private M18A As Boolean = False

    Private M19A As Boolean = False

    Private M20A As Boolean = False

    Private M21A As Boolean = False

    Private M22A As Boolean = False

    Private M23A As Boolean = False

    Private M24A As Boolean = False

    ''' <summary>
    ''' This field is out of numeric order, but every initializer here is a constant, so the order
    ''' does not affect starting values.
    ''' </summary>
    Private M28A As Boolean = False

    Private M25A As Boolean = False

    Private M26A As Boolean = False

    Private M27A As Boolean = False

    Private M29A As Boolean = False

    Private M30A As Boolean = False

    Private M1B As Integer = 0

    Private M2B As Integer = 0

    Private M3B As Integer = 0

    Private M4B As Integer = 0

    Private M5B As Integer = 0

    Private M6B As Integer = 0

    Private M7B As Integer = 0

    Private M8B As Integer = 0

    Private M9B As Integer = 0

    Private M10B As Integer = 0

    Private M11B As Integer = 0

    Private M12B As Integer = 0

    Private M13B As Integer = 0

    Private M14B As Integer = 0

    Private M15B As Integer = 0

    Private M16B As Integer = 0

    Private M17B As Integer = 0

    Private M18B As Integer = 0

    Private M19B As Integer = 0

    Private M20B As Integer = 0

    Private M21B As Integer = 0

    Private M22B As Integer = 0

    Private M23B As Integer = 0

    Private M24B As Integer = 0

    Private M25B As Integer = 0

    Private M26B As Integer = 0

    Private M27B As Integer = 0

    Private M28B As Integer = 0

    Private M29B As Integer = 0

    Private M30B As Integer = 0

    ''' <summary>
    ''' The form starts with speedmode 1 and speed 1000.
    ''' </summary>
    Private speedmode As Integer = 1

    Private speed As Integer = 1000

    ''' <summary>
    ''' All six limb values start at 0.
    ''' </summary>
    Private LeftLeg As Integer = 0

    Private RightLeg As Integer = 0

    Private LeftFoot As Integer = 0

    Private RightFoot As Integer = 0

    Private LeftArm As Integer = 0

    Private RightArm As Integer = 0

    Private autoCOMS As Boolean = True

    ''' <summary>
    ''' This Resizer is created during construction, before InitializeComponent makes any controls.
    ''' </summary>
    Private rs As Resizer = New Resizer()

    Private HRS As Integer = 0
    Private MINUTES As Integer = 0
    Private drag As Boolean = False
    Private OKtomove As Boolean = False
    ''' <summary>
    ''' deadband starts at 10.
    ''' </summary>
    Private deadband As Integer = 10

    ' neopixel stuff
    Private REDNEOPIXEL As Byte = 0
    ''' <summary>
    ''' Each neopixel channel is a Byte, so it holds 0–255, and converting a larger number into it
    ''' throws OverflowException under default overflow checking.
    ''' </summary>
    Private GREENNEOPIXEL As Byte = 0
    Private BLUENEOPIXEL As Byte = 0

    ''' <summary>
    ''' This delegate is created once per form instance and bound to this instance's
    ''' myShowStringMethod.
    ''' </summary>
    Private myD1 As myMethodDelegate = New myMethodDelegate(AddressOf myShowStringMethod)

#End Region

    ''' <summary>
    ''' Field initializers, including the delegate above, run before this body, so controls created
    ''' by InitializeComponent do not exist yet while they run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, managed objects are not touched, and components is skipped
            ' when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base Form dispose run even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
