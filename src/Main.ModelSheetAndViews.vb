' Runs the model-sheet tab of the main form. Event handlers react to chassis selection, the
' front/rear radio buttons and the buttons; they refresh values held in shared form fields and
' then invalidate picture boxes so that the Paint handlers redraw. Each Paint handler fits half
' the car width and one tire diameter inside a border, flips the Y axis with a matrix so geometry
' grows upward from the chassis origin, and calls the drawing helpers. The flags booDraw, booImage
' and booAnimate, the shared pens, and the Fr/Rr coordinate fields couple the handlers, so values
' must be set before the paint that reads them. Saving commits every binding source and writes the
' data set through the table adapter manager.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Partial Class Main
    Inherits System.Windows.Forms.Form

    '================================================== Buttons Sub Routines =============================================================
    Private Sub ChassisBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChassisBindingSource.CurrentChanged
        ' Selects geometry drawing rather than the static image in picboxModel_Paint, even when
        ' one of the early exits below is taken.
        booDraw = True
        booImage = False
        ' This test reads the ChassID left by the previous selection, because ChassID is only
        ' reassigned further down, after both exit checks.
        If ChassID = 0 Then Exit Sub
        ' In VB a String compared with Nothing is treated as an empty string, so an empty width
        ' box also exits here.
        If tboxCarWidth.Text = Nothing Then Exit Sub
        SNotes = ""
        ' Converts the current row's ChassisID and looks up the typed row, whose widths and
        ' thickness are copied into the shared fields used by every paint handler.
        ChassID = CType(ChassisBindingSource.Current("ChassisID"), Integer)
        Dim ChassRow As RCCarDataSet.ChassisRow = RCCarDataSet.Chassis.FindByChassisID(ChassID)
        CarWidth = ChassRow.CarWidth
        ChassWidth = ChassRow.ChassisWidth
        ChassThk = ChassRow.ChassisThk
        Dim FrArm As Single
        Dim RrArm As Single
        '============================================ Calculations to find Ride Height, Roll angle etc for FRONT suspension===========

        FrontSuspensionValues()
        ' Displays the front values held in the shared fields after FrontSuspensionValues;
        ' Invalidate only queues picboxFront's Paint, which runs later with these values.
        tboxFrRHght.Text = CStr(FrRideHght)
        tboxFrCamber.Text = CStr(FrCamb)
        tboxFrTDia.Text = CStr(FrTDia)
        tboxFrTWidth.Text = CStr(FrTwidth)
        picboxFront.Invalidate()
        ' CType of the text to Single throws when the arm-angle box holds text that is not a
        ' number.
        FrArm = CType(tboxFrArmAngle.Text, Single)
        FrCambGain = CType(CamberGain(FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrLArm, FrLCambLnk, FrLKing, FrArm), Single)
        ' The label shows two decimals, so a gain of 1.23456 displays as "Camber Gain = 1.23 deg".
        lblFrCGain.Text = "Camber Gain = " & CStr(Math.Round(FrCambGain, 2)) & " deg"
        '===================================================================================================================================
        RearSuspensionValues()
        tboxRrRHght.Text = CStr(RrRideHght)
        tboxRrCamber.Text = CStr(RrCamb)
        tboxRrTDia.Text = CStr(RrTDia)
        tboxRrTWidth.Text = CStr(RrTwidth)
        ' A rear ride height of zero leaves the sub here, so the rear view, the roll centre and
        ' picboxModel are not refreshed for that chassis.
        If RrRideHght = 0 Then
            Exit Sub
        Else
            picboxRear.Invalidate()
            RrArm = CType(tboxRrArmAngle.Text, Single)
            RrCambGain = CType(CamberGain(RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrLArm, RrLCambLnk, RrLKing, RrArm), Single)
            lblRrCGain.Text = "Camber Gain = " & CStr(Math.Round(RrCambGain, 2)) & " deg"
        End If
        '========================================================= Calculation to find Roll Centre =========================================
        If rbtnFront.Checked = True Then
            Larm = FrLArm
            LCambLnk = FrLCambLnk
            LKing = FrLKing
            LAxle = FrLAxle
            TDia = FrTDia
            Twidth = FrTwidth
            Camb = FrCamb
            RideHght = CType(FrRideHght, Single)
            ' Row 1 of FrY1 flags the chosen hinge-pin position with 1 and row 0 holds its Y
            ' value; if several are flagged the last one wins, and if none are flagged FrY1a keeps
            ' its earlier value.
            For I = 0 To noFrHPPos - 1
                If FrY1(1, I) = 1 Then FrY1a = FrY1(0, I)
            Next
            ' FrX2Y2 holds X in row 0, Y in row 1 and the selection flag in row 2; selection
            ' follows the same last-flag-wins rule.
            For I = 0 To noFrICPos - 1
                If FrX2Y2(2, I) = 1 Then
                    FrX2 = FrX2Y2(0, I)
                    FrY2 = FrX2Y2(1, I)
                End If
            Next
            ' RollCentreY is later read by picboxModel_Paint and rounded by CInt when the
            ' roll-centre mark is placed.
            RollCentreY = CType(RollCentre(FrX1, FrY1a, FrLArm, FrX2, FrY2, FrLCambLnk, FrLKing, FrLAxle, FrRideHght, FrCamb, FrTwidth, FrTDia), Double)
        ElseIf rbtnRear.Checked = True Then
            For I = 0 To noRrHPPos - 1
                If RrY1(1, I) = 1 Then RrY1a = RrY1(0, I)
            Next
            For I = 0 To noRrICPos - 1
                If RrX2Y2(2, I) = 1 Then
                    RrX2 = RrX2Y2(0, I)
                    RrY2 = RrX2Y2(1, I)
                End If
            Next
            RollCentreY = CType(RollCentre(RrX1, RrY1a, RrLArm, RrX2, RrY2, RrLCambLnk, RrLKing, RrLAxle, RrRideHght, RrCamb, RrTwidth, RrTDia), Double)
        End If
        '===================================================Draw Modelsheet view ( axial view) ======================================
        If picboxModel.Image IsNot Nothing Then
            picboxModel.Image.Dispose()
            picboxModel.Image = Nothing
        End If
        picboxModel.Invalidate()
    End Sub
    Private Sub btnModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModel.Click
        ' Every redraw trigger below refreshes the values with GetModelSheetValues first, then
        ' clears the image and queues a repaint.
        GetModelSheetValues()
        If picboxModel.Image IsNot Nothing Then
            picboxModel.Image.Dispose()
            picboxModel.Image = Nothing
        End If
        picboxModel.Invalidate()
    End Sub

    Private Sub btnVariable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVariable.Click
        ' Switches picboxModel_Paint to showing the resource image instead of the geometry.
        booDraw = False
        booImage = True
        picboxModel.Invalidate()

    End Sub

    Private Sub TabModel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabModel.Paint
        ' Runs every time the tab paints, so the values are refreshed and the model view is queued
        ' to repaint each time.
        GetModelSheetValues()
        If picboxModel.Image IsNot Nothing Then
            picboxModel.Image.Dispose()
            picboxModel.Image = Nothing
        End If
        picboxModel.Invalidate()
    End Sub
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        NewChassis.Show()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        DBUpdate()
    End Sub
    Private Sub btnDeleteModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteModel.Click
        DeleteModel()
    End Sub
    Private Sub rbtnFront_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnFront.Click
        ' Pointing the binding source at the chassis-to-front relation makes the bound controls
        ' follow the front suspension rows of the current chassis.
        SuspensionBindingSource.DataMember = "Chassis_FrSuspension"
        GetModelSheetValues()
        If picboxModel.Image IsNot Nothing Then
            picboxModel.Image.Dispose()
            picboxModel.Image = Nothing
        End If
        picboxModel.Invalidate()
    End Sub

    Private Sub rbtnRear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnRear.Click
        SuspensionBindingSource.DataMember = "Chassis_RrSuspension"
        GetModelSheetValues()
        If picboxModel.Image IsNot Nothing Then
            picboxModel.Image.Dispose()
            picboxModel.Image = Nothing
        End If
        picboxModel.Invalidate()
    End Sub
    Private Sub btnHPShim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHPShim.Click
        ' When neither radio button is checked, no form opens.
        If rbtnFront.Checked = True Then
            Dim FrSuspID As Integer
            FrSuspID = FrSuspensionBindingSource.Current("SuspID")
            FrHingePinShim.Show()
        ElseIf rbtnRear.Checked = True Then
            Dim RrSuspID As Integer
            RrSuspID = RrSuspensionBindingSource.Current("SuspID")
            RrHingePinShim.Show()
        End If
    End Sub
    Private Sub btnInner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInner.Click
        If rbtnFront.Checked = True Then
            Dim FrSuspID As Integer
            FrSuspID = FrSuspensionBindingSource.Current("SuspID")
            FrInnerCamb.Show()
        ElseIf rbtnRear.Checked = True Then
            Dim RrSuspID As Integer
            RrSuspID = RrSuspensionBindingSource.Current("SuspID")
            RRrInnerCamb.Show()
        End If
    End Sub
    Private Sub btnOuter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOuter.Click
        If rbtnFront.Checked = True Then
            Dim FrSuspID As Integer
            FrSuspID = FrSuspensionBindingSource.Current("SuspID")
            FrOuterCamb.Show()
        ElseIf rbtnRear.Checked = True Then
            Dim RrSuspID As Integer
            RrSuspID = RrSuspensionBindingSource.Current("SuspID")
            RrOuterCamb.Show()
        End If
    End Sub

    '================================================== Subroutines =============================================================
    Private Sub DBUpdate()
        ' Validate returns False when a control's validation is cancelled; in that case nothing is
        ' committed and only the warning box appears.
        If Me.Validate Then
            Me.Validate()
            ' EndEdit pushes pending edits into the data set rows; without these calls, edits
            ' still open in bound controls would be left out of UpdateAll.
            Me.ChassisBindingSource.EndEdit()
            Me.FrSuspensionBindingSource.EndEdit()
            Me.RrSuspensionBindingSource.EndEdit()
            Me.FrHingePinShimBindingSource.EndEdit()
            Me.FrInnerCamberBindingSource.EndEdit()
            Me.FrOuterCamberBindingSource.EndEdit()
            Me.RrHingePinShimBindingSource.EndEdit()
            Me.RrInnerCamberBindingSource.EndEdit()
            Me.RrOuterCamberBindingSource.EndEdit()
            ' UpdateAll writes the changed rows of all tables; an exception from the database
            ' escapes this sub before the confirmation box is shown.
            Me.TableAdapterManager.UpdateAll(Me.RCCarDataSet)
            MsgBox("Data Base Updated")
        Else
            Dim message As String = "Validation errors occurred."
            Dim title As String = "Save"
            Dim buttons As System.Windows.Forms.MessageBoxButtons = System.Windows.Forms.MessageBoxButtons.OK
            Dim icon As System.Windows.Forms.MessageBoxIcon = System.Windows.Forms.MessageBoxIcon.Warning
            System.Windows.Forms.MessageBox.Show(Me, message, title, buttons, icon)
        End If
    End Sub
    Public Sub picboxModel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picboxModel.Paint
        Dim g As Graphics = e.Graphics
        e.Graphics.SmoothingMode = SmoothingMode.HighQuality
        ' D is the mark size unit, so RCMark below receives CInt(2 * 1.5) = 3.
        D = 2
        XPictSize = picboxModel.Width
        YPictSize = picboxModel.Height
        ' The border is 10% of the width; for example, a 400-pixel box gets 40.
        Dim Border As Integer = CInt(Int(0.1 * XPictSize))
        ' Copies the chosen end's tire and ride values into the shared fields that the scale and
        ' origin below rely on.
        If rbtnFront.Checked = True Then
            TDia = FrTDia
            Twidth = FrTwidth
            Camb = FrCamb
            RideHght = CType(FrRideHght, Single)
        ElseIf rbtnRear.Checked = True Then
            TDia = RrTDia
            Twidth = RrTwidth
            Camb = RrCamb
            RideHght = CType(RrRideHght, Single)
        End If
        Dim XScFact As Double
        Dim YScFact As Double
        XScFact = (XPictSize - 2 * Border) / (CarWidth / 2)
        YScFact = (YPictSize - 2 * Border) / TDia
        ' Takes the smaller factor so that both half the car and one tire diameter fit. For
        ' example, with a 400 by 300 box, a border of 40, CarWidth 200 and TDia 60, XScFact = 320
        ' / 100 = 3.2 and YScFact = 220 / 60 ≈ 3.67, so ScFact = 3.2.
        If XScFact > YScFact Then
            ScFact = CType(YScFact, Single)
        Else
            ScFact = CType(XScFact, Single)
        End If
        Dim W, H As Integer
        W = Border
        ' Lifts the origin above the bottom border by the scaled ride height. Continuing the
        ' example with RideHght 5, H = 300 - (40 + 16) = 244, which puts the ground line at y =
        ' -RideHght in model units.
        H = CInt(YPictSize - (Border + ScFact * RideHght))
        ' Matrix(1, 0, 0, -1, W, H) mirrors Y so positive model values point up, then moves the
        ' origin to (W, H).
        Dim ChassMatrix As New Matrix(1, 0, 0, -1, W, H)
        g.Transform = ChassMatrix
        If booDraw = True Then
            ChassisDraw(picboxModel, g, XPictSize, Border, RideHght, TDia, ScFact)
            If rbtnFront.Checked = True Then
                TireDraw(ChassMatrix, myPen1, picboxModel, g, CType(FrX7, Single), CType(FrY7, Single), FrTDia, FrTwidth, Camb, ScFact)
                ' Sets the point one tire diameter from (FrX7, FrY7) along a line tilted by the
                ' negated camber. With camber 0, FrX8 = FrX7 and FrY8 = FrY7 + TDia.
                FrX8 = FrX7 - TDia * Math.Sin(Math.PI * -FrCamb / 180)
                FrY8 = FrY7 + TDia * Math.Cos(Math.PI * -FrCamb / 180)
                SuspDraw(myPen1, picboxFront, g, noFrHPPos, CType(FrX1, Single), FrY1, noFrICPos, FrX2Y2, noFrOCPos, FrX3Y3, FrX4, FrY4, FrX5, FrY5, FrX6, FrY6, FrX7, FrY7, FrX8, FrY8, ScFact)
            ElseIf rbtnRear.Checked = True Then
                TireDraw(ChassMatrix, myPen1, picboxModel, g, CType(RrX7, Single), CType(RrY7, Single), RrTDia, RrTwidth, RrCamb, ScFact)
                RrX8 = RrX7 - TDia * Math.Sin(Math.PI * -RrCamb / 180)
                RrY8 = RrY7 + TDia * Math.Cos(Math.PI * -RrCamb / 180)
                SuspDraw(myPen1, picboxRear, g, noRrHPPos, CType(RrX1, Single), RrY1, noRrICPos, RrX2Y2, noRrOCPos, RrX3Y3, RrX4, RrY4, RrX5, RrY5, RrX6, RrY6, RrX7, RrY7, RrX8, RrY8, ScFact)
            End If
            ' The roll-centre mark sits on the x = 0 centre line; CInt rounds RollCentreY to the
            ' nearest whole unit.
            RCMark(myPen2, picboxModel, e.Graphics, 0, CInt(RollCentreY), CInt(D * 1.5), ScFact)
        ElseIf booImage = True Then
            ' The image is set once and stays until one of the handlers above disposes and clears
            ' it; setting it again here would ask for another paint.
            If picboxModel.Image Is Nothing Then picboxModel.Image = My.Resources.Variables2
        End If
    End Sub

    Private Sub picboxFront_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picboxFront.Paint
        Dim g As Graphics = e.Graphics
        e.Graphics.SmoothingMode = SmoothingMode.HighQuality
        D = 2
        XPictSize = picboxFront.Width
        YPictSize = picboxFront.Height
        Dim Border As Integer = CInt(Int(0.1 * XPictSize))
        Dim XScFact As Double
        Dim YScFact As Double
        XScFact = (XPictSize - 2 * Border) / (CarWidth / 2)
        ' The front view reserves 2.5 borders vertically and puts the origin 1.5 borders above the
        ' bottom, which leaves more room below the ground than the model view does.
        YScFact = (YPictSize - 2.5 * Border) / FrTDia
        If XScFact > YScFact Then
            FrScFact = CType(YScFact, Single)
        Else
            FrScFact = CType(XScFact, Single)
        End If
        FrX0 = Border
        FrY0 = CInt(YPictSize - ((1.5 * Border + FrScFact * FrRideHght)))
        Dim ChassMatrix As New Matrix(1, 0, 0, -1, FrX0, FrY0)
        g.Transform = ChassMatrix
        ' Pen widths are reset on every paint because the helpers change the shared pens; myPen3
        ' becomes the scaled chassis thickness.
        myPen1.Width = 1
        myPen2.Width = 2
        myPen3.Width = ChassThk * FrScFact
        ' In animation mode the ground and chassis are drawn separately so the chassis can be
        ' rotated by ChassRollAng, and the tire and links use both end points (X7, Y7) and (X8,
        ' Y8) as they are.
        If booAnimate = True Then
            GroundDraw(picboxFront, g, XPictSize, Border, FrRideHght, FrTDia, FrScFact)
            ChassisDrawAnimate(ChassMatrix, picboxFront, g, ChassRollAng, CType(FrRideHght, Single), FrScFact)
            TireDrawAnimate(ChassMatrix, myPen1, picboxFront, g, CType(FrX7, Single), CType(FrY7, Single), CType(FrX8, Single), FrY8, FrTDia, FrTwidth, FrScFact)
            SuspDrawAnimate(myPen1, picboxFront, g, CType(FrX1, Single), CType(FrY1a, Single), CType(FrX2, Single), CType(FrY2, Single), CType(FrX3, Single), CType(FrY3, Single), FrX4, FrY4, FrX5, FrY5, FrX6, FrY6, FrX7, FrY7, FrX8, FrY8, FrScFact)
            RCMark(myPen2, picboxFront, e.Graphics, 0, CInt(FrRollCentreY), CInt(D * 1.5), FrScFact)
        Else
            ChassisDraw(picboxFront, g, XPictSize, Border, FrRideHght, FrTDia, FrScFact)
            TireDraw(ChassMatrix, myPen1, picboxFront, g, CType(FrX7, Single), CType(FrY7, Single), FrTDia, FrTwidth, FrCamb, FrScFact)
            SuspDraw(myPen1, picboxFront, g, noFrHPPos, CType(FrX1, Single), FrY1, noFrICPos, FrX2Y2, noFrOCPos, FrX3Y3, FrX4, FrY4, FrX5, FrY5, FrX6, FrY6, FrX7, FrY7, FrX8, FrY8, FrScFact)
            RCMark(myPen2, picboxFront, e.Graphics, 0, CInt(FrRollCentreY), CInt(D * 1.5), FrScFact)
        End If
    End Sub
    ''' <summary>
    ''' Mirrors picboxFront_Paint using the rear fields, and stores its own RrScFact and origin.
    ''' </summary>
    Private Sub picboxRear_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picboxRear.Paint
        Dim g As Graphics = e.Graphics
        e.Graphics.SmoothingMode = SmoothingMode.HighQuality
        D = 2
        XPictSize = picboxRear.Width
        YPictSize = picboxRear.Height
        Dim Border As Integer = CInt(Int(0.1 * XPictSize))
        Dim XScFact As Double
        Dim YScFact As Double
        XScFact = (XPictSize - 2 * Border) / (CarWidth / 2)
        YScFact = (YPictSize - 2.5 * Border) / RrTDia
        If XScFact > YScFact Then
            RrScFact = CType(YScFact, Single)
        Else
            RrScFact = CType(XScFact, Single)
        End If
        RrX0 = Border
        RrY0 = CInt(YPictSize - (1.5 * Border + RrScFact * RrRideHght))
        Dim ChassMatrix As New Matrix(1, 0, 0, -1, RrX0, RrY0)
        g.Transform = ChassMatrix
        myPen1.Width = 1
        myPen2.Width = 2
        myPen3.Width = ChassThk * RrScFact
        If booAnimate = True Then
            GroundDraw(picboxRear, g, XPictSize, Border, RrRideHght, RrTDia, RrScFact)
            ChassisDrawAnimate(ChassMatrix, picboxRear, g, ChassRollAng, CType(RrRideHght, Single), RrScFact)
            TireDrawAnimate(ChassMatrix, myPen1, picboxRear, g, CType(RrX7, Single), CType(RrY7, Single), CType(RrX8, Single), RrY8, RrTDia, RrTwidth, RrScFact)
            SuspDrawAnimate(myPen1, picboxRear, g, CType(RrX1, Single), CType(RrY1a, Single), CType(RrX2, Single), CType(RrY2, Single), CType(RrX3, Single), CType(RrY3, Single), RrX4, RrY4, RrX5, RrY5, RrX6, RrY6, RrX7, RrY7, RrX8, RrY8, RrScFact)
            RCMark(myPen2, picboxRear, e.Graphics, 0, CInt(RrRollCentreY), CInt(D * 1.5), RrScFact)
        Else
            ChassisDraw(picboxRear, g, XPictSize, Border, RrRideHght, RrTDia, RrScFact)
            TireDraw(ChassMatrix, myPen1, picboxRear, g, CType(RrX7, Single), CType(RrY7, Single), RrTDia, RrTwidth, RrCamb, RrScFact)
            SuspDraw(myPen1, picboxRear, g, noRrHPPos, CType(RrX1, Single), RrY1, noRrICPos, RrX2Y2, noRrOCPos, RrX3Y3, RrX4, RrY4, RrX5, RrY5, RrX6, RrY6, RrX7, RrY7, RrX8, RrY8, RrScFact)
            RCMark(myPen2, picboxRear, e.Graphics, 0, CInt(RrRollCentreY), CInt(D * 1.5), RrScFact)
        End If
    End Sub
    ''' <summary>
    ''' Draws the chassis rotated about the point (XChassI, YChassI), scaled. The matrix is changed
    ''' in place and restored in reverse order (rotate back, then translate back), so the caller's
    ''' transform is left as it was.
    ''' </summary>
    Sub ChassisDrawAnimate(ByVal ChassMatrix As Matrix, ByVal Pic As System.Windows.Forms.PictureBox, ByVal g As Graphics, ByVal Angle As Double, ByVal RideHght As Single, ByVal Scale As Single)
        'Draw cross section of chassis
        myPen3.Width = ChassThk * Scale
        ChassMatrix.Translate(CSng(XChassI * Scale), CSng(YChassI * Scale))
        ' Matrix.Rotate takes degrees, so Angle is expected in degrees.
        ChassMatrix.Rotate(CSng(Angle))
        g.Transform = ChassMatrix
        ' The line runs from the rotation point out over half the chassis width, since only one
        ' side of the car is shown.
        g.DrawLine(myPen3, 0, 0, Scale * ChassWidth / 2, 0)
        ChassMatrix.Rotate(CSng(-Angle))
        ChassMatrix.Translate(CSng(-XChassI * Scale), CSng(-YChassI * Scale))
        g.Transform = ChassMatrix
    End Sub
    Sub GroundDraw(ByVal Pic As System.Windows.Forms.PictureBox, ByVal g As Graphics, ByVal XSize As Integer, ByVal BWidth As Integer, ByVal RH As Single, ByVal TD As Single, ByVal Scale As Single)
        ' A new brush is created per call and disposed at the end of the sub.
        Dim GroundBrush As New HatchBrush(HatchStyle.ForwardDiagonal, Color.Green, Color.White)
        Dim XWidth As Integer = XSize - BWidth
        'draw ground
        g.FillRectangle(GroundBrush, 0, -(RH + 15) * Scale, XWidth, 15 * Scale)
        g.DrawLine(myPen2, 0, -RH * Scale, XWidth, -RH * Scale)
        myPen1.Color = Color.Red
        myPen1.DashPattern = New Single() {20.0F, 10.0F, 5.0F, 10.0F}
        ' A red dashed centre line runs at x = 0 from the bottom of the ground band up to one tire
        ' diameter.
        g.DrawLine(myPen1, 0, -(RH + 15) * Scale, 0, TD * Scale)
        ' The dash style goes back to solid for later users of myPen1, but the pen stays red.
        myPen1.DashStyle = Drawing2D.DashStyle.Solid
        GroundBrush.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the ground exactly as GroundDraw does, plus a chassis that is not rotated.
    ''' </summary>
    Sub ChassisDraw(ByVal Pic As System.Windows.Forms.PictureBox, ByVal g As Graphics, ByVal XSize As Integer, ByVal BWidth As Integer, ByVal RH As Single, ByVal TD As Single, ByVal Scale As Single)
        Dim GroundBrush As New HatchBrush(HatchStyle.ForwardDiagonal, Color.Green, Color.White)
        Dim XWidth As Integer = XSize - BWidth
        'Draw cross section of chassis
        myPen3.Width = ChassThk * Scale
        ' The pen is centred on its line, so drawing at half the thickness puts the chassis
        ' underside at y = 0, which is ride height above the ground.
        g.DrawLine(myPen3, 0, Scale * ChassThk / 2, Scale * ChassWidth / 2, Scale * ChassThk / 2)
        'draw ground
        g.FillRectangle(GroundBrush, 0, -(RH + 15) * Scale, XWidth, 15 * Scale)
        g.DrawLine(myPen2, 0, -RH * Scale, XWidth, -RH * Scale)
        myPen1.Color = Color.Red
        myPen1.DashPattern = New Single() {20.0F, 10.0F, 5.0F, 10.0F}
        g.DrawLine(myPen1, 0, -(RH + 15) * Scale, 0, TD * Scale)
        myPen1.DashStyle = Drawing2D.DashStyle.Solid
        GroundBrush.Dispose()
    End Sub
    ''' <summary>
    ''' Marks the points (X1, Y1), (X4, Y4), (X2, Y2) and (X3, Y3) with myPen1, then joins the
    ''' points with myPen2. Because links are drawn after the marks, they paint over them.
    ''' </summary>
    Sub SuspDrawAnimate(ByVal MyPen As Pen, ByVal pic As PictureBox, ByVal g As Graphics, ByVal X1 As Single, ByVal Y1 As Single, ByVal X2 As Single, ByVal Y2 As Single, ByVal X3 As Single, ByVal Y3 As Single, ByVal X4 As Double, ByVal Y4 As Double, ByVal X5 As Double, ByVal Y5 As Double, ByVal X6 As Double, ByVal Y6 As Double, ByVal X7 As Double, ByVal Y7 As Double, ByVal X8 As Double, ByVal Y8 As Double, ByVal Scale As Single)
        'suspension picturebox
        CentreMark(myPen1, pic, g, X1, Y1, D, Scale)
        CentreMark(myPen1, pic, g, CType(X4, Single), CType(Y4, Single), D, Scale)
        CentreMark(myPen1, pic, g, X2, Y2, D, Scale)
        CentreMark(myPen1, pic, g, X3, Y3, D, Scale)
        ' Draws the tire line (X7 to X8) and the X5 to X6 link, then the chain X1 to X4 to X3 to
        ' X2.
        Link(myPen2, pic, g, CType(X7, Single), CType(Y7, Single), CType(X8, Single), CType(Y8, Single), Scale)
        Link(myPen2, pic, g, CType(X5, Single), CType(Y5, Single), CType(X6, Single), CType(Y6, Single), Scale)
        Link(myPen2, pic, g, X1, Y1, CType(X4, Single), CType(Y4, Single), Scale)
        Link(myPen2, pic, g, CType(X4, Single), CType(Y4, Single), X3, Y3, Scale)
        Link(myPen2, pic, g, X3, Y3, X2, Y2, Scale)
    End Sub

End Class
