' Finishes a shape drawn with the mouse on Pic and manages sixteen move slots with repeat counts.
' On mouse-up, the first enabled shape mode that is still drawing saves the shape's geometry, pen,
' width, colour and dash style in the next index of that mode's arrays. It then draws the shape
' into m_BufferGraphics and repaints through DrawPicture. Every branch needs m_Drawing and clears
' it, so at most one shape is saved per release. The slot buttons reset one slot, and the up/down
' buttons keep its repeat count between 1 and 9 and show it on a label.
Partial Public Class dance
	Inherits System.Windows.Forms.Form

#Region "Events dance controle buttons"


	''' <summary>
	''' Handles releases on both the form and Pic, so the shared m_Drawing flag decides whether a
	''' drag was actually in progress.
	''' </summary>
	Private Sub dance_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
			Handles Me.MouseUp, Pic.MouseUp
		' The branch order matters: if both m_DrawingENABLE and arrow are set, only a line is
		' saved, because this block clears m_Drawing before the arrow check runs.
		If m_DrawingENABLE Then
			If m_Drawing Then
				m_Drawing = False

				' LINE ends
				myPen = New Pen(myColor)
				' myPen draws the shape now; a separate Pen with the same settings is kept in
				' linePEN so DrawPicture or a later redraw can reproduce this exact line.
				myPen.Width = myPenWidth
				myPen.DashStyle = myPenStyle

				' The counter is raised before it is used, so the first line goes to index 1 and
				' CNTLINE always equals the number of saved lines, for example 3 after three
				' drags.
				CNTLINE = CNTLINE + 1

				startPOINT(CNTLINE) = New Point
				startPOINT(CNTLINE).X = m_X1
				startPOINT(CNTLINE).Y = m_Y1

				endPOINT(CNTLINE) = New Point
				endPOINT(CNTLINE).X = m_X2
				endPOINT(CNTLINE).Y = m_Y2

				linePEN(CNTLINE) = New Pen(myColor)
				linePEN(CNTLINE).Width = myPenWidth
				linePEN(CNTLINE).DashStyle = myPen.DashStyle
				lineWidth(CNTLINE) = myPenWidth
				LineColour(CNTLINE) = myColor
				lineStyleline(CNTLINE) = myPenStyle

				' The line goes into the off-screen buffer first; the Graphics from
				' Pic.CreateGraphics is temporary, and Using disposes it once DrawPicture has
				' painted.
				m_BufferGraphics.DrawLine(myPen, startPOINT(CNTLINE).X, startPOINT(CNTLINE).Y, endPOINT(CNTLINE).X, endPOINT(CNTLINE).Y)
				Using gr As Graphics = Pic.CreateGraphics
					DrawPicture(gr)
				End Using

			End If
		End If
		' arrow
		If arrow Then
			If m_Drawing Then
				m_Drawing = False

				' ARROW ends
				myPen = New Pen(myColorArrow)
				myPen.Width = myPenWidth
				myPen.DashStyle = myPenStyle
				' The custom end cap puts the arrowhead at (m_X2, m_Y2), the point where the mouse
				' was released.
				myPen.CustomEndCap = myArrow


				CNTLINEarrow = CNTLINEarrow + 1

				startPOINTarrow(CNTLINEarrow) = New Point
				startPOINTarrow(CNTLINEarrow).X = m_X1
				startPOINTarrow(CNTLINEarrow).Y = m_Y1

				endPOINTarrow(CNTLINEarrow) = New Point
				endPOINTarrow(CNTLINEarrow).X = m_X2
				endPOINTarrow(CNTLINEarrow).Y = m_Y2

				linePENarrow(CNTLINEarrow) = New Pen(myColorArrow)
				linePENarrow(CNTLINEarrow).Width = myPenWidth
				linePENarrow(CNTLINEarrow).DashStyle = myPen.DashStyle
				lineWidtharrow(CNTLINEarrow) = myPenWidth
				LineColourarrow(CNTLINEarrow) = myColorArrow
				' The saved pen also gets the cap, so a redrawn arrow keeps its head.
				linePENarrow(CNTLINEarrow).CustomEndCap = myArrow
				lineStylearrow(CNTLINEarrow) = myPenStyle

				m_BufferGraphics.DrawLine(myPen, startPOINTarrow(CNTLINEarrow).X, startPOINTarrow(CNTLINEarrow).Y, endPOINTarrow(CNTLINEarrow).X, endPOINTarrow(CNTLINEarrow).Y)
				Using gr As Graphics = Pic.CreateGraphics
					DrawPicture(gr)
				End Using
			End If
		End If
		' square 
		If square Then

			If m_Drawing Then
				m_Drawing = False

				' SQUARE ends
				myPen = New Pen(myColorsquare)
				myPen.Width = myPenWidth
				myPen.DashStyle = myPenStyle

				' The four sides come from two opposite corners; with (10,20) and (50,80) they are
				' x=10 and x=50 from y 20 to 80, and y=20 and y=80 from x 10 to 50, whichever
				' corner the drag started from.
				m_BufferGraphics.DrawLine(myPen, m_X1, m_Y1, m_X1, m_Y2)
				m_BufferGraphics.DrawLine(myPen, m_X1, m_Y1, m_X2, m_Y1)
				m_BufferGraphics.DrawLine(myPen, m_X2, m_Y1, m_X2, m_Y2)
				m_BufferGraphics.DrawLine(myPen, m_X1, m_Y2, m_X2, m_Y2)

				CNTLINEsquare = CNTLINEsquare + 1

				startPOINTsquare(CNTLINEsquare) = New Point
				startPOINTsquare(CNTLINEsquare).X = m_X1
				startPOINTsquare(CNTLINEsquare).Y = m_Y1

				endPOINTsquare(CNTLINEsquare) = New Point
				endPOINTsquare(CNTLINEsquare).X = m_X2
				endPOINTsquare(CNTLINEsquare).Y = m_Y2

				linePENsquare(CNTLINEsquare) = New Pen(myColorsquare)
				linePENsquare(CNTLINEsquare).Width = myPenWidth
				linePENsquare(CNTLINEsquare).DashStyle = myPen.DashStyle
				lineWidthsquare(CNTLINEsquare) = myPenWidth
				LineColoursquare(CNTLINEsquare) = myColorsquare
				lineStylesquare(CNTLINEsquare) = myPenStyle

				' Here the buffer is drawn before the arrays are filled, which has the same effect
				' because both use the m_X and m_Y values directly.
				Using gr As Graphics = Pic.CreateGraphics
					DrawPicture(gr)
				End Using
			End If
		End If
		' elipse
		If circle Then
			If m_Drawing Then
				m_Drawing = False

				' circle ends
				myPen = New Pen(myColorArrow)
				myPen.Width = myPenWidth
				myPen.DashStyle = myPenStyle

				' The circle is saved from circleX, circleY, circlewidth and circleheight rather
				' than the m_X and m_Y points; those four fields are read here and never set in
				' this file.
				CNTLINEcircle = CNTLINEcircle + 1

				startPOINTcircle(CNTLINEcircle) = New Point
				startPOINTcircle(CNTLINEcircle).X = circleX
				startPOINTcircle(CNTLINEcircle).Y = circleY

				endPOINTcircle(CNTLINEcircle) = New Point
				' For circles the end point holds a size, not a corner, matching DrawEllipse's x,
				' y, width, height. For example, (30,40) with 100 by 60 fills the box from (30,40)
				' to (130,100).
				endPOINTcircle(CNTLINEcircle).X = circlewidth
				endPOINTcircle(CNTLINEcircle).Y = circleheight

				linePENcircle(CNTLINEcircle) = New Pen(myColorArrow)
				linePENcircle(CNTLINEcircle).Width = myPenWidth
				linePENcircle(CNTLINEcircle).DashStyle = myPen.DashStyle
				lineWidthcircle(CNTLINEcircle) = myPenWidth
				LineColourcircle(CNTLINEcircle) = myColorArrow
				lineStylecircle(CNTLINEcircle) = myPenStyle

				m_BufferGraphics.DrawEllipse(myPen, startPOINTcircle(CNTLINEcircle).X, startPOINTcircle(CNTLINEcircle).Y, endPOINTcircle(CNTLINEcircle).X, endPOINTcircle(CNTLINEcircle).Y)
				Using gr As Graphics = Pic.CreateGraphics
					DrawPicture(gr)
				End Using
			End If
		End If

		' Measuring is one-shot: it turns itself off, nothing is saved, and Refresh repaints the
		' whole form.
		If measure Then
			If m_Drawing Then
				m_Drawing = False
				measure = False
				Refresh()
			End If
		End If
	End Sub
	''' <summary>
	''' Clears slot 1 back to the logo image, "EMPTY", a repeat count of 1, the lowest allowed
	''' value, and no command. Slots 2 to 16 below do the same for their own controls.
	''' </summary>
	Private Sub BtnMOVE1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE1.Click
		' Putting the logo back as the slot image is the visible sign that the slot is cleared.
		PctMOVE1.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE1.Text = "EMPTY"
		numberMOVES1 = 1
		' The count is turned into text for the label, so the label and numberMOVES1 stay in step.
		LblMOVE1times.Text = numberMOVES1
		idMOVES1 = ""
	End Sub
	Private Sub BtnMOVE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE2.Click
		PctMOVE2.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE2.Text = "EMPTY"
		numberMOVES2 = 1
		LblMOVE2times.Text = numberMOVES2
		idMOVES2 = ""
	End Sub
	Private Sub BtnMOVE3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE3.Click
		PctMOVE3.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE3.Text = "EMPTY"
		numberMOVES3 = 1
		LblMOVE3times.Text = numberMOVES3
		idMOVES3 = ""
	End Sub
	Private Sub BtnMOVE4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE4.Click
		PctMOVE4.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE4.Text = "EMPTY"
		numberMOVES4 = 1
		LblMOVE4times.Text = numberMOVES4
		idMOVES4 = ""
	End Sub
	Private Sub BtnMOVE5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE5.Click
		PctMOVE5.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE5.Text = "EMPTY"
		numberMOVES5 = 1
		LblMOVE5times.Text = numberMOVES5
		idMOVES5 = ""
	End Sub
	Private Sub BtnMOVE6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE6.Click
		PctMOVE6.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE6.Text = "EMPTY"
		numberMOVES6 = 1
		LblMOVE6times.Text = numberMOVES6
		idMOVES6 = ""
	End Sub
	Private Sub BtnMOVE7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE7.Click
		PctMOVE7.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE7.Text = "EMPTY"
		numberMOVES7 = 1
		LblMOVE7times.Text = numberMOVES7
		idMOVES7 = ""
	End Sub
	Private Sub BtnMOVE8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE8.Click
		PctMOVE8.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE8.Text = "EMPTY"
		numberMOVES8 = 1
		LblMOVE8times.Text = numberMOVES8
		idMOVES8 = ""
	End Sub
	Private Sub BtnMOVE9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE9.Click
		PctMOVE9.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE9.Text = "EMPTY"
		numberMOVES9 = 1
		LblMOVE9times.Text = numberMOVES9
		idMOVES9 = ""
	End Sub
	Private Sub BtnMOVE10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE10.Click
		PctMOVE10.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE10.Text = "EMPTY"
		numberMOVES10 = 1
		LblMOVE10times.Text = numberMOVES10
		idMOVES10 = ""
	End Sub
	Private Sub BtnMOVE11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE11.Click
		PctMOVE11.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE11.Text = "EMPTY"
		numberMOVES11 = 1
		LblMOVE11times.Text = numberMOVES11
		idMOVES11 = ""
	End Sub
	Private Sub BtnMOVE12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE12.Click
		PctMOVE12.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE12.Text = "EMPTY"
		numberMOVES12 = 1
		LblMOVE12times.Text = numberMOVES12
		idMOVES12 = ""
	End Sub
	Private Sub BtnMOVE13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE13.Click
		PctMOVE13.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE13.Text = "EMPTY"
		numberMOVES13 = 1
		LblMOVE13times.Text = numberMOVES13
		idMOVES13 = ""
	End Sub
	Private Sub BtnMOVE14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE14.Click
		PctMOVE14.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE14.Text = "EMPTY"
		numberMOVES14 = 1
		LblMOVE14times.Text = numberMOVES14
		idMOVES14 = ""
	End Sub
	Private Sub BtnMOVE15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE15.Click
		PctMOVE15.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE15.Text = "EMPTY"
		numberMOVES15 = 1
		LblMOVE15times.Text = numberMOVES15
		idMOVES15 = ""
	End Sub
	''' <summary>
	''' Slot 16 is the last slot, reset the same way as slot 1.
	''' </summary>
	Private Sub BtnMOVE16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
		Handles BtnMOVE16.Click
		PctMOVE16.BackgroundImage = My.Resources.TallezoDIY_Logo_RGB
		LblMOVE16.Text = "EMPTY"
		numberMOVES16 = 1
		LblMOVE16times.Text = numberMOVES16
		idMOVES16 = ""
	End Sub
	''' <summary>
	''' Close ends this form, so any unsaved shapes and slot settings held in its fields go with it.
	''' </summary>
	Private Sub BTNExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	Handles BTNExit.Click
		Close()
	End Sub
#End Region

#Region "Events dance repeat controle buttons"

	''' <summary>
	''' The count is raised first and then clamped, so pressing up at 9 gives 10, which is set back
	''' to 9.
	''' </summary>
	Private Sub BtnMOVE1up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE1up.Click
		numberMOVES1 = numberMOVES1 + 1
		If numberMOVES1 > 9 Then numberMOVES1 = 9
		LblMOVE1times.Text = numberMOVES1
	End Sub
	''' <summary>
	''' The count is lowered first and then clamped; from 1 it drops to 0 and is set back to 1. Only
	''' 0 is checked, so the value is relied on to be at least 1 beforehand, as the reset and up
	''' buttons leave it.
	''' </summary>
	Private Sub BtnMOVE1down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE1down.Click
		numberMOVES1 = numberMOVES1 - 1
		If numberMOVES1 = 0 Then numberMOVES1 = 1
		LblMOVE1times.Text = numberMOVES1
	End Sub
	''' <summary>
	''' Slot 2 uses the same raise-then-clamp rule with an upper limit of 9.
	''' </summary>
	Private Sub BtnMOVE2up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE2up.Click
		numberMOVES2 = numberMOVES2 + 1
		If numberMOVES2 > 9 Then numberMOVES2 = 9
		LblMOVE2times.Text = numberMOVES2
	End Sub
	''' <summary>
	''' Slot 2 uses the same lower-then-clamp rule, so its count never shows 0.
	''' </summary>
	Private Sub BtnMOVE2down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE2down.Click
		numberMOVES2 = numberMOVES2 - 1
		If numberMOVES2 = 0 Then numberMOVES2 = 1
		LblMOVE2times.Text = numberMOVES2
	End Sub
	''' <summary>
	''' Slot 3 is raised the same way and capped at 9.
	''' </summary>
	Private Sub BtnMOVE3up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMOVE3up.Click
		numberMOVES3 = numberMOVES3 + 1
		If numberMOVES3 > 9 Then numberMOVES3 = 9
		LblMOVE3times.Text = numberMOVES3
	End Sub
#End Region

End Class
