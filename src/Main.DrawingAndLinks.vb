' Draws a front and rear suspension layout in two picture boxes and recalculates its geometry when
' the user picks mounting points. A click converts the cursor position to model units and flags
' the hit point in the flag row of the hard-point, inner-connect or outer-connect arrays.
' FrontRefresh or RearRefresh then re-flags the stored selection, caches the chosen coordinates in
' shared fields and calls FrontLink or RearLink. Those place the king pin, shift the outer points
' with it, and derive link lengths, tyre points, the king pin contact, the roll centre and the
' camber gain, then request a repaint. The drawing helpers multiply every model coordinate by a
' scale factor.
Option Strict Off


Option Explicit On
Partial Friend Class Main
	Inherits System.Windows.Forms.Form
	
	Public Sub SuspDraw(ByVal MyPen As System.Drawing.Pen, ByVal pic As System.Windows.Forms.PictureBox, ByVal g As System.Drawing.Graphics, ByVal noHPPos As Integer, ByVal X1 As Single, ByVal YY1 As System.Array, ByVal noICPos As Integer, ByVal X2Y2 As System.Array, ByVal noOCPos As Integer, ByVal X3Y3 As System.Array, ByVal X4 As Double, ByVal Y4 As Double, ByVal X5 As Double, ByVal Y5 As Double, ByVal X6 As Double, ByVal Y6 As Double, ByVal X7 As Double, ByVal Y7 As Double, ByVal X8 As Double, ByVal Y8 As Double, ByVal Scale As Single)
		
		'_________Draw Susp Locations
		
		For I = 0 To noHPPos - 1
			If YY1(1, I) = 1 Then
				CentreMark(myPen1, pic, g, X1, YY1(0, I), D, Scale)
				Y1 = YY1(0, I)
			Else
				CrossHair(myPen1, pic, g, X1, YY1(0, I), D, Scale)
			End If
		Next I
		
		'draw King
		CentreMark(myPen1, pic, g, X4, Y4, D, Scale)
		
		For I = 0 To noICPos - 1
			If X2Y2(2, I) = 1 Then
				CentreMark(myPen1, pic, g, X2Y2(0, I), X2Y2(1, I), D, Scale)
				X2 = X2Y2(0, I)
				Y2 = X2Y2(1, I)
			Else
				CrossHair(myPen1, pic, g, X2Y2(0, I), X2Y2(1, I), D, Scale)
			End If
		Next I
		
		
		For I = 0 To noOCPos - 1
			If X3Y3(2, I) = 1 Then
				CentreMark(myPen1, pic, g, X3Y3(0, I), X3Y3(1, I), D, Scale)
				X3 = X3Y3(0, I)
				Y3 = X3Y3(1, I)
			Else
				CrossHair(myPen1, pic, g, X3Y3(0, I), X3Y3(1, I), D, Scale)
			End If
		Next I
		
		'draw top tie rod link
		Link(myPen2, pic, g, X7, Y7, X8, Y8, Scale)
		
		'draw bottom tie rod link
		Link(myPen2, pic, g, X5, Y5, X6, Y6, Scale)
		
		'draw top wishbone link
		Link(myPen2, pic, g, X1, Y1, X4, Y4, Scale)
		
		'draw bottom wishbone link
		Link(myPen2, pic, g, X4, Y4, X3, Y3, Scale)
		
		'draw camber link
		Link(myPen2, pic, g, X3, Y3, X2, Y2, Scale)
		
	End Sub
	
	''' <summary>
	''' Draws the tyre as a rectangle Tw wide and TD long, hanging from (xa, ya) and turned to
	''' follow the line towards (xb, yb). TangAngle is that line's angle from vertical in degrees:
	''' for xb - xa = 10 and yb - ya = 10 it is 45, and the rectangle is rotated by -45. If yb
	''' equals ya while xb differs, the ratio is infinite and the angle is 90 or -90.
	''' </summary>
	Public Sub TireDrawAnimate(ByVal TireMatrix As System.Drawing.Drawing2D.Matrix, ByVal MyPen As System.Drawing.Pen, ByVal pic As System.Windows.Forms.PictureBox, ByVal g As System.Drawing.Graphics, ByVal xa As Single, ByVal ya As Single, ByVal xb As Single, ByVal yb As Double, ByVal TD As Single, ByVal Tw As Single, ByVal Scale As Single)
		
		Dim TangAngle As Double
		Dim TyreBrush As New System.Drawing.SolidBrush(System.Drawing.Color.LightGray)
		
		' The shared pen is set back to black here because CrossHair leaves it red.
		myPen1.Color = System.Drawing.Color.Black
		
		TireMatrix.Translate(xa * Scale, ya * Scale)
		
		TangAngle = Math.Atan((xb - xa) / (yb - ya)) * 180 / Math.PI
		
		TireMatrix.Rotate(-TangAngle)
		
		g.Transform = TireMatrix
		' Local x runs from -Tw/2 to Tw/2, so the rectangle is centred on the pivot; local y runs
		' from 0 to TD away from it.
		g.FillRectangle(TyreBrush, -Tw / 2 * Scale, 0, Tw * Scale, TD * Scale)
		g.DrawRectangle(myPen1, -Tw / 2 * Scale, 0, Tw * Scale, TD * Scale)
		
		' Matrix operations prepend by default, so undoing the rotation and then the translation,
		' in reverse order, restores TireMatrix to the state it came in with; later drawing
		' through g relies on that.
		TireMatrix.Rotate(TangAngle)
		TireMatrix.Translate(-xa * Scale, -ya * Scale)
		
		g.Transform = TireMatrix
		TyreBrush.Dispose()
	End Sub
	
	''' <summary>
	''' Draws the same rectangle as TireDrawAnimate, but turned by a given angle C in degrees
	''' instead of one derived from two points; the reverse rotate and translate leave TireMatrix as
	''' the caller passed it.
	''' </summary>
	Public Sub TireDraw(ByVal TireMatrix As System.Drawing.Drawing2D.Matrix, ByVal MyPen As System.Drawing.Pen, ByVal pic As System.Windows.Forms.PictureBox, ByVal g As System.Drawing.Graphics, ByVal X As Single, ByVal Y As Single, ByVal TD As Single, ByVal TW As Single, ByVal C As Single, ByVal Scale As Single)
		
		Dim newBrush As New System.Drawing.SolidBrush(System.Drawing.Color.LightGray)
		
		myPen1.Color = System.Drawing.Color.Black
		
		TireMatrix.Translate(X * Scale, Y * Scale)
		TireMatrix.Rotate(-C)
		
		g.Transform = TireMatrix
		g.FillRectangle(newBrush, -TW / 2 * Scale, 0, TW * Scale, TD * Scale)
		g.DrawRectangle(myPen1, -TW / 2 * Scale, 0, TW * Scale, TD * Scale)
		
		TireMatrix.Rotate(C)
		TireMatrix.Translate(-X * Scale, -Y * Scale)
		
		g.Transform = TireMatrix
		newBrush.Dispose()
	End Sub
	
	''' <summary>
	''' Marks an unselected point with a red plus. Setting the colour changes the caller's pen
	''' object itself, so later users of that pen draw red until they reset it. Dr is reduced only
	''' in this copy: with D = 2 each arm reaches 1 unit, so X = 10 and Sc = 3 give a horizontal
	''' line from 27 to 33.
	''' </summary>
	Public Sub CrossHair(ByVal MyPen As System.Drawing.Pen, ByVal pic As System.Windows.Forms.PictureBox, ByVal g As System.Drawing.Graphics, ByVal X As Single, ByVal Y As Single, ByVal Dr As Integer, ByVal Sc As Single)
		
		MyPen.Color = System.Drawing.Color.Red
		Dr = Dr - 1
		
		g.DrawLine(MyPen, X * Sc, (Y - Dr) * Sc, X * Sc, (Y + Dr) * Sc)
		g.DrawLine(MyPen, (X - Dr) * Sc, Y * Sc, (X + Dr) * Sc, Y * Sc)
	End Sub
	
	''' <summary>
	''' Marks a selected point with a circle of diameter Dr and a plus whose arms reach Dr from the
	''' centre. MyPen is replaced by the stock black pen, so the passed pen is neither used nor
	''' changed. Rectangle takes integers, so the scaled values are converted: X = 10, Dr = 2 and Sc
	''' = 3 give a 6 by 6 box with its left edge at 27.
	''' </summary>
	Public Sub CentreMark(ByVal MyPen As System.Drawing.Pen, ByVal pic As System.Windows.Forms.PictureBox, ByVal g As System.Drawing.Graphics, ByVal X As Single, ByVal Y As Single, ByVal Dr As Integer, ByVal Sc As Single)
		
		MyPen = System.Drawing.Pens.Black
		g.DrawEllipse(MyPen, New Rectangle((X - Dr / 2.0#) * Sc, (Y - Dr / 2.0#) * Sc, Dr * Sc, Dr * Sc))
		
		g.DrawLine(MyPen, X * Sc, (Y - Dr) * Sc, X * Sc, (Y + Dr) * Sc)
		g.DrawLine(MyPen, (X - Dr) * Sc, Y * Sc, (X + Dr) * Sc, Y * Sc)
	End Sub
	
	''' <summary>
	''' Draws the same figure as CentreMark, but with a square outline and with the caller's pen as
	''' given.
	''' </summary>
	Public Sub RCMark(ByVal MyPen As System.Drawing.Pen, ByVal pic As System.Windows.Forms.PictureBox, ByVal g As System.Drawing.Graphics, ByVal X As Integer, ByVal Y As Integer, ByVal Dr As Integer, ByVal Sc As Single)
		
		g.DrawRectangle(MyPen, New Rectangle((X - Dr / 2.0#) * Sc, (Y - Dr / 2.0#) * Sc, Dr * Sc, Dr * Sc))
		
		g.DrawLine(MyPen, X * Sc, (Y - Dr) * Sc, X * Sc, (Y + Dr) * Sc)
		g.DrawLine(MyPen, (X - Dr) * Sc, Y * Sc, (X + Dr) * Sc, Y * Sc)
	End Sub
	
	Public Sub Link(ByVal MyPen As System.Drawing.Pen, ByVal pic As System.Windows.Forms.PictureBox, ByVal g As System.Drawing.Graphics, ByVal Xa As Single, ByVal Ya As Single, ByVal Xb As Single, ByVal Yb As Single, ByVal Sc As Single)
		
		g.DrawLine(MyPen, Xa * Sc, Ya * Sc, Xb * Sc, Yb * Sc)
	End Sub
	
	''' <summary>
	''' Entering the tab recomputes both sides so their labels and drawings match the current
	''' inputs.
	''' </summary>
	Private Sub TabRollCentre_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabRollCentre.Enter
		
		FrontRefresh()
		RearRefresh()
		
	End Sub
	
	Private Sub FrontRefresh()
		Dim FrArmAngle As Single
        ' CSng throws here if the box holds no number, which stops the refresh before any value
        ' changes.
        FrArmAngle = CSng(tboxFrArmAngle.Text)
		FrontSuspensionValues()
		FrRHghtChange()
		FrCamberChange()
		FrTDiaChange()
		FrTWidthChange()
		
		' Array.Clear walks a two-dimensional array in row-major order. Clearing 4 elements from
		' flat index 4 therefore empties flag row 1 when each row holds 4 entries, and setting one
		' flag afterwards leaves a single selected hard point.
		Array.Clear(FrY1, 4, 4)
		FrY1(1, FrHPPos) = 1
		
		' The same pattern for rows of 15 entries: flat index 30 is the start of flag row 2.
		Array.Clear(FrX2Y2, 30, 15)
		FrX2Y2(2, FrICPos) = 1
		
		' For rows of 8 entries, flat index 16 starts flag row 2.
		Array.Clear(FrX3Y3, 16, 8)
		FrX3Y3(2, FrOCPos) = 1
		
		' These cached coordinates are read by FrontLink and CamberGain, so they must be set
		' before FrontLink runs.
		FrY1a = FrY1(0, FrHPPos)
		
		FrX2 = FrX2Y2(0, FrICPos)
		FrY2 = FrX2Y2(1, FrICPos)
		
		FrX3 = FrX3Y3(0, FrOCPos)
		FrY3 = FrX3Y3(1, FrOCPos)
		
		FrontLink()
	End Sub
	
	''' <summary>
	''' Mirrors FrontRefresh on the rear arrays and fields, in the same order.
	''' </summary>
	Private Sub RearRefresh()
		Dim RrArmAngle As Single
        RrArmAngle = CSng(tboxRrArmAngle.Text)
		RearSuspensionValues()
		RrRHghtChange()
		RrCamberChange()
		RrTDiaChange()
        RrTWidthChange()
		
		Array.Clear(RrY1, 4, 4)
		RrY1(1, RrHPPos) = 1
		
		Array.Clear(RrX2Y2, 30, 15)
		RrX2Y2(2, RrICPos) = 1
		
		Array.Clear(RrX3Y3, 16, 8)
		RrX3Y3(2, RrOCPos) = 1
		
		RrY1a = RrY1(0, RrHPPos)
		
		RrX2 = RrX2Y2(0, RrICPos)
		RrY2 = RrX2Y2(1, RrICPos)
		
		RrX3 = RrX3Y3(0, RrOCPos)
		RrY3 = RrX3Y3(1, RrOCPos)
		
		RearLink()
		
	End Sub
	
	Private Sub tboxFrArmAngle_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tboxFrArmAngle.Leave
		Dim FrArmAngle As Single
        ' A box left holding no number, for example an empty one, is set to 0 degrees, on which
        ' CSng cannot fail.
        If Not IsNumeric(tboxFrArmAngle.Text) Then tboxFrArmAngle.Text = "0"
        FrArmAngle = CSng(tboxFrArmAngle.Text)
		
		' Only the camber gain is recalculated; the geometry fields from the last FrontLink run
		' are reused.
		FrCambGain = CamberGain(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrLArm, FrLCambLnk, FrLKing, FrArmAngle)
		lblFrCGain.Text = "Camber Gain = " & System.Math.Round(FrCambGain, 2) & " deg"
		
	End Sub
	
	Private Sub tboxRrArmAngle_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tboxRrArmAngle.Leave
		Dim RrArmAngle As Single
        If Not IsNumeric(tboxRrArmAngle.Text) Then tboxRrArmAngle.Text = "0"
        RrArmAngle = CSng(tboxRrArmAngle.Text)
		
		RrCambGain = CamberGain(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrLArm, RrLCambLnk, RrLKing, RrArmAngle)
		lblRrCGain.Text = "Camber Gain = " & System.Math.Round(RrCambGain, 2) & " deg"
		
	End Sub
	
	''' <summary>
	''' Converts the click to model units and selects any mounting point within D / 1.5 of it in
	''' both axes, then refreshes so the choice takes effect even when nothing was hit.
	''' </summary>
	Private Sub picboxFront_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picboxFront.MouseClick
		Dim FrArmAngle As Single
        FrArmAngle = CSng(tboxFrArmAngle.Text)
		
		D = 2 : Dim FrPX, FrPY, FrX, FrY As Integer
		
		'_________________Identify mouse location
		
		Dim pos As Point = Me.picboxFront.PointToClient(Cursor.Position)
		
		FrPX = pos.X : FrPY = pos.Y
		
		' Model X grows right from pixel FrX0 and model Y grows up from pixel FrY0, and assigning
		' to Integer rounds the result. With FrPX = 250, FrX0 = 100 and FrScFact = 3, FrX is 50.
		FrX = (FrPX - FrX0) / FrScFact
		FrY = (FrY0 - FrPY) / FrScFact
		
		' _____________________Check each upper link mounting point
		
		For I = 0 To noFrHPPos - 1
			
			' With D = 2 the window is about 1.33 units each way. This loop has no Exit For, so if
			' several points match, the last one is kept.
			If (FrX > FrX1 - D / 1.5 And FrX < FrX1 + D / 1.5) AndAlso (FrY > FrY1(0, I) - D / 1.5 And FrY < FrY1(0, I) + D / 1.5) Then
				
				'add coords to X1Y1
				Array.Clear(FrY1, 4, 4)
				FrY1(1, I) = 1
				FrHPPos = I
				FrY1a = FrY1(0, I)
				
			End If
		Next I
		
		' _____________________Check each inner connect mounting point
		
		For I = 0 To noFrICPos - 1
			
			' Only the first inner connect point inside the window is taken.
			If (FrX > FrX2Y2(0, I) - D / 1.5 And FrX < FrX2Y2(0, I) + D / 1.5) AndAlso (FrY > FrX2Y2(1, I) - D / 1.5 And FrY < FrX2Y2(1, I) + D / 1.5) Then
				
				'add coords to X2Y2
				Array.Clear(FrX2Y2, 30, 15)
				FrX2Y2(2, I) = 1
				FrICPos = I
				Exit For
			End If
		Next I
		
		' _____________________Check each outer connect mounting point
		
		For I = 0 To noFrOCPos - 1
			
			If (FrX > FrX3Y3(0, I) - D / 1.5 And FrX < FrX3Y3(0, I) + D / 1.5) AndAlso (FrY > FrX3Y3(1, I) - D / 1.5 And FrY < FrX3Y3(1, I) + D / 1.5) Then
				
				'add coords to X3Y3
				Array.Clear(FrX3Y3, 16, 8)
				FrX3Y3(2, I) = 1
				FrOCPos = I
				Exit For
			End If
		Next I
		
		'__________________Refresh
		FrontRefresh()
	End Sub
	
	''' <summary>
	''' Recomputes the front geometry from the cached selected points. Indices 0 and 1 of
	''' CircleLineIntersect's result are used as king pin X candidates, and the larger one is kept.
	''' The move FrLSx is applied to every outer connect point and to FrX7 so they travel with it:
	''' an old FrX4 of 500 and a new one of 505 give FrLSx = -5, which adds 5 to each X.
	''' </summary>
	Private Sub FrontLink()
		
		'_____________Identify King Pin
		
		Dim FrArmAngle As Single
        FrArmAngle = CSng(tboxFrArmAngle.Text)
		
		Dim FrX4Old As Double
		Dim FrAc(3) As Double, FrLSx As Double
		
		FrX4Old = FrX4
        FrAc = CircleLineIntersect(FrX1, FrY1a, FrLArm, 0, FrY4)
		
		If FrAc(0) > FrAc(1) Then
			FrX4 = FrAc(0)
		Else
			FrX4 = FrAc(1)
		End If
		
		FrLSx = FrX4Old - FrX4
		
		For J = 0 To noFrOCPos - 1
			FrX3Y3(0, J) = FrX3Y3(0, J) - FrLSx
		Next 
		
		' FrX3 is re-read after the shift so the lengths below use the moved point.
		FrX3 = FrX3Y3(0, FrOCPos)
		
		FrX7 = FrX7 - FrLSx
		
		'______________Find effective link length
		
		FrLCambLnk = Math.Sqrt((FrX3 - FrX2) ^ 2 + (FrY3 - FrY2) ^ 2)
		FrLKing = Math.Sqrt((FrX4 - FrX3) ^ 2 + (FrY4 - FrY3) ^ 2)
		
		'________________Find Roll Centre
		
		FrRollCentreY = AnimateRCentre(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrX7, FrY7)
		
		'_______________Tyre contact
		FrX5 = FrX7 - FrTDia / 2.0# * Math.Sin(Math.PI * -FrCamb / 180.0#)
		' Together with the line above, this places point 5 half a tyre diameter from point 7
		' along the wheel axis tilted by -FrCamb degrees. At zero camber FrX5 equals FrX7 and FrY5
		' is FrY7 + FrTDia / 2, for example 100 + 250 = 350.
		FrY5 = FrY7 + FrTDia / 2.0# * Math.Cos(Math.PI * -FrCamb / 180.0#)
		
		'_______________King pin contact
		Dim FrCPm, FrCPc, ZKPm, ZKPc As Double
		
		' Point 6 is where the king pin line through points 3 and 4 meets the line through point 5
		' with slope tan(-FrCamb), solved from y = m x + c for both lines. If X3 equals X4, the
		' king pin slope is infinite and FrX6 is not a finite number; equal slopes likewise give
		' no single crossing.
		ZKPm = (FrY3 - FrY4) / (FrX3 - FrX4)
		ZKPc = FrY4 - (ZKPm * FrX4)
		FrCPm = Math.Tan(Math.PI * -FrCamb / 180.0#)
		FrCPc = FrY5 - (FrCPm * FrX5)
		
		FrX6 = (ZKPc - FrCPc) / (FrCPm - ZKPm)
		FrY6 = FrCPm * FrX6 + FrCPc
		
		' ___________Tyre Quadrilateral
		FrX8 = FrX7 - FrTDia * Math.Sin(Math.PI * -FrCamb / 180.0#)
		' Point 8 lies a full tyre diameter from point 7 along the same tilted axis, giving the
		' far side of the tyre outline.
		FrY8 = FrY7 + FrTDia * Math.Cos(Math.PI * -FrCamb / 180.0#)
		
		' _____________Draw links
		
		'draws in the susp links when mouse is clicked again
		picboxFront.Invalidate()
		' Invalidate only requests a repaint; the drawing happens later, when the control is
		' repainted.
		FrRollCentre.Text = "Static Roll Centre = " & System.Math.Round(FrRollCentreY, 2) & " mm"
		
		' The camber gain uses the link lengths found above, so it must come after them.
		FrCambGain = CamberGain(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrLArm, FrLCambLnk, FrLKing, FrArmAngle)
		lblFrCGain.Text = "Camber Gain = " & System.Math.Round(FrCambGain, 2) & " deg"
		
	End Sub
	
	''' <summary>
	''' Mirrors the front click for the rear picture box, except that here every loop keeps the
	''' first matching point.
	''' </summary>
	Private Sub picboxRear_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picboxRear.MouseClick
		Dim RrArmAngle As Single
        RrArmAngle = CSng(tboxRrArmAngle.Text)
		
		D = 2
		Dim pos As Point = Me.picboxRear.PointToClient(Cursor.Position)
		Dim RrPX, RrPY, RrX, RrY As Integer
		
		'_________________Identify mouse location	
		
		RrPX = pos.X : RrPY = pos.Y
		
		RrX = (RrPX - RrX0) / RrScFact
		RrY = (RrY0 - RrPY) / RrScFact
		
		' _____________________Check each upper link mounting point
		
		For I = 0 To noRrHPPos - 1
			
			If (RrX > RrX1 - D / 1.5 And RrX < RrX1 + D / 1.5) AndAlso (RrY > (RrY1(0, I) - D / 1.5) And RrY < (RrY1(0, I) + D / 1.5)) Then
				
				'add coords to X1Y1
				Array.Clear(RrY1, 4, 4)
				RrY1(1, I) = 1
				RrHPPos = I
				RrY1a = RrY1(0, I)
				Exit For
			End If
		Next I
		
		' _____________________Check each inner connect mounting point
		
		For I = 0 To noRrICPos - 1
			
			If (RrX > RrX2Y2(0, I) - D / 1.5 And RrX < RrX2Y2(0, I) + D / 1.5) AndAlso (RrY > RrX2Y2(1, I) - D / 1.5 And RrY < RrX2Y2(1, I) + D / 1.5) Then
				
				'add coords to X2Y2
				Array.Clear(RrX2Y2, 30, 15)
				RrX2Y2(2, I) = 1
				RrICPos = I
				Exit For
			End If
		Next I
		
		' _____________________Check each outer connect mounting point
		
		For I = 0 To noRrOCPos - 1
			
			If (RrX > RrX3Y3(0, I) - D / 1.5 And RrX < RrX3Y3(0, I) + D / 1.5) AndAlso (RrY > RrX3Y3(1, I) - D / 1.5 And RrY < RrX3Y3(1, I) + D / 1.5) Then
				
				'add coords to X3Y3
				Array.Clear(RrX3Y3, 16, 8)
				RrX3Y3(2, I) = 1
				RrOCPos = I
				Exit For
			End If
		Next I
		
		'__________________Refresh
		RearRefresh()
	End Sub
	
	''' <summary>
	''' Mirrors FrontLink on the rear fields, with the same order of steps: king pin, shift of outer
	''' points and RrX7, link lengths, roll centre, tyre and king pin points, repaint request, then
	''' camber gain.
	''' </summary>
	Private Sub RearLink()
		
		'___________Identify King Pin
		
		Dim RrArmAngle As Single
        RrArmAngle = CSng(tboxRrArmAngle.Text)
		
		Dim RrAc(3) As Double, RrLSx As Double
		Dim RrX4Old As Double
		
		RrX4Old = RrX4
		RrAc = CircleLineIntersect(RrX1, RrY1a, RrLArm, 0, RrY4)
		
		If RrAc(0) > RrAc(1) Then
			RrX4 = RrAc(0)
		Else
			RrX4 = RrAc(1)
		End If
		
		RrLSx = RrX4Old - RrX4
		
		For J = 0 To noRrOCPos - 1
			RrX3Y3(0, J) = RrX3Y3(0, J) - RrLSx
		Next 
		
		RrX3 = RrX3Y3(0, RrOCPos)
        RrX7 = RrX7 - RrLSx
		
		'______________Find effective link length
		
		RrLCambLnk = Math.Sqrt((RrX3 - RrX2) ^ 2 + (RrY3 - RrY2) ^ 2)
		RrLKing = Math.Sqrt((RrX4 - RrX3) ^ 2 + (RrY4 - RrY3) ^ 2)
		
		'________________Find Roll Centre
		
		RrRollCentreY = AnimateRCentre(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrX7, RrY7)
		
		'_______________Tyre contact
		RrX5 = RrX7 - RrTDia / 2.0# * Math.Sin(Math.PI * -RrCamb / 180.0#)
		RrY5 = RrY7 + RrTDia / 2.0# * Math.Cos(Math.PI * -RrCamb / 180.0#)
		
		'_______________King pin contact
		Dim RrCPm, RrCPc, ZKPm, ZKPc As Double
		
		ZKPm = (RrY3 - RrY4) / (RrX3 - RrX4)
		ZKPc = RrY4 - (ZKPm * RrX4)
		RrCPm = Math.Tan(Math.PI * -RrCamb / 180.0#)
		RrCPc = RrY5 - (RrCPm * RrX5)
		
		RrX6 = (ZKPc - RrCPc) / (RrCPm - ZKPm)
		RrY6 = RrCPm * RrX6 + RrCPc
		
		' ___________Tyre Quadrilateral
		RrX8 = RrX7 - RrTDia * Math.Sin(Math.PI * -RrCamb / 180.0#)
		RrY8 = RrY7 + RrTDia * Math.Cos(Math.PI * -RrCamb / 180.0#)
		
		' _____________Draw links
		
		'draws in the susp links when mouse is clicked again
        picboxRear.Invalidate()
        RrRollCentre.Text = "Static Roll Centre = " & System.Math.Round(RrRollCentreY, 2) & " mm"
		
		RrCambGain = CamberGain(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrLArm, RrLCambLnk, RrLKing, RrArmAngle)
		lblRrCGain.Text = "Camber Gain = " & System.Math.Round(RrCambGain, 2) & " deg"
		
	End Sub
	
	''' <summary>
	''' Returns the change in angle, in degrees, of the line through points 3 and 4 when the arm
	''' pivoting at (X1, Y1) turns by ArmAngle degrees. The parameters are Object, so the arithmetic
	''' is late bound. Each Atan gives an angle between -90 and 90, so every line is treated as
	''' pointing towards increasing X.
	''' </summary>
	Public Function CamberGain(ByVal X1 As Object, ByVal Y1 As Object, ByVal X2 As Object, ByVal Y2 As Object, ByVal X3 As Object, ByVal Y3 As Object, ByVal X4 As Object, ByVal Y4 As Object, ByVal Larm As Object, ByVal Lc As Object, ByVal Lk As Object, ByVal ArmAngle As Object) As Object
		
		Dim kingLG, LowerLG, LowerG As Double
		Dim LowerAx, LowerAy As Double
		Dim Lcx, Lcy As Double
		Dim Ax, Ay, Bx, By As Double
		Dim Ac(3) As Double
		
		kingLG = Math.Atan((Y3 - Y4) / (X3 - X4)) * 180.0# / Math.PI
		LowerLG = Math.Atan((Y4 - Y1) / (X4 - X1)) * 180.0# / Math.PI
		LowerG = LowerLG + ArmAngle
		
		' The arm end moves to Larm from the pivot at the turned angle: with LowerG = 0 and Larm =
		' 300 it sits 300 to the right of X1, at height Y1.
		LowerAx = X1 + Larm * Math.Cos(LowerG * Math.PI / 180.0#)
		LowerAy = Y1 + Larm * Math.Sin(LowerG * Math.PI / 180.0#)
		
		' The new point 3 must stay Lc from point 2 and Lk from the moved arm end. The result
		' holds the two X values at indices 0 and 1 and their Y values at 2 and 3, and the
		' crossing with the larger X is kept.
		Ac = CircleIntersect(X2, Y2, Lc, LowerAx, LowerAy, Lk)
		Ax = Ac(0) : Bx = Ac(1) : Ay = Ac(2) : By = Ac(3)
		
		If Ax > Bx Then
			Lcx = Ax : Lcy = Ay
		Else
			Lcx = Bx : Lcy = By
		End If
		
		Dim UpperG As Double
		UpperG = Math.Atan((Lcy - LowerAy) / (Lcx - LowerAx)) * 180.0# / Math.PI
		
		' Suppose ArmAngle is 0, X4 lies right of X1 at distance Larm, and the kept crossing is
		' the current point 3. Then UpperG equals kingLG and the gain is 0.
		CamberGain = UpperG - kingLG
		
	End Function
	
	Private Sub tboxCarWidth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tboxCarWidth.Leave
        ' A box left holding no number reads its stored value back first.
        If Not IsNumeric(tboxCarWidth.Text) Then tboxCarWidth.DataBindings("Text").ReadValue()
        ' MainUpdate runs on every leave, after the text is either numeric or restored from its
        ' binding.
        MainUpdate()
	End Sub
	
	Private Sub tboxChassWidth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tboxChassWidth.Leave
        If Not IsNumeric(tboxChassWidth.Text) Then tboxChassWidth.DataBindings("Text").ReadValue()
        MainUpdate()
	End Sub
	
	Private Sub tboxChassThk_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tboxChassThk.Leave
        If Not IsNumeric(tboxChassThk.Text) Then tboxChassThk.DataBindings("Text").ReadValue()
        MainUpdate()
    End Sub

End Class
