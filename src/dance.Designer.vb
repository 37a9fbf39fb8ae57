Partial Class dance
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim CNTTOTAL As Single = 150
    Public newPictureBox(CNTTOTAL) As PictureBox 'colour swatches are created dynamically (not drawn on the form)
    Public newLabel(CNTTOTAL) As Label 'describing sections of picture are to be drawn horizontally or vertically as labels - created dynamically
    Public newLabelVERT(CNTTOTAL) As Label 'describing sections of picture are to be drawn horizontally or vertically as labels or vertical labels - created dynamically
    Dim newrectangle(CNTTOTAL) As Rectangle 'Rectangles to draw empty squares on screen
    Public startPOINT(CNTTOTAL) As Point 'mouse down (starting point) for line
    Public endPOINT(CNTTOTAL) As Point 'mouse up (end point) for line
    Public startPOINTarrow(CNTTOTAL) As Point 'mouse down (starting point) for arrow
    Public endPOINTarrow(CNTTOTAL) As Point 'mouse up (end point) for arrow

    Public linePEN(CNTTOTAL) As Pen 'has to be declared dynamically as a specific colour
    Public linePENarrow(CNTTOTAL) As Pen 'has to be declared dynamically as a specific colour if arrowheads are used
    Public lineWidth(CNTTOTAL) As Integer 'needs to be declared in array
    Public LineColour(CNTTOTAL) As Color 'needs to be declared in array
    Public lineWidtharrow(CNTTOTAL) As Integer 'needs to be declared in array - arrowheads have different line width to lines
    Public LineColourarrow(CNTTOTAL) As Color 'needs to be declared in array - arrowheads have different line colour to lines
    Public myPen = New Pen(myColor) 'pen variable to draw lines

    Public lineStylearrow(CNTTOTAL) As Integer
    Public lineStyleline(CNTTOTAL) As Integer

    Public startPOINTsquare(CNTTOTAL) As Point 'mouse down (starting point) for square
    Public endPOINTsquare(CNTTOTAL) As Point 'mouse up (end point) for square

    Public linePENsquare(CNTTOTAL) As Pen 'has to be declared dynamically as a specific colour
    Dim square As Boolean = False
    Public CNTLINEsquare As Integer = 0
    Public lineWidthsquare(CNTTOTAL) As Integer 'needs to be declared in array
    Public LineColoursquare(CNTTOTAL) As Color 'needs to be declared in array
    Public lineStylesquare(CNTTOTAL) As Integer

    Public startPOINTcircle(CNTTOTAL) As Point 'mouse down (starting point) for circle
    Public endPOINTcircle(CNTTOTAL) As Point 'mouse up (end point) for circle

    Public linePENcircle(CNTTOTAL) As Pen 'has to be declared dynamically as a specific colour
    Dim circle As Boolean = False
    Public CNTLINEcircle As Integer = 0
    Public lineWidthcircle(CNTTOTAL) As Integer 'needs to be declared in array
    Public LineColourcircle(CNTTOTAL) As Color 'needs to be declared in array
    Public lineStylecircle(CNTTOTAL) As Integer

    Dim drag As Boolean = False
    Dim dragLabel As Boolean = False
    Dim dragLabelVERT As Boolean = False
    Public CNT As Integer = 0
    Public CNTLABEL As Integer = 0
    Public CNTLABEL1 As Integer = 0
    Public CNTLINE As Integer = 0
    Public CNTLINEarrow As Integer = 0
    Dim arrow As Boolean = False 'controls whether arrowheads have been selected


    Dim CNTRECTANGLE As Integer = 0
    Dim CNT2 As Integer = 0
    Dim OKtomove As Boolean = False
    Dim OKtomoveLabel As Boolean = False
    Public sPictureBoxHeight(CNTTOTAL) As Integer
    Public sPictureBoxWidth(CNTTOTAL) As Integer
    Public sPictureBoxSize(CNTTOTAL) As Integer
    Dim Drawing As Boolean = False
    Dim Linepoint1 As New Point
    Dim Linepoint2 As New Point
    Dim linedraw As Boolean = False
    Public GRID_SPACING As Integer = 10
    Public myColor As Color = Color.Black
    Public myColorArrow As Color = Color.Black
    Public myColorsquare As Color = Color.Black
    Public myPenWidth As Integer = 1
    Dim myPenStyle As Integer = 5
    Dim isvertical As Boolean = False
    Dim donotdelete As Boolean = True
    Dim scalepic As Single = 0.75
    Dim scaleup As Boolean = False
    Dim scaledown As Boolean = False
    Public myArrow As System.Drawing.Drawing2D.AdjustableArrowCap = New System.Drawing.Drawing2D.AdjustableArrowCap(5, 5, False)
    Public customArrow As System.Drawing.Drawing2D.CustomLineCap = myArrow
    Dim userpicture As Boolean = False
    Dim picrotate As Boolean = False
    Dim measure As Boolean = False

    Dim numberMOVES1 As Integer = 1
    Dim numberMOVES2 As Integer = 1
    Dim numberMOVES3 As Integer = 1
    Dim numberMOVES4 As Integer = 1
    Dim numberMOVES5 As Integer = 1
    Dim numberMOVES6 As Integer = 1
    Dim numberMOVES7 As Integer = 1
    Dim numberMOVES8 As Integer = 1
    Dim numberMOVES9 As Integer = 1
    Dim numberMOVES10 As Integer = 1
    Dim numberMOVES11 As Integer = 1
    Dim numberMOVES12 As Integer = 1
    Dim numberMOVES13 As Integer = 1
    Dim numberMOVES14 As Integer = 1
    Dim numberMOVES15 As Integer = 1
    Dim numberMOVES16 As Integer = 1

    Dim idMOVES1 As String = ""
    Dim idMOVES2 As String = ""
    Dim idMOVES3 As String = ""
    Dim idMOVES4 As String = ""
    Dim idMOVES5 As String = ""
    Dim idMOVES6 As String = ""
    Dim idMOVES7 As String = ""
    Dim idMOVES8 As String = ""
    Dim idMOVES9 As String = ""
    Dim idMOVES10 As String = ""
    Dim idMOVES11 As String = ""
    Dim idMOVES12 As String = ""
    Dim idMOVES13 As String = ""
    Dim idMOVES14 As String = ""
    Dim idMOVES15 As String = ""
    Dim idMOVES16 As String = ""
    Dim TimeOut As Boolean = False
    Dim myD1 As myMethodDelegate = New myMethodDelegate(AddressOf myShowStringMethod)


End Class
