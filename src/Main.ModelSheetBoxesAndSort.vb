' Stores each edited suspension field in the front or rear suspension row picked by the radio
' buttons, then recomputes the model sheet and redraws it. Each text box Leave handler writes its
' value, then calls MainUpdate. MainUpdate calls GetModelSheetValues to read the chassis sizes and
' the chosen side's suspension values. It clears and invalidates the picture box only when both
' roll centre heights are non-zero, and a zero height also puts focus back in the box just left.
' The toolbar opens other forms, saves, or deletes the selected model, removing child rows table
' by table before the chassis row. SortPositions orders a three-row position array by its second
' row, then by its first row within runs of equal second-row values.
Partial Class Main
    Inherits System.Windows.Forms.Form

#Region "Input Text Boxes"
    ''' <summary>
    ''' Every Leave handler below follows this pattern: the text goes into the Current row of the
    ''' front suspension source if rbtnFront is checked, or the rear source if rbtnRear is checked,
    ''' and MainUpdate runs in either case. If neither button is checked, nothing is stored but the
    ''' model is still recomputed.
    ''' </summary>
    Private Sub tboxTWidth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxTWidth.Leave
        ' A box left holding no number reads its stored value back first.
        If Not IsNumeric(tboxTWidth.Text) Then tboxTWidth.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("TireWidth") = tboxTWidth.Text
            ' Tire width, tire diameter, camber and ride height also copy the value into the
            ' matching front or rear box, so those boxes agree with the stored row without a
            ' rebind.
            tboxFrTWidth.Text = tboxTWidth.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("TireWidth") = tboxTWidth.Text
            tboxRrTWidth.Text = tboxTWidth.Text
        End If
        MainUpdate()
        ' When either roll centre height is zero, MainUpdate skipped the redraw, and Select
        ' returns the caret to this box. Both sides are checked, not only the side being edited,
        ' so a zero on the other side also holds focus here.
        If FrRollCentreY = 0 Then tboxTWidth.Select()
        If RrRollCentreY = 0 Then tboxTWidth.Select()
    End Sub
    Private Sub tboxTDia_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxTDia.Leave
        If Not IsNumeric(tboxTDia.Text) Then tboxTDia.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("TireDia") = tboxTDia.Text
            tboxFrTDia.Text = tboxTDia.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("TireDia") = tboxTDia.Text
            tboxRrTDia.Text = tboxTDia.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxTDia.Select()
        If RrRollCentreY = 0 Then tboxTDia.Select()
    End Sub
    Private Sub tboxCamb_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxCamb.Leave
        If Not IsNumeric(tboxCamb.Text) Then tboxCamb.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("Camber") = tboxCamb.Text
            tboxFrCamber.Text = tboxCamb.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("Camber") = tboxCamb.Text
            tboxRrCamber.Text = tboxCamb.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxCamb.Select()
        If RrRollCentreY = 0 Then tboxCamb.Select()
    End Sub
    Private Sub tboxRideHght_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxRideHght.Leave
        If Not IsNumeric(tboxRideHght.Text) Then tboxRideHght.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("RideHght") = tboxRideHght.Text
            tboxFrRHght.Text = tboxRideHght.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("RideHght") = tboxRideHght.Text
            tboxRrRHght.Text = tboxRideHght.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxRideHght.Select()
        If RrRollCentreY = 0 Then tboxRideHght.Select()
    End Sub
    ''' <summary>
    ''' From here on the geometry handlers only store the value; there is no per-side box to mirror.
    ''' </summary>
    Private Sub tboxX1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxX1.Leave
        If Not IsNumeric(tboxX1.Text) Then tboxX1.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("X1") = tboxX1.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("X1") = tboxX1.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxX1.Select()
        If RrRollCentreY = 0 Then tboxX1.Select()
    End Sub
    Private Sub tboxY1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxY1.Leave
        If Not IsNumeric(tboxY1.Text) Then tboxY1.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("Y1") = tboxY1.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("Y1") = tboxY1.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxY1.Select()
        If RrRollCentreY = 0 Then tboxY1.Select()
    End Sub
    Private Sub tboxLarm_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxLarm.Leave
        If Not IsNumeric(tboxLarm.Text) Then tboxLarm.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("Larm") = tboxLarm.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("Larm") = tboxLarm.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxLarm.Select()
        If RrRollCentreY = 0 Then tboxLarm.Select()
    End Sub
    Private Sub tboxX2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxX2.Leave
        If Not IsNumeric(tboxX2.Text) Then tboxX2.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("X2") = tboxX2.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("X2") = tboxX2.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxX2.Select()
        If RrRollCentreY = 0 Then tboxX2.Select()
    End Sub
    Private Sub tboxY2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxY2.Leave
        If Not IsNumeric(tboxY2.Text) Then tboxY2.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("Y2") = tboxY2.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("Y2") = tboxY2.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxY2.Select()
        If RrRollCentreY = 0 Then tboxY2.Select()
    End Sub
    Private Sub tboxLCamblnk_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxLCamblnk.Leave
        If Not IsNumeric(tboxLCamblnk.Text) Then tboxLCamblnk.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("LCambLnk") = tboxLCamblnk.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("LCambLnk") = tboxLCamblnk.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxLCamblnk.Select()
        If RrRollCentreY = 0 Then tboxLCamblnk.Select()
    End Sub
    Private Sub tboxLKing_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxLKing.Leave
        If Not IsNumeric(tboxLKing.Text) Then tboxLKing.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("LKing") = tboxLKing.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("LKing") = tboxLKing.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxLKing.Select()
        If RrRollCentreY = 0 Then tboxLKing.Select()
    End Sub
    Private Sub tboxLAxle_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tboxLAxle.Leave
        If Not IsNumeric(tboxLAxle.Text) Then tboxLAxle.DataBindings("Text").ReadValue()
        If rbtnFront.Checked = True Then
            FrSuspensionBindingSource.Current("LAxle") = tboxLAxle.Text
        ElseIf rbtnRear.Checked = True Then
            RrSuspensionBindingSource.Current("LAxle") = tboxLAxle.Text
        End If
        MainUpdate()
        If FrRollCentreY = 0 Then tboxLAxle.Select()
        If RrRollCentreY = 0 Then tboxLAxle.Select()
    End Sub
    ''' <summary>
    ''' Recomputes the model values and clears the cached picture so the next paint draws from them.
    ''' Every Leave handler calls it after storing its value.
    ''' </summary>
    Private Sub MainUpdate()
        GetModelSheetValues()
        ' Both heights must be non-zero before the picture is touched, so a zero on either side
        ' leaves the old image on screen.
        If FrRollCentreY = 0 Then Exit Sub
        If RrRollCentreY = 0 Then Exit Sub
        If picboxModel.Image IsNot Nothing Then
            ' Dispose frees the old image's resources before the reference is dropped. Invalidate
            ' then requests a repaint of a picture box that has no image.
            picboxModel.Image.Dispose()
            picboxModel.Image = Nothing
        End If
        picboxModel.Invalidate()
    End Sub

#End Region

#Region "Toolbar"
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        NewChassis.Show()
    End Sub
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        MsgBox("Haven't figured this out Yet." & vbCr & _
               "You can press alt-PrtSc to copy the" & vbCr & _
               "window to the clip board, paste it to word," & vbCr & _
               "then print it.", MsgBoxStyle.OkOnly, "Info")
    End Sub
    ''' <summary>
    ''' Saving is left entirely to DBUpdate.
    ''' </summary>
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        DBUpdate()
    End Sub
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        About.Show()
    End Sub
    ''' <summary>
    ''' The confirmation prompt is shown inside DeleteModel, not here.
    ''' </summary>
    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        DeleteModel()
    End Sub

#End Region

#Region "Database"
    ''' <summary>
    ''' Removes the current chassis and every front and rear suspension row under it, together with
    ''' their hinge pin shim, inner camber and outer camber rows. Each table is written to the
    ''' database as soon as its rows are deleted.
    ''' </summary>
    Private Sub DeleteModel()
        ' The combo box text is used only in the prompt; the row actually deleted comes from
        ' ChassisBindingSource.Current, so the two must refer to the same model.
        Dim SelModel As String = cboxChassisName.Text
        Select Case (MsgBox("Are you sure you want to delete the Model" & vbCr & vbCr & _
                            "         " & SelModel & vbCr & vbCr & _
                            "This action is not reversible", MsgBoxStyle.YesNo, "Delete Model"))
            ' Any answer other than Yes falls through the Select Case with no change.
            Case vbYes
                ' ChassID is a class-level field, so it still holds the deleted chassis's ID after
                ' this runs.
                ChassID = CType(ChassisBindingSource.Current("ChassisID"), Int32)
                Dim ChassRow As RCCarDataSet.ChassisRow = RCCarDataSet.Chassis.FindByChassisID(ChassID)

                ' Deletion works from the deepest tables upward: a suspension row's three child
                ' tables are saved first, then the suspension row, and the chassis row last. No
                ' parent row is removed while saved children still point to it.
                For Each FrSuspRow As RCCarDataSet.FrSuspensionRow In ChassRow.GetChildRows("Chassis_FrSuspension")
                    Dim FrPinRows As RCCarDataSet.FrHingePinShimRow()
                    Dim FrPinRow As RCCarDataSet.FrHingePinShimRow
                    FrPinRows = FrSuspRow.GetChildRows("FrSuspension_FrHingePinShim")
                    For Each FrPinRow In FrPinRows
                        FrPinRow.Delete()
                    Next
                    ' EndEdit commits any pending binding edit, Update sends the deleted rows to
                    ' the database, and Fill reloads the table so the dataset matches what was
                    ' saved.
                    FrHingePinShimBindingSource.EndEdit()
                    FrHingePinShimTableAdapter.Update(RCCarDataSet.FrHingePinShim)
                    FrHingePinShimTableAdapter.Fill(RCCarDataSet.FrHingePinShim)

                    Dim FrInnerCRows As RCCarDataSet.FrInnerCamberRow()
                    Dim FrInnerCRow As RCCarDataSet.FrInnerCamberRow
                    FrInnerCRows = FrSuspRow.GetChildRows("FrSuspension_FrInnerCamber")
                    For Each FrInnerCRow In FrInnerCRows
                        FrInnerCRow.Delete()
                    Next
                    FrInnerCamberBindingSource.EndEdit()
                    FrInnerCamberTableAdapter.Update(RCCarDataSet.FrInnerCamber)
                    FrInnerCamberTableAdapter.Fill(RCCarDataSet.FrInnerCamber)

                    Dim FrOuterCRows As RCCarDataSet.FrOuterCamberRow()
                    Dim FrOuterCRow As RCCarDataSet.FrOuterCamberRow
                    FrOuterCRows = FrSuspRow.GetChildRows("FrSuspension_FrOuterCamber")
                    For Each FrOuterCRow In FrOuterCRows
                        FrOuterCRow.Delete()
                    Next
                    FrOuterCamberBindingSource.EndEdit()
                    FrOuterCamberTableAdapter.Update(RCCarDataSet.FrOuterCamber)
                    FrOuterCamberTableAdapter.Fill(RCCarDataSet.FrOuterCamber)

                    ' The suspension row is deleted only after its shim and camber deletions have
                    ' been saved.
                    FrSuspRow.Delete()
                    FrSuspensionBindingSource.EndEdit()
                    FrSuspensionTableAdapter.Update(RCCarDataSet.FrSuspension)
                    FrSuspensionTableAdapter.Fill(RCCarDataSet.FrSuspension)
                Next

                ' The rear side repeats the front steps exactly, using the Rr tables and
                ' relations.
                For Each RrSuspRow As RCCarDataSet.RrSuspensionRow In ChassRow.GetChildRows("Chassis_RrSuspension")
                    Dim RrPinRows As RCCarDataSet.RrHingePinShimRow()
                    Dim RrPinRow As RCCarDataSet.RrHingePinShimRow
                    RrPinRows = RrSuspRow.GetChildRows("RrSuspension_RrHingePinShim")
                    For Each RrPinRow In RrPinRows
                        RrPinRow.Delete()
                    Next
                    RrHingePinShimBindingSource.EndEdit()
                    RrHingePinShimTableAdapter.Update(RCCarDataSet.RrHingePinShim)
                    RrHingePinShimTableAdapter.Fill(RCCarDataSet.RrHingePinShim)

                    Dim RrInnerCRows As RCCarDataSet.RrInnerCamberRow()
                    Dim RrInnerCRow As RCCarDataSet.RrInnerCamberRow
                    RrInnerCRows = RrSuspRow.GetChildRows("RrSuspension_RrInnerCamber")
                    For Each RrInnerCRow In RrInnerCRows
                        RrInnerCRow.Delete()
                    Next
                    RrInnerCamberBindingSource.EndEdit()
                    RrInnerCamberTableAdapter.Update(RCCarDataSet.RrInnerCamber)
                    RrInnerCamberTableAdapter.Fill(RCCarDataSet.RrInnerCamber)

                    Dim RrOuterCRows As RCCarDataSet.RrOuterCamberRow()
                    Dim RrOuterCRow As RCCarDataSet.RrOuterCamberRow
                    RrOuterCRows = RrSuspRow.GetChildRows("RrSuspension_RrOuterCamber")
                    For Each RrOuterCRow In RrOuterCRows
                        RrOuterCRow.Delete()
                    Next
                    RrOuterCamberBindingSource.EndEdit()
                    RrOuterCamberTableAdapter.Update(RCCarDataSet.RrOuterCamber)
                    RrOuterCamberTableAdapter.Fill(RCCarDataSet.RrOuterCamber)

                    RrSuspRow.Delete()
                    RrSuspensionBindingSource.EndEdit()
                    RrSuspensionTableAdapter.Update(RCCarDataSet.RrSuspension)
                    RrSuspensionTableAdapter.Fill(RCCarDataSet.RrSuspension)
                Next
                ' Only the chassis table is updated here and, unlike the child tables, it is not
                ' refilled afterwards.
                ChassRow.Delete()
                ChassisBindingSource.EndEdit()
                ChassisTableAdapter.Update(RCCarDataSet.Chassis)
        End Select
    End Sub
#End Region

#Region "Function Sort"
    ''' <summary>
    ''' XY is indexed (row, column): rows 0, 1 and 2 hold one position's three values, and columns 0
    ''' to nPos - 1 are the positions, so the three rows of a column always move together. Arrays
    ''' are references, so the caller's array is reordered in place and the same array is returned.
    ''' </summary>
    Public Function SortPositions(ByVal XY, ByVal nPos) 'Bubble Sort on Position Array
        ' PURPOSE:  Sort positions by Y value, then by the first value
        ' INPUT:  Name of array to be sorted  //an array with coordinates that we will sort, "XY"
        ' Number of Elements in array        //number of Positions, "nPos"
        ' OUTPUT: Sorted Array 
        ' Lowest = Array Start 
        ' Highest = Array End 

        Dim lowest As Integer = nPos - 1
        Dim sortedFlag As Boolean
        sortedFlag = True
        Dim Z As Single
        Dim Y As Single
        Dim X As Single

        While sortedFlag 'while this is true, keep sorting
            Z = XY(0, 0) 'setup initial values of x,y,z to allow for the loop
            Y = XY(1, 0)
            X = XY(2, 0)

            ' Trace with Y values (3, 1, 2) and nPos 3: lowest is 2, and the first pass carries 3
            ' past 1 and 2, giving (1, 2, 3). lowest becomes 1, the second pass finds 1 not
            ' greater than 2 and makes no swap, and because lowest was 1 the loop stops.
            For I = 1 To lowest
                ' Strict > means equal Y values are never swapped. Equal values still end up
                ' adjacent, which the second phase needs in order to find its runs.
                If Y > XY(1, I) Then 'sort based on Y values
                    XY(0, I - 1) = XY(0, I)
                    XY(1, I - 1) = XY(1, I)
                    XY(2, I - 1) = XY(2, I)
                    XY(0, I) = Z
                    XY(1, I) = Y
                    XY(2, I) = X
                Else
                    Z = XY(0, I)
                    Y = XY(1, I)
                    X = XY(2, I)
                End If
            Next

            ' The number of passes is fixed at nPos - 1, or one pass when nPos is 1, with no early
            ' exit. Column 0 is read before the first pass, so XY needs at least one column.
            If lowest <= 1 Then sortedFlag = False 'if the number availabe for comparisons is reduced to < 2, stop sorting.

            lowest = lowest - 1
        End While
        ' The For loop starts the swapping like this 
        ' we see how the swapping goes when the array isn't right.
        ' Array to be sorted: X = (75, 82, 18, 49, 18, 46) 

        ' 1) Is 75 > 82 ?  No  Leave Alone  Z = 75 
        ' 2) Is 82 > 18 ?  Yes Swap        Z = 82 
        ' 3) Is 82 > 49 ?  Yes Swap        Z = 82 
        ' 4) Is 82 > 18 ?  Yes Swap        Z = 82 
        ' 5) Is 82 > 46 ?  Yes Swap        Z = 82 

        ' Array now = (75, 18, 49, 18, 46, 82) 
        'This is why the ranking looks strange.

        Dim swpCountStrt As Integer = 0
        ' swpCountStrt and swpCountEnd mark the first and last column of the current run of equal
        ' Y values.
        Dim swpCountEnd As Integer = 0
        lowest = nPos - 1

        ' A run that starts at the last column has a single element and needs no sort, so the loop
        ' stops once the start reaches lowest.
        While swpCountStrt < lowest
            ' Find the last occurence of the start shim
            For I = swpCountStrt To lowest - 1
                If XY(1, I) = XY(1, (I + 1)) Then 'if y is equal to the next element
                    swpCountEnd = I + 1 'swpcountend = that element
                Else
                    swpCountEnd = I
                    Exit For
                End If
            Next

            ' Swap values between swpCountStrt and swpCountEnd based on the first value (0)
            sortedFlag = True
            ' Example with (first, Y) columns (5, 2), (3, 2), (1, 4): indexes 0 to 1 form a run,
            ' the first pass swaps them to (3, 2), (5, 2), the next makes no swap, and (1, 4) is
            ' left alone.
            While sortedFlag
                Z = XY(0, swpCountStrt) 'sets up initial bubble values
                Y = XY(1, swpCountStrt)
                X = XY(2, swpCountStrt)

                ' Passes repeat until one makes no swap.
                sortedFlag = False
                ' The For bound is fixed when the loop starts, so setting swpCountEnd inside it
                ' does not change the run; after a full loop it equals the original end. A
                ' one-column run does no iteration, leaves sortedFlag False and exits at once.
                For I = swpCountStrt + 1 To swpCountEnd
                    swpCountEnd = I
                    ' Equal first values are not swapped, so ties keep their order and do not
                    ' trigger another pass.
                    If Z > XY(0, I) Then 'sorting based on the first value
                        XY(0, I - 1) = XY(0, I)
                        XY(1, I - 1) = XY(1, I)
                        XY(2, I - 1) = XY(2, I)
                        XY(0, I) = Z
                        XY(1, I) = Y
                        XY(2, I) = X
                        sortedFlag = True
                    Else
                        Z = XY(0, I)
                        Y = XY(1, I)
                        X = XY(2, I)
                    End If
                Next
            End While
            ' With Y values (2, 2, 5), the first run is columns 0 to 1 and the start becomes 2.
            ' That equals lowest, so the last column is left as it is.
            swpCountStrt = swpCountEnd + 1 'move the start past the group just sorted.
        End While
        ' The function has no declared return type, so the array comes back typed as Object.
        Return XY
    End Function
#End Region

    ''' <summary>
    ''' Reads the chassis sizes, then has the selected side compute its suspension values.
    ''' RollCentreY is copied from that side only when it is non-zero, so a zero leaves the previous
    ''' RollCentreY in place.
    ''' </summary>
    Public Sub GetModelSheetValues()
        ' These flags are set before any text is parsed, so they are already changed even if a
        ' conversion below fails.
        booDraw = True
        booImage = False
        ' CType from String to Single throws InvalidCastException for text that is not a number.
        ' Nothing here or in MainUpdate catches it, so these three boxes must hold numbers.
        CarWidth = CType(tboxCarWidth.Text, Single)
        ChassWidth = CType(tboxChassWidth.Text, Single)
        ChassThk = CType(tboxChassThk.Text, Single)
        ' With neither radio button checked, only the three chassis values are read and
        ' RollCentreY is left unchanged.
        If rbtnFront.Checked = True Then
            FrontSuspensionValues()
            If FrRollCentreY = 0 Then Exit Sub
            RollCentreY = FrRollCentreY
        ElseIf rbtnRear.Checked = True Then
            RearSuspensionValues()
            If RrRollCentreY = 0 Then Exit Sub
            RollCentreY = RrRollCentreY
        End If
    End Sub
End Class
