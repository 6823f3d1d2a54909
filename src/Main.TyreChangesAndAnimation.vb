' Recomputes a front and a rear suspension linkage when camber, tyre diameter or track width is
' edited, and animates each arm through its travel. The linkage lives in shared fields for
' numbered points plus a table of point-3 positions. Each Leave handler puts the stored value back
' into a non-numeric box, then calls its change routine. That routine reads the stored value
' before overwriting it, moves the upright by the difference, re-seats point 4 on the arm circle
' about point 1 and shifts the rest by point 4's correction. It then refreshes camber link length,
' roll centre, camber gain and labels. The animate handlers step the arm, re-solve point 3, carry
' the upright with point 4 and roll the chassis about the stored roll centre, redrawing at each
' step through RotateTrans, which rewrites its x and y arguments in place.
Imports System.Drawing.Drawing2D
Imports System.Data.SqlServerCe

Partial Friend Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies a new rear camber from tboxRrCamber. The upright (every stored point-3 position and
    ''' points 4, 5, 6 and 8) is rotated about point 7 by the old minus the new RrCamb, so going
    ''' from 2 to 3 rotates by -1 degree. Point 4 is then pulled back onto the arm circle and the
    ''' other upright points follow its x correction. Only the x of point 4 is corrected here; its y
    ''' keeps the rotated value.
    ''' </summary>
    Private Sub RrCamberChange()
        Dim CambChngInput As Single
        Dim CambChng As Single
        Dim CircInt(3) As Double
        Dim XDiff As Double
        Dim ArmAngle As Single

        ' The previous camber has to be captured before the text box value overwrites RrCamb,
        ' because the rotation is the difference between the two.
        CambChngInput = RrCamb
        RrCamb = tboxRrCamber.Text
        CambChng = CambChngInput - RrCamb
        ' RrX3Y3 has one column per candidate point-3 position: row 0 is x, row 1 is y, and a 1 in
        ' row 2 marks the position in use, which is mirrored into RrX3/RrY3. Rotating every column
        ' keeps the unused positions consistent with the active one.
        For I = 0 To noRrOCPos - 1
            RotateTrans(RrX7, RrY7, CambChng, RrX3Y3(0, I), RrX3Y3(1, I))
            If RrX3Y3(2, I) = 1 Then
                RrX3 = RrX3Y3(0, I)
                RrY3 = RrX3Y3(1, I)
            End If
        Next
        RotateTrans(RrX7, RrY7, CambChng, RrX4, RrY4)
        RotateTrans(RrX7, RrY7, CambChng, RrX5, RrY5)
        RotateTrans(RrX7, RrY7, CambChng, RrX6, RrY6)
        RotateTrans(RrX7, RrY7, CambChng, RrX8, RrY8)

        XDiff = RrX4
        ' Elements 0 and 1 of the result are read as the two x candidates and the larger is kept,
        ' so the arm end stays on the larger-x side.
        CircInt = CircleLineIntersect(RrX1, RrY1a, RrLArm, 0, RrY4)
        If CircInt(0) > CircInt(1) Then
            RrX4 = CircInt(0)
        Else
            RrX4 = CircInt(1)
        End If
        ' XDiff becomes the old x minus the corrected x. For example, rotated 412.0 and corrected
        ' 410.5 give 1.5, and subtracting it below moves every other upright point by -1.5 in x,
        ' the same as point 4.
        XDiff = XDiff - RrX4

        For I = 0 To noRrOCPos - 1
            RrX3Y3(0, I) = RrX3Y3(0, I) - XDiff
            If RrX3Y3(2, I) = 1 Then
                RrX3 = RrX3Y3(0, I)
                RrY3 = RrX3Y3(1, I)
            End If
        Next

        RrX5 = RrX5 - XDiff
        RrX6 = RrX6 - XDiff
        RrX7 = RrX7 - XDiff
        RrX8 = RrX8 - XDiff
        ' The camber link runs from point 2 to the active point 3, so its length must be
        ' recomputed once point 3 has moved; CamberGain and the animation both use it.
        RrLCambLnk = Math.Sqrt((RrX3 - RrX2) ^ 2 + (RrY3 - RrY2) ^ 2)
        RrRollCentreY = AnimateRCentre(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrX7, RrY7)
        RrRollCentre.Text = "Static Roll Centre = " & Math.Round(RrRollCentreY, 2) & " mm"

        ' ArmAngle is taken straight from the text box and passed to CamberGain together with the
        ' updated points and link lengths.
        ArmAngle = tboxRrArmAngle.Text
        RrCambGain = CamberGain(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrLArm, RrLCambLnk, RrLKing, ArmAngle)
        lblRrCGain.Text = "Camber Gain = " & Math.Round(RrCambGain, 2) & " deg"
        ' Invalidate only queues a repaint; the picture box redraws from the shared fields.
        picboxRear.Invalidate()
    End Sub

    ''' <summary>
    ''' A non-numeric entry is replaced with the stored diameter, so FrTDiaChange then sees a change
    ''' of zero and only recomputes the derived values.
    ''' </summary>
    Private Sub tboxFrTDia_Leave(ByVal sender As Object, _
                 ByVal e As System.EventArgs) Handles tboxFrTDia.Leave
        If Not IsNumeric(tboxFrTDia.Text) Then tboxFrTDia.Text = FrTDia
        FrTDiaChange()
    End Sub

    ''' <summary>
    ''' Applies a new front tyre diameter by splitting half the diameter change along the tilted
    ''' tyre axis. Its cos(camber) part shifts point 4 and the upright in y, and its sin(camber)
    ''' part shifts point 7 in x. Points 5 and 8 are then rebuilt from point 7 at half and full
    ''' diameter along that axis.
    ''' </summary>
    Private Sub FrTDiaChange()
        Dim XDiffTD As Single
        Dim YDiffTD As Double
        Dim DeltaX As Double
        Dim TDiaInput As Single
        Dim CircInt(3) As Double
        Dim ArmAngle As Single

        TDiaInput = FrTDia
        FrTDia = tboxFrTDia.Text
        XDiffTD = TDiaInput - FrTDia
        DeltaX = FrX4
        ' Example: going from 500 to 520 at zero camber gives XDiffTD = -20, so FrY4 increases by
        ' 10 before point 4 is re-seated on the arm circle at that height.
        FrY4 = FrY4 - ((XDiffTD / 2) * Math.Cos(((FrCamb * Math.PI) / 180)))
        ' Both x and y of the larger-x intersection are taken here, so point 4 is fixed fully on
        ' the arm circle.
        CircInt = CircleLineIntersect(FrX1, FrY1a, FrLArm, 0, FrY4)
        If CircInt(0) > CircInt(1) Then
            FrX4 = CircInt(0)
            FrY4 = CircInt(2)
        Else
            FrX4 = CircInt(1)
            FrY4 = CircInt(3)
        End If
        DeltaX = DeltaX - FrX4

        ' This is the same y shift that was applied to point 4, reused for the point-3 positions
        ' and point 6.
        YDiffTD = (XDiffTD / 2) * Math.Cos(((FrCamb * Math.PI) / 180))

        For I = 0 To noFrOCPos - 1
            FrX3Y3(0, I) = FrX3Y3(0, I) - DeltaX
            FrX3Y3(1, I) = FrX3Y3(1, I) - YDiffTD
            If FrX3Y3(2, I) = 1 Then
                FrX3 = FrX3Y3(0, I)
                FrY3 = FrX3Y3(1, I)
            End If
        Next
        FrX6 = FrX6 - DeltaX
        ' Point 7 follows point 4 in x and also takes the sin(camber) part of the half-diameter
        ' change; FrY7 is left unchanged.
        FrX7 = FrX7 - DeltaX + (XDiffTD / 2) * Math.Sin(((FrCamb * Math.PI) / 180))
        ' Points 8 and 5 are placed from point 7 along a line tilted by -FrCamb. At zero camber
        ' sin is 0 and cos is 1, so point 8 sits at FrY7 + FrTDia and point 5 at FrY7 + FrTDia/2,
        ' both at FrX7.
        FrX8 = FrX7 - (FrTDia * Math.Sin(((Math.PI * -FrCamb) / 180)))
        FrX5 = FrX7 - ((FrTDia / 2) * Math.Sin(((Math.PI * -FrCamb) / 180)))
        FrY6 = FrY6 - YDiffTD
        FrY8 = FrY7 + (FrTDia * Math.Cos(((Math.PI * -FrCamb) / 180)))
        FrY5 = FrY7 + ((FrTDia / 2) * Math.Cos(((Math.PI * -FrCamb) / 180)))
        FrLCambLnk = Math.Sqrt((FrX3 - FrX2) ^ 2 + (FrY3 - FrY2) ^ 2)
        FrRollCentreY = AnimateRCentre(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrX7, FrY7)
        FrRollCentre.Text = "Static Roll Centre = " & Math.Round(FrRollCentreY, 2) & " mm"

        ArmAngle = tboxFrArmAngle.Text
        FrCambGain = CamberGain(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrLArm, FrLCambLnk, FrLKing, ArmAngle)
        lblFrCGain.Text = "Camber Gain = " & Math.Round(FrCambGain, 2) & " deg"
        picboxFront.Invalidate()
    End Sub

    ''' <summary>
    ''' Rear counterpart of the front diameter handler: a non-numeric entry is restored from RrTDia
    ''' before RrTDiaChange runs.
    ''' </summary>
    Private Sub tboxRrTDia_Leave(ByVal sender As Object, _
                 ByVal e As System.EventArgs) Handles tboxRrTDia.Leave
        If Not IsNumeric(tboxRrTDia.Text) Then tboxRrTDia.Text = RrTDia
        RrTDiaChange()
    End Sub

    ''' <summary>
    ''' Rear counterpart of FrTDiaChange with the same steps, using the rear fields and picture box.
    ''' </summary>
    Private Sub RrTDiaChange()
        Dim XDiffTD As Single
        Dim TDiaInput As Single
        Dim CircInt(3) As Double
        Dim ArmAngle As Single

        TDiaInput = RrTDia
        RrTDia = tboxRrTDia.Text
        XDiffTD = TDiaInput - RrTDia
        Dim DeltaX, DeltaY As Double
        DeltaX = RrX4
        RrY4 = RrY4 - ((XDiffTD / 2) * Math.Cos(((RrCamb * Math.PI) / 180)))
        CircInt = CircleLineIntersect(RrX1, RrY1a, RrLArm, 0, RrY4)
        If CircInt(0) > CircInt(1) Then
            RrX4 = CircInt(0)
            RrY4 = CircInt(2)
        Else
            RrX4 = CircInt(1)
            RrY4 = CircInt(3)
        End If
        DeltaX = DeltaX - RrX4
        ' DeltaY is the y part of the half-diameter change, equal to the shift already applied to
        ' RrY4 before re-seating, and is reused for the point-3 positions and point 6.
        DeltaY = ((XDiffTD / 2) * Math.Cos(((RrCamb * Math.PI) / 180)))

        For I = 0 To noRrOCPos - 1
            RrX3Y3(0, I) = RrX3Y3(0, I) - DeltaX
            RrX3Y3(1, I) = RrX3Y3(1, I) - DeltaY
            If RrX3Y3(2, I) = 1 Then
                RrX3 = RrX3Y3(0, I)
                RrY3 = RrX3Y3(1, I)
            End If
        Next
        RrX6 = RrX6 - DeltaX
        RrX7 = RrX7 - DeltaX + (XDiffTD / 2) * Math.Sin(((RrCamb * Math.PI) / 180))
        RrX8 = RrX7 - (RrTDia * Math.Sin(((Math.PI * -RrCamb) / 180)))
        RrX5 = RrX7 - ((RrTDia / 2) * Math.Sin(((Math.PI * -RrCamb) / 180)))
        RrY6 = RrY6 - DeltaY
        RrY8 = RrY7 + (RrTDia * Math.Cos(((Math.PI * -RrCamb) / 180)))
        RrY5 = RrY7 + ((RrTDia / 2) * Math.Cos(((Math.PI * -RrCamb) / 180)))
        RrLCambLnk = Math.Sqrt((RrX3 - RrX2) ^ 2 + (RrY3 - RrY2) ^ 2)
        RrRollCentreY = AnimateRCentre(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrX7, RrY7)
        RrRollCentre.Text = "Static Roll Centre = " & Math.Round(RrRollCentreY, 2) & " mm"

        ArmAngle = tboxRrArmAngle.Text
        RrCambGain = CamberGain(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrLArm, RrLCambLnk, RrLKing, ArmAngle)
        lblRrCGain.Text = "Camber Gain = " & Math.Round(RrCambGain, 2) & " deg"
        picboxRear.Invalidate()
    End Sub

#Region "Track Width Change"

    ''' <summary>
    ''' A non-numeric entry is replaced with the stored track width, which gives a change of zero.
    ''' </summary>
    Private Sub tboxFrTWidth_Leave(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles tboxFrTWidth.Leave
        If Not IsNumeric(tboxFrTWidth.Text) Then tboxFrTWidth.Text = FrTwidth
        FrTWidthChange()
    End Sub

    ''' <summary>
    ''' Applies a new front track width in three moves. The upright is rotated about point 7 by
    ''' +FrCamb, the tyre points 5, 7 and 8 are moved by half the width change, and everything is
    ''' rotated back by -FrCamb about the moved point 7. Point 4 is then re-seated on the arm circle
    ''' and the upright follows its x correction.
    ''' </summary>
    Private Sub FrTWidthChange()
        Dim TWidthChng As Single
        Dim TWidth As Single
        Dim DeltaX, DeltaY As Double
        Dim CircInt(3) As Double
        Dim ArmAngle As Single

        TWidth = FrTwidth
        FrTwidth = tboxFrTWidth.Text
        ' TWidthChng is old minus new, so widening from 1500 to 1520 gives -20 and DeltaX = -10:
        ' points 5, 7 and 8 each have 10 subtracted from x.
        TWidthChng = TWidth - FrTwidth

        For I = 0 To noFrOCPos - 1
            RotateTrans(FrX7, FrY7, FrCamb, FrX3Y3(0, I), FrX3Y3(1, I))
        Next
        RotateTrans(FrX7, FrY7, FrCamb, FrX4, FrY4)
        RotateTrans(FrX7, FrY7, FrCamb, FrX5, FrY5)
        RotateTrans(FrX7, FrY7, FrCamb, FrX6, FrY6)
        RotateTrans(FrX7, FrY7, FrCamb, FrX8, FrY8)
        DeltaX = TWidthChng / 2
        FrX5 = FrX5 + DeltaX
        FrX7 = FrX7 + DeltaX
        FrX8 = FrX8 + DeltaX
        ' The reverse rotation is centred on the moved point 7. Unless FrCamb is zero, points that
        ' were not shifted (4, 6 and the point-3 positions) therefore do not return exactly to
        ' where they started.
        For I = 0 To noFrOCPos - 1
            RotateTrans(FrX7, FrY7, -FrCamb, FrX3Y3(0, I), FrX3Y3(1, I))
        Next
        RotateTrans(FrX7, FrY7, -FrCamb, FrX4, FrY4)
        RotateTrans(FrX7, FrY7, -FrCamb, FrX5, FrY5)
        RotateTrans(FrX7, FrY7, -FrCamb, FrX6, FrY6)
        RotateTrans(FrX7, FrY7, -FrCamb, FrX8, FrY8)

        ' DeltaY only holds the old FrX4 here; it is reset to zero afterwards and takes no part in
        ' the shifts.
        DeltaY = FrX4
        CircInt = CircleLineIntersect(FrX1, FrY1a, FrLArm, 0, FrY4)
        If CircInt(0) > CircInt(1) Then
            FrX4 = CircInt(0)
            FrY4 = CircInt(2)
        Else
            FrX4 = CircInt(1)
            FrY4 = CircInt(3)
        End If

        ' The upright follows point 4, so every upright point moves by point 4's correction.
        DeltaX = FrX4 - DeltaY
        DeltaY = 0
        For I = 0 To noFrOCPos - 1
            FrX3Y3(0, I) = FrX3Y3(0, I) + DeltaX
            If FrX3Y3(2, I) = 1 Then
                FrX3 = FrX3Y3(0, I)
                FrY3 = FrX3Y3(1, I)
            End If
        Next
        FrX6 = FrX6 + DeltaX
        FrX7 = FrX7 + DeltaX
        ' Points 8 and 5 are rebuilt in x only from the moved point 7; their y values keep the
        ' result of the rotations.
        FrX8 = FrX7 - (FrTDia * Math.Sin(((Math.PI * -FrCamb) / 180)))
        FrX5 = FrX7 - ((FrTDia / 2) * Math.Sin(((Math.PI * -FrCamb) / 180)))
        FrLCambLnk = Math.Sqrt((FrX3 - FrX2) ^ 2 + (FrY3 - FrY2) ^ 2)
        FrRollCentreY = AnimateRCentre(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrX7, FrY7)
        FrRollCentre.Text = "Static Roll Centre = " & Math.Round(FrRollCentreY, 2) & " mm"

        ArmAngle = tboxFrArmAngle.Text
        FrCambGain = CamberGain(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrLArm, FrLCambLnk, FrLKing, ArmAngle)
        lblFrCGain.Text = "Camber Gain = " & Math.Round(FrCambGain, 2) & " deg"
        picboxFront.Invalidate()
    End Sub

    ''' <summary>
    ''' Rear counterpart of the front track width handler: a non-numeric entry is restored from
    ''' RrTwidth before RrTWidthChange runs.
    ''' </summary>
    Private Sub tboxRrTWidth_Leave(ByVal sender As Object, _
                 ByVal e As System.EventArgs) Handles tboxRrTWidth.Leave
        If Not IsNumeric(tboxRrTWidth.Text) Then tboxRrTWidth.Text = RrTwidth
        RrTWidthChange()
    End Sub

    ''' <summary>
    ''' Rear counterpart of FrTWidthChange, with the same rotate, shift, rotate-back, re-seat and
    ''' follow steps on the rear fields.
    ''' </summary>
    Private Sub RrTWidthChange()
        Dim TWidthChng As Single
        Dim TWidth As Single
        Dim DeltaX, DeltaY As Double
        Dim CircInt(3) As Double
        Dim ArmAngle As Single

        TWidth = RrTwidth
        RrTwidth = tboxRrTWidth.Text
        TWidthChng = TWidth - RrTwidth

        For I = 0 To noRrOCPos - 1
            RotateTrans(RrX7, RrY7, RrCamb, RrX3Y3(0, I), RrX3Y3(1, I))
        Next
        RotateTrans(RrX7, RrY7, RrCamb, RrX4, RrY4)
        RotateTrans(RrX7, RrY7, RrCamb, RrX5, RrY5)
        RotateTrans(RrX7, RrY7, RrCamb, RrX6, RrY6)
        RotateTrans(RrX7, RrY7, RrCamb, RrX8, RrY8)
        DeltaX = TWidthChng / 2
        RrX5 = RrX5 + DeltaX
        RrX7 = RrX7 + DeltaX
        RrX8 = RrX8 + DeltaX
        For I = 0 To noRrOCPos - 1
            RotateTrans(RrX7, RrY7, -RrCamb, RrX3Y3(0, I), RrX3Y3(1, I))
        Next
        RotateTrans(RrX7, RrY7, -RrCamb, RrX4, RrY4)
        RotateTrans(RrX7, RrY7, -RrCamb, RrX5, RrY5)
        RotateTrans(RrX7, RrY7, -RrCamb, RrX6, RrY6)
        RotateTrans(RrX7, RrY7, -RrCamb, RrX8, RrY8)

        DeltaY = RrX4
        CircInt = CircleLineIntersect(RrX1, RrY1a, RrLArm, 0, RrY4)
        If CircInt(0) > CircInt(1) Then
            RrX4 = CircInt(0)
            RrY4 = CircInt(2)
        Else
            RrX4 = CircInt(1)
            RrY4 = CircInt(3)
        End If
        DeltaX = RrX4 - DeltaY
        DeltaY = 0
        For I = 0 To noRrOCPos - 1
            RrX3Y3(0, I) = RrX3Y3(0, I) + DeltaX
            If RrX3Y3(2, I) = 1 Then
                RrX3 = RrX3Y3(0, I)
                RrY3 = RrX3Y3(1, I)
            End If
        Next
        RrX6 = RrX6 + DeltaX
        RrX7 = RrX7 + DeltaX
        RrX8 = RrX7 - (RrTDia * Math.Sin(((Math.PI * -RrCamb) / 180)))
        RrX5 = RrX7 - ((RrTDia / 2) * Math.Sin(((Math.PI * -RrCamb) / 180)))
        RrLCambLnk = Math.Sqrt((RrX3 - RrX2) ^ 2 + (RrY3 - RrY2) ^ 2)
        RrRollCentreY = AnimateRCentre(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrX7, RrY7)
        RrRollCentre.Text = "Static Roll Centre = " & Math.Round(RrRollCentreY, 2) & " mm"

        ArmAngle = tboxRrArmAngle.Text
        RrCambGain = CamberGain(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrLArm, RrLCambLnk, RrLKing, ArmAngle)
        lblRrCGain.Text = "Camber Gain = " & Math.Round(RrCambGain, 2) & " deg"
        picboxRear.Invalidate()
    End Sub

#End Region

#Region "Animation"

    ''' <summary>
    ''' Animates the front suspension by swinging the arm about point 1 in 10 sweeps of 100 steps,
    ''' reversing after each sweep, so it travels out and back five times. Each step re-solves point
    ''' 3, carries the upright with point 4, then rolls the chassis so that point 7 returns to y =
    ''' -FrRideHght. booAnimate stays True for the whole run, which happens entirely on the UI
    ''' thread.
    ''' </summary>
    Private Sub btnFrAnimate_Click(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles btnFrAnimate.Click
        Dim ArmRot, ArmRotBeg As Double
        Dim ArmRotInc As Single
        Dim x2, y2 As Double
        Dim CircInt(3) As Double
        Dim CambRot, CambRotBeg As Double
        Dim XDiffOP As Double
        Dim YDiffOP As Double
        Dim CambRotInc As Double
        Dim LCambLnk As Double
        Dim ArmAng As Double
        Dim ChassRotInc As Double

        booAnimate = True

        ' ArmAng is the angle, in degrees, of a line from the origin to a point ChassWidth/2
        ' across and FrRideHght up. Point 1 is rotated about the origin by minus that angle to
        ' give a reference for the starting swing.
        ArmAng = System.Math.Atan(FrRideHght / (ChassWidth / 2)) * 180 / System.Math.PI
        x2 = FrX1
        y2 = FrY1a

        RotateTrans(0, 0, -ArmAng, x2, y2)
        CambRotBeg = System.Math.Atan((FrY4 - y2) / (FrX4 - x2)) * 180 / System.Math.PI
        ArmRotBeg = System.Math.Atan((FrY4 - FrY1a) / (FrX4 - FrX1)) * 180 / System.Math.PI
        ' The swing per sweep is the angle between the lines from the rotated and the original
        ' point 1 to point 4, plus ArmAng, capped at 30. For example, 20 + 15 = 35 becomes 30,
        ' which gives 0.3 degrees per step.
        ArmRot = CambRotBeg - ArmRotBeg + ArmAng

        If ArmRot > 30 Then
            ArmRot = 30
        End If

        ' The radio buttons choose the first direction; if neither is checked, ArmRotInc keeps its
        ' default of zero and the arm angle never changes.
        If rbtnFrDown.Checked = True Then
            ArmRotInc = ArmRot / 100
        End If

        If rbtnFrUp.Checked = True Then
            ArmRotInc = -ArmRot / 100
        End If

        FrAnimateSpeed = hsbarFront.Value
        ' Two chassis reference points sit on the centre line and at half the chassis width, both
        ' at half its thickness; they roll with the chassis and give ChassRollAng.
        XChassI = 0
        YChassI = ChassThk / 2
        XChassO = ChassWidth / 2
        YChassO = ChassThk / 2

        For J = 1 To 10
            For I = 1 To 100
                ' This is the angle of the upright line from point 4 to point 3 before the step; a
                ' near-vertical line is taken as 90 to avoid dividing by a tiny dx.
                If Math.Abs(FrX3 - FrX4) < 0.0001 Then CambRotBeg = 90 Else CambRotBeg = System.Math.Atan((FrY3 - FrY4) / (FrX3 - FrX4)) * 180 / System.Math.PI
                ArmRotBeg = System.Math.Atan((FrY4 - FrY1a) / (FrX4 - FrX1)) * 180 / System.Math.PI
                ArmRot = ArmRotBeg + ArmRotInc

                XDiffOP = FrX4
                YDiffOP = FrY4
                ' Point 4 is placed on the circle of radius FrLArm about point 1 at the new angle.
                ' Its displacement is kept in XDiffOP/YDiffOP so the upright can be carried along.
                FrX4 = FrX1 + FrLArm * System.Math.Cos(ArmRot * System.Math.PI / 180)
                FrY4 = FrY1a + FrLArm * System.Math.Sin(ArmRot * System.Math.PI / 180)
                XDiffOP = FrX4 - XDiffOP
                YDiffOP = FrY4 - YDiffOP

                ' Point 3 is where a circle of the camber link length about point 2 meets a circle
                ' of FrLKing about point 4; the larger-x result is kept, as elsewhere.
                CircInt = CircleIntersect(FrX2, FrY2, FrLCambLnk, FrX4, FrY4, FrLKing)
                If CircInt(0) > CircInt(1) Then
                    FrX3 = CircInt(0)
                    FrY3 = CircInt(2)
                Else
                    FrX3 = CircInt(1)
                    FrY3 = CircInt(3)
                End If
                If Math.Abs(FrX3 - FrX4) < 0.0001 Then CambRotInc = 90 Else CambRotInc = System.Math.Atan((FrY3 - FrY4) / (FrX3 - FrX4)) * 180 / System.Math.PI
                ' Atan wraps from +90 to -90 when the upright passes vertical, so both angles are
                ' put on the same sign before the difference is taken. With 89 before and -89.5
                ' after, the start is flipped to -89 and CambRot is -0.5 rather than -178.5.
                If CambRotBeg < 0 And CambRotInc > 0 Then
                    CambRotInc = -CambRotInc
                End If
                If CambRotBeg > 0 And CambRotInc < 0 Then
                    CambRotBeg = -CambRotBeg
                End If
                ' Points 5 to 8 are each translated by point 4's displacement and then rotated
                ' about point 4 by CambRot, so the upright moves rigidly with the arm end.
                CambRot = CambRotInc - CambRotBeg

                'Rotate Camber Link
                FrX5 = FrX5 + XDiffOP : FrY5 = FrY5 + YDiffOP
                RotateTrans(FrX4, FrY4, CambRot, FrX5, FrY5)
                FrX6 = FrX6 + XDiffOP : FrY6 = FrY6 + YDiffOP
                RotateTrans(FrX4, FrY4, CambRot, FrX6, FrY6)
                FrX7 = FrX7 + XDiffOP : FrY7 = FrY7 + YDiffOP
                RotateTrans(FrX4, FrY4, CambRot, FrX7, FrY7)
                FrX8 = FrX8 + XDiffOP : FrY8 = FrY8 + YDiffOP
                RotateTrans(FrX4, FrY4, CambRot, FrX8, FrY8)

                'Rotate Chassis'
                LCambLnk = System.Math.Sqrt(FrX7 ^ 2 + (FrY7 - FrRollCentreY) ^ 2)
                ' LCambLnk here is only the distance from the roll centre (0, FrRollCentreY) to
                ' point 7, and ArmAng is reused for that line's angle. Point 7 is then put back on
                ' y = -FrRideHght at the same distance, and the change of angle is this step's
                ' chassis roll.
                ArmAng = System.Math.Atan((FrY7 - FrRollCentreY) / FrX7) * 180 / System.Math.PI
                CircInt = CircleLineIntersect(0, FrRollCentreY, LCambLnk, 0, -FrRideHght)
                If CircInt(0) > CircInt(1) Then
                    FrX7 = CircInt(0)
                Else
                    FrX7 = CircInt(1)
                End If
                FrY7 = -FrRideHght
                ' Points 1 to 6 and 8 and the chassis reference points are rotated about the roll
                ' centre by this increment; point 7 already holds its placed position and is left
                ' out. This loop never assigns FrRollCentreY, so the pivot stays where it was when
                ' the run began.
                ChassRotInc = System.Math.Atan((FrY7 - FrRollCentreY) / FrX7) * 180 / System.Math.PI - ArmAng
                RotateTrans(0, FrRollCentreY, ChassRotInc, FrX1, FrY1a)
                RotateTrans(0, FrRollCentreY, ChassRotInc, FrX2, FrY2)
                RotateTrans(0, FrRollCentreY, ChassRotInc, FrX3, FrY3)
                RotateTrans(0, FrRollCentreY, ChassRotInc, FrX4, FrY4)
                RotateTrans(0, FrRollCentreY, ChassRotInc, FrX5, FrY5)
                RotateTrans(0, FrRollCentreY, ChassRotInc, FrX6, FrY6)
                RotateTrans(0, FrRollCentreY, ChassRotInc, FrX8, FrY8)

                RotateTrans(0, FrRollCentreY, ChassRotInc, _
                XChassI, YChassI)
                RotateTrans(0, FrRollCentreY, ChassRotInc, XChassO, _
                YChassO)
                ' The roll angle is the slope, in degrees, of the line between the two chassis
                ' reference points.
                ChassRollAng = System.Math.Atan((YChassI - YChassO) / (XChassI - _
                XChassO)) * 180 / System.Math.PI

                ' A busy-wait of 1000 × the scrollbar value iterations paces the frames; K = K
                ' does nothing. Update paints the pending invalidation at once, and Invalidate
                ' marks the next frame, because the loop does not return to the message loop
                ' between steps.
                For K = 1 To 1000 * FrAnimateSpeed
                    K = K
                Next
                picboxFront.Update()
                picboxFront.Invalidate()
            Next
            ' Negating the increment after each 100-step sweep sends the arm back the way it came.
            ArmRotInc = -ArmRotInc
        Next
        booAnimate = False
        FrontRefresh()
    End Sub

    ''' <summary>
    ''' Rear counterpart of btnFrAnimate_Click, running the same steps on the rear fields, the rear
    ''' picture box and hsbarRear.
    ''' </summary>
    Private Sub btnRrAnimate_Click(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles btnRrAnimate.Click
        Dim ArmRot, ArmRotBeg As Double
        Dim ArmRotInc As Single
        Dim x2, y2 As Double
        Dim CircInt(3) As Double
        Dim CambRot, CambRotBeg As Double
        Dim XDiffOP As Double
        Dim YDiffOP As Double
        Dim CambRotInc As Double
        Dim LCambLnk As Double
        Dim ArmAng As Double
        Dim ChassRotInc As Double

        booAnimate = True

        ArmAng = System.Math.Atan(RrRideHght / (ChassWidth / 2)) * 180 / System.Math.PI
        x2 = RrX1
        y2 = RrY1a

        RotateTrans(0, 0, -ArmAng, x2, y2)
        CambRotBeg = System.Math.Atan((RrY4 - y2) / (RrX4 - x2)) * 180 / System.Math.PI
        ArmRotBeg = System.Math.Atan((RrY4 - RrY1a) / (RrX4 - RrX1)) * 180 / System.Math.PI
        ArmRot = CambRotBeg - ArmRotBeg + ArmAng

        If ArmRot > 30 Then
            ArmRot = 30
        End If

        If rbtnRrDown.Checked = True Then
            ArmRotInc = ArmRot / 100
        End If

        If rbtnRrUp.Checked = True Then
            ArmRotInc = -ArmRot / 100
        End If

        RrAnimateSpeed = hsbarRear.Value
        XChassI = 0
        YChassI = ChassThk / 2
        XChassO = ChassWidth / 2
        YChassO = ChassThk / 2

        For J = 1 To 10
            For I = 1 To 100
                If Math.Abs(RrX3 - RrX4) < 0.0001 Then CambRotBeg = 90 Else CambRotBeg = System.Math.Atan((RrY3 - RrY4) / (RrX3 - RrX4)) * 180 / System.Math.PI
                ArmRotBeg = System.Math.Atan((RrY4 - RrY1a) / (RrX4 - RrX1)) * 180 / System.Math.PI
                ArmRot = ArmRotBeg + ArmRotInc

                XDiffOP = RrX4
                YDiffOP = RrY4
                RrX4 = RrX1 + RrLArm * System.Math.Cos(ArmRot * System.Math.PI / 180)
                RrY4 = RrY1a + RrLArm * System.Math.Sin(ArmRot * System.Math.PI / 180)
                XDiffOP = RrX4 - XDiffOP
                YDiffOP = RrY4 - YDiffOP

                CircInt = CircleIntersect(RrX2, RrY2, RrLCambLnk, RrX4, RrY4, RrLKing)
                If CircInt(0) > CircInt(1) Then
                    RrX3 = CircInt(0)
                    RrY3 = CircInt(2)
                Else
                    RrX3 = CircInt(1)
                    RrY3 = CircInt(3)
                End If
                If Math.Abs(RrX3 - RrX4) < 0.0001 Then CambRotInc = 90 Else CambRotInc = System.Math.Atan((RrY3 - RrY4) / (RrX3 - RrX4)) * 180 / System.Math.PI
                If CambRotBeg < 0 And CambRotInc > 0 Then
                    CambRotInc = -CambRotInc
                End If
                If CambRotBeg > 0 And CambRotInc < 0 Then
                    CambRotBeg = -CambRotBeg
                End If
                CambRot = CambRotInc - CambRotBeg

                'Rotate Camber Link
                RrX5 = RrX5 + XDiffOP : RrY5 = RrY5 + YDiffOP
                RotateTrans(RrX4, RrY4, CambRot, RrX5, RrY5)
                RrX6 = RrX6 + XDiffOP : RrY6 = RrY6 + YDiffOP
                RotateTrans(RrX4, RrY4, CambRot, RrX6, RrY6)
                RrX7 = RrX7 + XDiffOP : RrY7 = RrY7 + YDiffOP
                RotateTrans(RrX4, RrY4, CambRot, RrX7, RrY7)
                RrX8 = RrX8 + XDiffOP : RrY8 = RrY8 + YDiffOP
                RotateTrans(RrX4, RrY4, CambRot, RrX8, RrY8)

                'Rotate Chassis'
                LCambLnk = System.Math.Sqrt(RrX7 ^ 2 + (RrY7 - RrRollCentreY) ^ 2)
                ArmAng = System.Math.Atan((RrY7 - RrRollCentreY) / RrX7) * 180 / System.Math.PI
                CircInt = CircleLineIntersect(0, RrRollCentreY, LCambLnk, 0, -RrRideHght)
                If CircInt(0) > CircInt(1) Then
                    RrX7 = CircInt(0)
                Else
                    RrX7 = CircInt(1)
                End If
                RrY7 = -RrRideHght
                ChassRotInc = System.Math.Atan((RrY7 - RrRollCentreY) / RrX7) * 180 / System.Math.PI - ArmAng
                RotateTrans(0, RrRollCentreY, ChassRotInc, RrX1, RrY1a)
                RotateTrans(0, RrRollCentreY, ChassRotInc, RrX2, RrY2)
                RotateTrans(0, RrRollCentreY, ChassRotInc, RrX3, RrY3)
                RotateTrans(0, RrRollCentreY, ChassRotInc, RrX4, RrY4)
                RotateTrans(0, RrRollCentreY, ChassRotInc, RrX5, RrY5)
                RotateTrans(0, RrRollCentreY, ChassRotInc, RrX6, RrY6)
                RotateTrans(0, RrRollCentreY, ChassRotInc, RrX8, RrY8)

                RotateTrans(0, RrRollCentreY, ChassRotInc, _
                XChassI, YChassI)
                RotateTrans(0, RrRollCentreY, ChassRotInc, XChassO, _
                YChassO)
                ChassRollAng = System.Math.Atan((YChassI - YChassO) / (XChassI - _
                XChassO)) * 180 / System.Math.PI

                For K = 1 To 1000 * RrAnimateSpeed
                    K = K
                Next
                picboxRear.Update()
                picboxRear.Invalidate()
            Next
            ArmRotInc = -ArmRotInc
        Next
        booAnimate = False
    End Sub

    ''' <summary>
    ''' Rotates (x, y) about (xc, yc) by rot degrees, with a positive rot increasing the point's
    ''' angle, and writes the result back through the ByRef arguments. Because callers pass fields
    ''' and array elements, the shared points are updated in place. Example: centre (0, 0), point
    ''' (1, 0) and rot 90 give angle 0 and radius 1, then a result of about (0, 1). A point on the
    ''' centre gets radius 0 and stays there.
    ''' </summary>
    Private Sub RotateTrans(ByVal xc As Double, ByVal yc As Double, _
            ByVal rot As Double, ByRef x As Double, ByRef y As Double)

        Dim Radius As Double
        Dim PointAngle As Double

        ' Atan only returns -90..90 degrees, so a point left of the centre gets 180 added to
        ' recover its full angle. A point within 0.0001 horizontally of the centre is given an
        ' angle of 90 above the centre and -90 below it, which avoids dividing by a near-zero dx.
        If xc > x Then
            If Math.Abs(xc - x) < 0.0001 Then
                PointAngle = 90 * Math.Sign(y - yc)
            Else
                PointAngle = 180 + System.Math.Atan((y - yc) / (x - xc)) * _
                180 / System.Math.PI
            End If
        Else
            If Math.Abs(xc - x) < 0.0001 Then
                PointAngle = 90 * Math.Sign(y - yc)
            Else
                PointAngle = System.Math.Atan((y - yc) / (x - xc)) * 180 / _
                System.Math.PI
            End If
        End If
        ' The new position keeps the same radius from the centre at the old angle plus rot.
        Radius = System.Math.Sqrt((y - yc) ^ 2 + (x - xc) ^ 2)

        x = Radius * System.Math.Cos((PointAngle + rot) * System.Math.PI / _
        180) + xc
        y = Radius * System.Math.Sin((PointAngle + rot) * System.Math.PI / _
        180) + yc
    End Sub

#End Region

#Region "Scrollbars"

    ''' <summary>
    ''' The front animation multiplies this value by 1000 for its busy-wait, so larger values give
    ''' longer pauses between frames.
    ''' </summary>
    Private Sub hsbarFront_Scroll(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.ScrollEventArgs) Handles hsbarFront.Scroll
        FrAnimateSpeed = hsbarFront.Value
    End Sub

    ''' <summary>
    ''' The rear animation multiplies this value by 1000 for its busy-wait, so larger values slow it
    ''' down.
    ''' </summary>
    Private Sub hsbarRear_Scroll(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.ScrollEventArgs) Handles hsbarRear.Scroll
        RrAnimateSpeed = hsbarRear.Value
    End Sub

#End Region

End Class
