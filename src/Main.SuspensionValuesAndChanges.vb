' Loads front and rear suspension geometry for the chassis in ChassID from the data set into
' shared fields, and recalculates that geometry when ride height or camber is edited. Hinge-pin
' heights, inner camber points and outer camber points are each kept as columns of a 2-D array
' with a flag row: the base position has flag 1 and each added position has flag 0. LinkPosition
' later finds the flagged column in each array. The Values routines must run before LinkPosition
' and the Change routines, since those read the arrays, counts and points the Values routines
' fill. Each Change routine puts the arm end back on the lower arm's circle with
' CircleLineIntersect, shifts the upright points by the same amount, then refreshes roll centre,
' camber gain and the picture box.
Partial Friend Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Sub FrontSuspensionValues()
        ' With ChassID 0 nothing is loaded, and all front fields and arrays keep their previous
        ' contents.
        If ChassID = 0 Then Exit Sub
        Dim FrHpstRows() As RCCarDataSet.FrHingePinShimRow
        Dim FrICSetRows() As RCCarDataSet.FrInnerCamberRow
        Dim FrOCSetRows() As RCCarDataSet.FrOuterCamberRow
        Dim FrSuspn() As RCCarDataSet.FrSuspensionRow
        Dim ChassRow As RCCarDataSet.ChassisRow
        ' Every front suspension row overwrites the same shared fields and arrays, so the last row
        ' processed is what remains.
        ChassRow = RCCarDataSet.Chassis.FindByChassisID(ChassID)
        FrSuspn = ChassRow.GetChildRows("Chassis_FrSuspension")
        For Each FrSuspnRow In FrSuspn
            Dim FrHpstRow, FIsRow, FOsRow As DataRow
            FrRideHght = FrSuspnRow("RideHght")
            FrLArm = FrSuspnRow("Larm")
            FrLCambLnk = FrSuspnRow("LCambLnk")
            FrLKing = FrSuspnRow("LKing")
            FrLAxle = FrSuspnRow("Laxle")
            FrCamb = FrSuspnRow("Camber")
            FrTwidth = FrSuspnRow("TireWidth")
            FrTDia = FrSuspnRow("TireDia")

            ' Array.Clear counts elements of a 2-D array in row-major order, so this zeroes the
            ' first 8 height and flag slots before they are refilled.
            Array.Clear(FrY1, 0, 8)
            FrX1 = FrSuspnRow("X1")
            X1 = FrSuspnRow("X1")
            FrY1(0, 0) = FrSuspnRow("Y1")
            ' FrY1a keeps the unshimmed base height. The Change routines use it as the arm pivot
            ' height, and the height sort below does not touch it.
            FrY1a = FrSuspnRow("Y1")
            Y1 = FrSuspnRow("Y1")

            ' Column 0 is the base height with flag 1. Each shim row adds a column at base plus
            ' its thickness with flag 0, so base 10 with shims 1 and 2 gives heights 10, 11, 12
            ' and noFrHPPos 3.
            FrY1(1, 0) = 1
            I = 1
            FrHpstRows = FrSuspnRow.GetChildRows("FrSuspension_FrHingePinShim")
            For Each FrHpstRow In FrHpstRows
                FrY1(0, I) = FrY1(0, 0) + FrHpstRow("ShimThk")
                FrY1(1, I) = 0
                I += 1
            Next
            noFrHPPos = I

            Array.Clear(FrX2Y2, 0, 45)
            FrX2Y2(0, 0) = FrSuspnRow("X2")
            X2 = FrSuspnRow("X2")
            FrX2 = FrSuspnRow("X2")
            FrX2Y2(1, 0) = FrSuspnRow("Y2")
            Y2 = FrSuspnRow("Y2")
            FrY2 = FrSuspnRow("Y2")
            ' Row 0 holds X, row 1 holds Y and row 2 holds the flag. The base inner camber point
            ' is column 0 with flag 1, and each offset row adds a column at base plus its
            ' horizontal and vertical offsets.
            FrX2Y2(2, 0) = 1
            FrICSetRows = FrSuspnRow.GetChildRows("FrSuspension_FrInnerCamber")
            I = 0
            For Each FIsRow In FrICSetRows
                I += 1
                FrX2Y2(0, I) = FrX2Y2(0, 0) + FIsRow("HorOffset")
                FrX2Y2(1, I) = FrX2Y2(1, 0) + FIsRow("VertOffset")
                FrX2Y2(2, I) = 0
            Next
            noFrICPos = I + 1

            'Calculate Static Roll Centre
            FrRollCentreY = RollCentre(X1, Y1, FrLArm, X2, Y2, FrLCambLnk, FrLKing, FrLAxle, _
                                        FrRideHght, FrCamb, FrTwidth, FrTDia)
            ' A roll centre of exactly 0 ends the whole routine here. The outer camber list, the
            ' label, the point copies and all three sorts are then skipped and keep their earlier
            ' values.
            If FrRollCentreY = 0 Then Exit Sub

            Array.Clear(FrX3Y3, 0, 24)
            ' The outer camber base point is taken from the shared X3 and Y3 as they stand after
            ' RollCentre. Offsets are then added the same way as for the inner points.
            FrX3Y3(0, 0) = X3
            FrX3Y3(1, 0) = Y3
            FrX3Y3(2, 0) = 1
            FrOCSetRows = FrSuspnRow.GetChildRows("FrSuspension_FrOuterCamber")
            I = 0
            For Each FOsRow In FrOCSetRows
                I += 1
                FrX3Y3(0, I) = FrX3Y3(0, 0) + FOsRow("HorOffset")
                FrX3Y3(1, I) = FrX3Y3(1, 0) + FOsRow("VertOffset")
                FrX3Y3(2, I) = 0
            Next
            noFrOCPos = I + 1

            FrRollCentre.Text = "Static Roll Centre = " & Math.Round(FrRollCentreY, 2) & " mm"

            'Front Tire Center
            FrX3 = X3
            FrY3 = Y3
            'Front Moving Pt @ arm-upright pivot
            FrX4 = X4
            FrY4 = Y4
            'Front Steering Upr Haldl Pvt
            FrX5 = X5
            FrY5 = Y5
            'Front Steer Lwr Haldl Pvt (Lwr Arm)
            FrX6 = X6
            FrY6 = Y6
            'Front Upr Kingpin Pt (Lwr Arm)
            FrX7 = X7
            FrY7 = Y7
            'Front Steer Lwr Haldl Pvt (steer link-upr haldl)
            FrX8 = FrX7 - FrTDia * Math.Sin((Math.PI * (-FrCamb)) / 180)
            FrY8 = FrY7 + FrTDia * Math.Cos((Math.PI * (-FrCamb)) / 180)
        Next
        'Sort Large to Small Height positions
        Dim PosValueHght, PosValueCamb As Single
        ' Each swapping pass carries the largest remaining height, with its flag, towards the last
        ' slot, and one pass per position sorts them all: heights 5, 4, 3 end as 3, 4, 5. Flags move
        ' with their heights, so LinkPosition still finds the selected position.
        For J = 1 To noFrHPPos - 1
            PosValueHght = FrY1(0, 0)
            PosValueCamb = FrY1(1, 0)
            For I = 1 To noFrHPPos - 1
                If PosValueHght > FrY1(0, I) Then
                    FrY1(0, I - 1) = FrY1(0, I)
                    FrY1(1, I - 1) = FrY1(1, I)
                    FrY1(0, I) = PosValueHght
                    FrY1(1, I) = PosValueCamb
                Else
                    PosValueHght = FrY1(0, I)
                    PosValueCamb = FrY1(1, I)
                End If
            Next
        Next

        ' SortPositions is called only when there is more than the base column, and its result
        ' replaces the array. The counts come from the last suspension row processed.
        If noFrICPos > 1 Then FrX2Y2 = CType(SortPositions(FrX2Y2, noFrICPos), Double(,))
        If noFrOCPos > 1 Then FrX3Y3 = CType(SortPositions(FrX3Y3, noFrOCPos), Double(,))
    End Sub

    Sub RearSuspensionValues()
        If ChassID = 0 Then Exit Sub
        Dim RrHpstRows() As RCCarDataSet.RrHingePinShimRow
        Dim RrICSetRows() As RCCarDataSet.RrInnerCamberRow
        Dim RrOCSetRows() As RCCarDataSet.RrOuterCamberRow
        Dim RrSuspn() As RCCarDataSet.RrSuspensionRow
        Dim ChassRow As RCCarDataSet.ChassisRow
        ChassRow = RCCarDataSet.Chassis.FindByChassisID(ChassID)
        ' The rear loads the same way as the front, from the rear tables and into the Rr fields.
        RrSuspn = ChassRow.GetChildRows("Chassis_RrSuspension")
        For Each RrSuspnRow In RrSuspn
            Dim RrHpstRow, RIsRow, ROsRow As DataRow
            RrRideHght = RrSuspnRow("RideHght")
            RrLArm = RrSuspnRow("Larm")
            RrLCambLnk = RrSuspnRow("LCambLnk")
            RrLKing = RrSuspnRow("LKing")
            RrLAxle = RrSuspnRow("Laxle")
            RrCamb = RrSuspnRow("Camber")
            RrTwidth = RrSuspnRow("TireWidth")
            RrTDia = RrSuspnRow("TireDia")

            Array.Clear(RrY1, 0, 8)
            RrX1 = RrSuspnRow("X1")
            X1 = RrSuspnRow("X1")
            RrY1(0, 0) = RrSuspnRow("Y1")
            Y1 = RrSuspnRow("Y1")
            RrY1a = RrSuspnRow("Y1")
            RrY1(1, 0) = 1
            I = 1
            RrHpstRows = RrSuspnRow.GetChildRows("RrSuspension_RrHingePinShim")
            For Each RrHpstRow In RrHpstRows
                RrY1(0, I) = RrY1(0, 0) + RrHpstRow("ShimThk")
                RrY1(1, I) = 0
                I += 1
            Next
            noRrHPPos = I

            Array.Clear(RrX2Y2, 0, 45)
            RrX2Y2(0, 0) = RrSuspnRow("X2")
            X2 = RrSuspnRow("X2")
            RrX2 = RrSuspnRow("X2")
            RrX2Y2(1, 0) = RrSuspnRow("Y2")
            Y2 = RrSuspnRow("Y2")
            RrY2 = RrSuspnRow("Y2")
            RrX2Y2(2, 0) = 1
            RrICSetRows = RrSuspnRow.GetChildRows("RrSuspension_RrInnerCamber")
            I = 0
            For Each RIsRow In RrICSetRows
                I += 1
                RrX2Y2(0, I) = RrX2Y2(0, 0) + RIsRow("HorOffset")
                RrX2Y2(1, I) = RrX2Y2(1, 0) + RIsRow("VertOffset")
                RrX2Y2(2, I) = 0
            Next
            noRrICPos = I + 1

            'Calculate Static Roll Centre
            RrRollCentreY = RollCentre(X1, Y1, RrLArm, X2, Y2, RrLCambLnk, RrLKing, RrLAxle, _
                                        RrRideHght, RrCamb, RrTwidth, RrTDia)
            ' As on the front, a zero roll centre exits here. For the rear this also skips the
            ' label, the point copies after the loop and the sorts.
            If RrRollCentreY = 0 Then Exit Sub

            Array.Clear(RrX3Y3, 0, 24)
            RrX3Y3(0, 0) = X3
            RrX3Y3(1, 0) = Y3
            RrX3Y3(2, 0) = 1
            RrOCSetRows = RrSuspnRow.GetChildRows("RrSuspension_RrOuterCamber")
            I = 0
            For Each ROsRow In RrOCSetRows
                I += 1
                RrX3Y3(0, I) = RrX3Y3(0, 0) + ROsRow("HorOffset")
                RrX3Y3(1, I) = RrX3Y3(1, 0) + ROsRow("VertOffset")
                RrX3Y3(2, I) = 0
            Next
            noRrOCPos = I + 1
        Next
        ' Unlike the front, the label and the point copies run once after the loop, so they use
        ' the values left by the last rear suspension row.
        RrRollCentre.Text = "Static Roll Centre = " & Math.Round(RrRollCentreY, 2) & " mm"

        'Rear Tire Center
        RrX3 = X3
        RrY3 = Y3
        'Rear Moving Pt @ arm-upright pivot
        RrX4 = X4
        RrY4 = Y4
        'Rear Steering Upr Haldl Pvt
        RrX5 = X5
        RrY5 = Y5
        'Rear Steer Lwr Haldl Pvt (Lwr Arm)
        RrX6 = X6
        RrY6 = Y6
        'Rear Upr Kingpin Pt (Lwr Arm)
        RrX7 = X7
        RrY7 = Y7
        'Rear Steer Lwr Haldl Pvt (steer link-upr haldl)
        RrX8 = RrX7 - RrTDia * Math.Sin((Math.PI * (-RrCamb)) / 180)
        RrY8 = RrY7 + RrTDia * Math.Cos((Math.PI * (-RrCamb)) / 180)

        'Sort Large to Small Height positions
        Dim PosValueHght, PosValueCamb As Single
        ' These are the same passes as the front's, carrying each height with its flag.
        For J = 1 To noRrHPPos - 1
            PosValueHght = RrY1(0, 0)
            PosValueCamb = RrY1(1, 0)
            For I = 1 To noRrHPPos - 1
                If PosValueHght > RrY1(0, I) Then
                    RrY1(0, I - 1) = RrY1(0, I)
                    RrY1(1, I - 1) = RrY1(1, I)
                    RrY1(0, I) = PosValueHght
                    RrY1(1, I) = PosValueCamb
                Else
                    PosValueHght = RrY1(0, I)
                    PosValueCamb = RrY1(1, I)
                End If
            Next
        Next

        If noRrICPos > 1 Then RrX2Y2 = CType(SortPositions(RrX2Y2, noRrICPos), Double(,))
        If noRrOCPos > 1 Then RrX3Y3 = CType(SortPositions(RrX3Y3, noRrOCPos), Double(,))
    End Sub

    'Circle-Circle intersection
    Function CircleIntersect(ByVal Xa As Double, ByVal Ya As Double, ByVal Ra As Double, ByVal Xb As Double, ByVal Yb As Double, ByVal Rb As Double)
        Dim a, Xp, Yp, r, Xout1, Yout1 As Double
        Dim IntersectPts(3) As Double
        ' r is the distance between the centres. Circles farther apart than the sum of their
        ' radii, or with one inside the other, have no common point.
        r = Math.Sqrt(((Xa - Xb) ^ 2) + ((Ya - Yb) ^ 2))
        If r > Ra + Rb Then
            MsgBox("King Pin and Camber Link arcs do not intersect," & vbCr & _
                   "Change geometry!!!!!")
            ' On failure a message is shown and the fresh array is returned, all zeros with
            ' element 0 set explicitly.
            IntersectPts(0) = 0
            Return IntersectPts
        ElseIf r < Math.Abs(Ra - Rb) Then
            MsgBox("King Pin and Camber Link arcs do not intersect," & vbCr & _
                  "Change geometry!!!!!")
            IntersectPts(0) = 0
            Return IntersectPts
        End If
        ' a is the distance from centre b, along the centre line, to the foot of the common chord.
        ' Yp is half the chord, and Xout1, Yout1 is that foot point.
        a = (((Rb ^ 2) - (Ra ^ 2) + (r ^ 2)) / 2 / r)
        Yp = Math.Sqrt((Rb ^ 2) - (a ^ 2))
        Xp = r - a
        Xout1 = Xb - ((a / r) * (Xb - Xa))
        Yout1 = Yb - ((a / r) * (Yb - Ya))
        ' The result is laid out as x1, x2, y1, y2. For centres (0,0) and (6,0), both of radius 5:
        ' r 6, a 3, Yp 4 and foot (3,0) give the points (3,4) and (3,-4). Touching circles give Yp
        ' 0 and two equal points.
        IntersectPts(0) = Xout1 + (Yp / r) * (Ya - Yb)
        IntersectPts(1) = Xout1 - (Yp / r) * (Ya - Yb)
        IntersectPts(2) = Yout1 - (Yp / r) * (Xa - Xb)
        IntersectPts(3) = Yout1 + (Yp / r) * (Xa - Xb)
        Return IntersectPts
    End Function
    'Circle-Line intersection
    Function CircleLineIntersect(ByVal cx As Double, ByVal cy As Double, ByVal radius As Double, _
                                 ByVal m As Double, ByVal Yinter As Double)
        Dim LinePts(3) As Double
        Dim a, b, c As Double
        'a quadratic solution
        a = 1 + m ^ 2
        b = -2 * cx + 2 * m * Yinter - 2 * m * cy
        c = cx ^ 2 + Yinter ^ 2 - 2 * Yinter * cy + cy ^ 2 - radius ^ 2
        ' If the line misses the circle, the discriminant is negative and Math.Sqrt returns NaN,
        ' so both roots are NaN.
        LinePts(0) = (-b + Math.Sqrt(b ^ 2 - 4 * a * c)) / 2 / a
        LinePts(1) = (-b - Math.Sqrt(b ^ 2 - 4 * a * c)) / 2 / a
        'y = mx + Yinter
        LinePts(2) = m * LinePts(0) + Yinter
        LinePts(3) = m * LinePts(1) + Yinter
        Return LinePts
    End Function

    Sub LinkPosition()
        ' Each loop records the column whose flag is 1. If no column is flagged, the position
        ' keeps its previous value; if several are, the last one wins. The sorts carry flags with
        ' their values, so this finds the base position after sorting.
        For I = 0 To noFrHPPos - 1
            If FrY1(1, I) = 1 Then
                FrHPPos = I
            End If
        Next
        For I = 0 To noFrICPos - 1
            If FrX2Y2(2, I) = 1 Then
                FrICPos = I
            End If
        Next
        For I = 0 To noFrOCPos - 1
            If FrX3Y3(2, I) = 1 Then
                FrOCPos = I
            End If
        Next
        For I = 0 To noRrHPPos - 1
            If RrY1(1, I) = 1 Then
                RrHPPos = I
            End If
        Next
        For I = 0 To noRrICPos - 1
            If RrX2Y2(2, I) = 1 Then
                RrICPos = I
            End If
        Next
        For I = 0 To noRrOCPos - 1
            If RrX3Y3(2, I) = 1 Then
                RrOCPos = I
            End If
        Next
    End Sub

    Private Sub tboxFrRHght_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tboxFrRHght.Leave
        ' A box left holding no number gets back the value in use.
        If Not IsNumeric(tboxFrRHght.Text) Then tboxFrRHght.Text = FrRideHght
        FrRHghtChange()
    End Sub

    Private Sub FrRHghtChange()
        Dim FrRH, FrArmAngle, FrShift As Single
        Dim FrX4Old As Double
        Dim CircleLnPts(3) As Double
        ' The old height is saved before the new one is read from the box. The Leave handler has
        ' already made the box numeric.
        FrRH = FrRideHght
        FrRideHght = tboxFrRHght.Text
        'Change Front Ride Height
        FrShift = FrRH - FrRideHght
        FrX4Old = FrX4
        FrY4 = FrY4 + FrShift
        ' The arm end is placed where the lower arm's circle about (FrX1, FrY1a) meets the
        ' horizontal line at the new FrY4, using the root with the larger x.
        CircleLnPts = CircleLineIntersect(FrX1, FrY1a, FrLArm, 0, FrY4)
        If CircleLnPts(0) > CircleLnPts(1) Then
            FrX4 = CircleLnPts(0)
            FrY4 = CircleLnPts(2)
        Else
            FrX4 = CircleLnPts(1)
            FrY4 = CircleLnPts(3)
        End If
        Dim FrTWShift, FrVertShift As Double
        ' FrX4Old was captured before FrX4 was replaced, so FrTWShift is old minus new. If X4 goes
        ' from 50 to 49.6, every upright X below drops by 0.4.
        FrTWShift = FrX4Old - FrX4
        FrVertShift = FrShift
        ' All outer camber positions and points 5 to 8 move as one rigid piece, by the arm end's
        ' horizontal change and the ride height shift. FrX3 and FrY3 follow the flagged column.
        For I = 0 To noFrOCPos - 1
            FrX3Y3(0, I) = FrX3Y3(0, I) - FrTWShift
            FrX3Y3(1, I) = FrX3Y3(1, I) + FrVertShift
            If FrX3Y3(2, I) = 1 Then
                FrX3 = FrX3Y3(0, I)
                FrY3 = FrX3Y3(1, I)
            End If
        Next
        FrX5 = FrX5 - FrTWShift
        FrX6 = FrX6 - FrTWShift
        FrX7 = FrX7 - FrTWShift
        FrX8 = FrX8 - FrTWShift

        FrY5 = FrY5 + FrVertShift
        FrY6 = FrY6 + FrVertShift
        FrY7 = FrY7 + FrVertShift
        FrY8 = FrY8 + FrVertShift
        ' The outer end has moved while FrX2 and FrY2 stay put, so the camber link length is
        ' recomputed before CamberGain uses it.
        FrLCambLnk = Math.Sqrt(((FrX3 - FrX2) ^ 2) + ((FrY3 - FrY2) ^ 2))

        FrRollCentreY = AnimateRCentre(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrX7, FrY7)
        FrRollCentre.Text = "Static Roll Centre = " & Math.Round(FrRollCentreY, 2) & " mm"

        'Camber Gain Calc
        FrArmAngle = tboxFrArmAngle.Text
        FrCambGain = CamberGain(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrLArm, FrLCambLnk, FrLKing, FrArmAngle)
        lblFrCGain.Text = "Camber Gain = " & Math.Round(FrCambGain, 2) & " deg"

        ' Invalidate makes the picture box repaint with the new points.
        picboxFront.Invalidate()

    End Sub

    Private Sub tboxRrRHght_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tboxRrRHght.Leave
        ' A non-numeric entry is put back to RrRideHght, so RrRHghtChange sees a shift of 0 but
        ' still refits the arm end and recalculates.
        If Not IsNumeric(tboxRrRHght.Text) Then tboxRrRHght.Text = RrRideHght
        RrRHghtChange()
    End Sub

    ''' <summary>
    ''' Mirrors FrRHghtChange, acting on the rear fields, the RrX3Y3 positions and picboxRear.
    ''' </summary>
    Private Sub RrRHghtChange()
        Dim RrRH, RrArmAngle, RrShift As Single
        Dim RrX4Old As Double
        Dim CircleLnPts(3) As Double
        RrRH = RrRideHght
        RrRideHght = tboxRrRHght.Text
        'Change Rear Ride Height
        RrShift = RrRH - RrRideHght
        RrX4Old = RrX4
        RrY4 = RrY4 + RrShift
        CircleLnPts = CircleLineIntersect(RrX1, RrY1a, RrLArm, 0, RrY4)
        If CircleLnPts(0) > CircleLnPts(1) Then
            RrX4 = CircleLnPts(0)
            RrY4 = CircleLnPts(2)
        Else
            RrX4 = CircleLnPts(1)
            RrY4 = CircleLnPts(3)
        End If
        Dim RrTWShift, RrVertShift As Double
        RrTWShift = RrX4Old - RrX4
        RrVertShift = RrShift
        For I = 0 To noRrOCPos - 1
            RrX3Y3(0, I) = RrX3Y3(0, I) - RrTWShift
            RrX3Y3(1, I) = RrX3Y3(1, I) + RrVertShift
            If RrX3Y3(2, I) = 1 Then
                RrX3 = RrX3Y3(0, I)
                RrY3 = RrX3Y3(1, I)
            End If
        Next
        RrX5 = RrX5 - RrTWShift
        RrX6 = RrX6 - RrTWShift
        RrX7 = RrX7 - RrTWShift
        RrX8 = RrX8 - RrTWShift

        RrY5 = RrY5 + RrVertShift
        RrY6 = RrY6 + RrVertShift
        RrY7 = RrY7 + RrVertShift
        RrY8 = RrY8 + RrVertShift
        RrLCambLnk = Math.Sqrt(((RrX3 - RrX2) ^ 2) + ((RrY3 - RrY2) ^ 2))

        'Static Roll Centre calculation
        RrRollCentreY = AnimateRCentre(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrX7, RrY7)
        RrRollCentre.Text = "Static Roll Centre = " & Math.Round(RrRollCentreY, 2) & " mm"

        'Camber Gain Calc
        RrArmAngle = tboxRrArmAngle.Text
        RrCambGain = CamberGain(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrLArm, RrLCambLnk, RrLKing, RrArmAngle)
        lblRrCGain.Text = "Camber Gain = " & Math.Round(RrCambGain, 2) & " deg"

        picboxRear.Invalidate()
    End Sub

    Private Sub tboxFrCamber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tboxFrCamber.Leave
        ' Restoring FrCamb makes FrCAngle 0 in FrCamberChange, yet the arm end is still refitted
        ' and the outputs recalculated.
        If Not IsNumeric(tboxFrCamber.Text) Then tboxFrCamber.Text = FrCamb
        FrCamberChange()
    End Sub

    Private Sub FrCamberChange()
        Dim FrArmAngle, FrCAngle, FrCAngleOld As Single
        Dim FrX4Old, FrTWShift As Double
        Dim CircleLnPts(3) As Double
        FrCAngleOld = FrCamb
        FrCamb = tboxFrCamber.Text
        ' The rotation is old minus new camber, so going from -1 to -2 degrees gives FrCAngle 1.
        ' Points are passed to RotateTrans about the pivot FrX7, FrY7.
        FrCAngle = FrCAngleOld - FrCamb
        For I = 0 To noFrOCPos - 1
            RotateTrans(FrX7, FrY7, FrCAngle, FrX3Y3(0, I), FrX3Y3(1, I))
            If FrX3Y3(2, I) = 1 Then
                FrX3 = FrX3Y3(0, I)
                FrY3 = FrX3Y3(1, I)
            End If
        Next
        RotateTrans(FrX7, FrY7, FrCAngle, FrX4, FrY4)
        RotateTrans(FrX7, FrY7, FrCAngle, FrX5, FrY5)
        RotateTrans(FrX7, FrY7, FrCAngle, FrX6, FrY6)
        RotateTrans(FrX7, FrY7, FrCAngle, FrX8, FrY8)
        ' FrX4Old is taken after the rotation step, so FrTWShift below measures only the refit
        ' onto the arm circle at the current FrY4.
        FrX4Old = FrX4
        ' Only X is refitted here; FrY4 keeps its value, and the larger-x root is chosen as in
        ' FrRHghtChange.
        CircleLnPts = CircleLineIntersect(FrX1, FrY1a, FrLArm, 0, FrY4)
        If CircleLnPts(0) > CircleLnPts(1) Then
            FrX4 = CircleLnPts(0)
        Else
            FrX4 = CircleLnPts(1)
        End If
        ' The upright then slides horizontally by the refit amount. Its Y values and the pivot's Y
        ' are not shifted here, but FrX7 moves with the rest.
        FrTWShift = FrX4Old - FrX4
        For I = 0 To noFrOCPos - 1
            FrX3Y3(0, I) = FrX3Y3(0, I) - FrTWShift
            If FrX3Y3(2, I) = 1 Then
                FrX3 = FrX3Y3(0, I)
                FrY3 = FrX3Y3(1, I)
            End If
        Next
        FrX5 = FrX5 - FrTWShift
        FrX6 = FrX6 - FrTWShift
        FrX7 = FrX7 - FrTWShift
        FrX8 = FrX8 - FrTWShift
        FrLCambLnk = Math.Sqrt(((FrX3 - FrX2) ^ 2) + ((FrY3 - FrY2) ^ 2))

        FrRollCentreY = AnimateRCentre(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrX7, FrY7)
        FrRollCentre.Text = "Static Roll Centre = " & Math.Round(FrRollCentreY, 2) & " mm"

        'Camber Gain Calc
        FrArmAngle = tboxFrArmAngle.Text
        FrCambGain = CamberGain(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrLArm, FrLCambLnk, FrLKing, FrArmAngle)
        lblFrCGain.Text = "Camber Gain = " & Math.Round(FrCambGain, 2) & " deg"

        picboxFront.Invalidate()
    End Sub

    Private Sub tboxRrCamber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tboxRrCamber.Leave
        ' A non-numeric rear camber is put back to RrCamb before RrCamberChange runs.
        If Not IsNumeric(tboxRrCamber.Text) Then tboxRrCamber.Text = RrCamb
        RrCamberChange()
    End Sub
End Class
