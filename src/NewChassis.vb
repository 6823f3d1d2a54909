''' <summary>
''' Lets the user define a new chassis with its front and rear suspension geometry, optionally
''' starting from an existing chassis, and saves it through the table adapters of RCCarDataSet. Load
''' fills the local dataset. Copy Model opens a gate so that moving ChassisBindingSource fills the
''' text boxes from the selected chassis and remembers its front and rear suspension IDs. Add checks
''' the inputs, inserts the chassis, then a front and a rear suspension row linked to it, and for
''' each ticked checkbox copies the source suspension's shim or camber rows onto the new suspension.
''' ChassID, SuspID and the two copy IDs carry state between these steps, so Add must run its
''' inserts in the order shown before it refreshes Main and closes.
''' </summary>
Public Class NewChassis
    ''' <summary>
    ''' ChassID doubles as a gate for ChassisBindingSource_CurrentChanged: while it is 0 the handler
    ''' does nothing. FrSuspIDCopy and RrSuspIDCopy hold the suspension IDs of the chassis being
    ''' copied. SuspID holds the ID of the suspension row just inserted, which the Copy methods
    ''' write into each new child row.
    ''' </summary>
    Private I, J, K, ChassID, SuspID, FrSuspIDCopy, RrSuspIDCopy As Integer
    'Front Suspension
    Private FrX1, FrX4, FrY4, FrX5, FrY5, FrX6, FrY6, FrX7, FrY7, FrX8, FrY8 As Single
    Private FrY1(1, 3), FrX2Y2(2, 14), FrX3Y3(2, 7), FrRideHght As Single
    'Rear Suspension
    Private RrX1, RrX4, RrY4, RrX5, RrY5, RrX6, RrY6, RrX7, RrY7, RrX8, RrY8 As Single
    Private RrY1(1, 3), RrX2Y2(2, 14), RrX3Y3(2, 7), RrRideHght As Single
    'Misc Geometry
    Private FrLArm, FrLCambLnk, FrLAxle, FrLKing, FrCambGain, FrCamber, FrTDia, FrTWidth As Single
    Private RrLArm, RrLCambLnk, RrLAxle, RrLKing, RrCambGain, RrCamber, RrTDia, RrTWidth As Single

    ''' <summary>
    ''' Child rows of the selected chassis, filled in ChassisBindingSource_CurrentChanged. FrSuspRow
    ''' and RrSuspRow are reused as loop variables there and as lookup results in the Copy methods,
    ''' so their value is whatever the last of those calls left.
    ''' </summary>
    Private arrFrSusp() As RCCarDataSet.FrSuspensionRow
    Private FrSuspRow As DataRow
    Private arrRrSusp() As RCCarDataSet.RrSuspensionRow
    Private RrSuspRow As DataRow

    Private Sub NewChassis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Chassis is filled before the suspension tables. The CurrentChanged event that fill
        ' raises does no harm because ChassID is still 0, so the handler exits before it looks for
        ' child rows.
        Me.RrHingePinShimTableAdapter.Fill(Me.RCCarDataSet.RrHingePinShim)
        Me.RrHingePinShimTableAdapter.Fill(Me.RCCarDataSet.RrHingePinShim)
        Me.RrOuterCamberTableAdapter.Fill(Me.RCCarDataSet.RrOuterCamber)
        Me.RrInnerCamberTableAdapter.Fill(Me.RCCarDataSet.RrInnerCamber)
        Me.RrHingePinShimTableAdapter.Fill(Me.RCCarDataSet.RrHingePinShim)
        Me.FrOuterCamberTableAdapter.Fill(Me.RCCarDataSet.FrOuterCamber)
        Me.FrInnerCamberTableAdapter.Fill(Me.RCCarDataSet.FrInnerCamber)
        Me.FrHingePinShimTableAdapter.Fill(Me.RCCarDataSet.FrHingePinShim)
        Me.ChassisTableAdapter.Fill(Me.RCCarDataSet.Chassis)

        Me.RrSuspensionTableAdapter.Fill(Me.RCCarDataSet.RrSuspension)
        Me.FrSuspensionTableAdapter.Fill(Me.RCCarDataSet.FrSuspension)

        Me.Location = New Point(10, 10)
    End Sub

    Private Sub ChassisBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChassisBindingSource.CurrentChanged
        ' ChassID is 0 until Copy Model is pressed, and again while btnAdd_Click refills Chassis.
        ' Binding moves at those times leave the text boxes as the user typed them.
        If ChassID = 0 Then Exit Sub
        'Show the current Chassis geometry variables
        ChassID = ChassisBindingSource.Current("ChassisID")
        Dim row As RCCarDataSet.ChassisRow = RCCarDataSet.Chassis.FindByChassisID(ChassID)
        tboxCarWidth.Text = row.CarWidth
        tboxChassThk.Text = row.ChassisThk
        tboxChassWidth.Text = row.ChassisWidth

        'Fill the Fr Susp Text Box.  This will fail if one or more Front Susp values do not exist
        arrFrSusp = row.GetChildRows("Chassis_FrSuspension")
        ' Each child row overwrites the boxes, so with several front suspension rows the last one
        ' wins, and it also supplies FrSuspIDCopy. With no rows, the boxes and FrSuspIDCopy keep
        ' their previous values.
        For Each FrSuspRow In arrFrSusp
            tboxFrRideHght.Text = FrSuspRow("RideHght")
            tboxFrCamb.Text = FrSuspRow("Camber")
            tboxFrTDia.Text = FrSuspRow("TireDia")
            tboxFrTWidth.Text = FrSuspRow("TireWidth")
            tboxFrX1.Text = FrSuspRow("X1")
            tboxFrY1.Text = FrSuspRow("Y1")
            tboxFrLarm.Text = FrSuspRow("Larm")
            tboxFrX2.Text = FrSuspRow("X2")
            tboxFrY2.Text = FrSuspRow("Y2")
            tboxFrLCamblnk.Text = FrSuspRow("LCambLnk")
            tboxFrLKing.Text = FrSuspRow("LKing")
            tboxFrLAxle.Text = FrSuspRow("Laxle")
            FrSuspIDCopy = FrSuspRow("SuspID")
        Next

        'Fill the Rr Susp Text Box.  This will fail if one or more Rr Susp values do not exist
        arrRrSusp = row.GetChildRows("Chassis_RrSuspension")
        ' Same rule as the front loop: the last rear row sets the boxes and RrSuspIDCopy.
        For Each RrSuspRow In arrRrSusp
            tboxRrRideHght.Text = RrSuspRow("RideHght")
            tboxRrCamb.Text = RrSuspRow("Camber")
            tboxRrTDia.Text = RrSuspRow("TireDia")
            tboxRrTWidth.Text = RrSuspRow("TireWidth")
            tboxRrX1.Text = RrSuspRow("X1")
            tboxRrY1.Text = RrSuspRow("Y1")
            tboxRrLarm.Text = RrSuspRow("Larm")
            tboxRrX2.Text = RrSuspRow("X2")
            tboxRrY2.Text = RrSuspRow("Y2")
            tboxRrLCamblnk.Text = RrSuspRow("LCambLnk")
            tboxRrLKing.Text = RrSuspRow("LKing")
            tboxRrLAxle.Text = RrSuspRow("Laxle")
            RrSuspIDCopy = RrSuspRow("SuspID")
        Next
    End Sub

    Private Sub btnCopyModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyModel.Click
        ' Any nonzero value opens the gate in ChassisBindingSource_CurrentChanged. The handler
        ' then replaces it with the real ChassisID of the current row.
        ChassID = 1
        lblModelCopy.Visible = True
        cboxCopyChassis.Visible = True
        cboxCopyChassis.Enabled = True
        ' Moving to the end and back changes Current when there are two or more models. That makes
        ' CurrentChanged run and fill the boxes from the first model. With a single model Current
        ' does not change, so the handler is called directly.
        ChassisBindingSource.MoveLast()
        ChassisBindingSource.MoveFirst()
        If ChassisBindingSource.Count = 1 Then ChassisBindingSource_CurrentChanged(sender, e)
        ' btnAdd_Click reads the three copy checkboxes whatever their visibility. The copies they
        ' trigger use the suspension IDs remembered from the chassis shown here.
        ckboxHPShim.Visible = True
        ckboxICambLnk.Visible = True
        ckboxOCambLnk.Visible = True
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim NewChassRow As RCCarDataSet.ChassisRow
        ' The row is created before validation but stays detached from the table until
        ' AddChassisRow, so an early Exit Sub leaves the dataset unchanged.
        NewChassRow = RCCarDataSet.Chassis.NewRow()

        'Do some data checks
        If tboxChassisName.Text = "" Then
            MsgBox("Enter a unique name for the new Chassis")
            Exit Sub
        End If
        If Not IsNumeric(tboxCarWidth.Text) Then
            MsgBox("Enter a value for CarWidth")
            Exit Sub
        End If
        If Not IsNumeric(tboxChassWidth.Text) Then
            MsgBox("Enter a value for ChassisWidth")
            Exit Sub
        End If
        If Not IsNumeric(tboxChassThk.Text) Then
            MsgBox("Enter a value for ChassisThk")
            Exit Sub
        End If


        ' Front and rear suspension fields are all checked before anything is written. A bad rear
        ' value therefore stops the method before the chassis row is saved.
        If Not IsNumeric(tboxFrTWidth.Text) Then
            MsgBox("Enter a value for Front Tire Width")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrTDia.Text) Then
            MsgBox("Enter a value for Front Tire Dia")
            Exit Sub
        End If

        If Not IsNumeric(tboxFrCamb.Text) Then
            MsgBox("Enter a value for Front Camber")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrRideHght.Text) Then
            MsgBox("Enter a value for Front Ride Height")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrX1.Text) Then
            MsgBox("Enter a value for Front X1 position")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrY1.Text) Then
            MsgBox("Enter a value for Front Y1 position")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrLarm.Text) Then
            MsgBox("Enter a value for Front Arm Length")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrX2.Text) Then
            MsgBox("Enter a value for Front X2 position")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrY2.Text) Then
            MsgBox("Enter a value for Front Y2 position")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrLCamblnk.Text) Then
            MsgBox("Enter a value for Front Camber Link Length")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrLKing.Text) Then
            MsgBox("Enter a value for Front King Pin Length")
            Exit Sub
        End If
        If Not IsNumeric(tboxFrLAxle.Text) Then
            MsgBox("Enter a value for Front Axle to Arm Pivot distance")
            Exit Sub
        End If

        If Not IsNumeric(tboxRrTWidth.Text) Then
            MsgBox("Enter a value for Rear Tire Width")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrTDia.Text) Then
            MsgBox("Enter a value for Rear Tire Dia")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrCamb.Text) Then
            MsgBox("Enter a value for Rear Camber")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrRideHght.Text) Then
            MsgBox("Enter a value for Rear Ride Height")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrX1.Text) Then
            MsgBox("Enter a value for Rear X1 position")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrY1.Text) Then
            MsgBox("Enter a value for Rear Y1 position")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrLarm.Text) Then
            MsgBox("Enter a value for Rear Arm Length")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrX2.Text) Then
            MsgBox("Enter a value for Rear X2 position")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrY2.Text) Then
            MsgBox("Enter a value for Rear Y2 position")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrLCamblnk.Text) Then
            MsgBox("Enter a value for Rear Camber Link Length")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrLKing.Text) Then
            MsgBox("Enter a value for Rear King Pin Length")
            Exit Sub
        End If
        If Not IsNumeric(tboxRrLAxle.Text) Then
            MsgBox("Enter a value for Rear Axle to Arm Pivot distance")
            Exit Sub
        End If
        'fill the Chassis table
        NewChassRow.ChassisName = tboxChassisName.Text
        ' The checked text is assigned to typed columns through Visual Basic's implicit
        ' conversion.
        NewChassRow.CarWidth = tboxCarWidth.Text
        NewChassRow.ChassisWidth = tboxChassWidth.Text
        NewChassRow.ChassisThk = tboxChassThk.Text

        RCCarDataSet.Chassis.AddChassisRow(NewChassRow)
        ' EndEdit commits any pending binding edit before Update writes the new chassis to the
        ' database.
        ChassisBindingSource.EndEdit()
        ChassisTableAdapter.Update(RCCarDataSet.Chassis)

        ' Closing the gate stops the Fill and MoveLast below from running
        ' ChassisBindingSource_CurrentChanged. That handler would otherwise overwrite the
        ' suspension boxes with another chassis's values before they are saved.
        ChassID = 0
        ChassisTableAdapter.Fill(RCCarDataSet.Chassis)
        ChassisBindingSource.MoveLast()
        ' Relies on the refilled table listing the new chassis last. Its ChassisID becomes the
        ' parent key of both suspension rows.
        ChassID = ChassisBindingSource.Current("ChassisID")

        'Add Front Data
        Dim NewFrSuspRow As DataRow
        NewFrSuspRow = RCCarDataSet.FrSuspension.NewRow()
        ' Setting ChassisID ties the front suspension to the chassis just saved.
        NewFrSuspRow("ChassisID") = ChassID
        NewFrSuspRow("RideHght") = tboxFrRideHght.Text
        NewFrSuspRow("Camber") = tboxFrCamb.Text
        NewFrSuspRow("TireDia") = tboxFrTDia.Text
        NewFrSuspRow("TireWidth") = tboxFrTWidth.Text
        NewFrSuspRow("X1") = tboxFrX1.Text
        NewFrSuspRow("Y1") = tboxFrY1.Text
        NewFrSuspRow("Larm") = tboxFrLarm.Text
        NewFrSuspRow("X2") = tboxFrX2.Text
        NewFrSuspRow("Y2") = tboxFrY2.Text
        NewFrSuspRow("LCambLnk") = tboxFrLCamblnk.Text
        NewFrSuspRow("LKing") = tboxFrLKing.Text
        NewFrSuspRow("Laxle") = tboxFrLAxle.Text
        RCCarDataSet.FrSuspension.Rows.Add(NewFrSuspRow)
        FrSuspensionBindingSource.EndEdit()
        FrSuspensionTableAdapter.Update(RCCarDataSet.FrSuspension)

        ' Refilling and taking the last row gives SuspID, the key of the new front suspension. The
        ' front Copy methods stamp it on every copied row, so it must be set before they run.
        FrSuspensionTableAdapter.Fill(RCCarDataSet.FrSuspension)
        FrSuspensionBindingSource.MoveLast()
        SuspID = FrSuspensionBindingSource.Current("SuspID")

        ' Each copy is independent and reads its source through FrSuspIDCopy. It therefore copies
        ' from the chassis last shown after Copy Model.
        If ckboxHPShim.Checked = True Then
            CopyFrHPShim()
        End If
        If ckboxICambLnk.Checked = True Then
            CopyFrInnerCamb()
        End If
        If ckboxOCambLnk.Checked = True Then
            CopyFrOuterCamb()
        End If


        'Add Rear Data
        Dim NewRrSuspRow As DataRow
        NewRrSuspRow = RCCarDataSet.RrSuspension.NewRow()
        NewRrSuspRow("RideHght") = tboxRrRideHght.Text
        NewRrSuspRow("Camber") = tboxRrCamb.Text
        NewRrSuspRow("TireDia") = tboxRrTDia.Text
        NewRrSuspRow("TireWidth") = tboxRrTWidth.Text
        NewRrSuspRow("ChassisID") = ChassID
        NewRrSuspRow("X1") = tboxRrX1.Text
        NewRrSuspRow("Y1") = tboxRrY1.Text
        NewRrSuspRow("Larm") = tboxRrLarm.Text
        NewRrSuspRow("X2") = tboxRrX2.Text
        NewRrSuspRow("Y2") = tboxRrY2.Text
        NewRrSuspRow("LCambLnk") = tboxRrLCamblnk.Text
        NewRrSuspRow("LKing") = tboxRrLKing.Text
        NewRrSuspRow("Laxle") = tboxRrLAxle.Text
        RCCarDataSet.RrSuspension.Rows.Add(NewRrSuspRow)
        RrSuspensionBindingSource.EndEdit()
        RrSuspensionTableAdapter.Update(RCCarDataSet.RrSuspension)

        ' SuspID is overwritten with the new rear suspension key. The rear Copy methods must run
        ' after this, and the front ones before it.
        RrSuspensionTableAdapter.Fill(RCCarDataSet.RrSuspension)
        RrSuspensionBindingSource.MoveLast()
        SuspID = RrSuspensionBindingSource.Current("SuspID")

        If ckboxHPShim.Checked = True Then
            CopyRrHPShim()
        End If
        If ckboxICambLnk.Checked = True Then
            CopyRrInnerCamb()
        End If
        If ckboxOCambLnk.Checked = True Then
            CopyRrOuterCamb()
        End If

        'reload the datasets in Main
        Main.RrSuspensionTableAdapter.Fill(Main.RCCarDataSet.RrSuspension)
        Main.RrOuterCamberTableAdapter.Fill(Main.RCCarDataSet.RrOuterCamber)
        Main.RrInnerCamberTableAdapter.Fill(Main.RCCarDataSet.RrInnerCamber)
        Main.RrHingePinShimTableAdapter.Fill(Main.RCCarDataSet.RrHingePinShim)

        Main.FrSuspensionTableAdapter.Fill(Main.RCCarDataSet.FrSuspension)
        Main.FrOuterCamberTableAdapter.Fill(Main.RCCarDataSet.FrOuterCamber)
        Main.FrInnerCamberTableAdapter.Fill(Main.RCCarDataSet.FrInnerCamber)
        Main.FrHingePinShimTableAdapter.Fill(Main.RCCarDataSet.FrHingePinShim)

        Main.ChassisTableAdapter.Fill(Main.RCCarDataSet.Chassis)

        Main.ChassisBindingSource.MoveLast()

        ' Closing comes only after Main has been refreshed and moved to its last chassis.
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Nothing is written before btnAdd_Click, so closing here discards all input.
        Me.Close()
    End Sub


    Private Sub CopyFrHPShim()
        'Get the FrHingePinShim information from the old chassis model
        FrHingePinShimTableAdapter.Fill(RCCarDataSet.FrHingePinShim)

        ' FrSuspIDCopy must name an existing front suspension row, as set by
        ' ChassisBindingSource_CurrentChanged. FindBySuspID returns Nothing for a missing key, and
        ' GetChildRows on the next line needs a row.
        FrSuspRow = RCCarDataSet.FrSuspension.FindBySuspID(FrSuspIDCopy)
        Dim arrFrHinge() As RCCarDataSet.FrHingePinShimRow = FrSuspRow.GetChildRows("FrSuspension_FrHingePinShim")
        Dim FrHPSRow, NewRow As DataRow

        'Add the hinge pin shim information from the old chassis to the new model
        For Each FrHPSRow In arrFrHinge
            ' Example: a source suspension with three shim rows yields three new rows. They carry
            ' the same ShimThk values, with SuspID set to the new suspension, and the source rows
            ' are left as they are. With no source rows, nothing is added.
            NewRow = RCCarDataSet.FrHingePinShim.NewRow()
            NewRow("ShimThk") = FrHPSRow("ShimThk")
            NewRow("SuspID") = SuspID
            RCCarDataSet.FrHingePinShim.Rows.Add(NewRow)
        Next

        FrHingePinShimBindingSource.EndEdit()
        FrHingePinShimTableAdapter.Update(RCCarDataSet.FrHingePinShim)
    End Sub
    Private Sub CopyRrHPShim()
        'Get the RrHingePinShim information from the old chassis model
        RrHingePinShimTableAdapter.Fill(RCCarDataSet.RrHingePinShim)

        ' Mirrors CopyFrHPShim for the rear, using RrSuspIDCopy as the source and the rear SuspID
        ' set in btnAdd_Click.
        RrSuspRow = RCCarDataSet.RrSuspension.FindBySuspID(RrSuspIDCopy)
        Dim arrRrHinge() As RCCarDataSet.RrHingePinShimRow = RrSuspRow.GetChildRows("RrSuspension_RrHingePinShim")
        Dim RrHPSRow, NewRow As DataRow

        'Add the hinge pin shim information from the old chassis to the new model
        For Each RrHPSRow In arrRrHinge
            NewRow = RCCarDataSet.RrHingePinShim.NewRow()
            NewRow("ShimThk") = RrHPSRow("ShimThk")
            NewRow("SuspID") = SuspID
            RCCarDataSet.RrHingePinShim.Rows.Add(NewRow)
        Next

        RrHingePinShimBindingSource.EndEdit()
        RrHingePinShimTableAdapter.Update(RCCarDataSet.RrHingePinShim)
    End Sub
    Private Sub CopyFrInnerCamb()
        ' Same pattern as the hinge pin copy, but each inner camber row carries two values,
        ' HorOffset and VertOffset, both copied as they are.
        FrInnerCamberTableAdapter.Fill(RCCarDataSet.FrInnerCamber)

        FrSuspRow = RCCarDataSet.FrSuspension.FindBySuspID(FrSuspIDCopy)
        Dim arrFrInnerCamb() As RCCarDataSet.FrInnerCamberRow = FrSuspRow.GetChildRows("FrSuspension_FrInnerCamber")
        Dim rowCamb, NewRow As DataRow

        For Each rowCamb In arrFrInnerCamb
            NewRow = RCCarDataSet.FrInnerCamber.NewRow()
            NewRow("HorOffset") = rowCamb("HorOffset")
            NewRow("VertOffset") = rowCamb("VertOffset")
            NewRow("SuspID") = SuspID
            RCCarDataSet.FrInnerCamber.Rows.Add(NewRow)
        Next

        FrInnerCamberBindingSource.EndEdit()
        FrInnerCamberTableAdapter.Update(RCCarDataSet.FrInnerCamber)
    End Sub
    Private Sub CopyFrOuterCamb()
        ' Identical to CopyFrInnerCamb except for the FrOuterCamber table and its relation.
        FrOuterCamberTableAdapter.Fill(RCCarDataSet.FrOuterCamber)

        FrSuspRow = RCCarDataSet.FrSuspension.FindBySuspID(FrSuspIDCopy)
        Dim arrFrOuterCamb() As RCCarDataSet.FrOuterCamberRow = FrSuspRow.GetChildRows("FrSuspension_FrOuterCamber")
        Dim rowCamb, NewRow As DataRow

        For Each rowCamb In arrFrOuterCamb
            NewRow = RCCarDataSet.FrOuterCamber.NewRow()
            NewRow("HorOffset") = rowCamb("HorOffset")
            NewRow("VertOffset") = rowCamb("VertOffset")
            NewRow("SuspID") = SuspID
            RCCarDataSet.FrOuterCamber.Rows.Add(NewRow)
        Next

        FrOuterCamberBindingSource.EndEdit()
        FrOuterCamberTableAdapter.Update(RCCarDataSet.FrOuterCamber)
    End Sub
    Private Sub CopyRrInnerCamb()
        ' Rear inner camber copy. It depends on btnAdd_Click having already replaced SuspID with
        ' the rear key.
        RrInnerCamberTableAdapter.Fill(RCCarDataSet.RrInnerCamber)

        RrSuspRow = RCCarDataSet.RrSuspension.FindBySuspID(RrSuspIDCopy)
        Dim arrRrInnerCamb() As RCCarDataSet.RrInnerCamberRow = RrSuspRow.GetChildRows("RrSuspension_RrInnerCamber")
        Dim rowCamb, NewRow As DataRow

        For Each rowCamb In arrRrInnerCamb
            NewRow = RCCarDataSet.RrInnerCamber.NewRow()
            NewRow("HorOffset") = rowCamb("HorOffset")
            NewRow("VertOffset") = rowCamb("VertOffset")
            NewRow("SuspID") = SuspID
            RCCarDataSet.RrInnerCamber.Rows.Add(NewRow)
        Next

        RrInnerCamberBindingSource.EndEdit()
        RrInnerCamberTableAdapter.Update(RCCarDataSet.RrInnerCamber)
    End Sub
    Private Sub CopyRrOuterCamb()
        ' Rear outer camber copy, following the same steps as the other five Copy methods.
        RrOuterCamberTableAdapter.Fill(RCCarDataSet.RrOuterCamber)

        RrSuspRow = RCCarDataSet.RrSuspension.FindBySuspID(RrSuspIDCopy)
        Dim arrRrOuterCamb() As RCCarDataSet.RrOuterCamberRow = RrSuspRow.GetChildRows("RrSuspension_RrOuterCamber")
        Dim rowCamb, NewRow As DataRow

        For Each rowCamb In arrRrOuterCamb
            NewRow = RCCarDataSet.RrOuterCamber.NewRow()
            NewRow("HorOffset") = rowCamb("HorOffset")
            NewRow("VertOffset") = rowCamb("VertOffset")
            NewRow("SuspID") = SuspID
            RCCarDataSet.RrOuterCamber.Rows.Add(NewRow)
        Next

        RrOuterCamberBindingSource.EndEdit()
        RrOuterCamberTableAdapter.Update(RCCarDataSet.RrOuterCamber)
    End Sub

End Class
