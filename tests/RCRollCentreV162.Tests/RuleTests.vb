Imports System.IO
Imports RCRollCentreV162

''' <summary>
''' The rules that the jobs rest on: the geometry, the sorting and choice of link positions, the
''' setup file layout, NewChassis's checks and the editors' maximum counts.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub CircleIntersect_GivesBothCrossingsAndWarnsWhenTheArcsMiss()
        Dim main = OpenMain()
        ' Circles of radius 5 at (0,0) and (8,0) meet at (4,3) and (4,−3). The result is laid out
        ' x1, x2, y1, y2.
        Assert.Equal({4.0, 4.0, 3.0, -3.0}, CType(main.CircleIntersect(0, 0, 5, 8, 0, 5), Double()))
        ' Too far apart, then one circle inside the other.
        For Each other In {(20.0, 5.0), (1.0, 1.0)}
            Dim result As Double() = Nothing
            ' The lambda assigns result, so the returned array is kept beyond Answering.
            Dim seen = Answering(Sub() result = CType(main.CircleIntersect(0, 0, 5, other.Item1, 0, other.Item2), Double()), DialogResult.OK)
            Assert.StartsWith("King Pin and Camber Link arcs do not intersect", Assert.Single(seen))
            ' A miss gives one warning and four zeros.
            Assert.Equal({0.0, 0.0, 0.0, 0.0}, result)
        Next
    End Sub

    <Fact>
    Public Sub RollCentre_IsZeroWhenKingPinAndCamberLinkCannotMeet()
        Dim main = OpenMain()
        Dim result As Object = Nothing
        ' This geometry leaves the king pin and camber link arcs apart, so one warning shows and 0
        ' is returned.
        Dim seen = Answering(Sub() result = main.RollCentre(20, 10, 50, 30, 34, 38, 1, 20, 5, 0, 26, 64), DialogResult.OK)
        Assert.Single(seen)
        Assert.Equal(0, CInt(result))
    End Sub

    <Fact>
    Public Sub CircleLineIntersect_GivesBothCrossingsOrNaNWhenTheLineMisses()
        Dim main = OpenMain()
        ' With the last two arguments 0 and 3, the circle of radius 5 is crossed at x = ±4 with y
        ' = 3.
        Assert.Equal({4.0, -4.0, 3.0, 3.0}, CType(main.CircleLineIntersect(0, 0, 5, 0, 3), Double()))
        ' With 6 instead of 3, all four values are NaN.
        Assert.All(CType(main.CircleLineIntersect(0, 0, 5, 0, 6), Double()), Sub(value) Assert.True(Double.IsNaN(value)))
    End Sub

    <Fact>
    Public Sub CamberGain_IsZeroForAParallelogramAndNotForAShortCamberLink()
        Dim main = OpenMain()
        ' Arm from (0, 0) to (50, 0), king pin up to (45, 30), camber link in to (X2, 30).
        Dim gain = Function(x2 As Double, armAngle As Double) CDbl(main.CamberGain(0, 0, x2, 30, 45, 30, 50, 0, 50, 45 - x2, Math.Sqrt(925), armAngle))
        ' At arm angle 0 the arm has not moved, so the gain is zero even with the 35 mm link.
        Assert.Equal(0, gain(10, 0), 6)
        Assert.Equal(0, gain(-5, 5), 6)
        ' A 35 mm link against a 50 mm arm must tilt the king pin as the arm swings 5 degrees.
        Assert.True(gain(10, 5) > 0.1)
    End Sub

    <Fact>
    Public Sub RotateTrans_TurnsPointsAboveAndBelowTheCentreTheRightWay()
        Dim main = OpenMain()
        ' RotateTrans is private. Invoke copies its ByRef results back into args, so the turned
        ' point is read from items 3 and 4.
        Dim rotate = GetType(Main).GetMethod("RotateTrans", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' About (0, 10) by 90 degrees anticlockwise: (0, 0) below goes to (10, 10), (0, 20) above to (-10, 10).
        For Each point In {(0.0, 10.0), (20.0, -10.0)}
            ' Centre (0, 10), 90 degrees, point (0, point.Item1).
            Dim args As Object() = {0.0, 10.0, 90.0, 0.0, point.Item1}
            rotate.Invoke(main, args)
            Assert.Equal(point.Item2, CDbl(args(3)), 6)
            Assert.Equal(10.0, CDbl(args(4)), 6)
        Next
    End Sub

    <Fact>
    Public Sub SortPositions_OrdersByHeightThenByXKeepingEachFlag()
        Dim main = OpenMain()
        ' Columns (x, y, flag): (1, 6, 0), (5, 2, 1), (4, 2, 0), (3, 2, 0), (0, 4, 0).
        Dim positions(,) As Double = {{1, 5, 4, 3, 0}, {6, 2, 2, 2, 4}, {0, 1, 0, 0, 0}}
        ' Sorting is by y and then by x, with each column moving whole. y = 2 gives x 3, 4, 5 (the
        ' flag stays with 5), then (0, 4) and (1, 6).
        Dim sorted = CType(main.SortPositions(positions, 5), Double(,))
        Assert.Equal(New Double(,) {{3, 4, 5, 0, 1}, {2, 2, 2, 4, 6}, {0, 0, 1, 0, 0}}, sorted)
        ' A single position comes back as it was.
        Dim one(,) As Double = {{1}, {6}, {1}}
        Assert.Equal(New Double(,) {{1}, {6}, {1}}, CType(main.SortPositions(one, 1), Double(,)))
    End Sub

    <Fact>
    Public Sub HingePinHeights_SortCarriesTheFlagWithItsHeight()
        Dim main = OpenMain()
        ' Shims of -1 and 2 on Y1 = 10: heights 10 (chosen), 9, 12 become 9, 10 (chosen), 12.
        main.RCCarDataSet.FrHingePinShim(0).ShimThk = -1
        ' FrontSuspensionValues rebuilds FrY1 from the dataset: row 0 holds the heights, row 1
        ' holds the flags.
        main.FrontSuspensionValues()
        Dim heights = CType(Field(main, "FrY1"), Double(,))
        ' The flag of 1 follows height 10 to the middle column.
        Assert.Equal({9.0, 10.0, 12.0, 1.0, 0.0, 0.0}, {heights(0, 0), heights(0, 1), heights(0, 2), heights(1, 1), heights(1, 0), heights(1, 2)})
        main.LinkPosition()
        ' LinkPosition reads the flag's new column, 1.
        Assert.Equal(1, Field(main, "FrHPPos"))
    End Sub

    <Fact>
    Public Sub LinkPosition_TakesTheLastFlaggedPositionOfEachKind()
        Dim main = OpenMain()
        ' Field returns the array itself, so editing it changes what LinkPosition reads. Row 2
        ' holds the flags.
        Dim inner = CType(Field(main, "RrX2Y2"), Double(,))
        inner(2, 0) = 1 : inner(2, 1) = 1 : inner(2, 2) = 0
        main.LinkPosition()
        ' With columns 0 and 1 both flagged, the later one, 1, is taken.
        Assert.Equal(1, Field(main, "RrICPos"))
        inner(2, 1) = 0
        main.LinkPosition()
        Assert.Equal(0, Field(main, "RrICPos"))
    End Sub

    <Fact>
    Public Sub LoadSetup_ReadsEachLineOfTheLayout()
        Dim main = OpenMain()
        Dim file = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".txt")
        ' Two lines follow the layout, so both become notes.
        IO.File.WriteAllLines(file, {"Sample Touring Car,1", "6,1,62,24", "1,2,0", "7,0,60,28", "2,1,2", "first note", "second note"})
        ' Only the file dialog, titled "Open", appears; no error box.
        Assert.Equal({"Open"}, Answering(Sub() main.btnLoadSetup.PerformClick(), file))
        Assert.Equal({"6", "1", "62", "24", "7", "0", "60", "28"},
                     {main.tboxFrRHght.Text, main.tboxFrCamber.Text, main.tboxFrTDia.Text, main.tboxFrTWidth.Text,
                      main.tboxRrRHght.Text, main.tboxRrCamber.Text, main.tboxRrTDia.Text, main.tboxRrTWidth.Text})
        Assert.Equal({1, 2, 0, 2, 1, 2}, {"FrHPPos", "FrICPos", "FrOCPos", "RrHPPos", "RrICPos", "RrOCPos"}.Select(Function(name) CInt(Field(main, name))))
        ' Both note lines are kept, joined by line ends.
        Assert.Equal({"first note", "second note"}, main.SNotes.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Public Sub NewChassis_RefusesEachEmptyOrNonNumericBoxWithItsMessage()
        Dim main = OpenMain()
        main.tctrlMain.SelectedTab = main.TabModel
        main.btnNew.PerformClick()
        Dim form = Forms.NewChassis
        ' Each entry pairs a box name with the end of its expected "Enter …" message.
        Dim checks As New List(Of (String, String)) From {
            ("tboxChassisName", "a unique name for the new Chassis"), ("tboxCarWidth", "a value for CarWidth"),
            ("tboxChassWidth", "a value for ChassisWidth"), ("tboxChassThk", "a value for ChassisThk")}
        For Each side In {"Front", "Rear"}
            For Each box In {("TWidth", "Tire Width"), ("TDia", "Tire Dia"), ("Camb", "Camber"), ("RideHght", "Ride Height"),
                             ("X1", "X1 position"), ("Y1", "Y1 position"), ("Larm", "Arm Length"), ("X2", "X2 position"),
                             ("Y2", "Y2 position"), ("LCamblnk", "Camber Link Length"), ("LKing", "King Pin Length"),
                             ("LAxle", "Axle to Arm Pivot distance")}
                ' Boxes use the prefix "Fr" or "Rr", while messages use the word "Front" or
                ' "Rear".
                checks.Add(("tbox" & If(side = "Front", "Fr", "Rr") & box.Item1, "a value for " & side & " " & box.Item2))
            Next
        Next
        For Each check In checks
            ' A number box is refused when empty and when it holds no number.
            For Each entry In If(check.Item1 = "tboxChassisName", {""}, {"", "x"})
                ' Refilling first leaves only the one box wrong, so only its message appears.
                JobTests.FillNewChassis(form, "Buggy")
                form.Controls.Find(check.Item1, True).Single().Text = entry
                Assert.Equal({"Enter " & check.Item2}, Answering(Sub() form.btnAdd.PerformClick(), DialogResult.OK))
            Next
        Next
        ' None of the refused adds wrote a chassis.
        Assert.Equal(1, Count("Chassis"))
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub NewChassis_CopyFillsTheBoxesAndCopiesTheTickedPositions(secondModel As Boolean)
        ' Runs with one model and with two, the copy coming from the selected sample.
        Dim main = OpenMain(secondModel:=secondModel)
        main.tctrlMain.SelectedTab = main.TabModel
        main.btnNew.PerformClick()
        Dim form = Forms.NewChassis
        ' Copy fills the boxes from the selected model: car width 190, front X1 20 and Y1 10, rear
        ' ride height 6, rear camber −1.
        form.btnCopyModel.PerformClick()
        Assert.Equal({"190", "20", "10", "6", "-1"}, {form.tboxCarWidth.Text, form.tboxFrX1.Text, form.tboxFrY1.Text, form.tboxRrRideHght.Text, form.tboxRrCamb.Text})
        form.tboxChassisName.Text = "Copy"
        ' Only ticked kinds are copied. The sample's two hinge pin and two outer camber rows per
        ' end become 4, while inner camber stays at 2.
        form.ckboxHPShim.Checked = True
        form.ckboxOCambLnk.Checked = True
        form.btnAdd.PerformClick()
        ' One chassis more than OpenMain made.
        Assert.Equal(If(secondModel, 3, 2), Count("Chassis"))
        For Each table In {"FrHingePinShim", "RrHingePinShim", "FrOuterCamber", "RrOuterCamber"}
            Assert.Equal(4, Count(table))
        Next
        Assert.Equal(2, Count("FrInnerCamber"))
        Assert.Equal("Copy", main.cboxChassisName.Text)
    End Sub

    ''' <summary>
    ''' Each editor stores up to its maximum count of rows and refuses one more.
    ''' </summary>
    <Theory>
    <InlineData("btnHPShim", False, "FrHingePinShim", "FrHingePinShim", 3)>
    <InlineData("btnHPShim", True, "RrHingePinShim", "RrHingePinShim", 3)>
    <InlineData("btnInner", False, "FrInnerCamb", "FrInnerCamber", 14)>
    <InlineData("btnInner", True, "RRrInnerCamb", "RrInnerCamber", 14)>
    <InlineData("btnOuter", False, "FrOuterCamb", "FrOuterCamber", 7)>
    <InlineData("btnOuter", True, "RrOuterCamb", "RrOuterCamber", 7)>
    Public Sub Editors_StoreUpToTheirMaximumAndRefuseMore(button As String, rear As Boolean, editor As String, table As String, maximum As Integer)
        Dim main = OpenMain()
        main.tctrlMain.SelectedTab = main.TabModel
        If rear Then main.rbtnRear.PerformClick()
        ' addAndSave opens the editor, adds rows through its BindingSource and saves, answering
        ' each message with OK. It disposes the form so the next open gets a new default instance.
        Dim addAndSave =
            Function(rows As Integer) As List(Of String)
                CType(main.Controls.Find(button, True).Single(), Button).PerformClick()
                Dim form = CType(CallByName(Forms, editor, CallType.Get), Form)
                Dim source = CType(form.Controls.OfType(Of DataGridView).Single().DataSource, BindingSource)
                For i = 1 To rows
                    Dim row = CType(source.AddNew(), DataRowView)
                    ' Only the value column the table has is set, to the row's number i.
                    For Each column In {"ShimThk", "HorOffset", "VertOffset"}.Where(Function(name) row.Row.Table.Columns.Contains(name))
                        row(column) = i
                    Next
                    ' EndEdit commits each row so that Save sees it.
                    row.EndEdit()
                Next
                Dim seen = Answering(Sub() CType(form.Controls.Find("btnAdd", True).Single(), Button).PerformClick(), DialogResult.OK)
                form.Dispose()
                Return seen
            End Function
        ' Filling up to the maximum, counted from the rows the sample already has, must show no
        ' message.
        Assert.Empty(addAndSave(maximum - Count(table)))
        Assert.Equal(maximum, Count(table))
        ' One row more than the maximum shows one refusal, and the stored count is unchanged.
        Assert.StartsWith("You have exceeded the maximum number", Assert.Single(addAndSave(1)))
        Assert.Equal(maximum, Count(table))
    End Sub
End Class
