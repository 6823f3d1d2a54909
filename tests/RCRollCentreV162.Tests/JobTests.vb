Imports System.IO
Imports RCRollCentreV162

''' <summary>
''' One test for each job of the program (shared/JOBS.md), each driving Main and its forms as a
''' user's click or key does.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' OpenMain shows Main on a fresh copy of the sample database. Before any click, the test
    ''' expects the roll-centre tab to be selected, the sample model named, and both ends' roll
    ''' centres and camber gains filled in.
    ''' </summary>
    <Fact>
    Public Sub Job01_StartOpensSetupWithBothEndsComputed()
        Dim main = OpenMain()
        Assert.Same(main.TabRollCentre, main.tctrlMain.SelectedTab)
        Assert.Equal("Sample Touring Car", main.cboxChassisNameSht2.Text)
        ' Number takes the first numeric run of a label with invariant culture, so "… = 3.93 mm"
        ' compares as 3.93. The last argument rounds both sides to two places.
        Assert.Equal(3.93, Number(main.FrRollCentre.Text), 2)
        Assert.Equal(5.99, Number(main.RrRollCentre.Text), 2)
        ' Only non-zero is checked for the gains, since their size depends on the whole geometry.
        Assert.NotEqual(0, Number(main.lblFrCGain.Text))
        Assert.NotEqual(0, Number(main.lblRrCGain.Text))
    End Sub

    <Fact>
    Public Sub Job02_ChoosingAModelRecomputesBothEnds()
        ' secondModel inserts "Second Car", whose suspension rows copy the sample's with RideHght
        ' raised by 2.
        Dim main = OpenMain(secondModel:=True)
        ' Setting SelectedIndex raises the combo's selection event as a user's pick does. DoEvents
        ' then lets queued messages run before the boxes are read.
        main.cboxChassisNameSht2.SelectedIndex = 1
        Application.DoEvents()
        ' The sample's front ride height of 5, plus the 2 added by OpenMain's insert, gives 7.
        Assert.Equal("7", main.tboxFrRHght.Text)
        Assert.Equal(5.23, Number(main.FrRollCentre.Text), 2)
        Assert.Equal(7.64, Number(main.RrRollCentre.Text), 2)
    End Sub

    <Fact>
    Public Sub Job03_LeavingAModelSheetBoxStoresItAndRecomputes()
        Dim main = OpenMain()
        ' The model sheet's boxes are on TabModel, so it is selected first.
        main.tctrlMain.SelectedTab = main.TabModel
        Assert.Equal("20", main.tboxX1.Text)
        ' A box left holding no number gets its stored value back.
        Leave(main.tboxX1, "x")
        Assert.Equal("20", main.tboxX1.Text)
        ' Leave runs the Leave, Validating and Validated handlers in that order. A number
        ' therefore reaches the dataset row, and the roll centre is recomputed.
        Leave(main.tboxX1, "22")
        ' FrSuspension(0) is the sample's only front row, the row the sheet edits.
        Assert.Equal(22, main.RCCarDataSet.FrSuspension(0).X1)
        ' Rounded to two places as the label may carry more digits; any value other than 3.93
        ' shows that the recompute used the new X1.
        Assert.NotEqual(3.93, Math.Round(Number(main.FrRollCentre.Text), 2))
    End Sub

    <Fact>
    Public Sub Job04_ModelViewSwitchesEndsAndDrawings()
        Dim main = OpenMain()
        main.tctrlMain.SelectedTab = main.TabModel
        ' The radio buttons swap which end the sheet shows: rear ride height 6, front 5.
        main.rbtnRear.PerformClick()
        Assert.Equal("6", main.tboxRideHght.Text)
        ' Refresh paints synchronously, so after btnVariable the picture box's Image can be read
        ' at once.
        main.btnVariable.PerformClick()
        main.picboxModel.Refresh()
        Dim image = main.picboxModel.Image
        Assert.NotNull(image)
        ' A later paint keeps the image it has.
        main.picboxModel.Refresh()
        ' The same reference, not just an equal image, shows that the second paint did not rebuild
        ' it.
        Assert.Same(image, main.picboxModel.Image)
        main.btnModel.PerformClick()
        Assert.Null(main.picboxModel.Image)
        main.rbtnFront.PerformClick()
        Assert.Equal("5", main.tboxRideHght.Text)
    End Sub

    <Fact>
    Public Sub Job05_SavedModelIsThereAfterARestart()
        Dim main = OpenMain()
        main.tctrlMain.SelectedTab = main.TabModel
        Leave(main.tboxRideHght, "6")
        ' Answering returns the text of each dialog the action opened. Each save path, button and
        ' toolstrip, must show exactly one "Data Base Updated" box, answered with OK.
        Assert.Equal({"Data Base Updated"}, Answering(Sub() main.btnSave.PerformClick(), DialogResult.OK))
        Leave(main.tboxChassThk, "3")
        Assert.Equal({"Data Base Updated"}, Answering(Sub() main.SaveToolStripButton.PerformClick(), DialogResult.OK))
        ' fresh:=False disposes every form and reopens Main on the same database folder, so only
        ' what was written to RCCar.sdf survives.
        main = OpenMain(fresh:=False)
        ' The ride height of 6 set on the model sheet's front view appears in the setup tab's
        ' front box after the restart.
        Assert.Equal("6", main.tboxFrRHght.Text)
        Assert.Equal(3, main.RCCarDataSet.Chassis(0).ChassisThk)
    End Sub

    <Fact>
    Public Sub Job06_DeleteAsksThenRemovesTheModelAndItsRows()
        Dim main = OpenMain(secondModel:=True)
        ' Answering No to the confirmation must leave both models in place.
        Answering(Sub() main.btnDeleteModel.PerformClick(), DialogResult.No)
        Assert.Equal(2, Count("Chassis"))
        ' The toolstrip's Delete is answered Yes. Its single confirmation names the selected
        ' model, the sample.
        Dim seen = Answering(Sub() main.DeleteToolStripButton.PerformClick(), DialogResult.Yes)
        Assert.Contains("Sample Touring Car", Assert.Single(seen))
        Assert.Equal(1, Count("Chassis"))
        ' Each model owns one row in each suspension table, so one of each remains.
        For Each table In {"FrSuspension", "RrSuspension"}
            Assert.Equal(1, Count(table))
        Next
        ' These tables held rows only for the sample, since OpenMain's second model gets none, so
        ' all of them empty.
        For Each table In {"FrHingePinShim", "RrHingePinShim", "FrInnerCamber", "FrOuterCamber", "RrInnerCamber", "RrOuterCamber"}
            Assert.Equal(0, Count(table))
        Next
        ' The remaining model becomes the selected one.
        Assert.Equal("Second Car", main.cboxChassisName.Text)
    End Sub

    <Fact>
    Public Sub Job07_NewModelIsRefusedEmptyThenAddedAndShown()
        Dim main = OpenMain()
        main.tctrlMain.SelectedTab = main.TabModel
        ' NewChassis is shown modeless (Visible is asserted), so its buttons are clicked directly.
        ' Only its message boxes need Answering.
        main.btnNew.PerformClick()
        Dim form = Forms.NewChassis
        Assert.True(form.Visible)
        ' With every box empty, Add shows one message, the one about the name.
        Assert.Equal({"Enter a unique name for the new Chassis"}, Answering(Sub() form.btnAdd.PerformClick(), DialogResult.OK))
        ' FillNewChassis types the sample's values, so the new model's front roll centre equals
        ' the sample's 3.93.
        FillNewChassis(form, "Buggy")
        form.btnAdd.PerformClick()
        Application.DoEvents()
        Assert.False(form.Visible)
        Assert.Equal(2, Count("Chassis"))
        ' Adding a chassis also writes one front and one rear suspension row.
        Assert.Equal(2, Count("FrSuspension"))
        Assert.Equal(2, Count("RrSuspension"))
        Assert.Equal("Buggy", main.cboxChassisName.Text)
        Assert.Equal(3.93, Number(main.FrRollCentre.Text), 2)
        ' The toolstrip's New shows the same default instance again, and Cancel hides it.
        main.NewToolStripButton.PerformClick()
        Assert.True(Forms.NewChassis.Visible)
        Forms.NewChassis.btnCancel.PerformClick()
        Assert.False(Forms.NewChassis.Visible)
    End Sub

    ''' <summary>
    ''' Types the sample model's values into every box of NewChassis.
    ''' </summary>
    Friend Shared Sub FillNewChassis(form As NewChassis, name As String)
        ' Every box that NewChassis checks gets a number, so a test can then blank exactly one box
        ' and see only that box's message.
        form.tboxChassisName.Text = name
        form.tboxCarWidth.Text = "190" : form.tboxChassWidth.Text = "90" : form.tboxChassThk.Text = "2.5"
        For Each box In {form.tboxFrTWidth, form.tboxRrTWidth} : box.Text = "26" : Next
        For Each box In {form.tboxFrTDia, form.tboxRrTDia} : box.Text = "64" : Next
        form.tboxFrCamb.Text = "0" : form.tboxRrCamb.Text = "-1"
        form.tboxFrRideHght.Text = "5" : form.tboxRrRideHght.Text = "6"
        form.tboxFrY1.Text = "10" : form.tboxRrY1.Text = "11"
        form.tboxFrY2.Text = "34" : form.tboxRrY2.Text = "35"
        For Each box In {form.tboxFrX1, form.tboxRrX1, form.tboxFrLAxle, form.tboxRrLAxle} : box.Text = "20" : Next
        For Each box In {form.tboxFrX2, form.tboxRrX2, form.tboxFrLKing, form.tboxRrLKing} : box.Text = "30" : Next
        For Each box In {form.tboxFrLarm, form.tboxRrLarm} : box.Text = "50" : Next
        For Each box In {form.tboxFrLCamblnk, form.tboxRrLCamblnk} : box.Text = "38" : Next
    End Sub

    ''' <summary>
    ''' Jobs 8, 9 and 10: the hinge pin shim, inner and outer camber link editors of each end.
    ''' </summary>
    <Theory>
    <InlineData("btnHPShim", False, "FrHingePinShim", "FrHingePinShim", 0, 1.0F, 2.0F)>
    <InlineData("btnHPShim", True, "RrHingePinShim", "RrHingePinShim", 0, 1.0F, 2.0F)>
    <InlineData("btnInner", False, "FrInnerCamb", "FrInnerCamber", 1, 3.0F, 6.0F)>
    <InlineData("btnInner", True, "RRrInnerCamb", "RrInnerCamber", 0, 0.0F, 3.0F)>
    <InlineData("btnOuter", False, "FrOuterCamb", "FrOuterCamber", 0, 0.0F, -2.0F)>
    <InlineData("btnOuter", True, "RrOuterCamb", "RrOuterCamber", 0, 0.0F, -2.0F)>
    Public Sub Jobs08To10_EditorListsDrawsDeletesAndSavesItsRows(button As String, rear As Boolean, editor As String, table As String, column As Integer, first As Single, second As Single)
        ' column is the grid column holding the compared value; first and second are the sample's
        ' two rows in grid order.
        Dim main = OpenMain()
        main.tctrlMain.SelectedTab = main.TabModel
        If rear Then main.rbtnRear.PerformClick()
        Dim form As Form = Nothing, grid As DataGridView = Nothing
        ' open is a lambda because the editor is reopened later. It fetches the editor's default
        ' instance from My.Forms by name with CallByName, and then its single grid.
        Dim open = Sub()
                       ' Controls.Find with searchAllChildren finds the button inside its tab
                       ' page.
                       CType(main.Controls.Find(button, True).Single(), Button).PerformClick()
                       form = CType(CallByName(Forms, editor, CallType.Get), Form)
                       grid = form.Controls.OfType(Of DataGridView).Single()
                   End Sub
        Dim click = Sub(name As String) CType(form.Controls.Find(name, True).Single(), Button).PerformClick()
        open()
        ' Cells leaves out the grid's new row, so only the two stored rows are compared.
        Assert.Equal({first, second}, Cells(grid, column))
        ' No assertion follows the drawing; the test fails only if drawing throws.
        click("BtnDraw")
        Application.DoEvents()
        ' Delete acts on the current row, so the first row is made current before the Yes reply.
        grid.CurrentCell = grid(0, 0)
        Answering(Sub() click("btnDelete"), DialogResult.Yes)
        Assert.Equal({second}, Cells(grid, column))

        ' A row begun in the grid: drawn while still empty, and saved with the row not yet left.
        Dim source = CType(grid.DataSource, BindingSource)
        ' AddNew on the BindingSource begins a row that is not yet committed.
        Dim row = CType(source.AddNew(), DataRowView)
        Dim plot = form.Controls.Find("PictureBox2", True).Single()
        ' DrawToBitmap forces the plot to paint while the source holds the begun, empty row.
        plot.DrawToBitmap(New Bitmap(plot.Width, plot.Height), plot.ClientRectangle)
        ' The value column differs by table, so only the columns this table has are set, each to
        ' 5.
        For Each name In {"ShimThk", "HorOffset", "VertOffset"}.Where(Function(n) row.Row.Table.Columns.Contains(n))
            row(name) = 5
        Next
        ' With the begun row current, Save runs while that row is still in edit.
        grid.CurrentCell = grid(0, source.IndexOf(row))
        click("btnAdd")
        Assert.False(form.Visible)
        ' One row was left after the delete; the saved new row makes 2 in the database.
        Assert.Equal(2, Count(table))
        ' The dataset's table must hold the same two rows as the database.
        Assert.Equal(2, main.RCCarDataSet.Tables(table).Rows.Count)

        ' On the grid's empty new row, Delete removes nothing and Save stores nothing.
        open()
        ' The grid's last row is its empty new row.
        grid.CurrentCell = grid(0, grid.RowCount - 1)
        Dim rows = grid.RowCount
        ' Delete still shows one dialog, yet the row count is unchanged.
        Assert.Single(Answering(Sub() click("btnDelete"), DialogResult.Yes))
        Assert.Equal(rows, grid.RowCount)
        click("btnAdd")
        Assert.False(form.Visible)
        Assert.Equal(2, Count(table))
    End Sub

    ''' <summary>
    ''' The values of one column of an editor's grid, its empty new row left out.
    ''' </summary>
    Friend Shared Function Cells(grid As DataGridView, column As Integer) As Single()
        ' Each value is converted with CSng so the arrays compare with Single test data.
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CSng(r.Cells(column).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Job11_SetupChangesMoveEachEndsRollCentre()
        Dim main = OpenMain()
        ' Each tuple holds a setup box, a new value for it, and the roll-centre label of that
        ' box's end.
        For Each change In {(main.tboxFrRHght, "6", main.FrRollCentre), (main.tboxFrCamber, "1", main.FrRollCentre),
                            (main.tboxFrTDia, "62", main.FrRollCentre), (main.tboxFrTWidth, "28", main.FrRollCentre),
                            (main.tboxRrRHght, "7", main.RrRollCentre), (main.tboxRrTWidth, "28", main.RrRollCentre),
                            (main.tboxRrTDia, "62", main.RrRollCentre), (main.tboxRrCamber, "0", main.RrRollCentre)}
            Dim before = change.Item3.Text
            Dim value = change.Item1.Text
            ' "x" is entered first: the box must get its old text back and the label stay, so a
            ' non-number changes nothing.
            Leave(change.Item1, "x")
            Assert.Equal(value, change.Item1.Text)
            Assert.Equal(before, change.Item3.Text)
            ' The upright moves as one piece: its arm pivot 4 stays as far from its pivot 6.
            Dim side = change.Item1.Name.Substring(4, 2)
            ' upright is a lambda so the fields are read again after the change. It gives the
            ' distance from pivot 4 to pivot 6.
            Dim upright = Function() Math.Sqrt((CDbl(Field(main, side & "X6")) - CDbl(Field(main, side & "X4"))) ^ 2 + (CDbl(Field(main, side & "Y6")) - CDbl(Field(main, side & "Y4"))) ^ 2)
            Dim length = upright()
            Leave(change.Item1, change.Item2)
            Assert.NotEqual(before, change.Item3.Text)
            Assert.Equal(length, upright(), 4)
        Next
    End Sub

    <Fact>
    Public Sub Job12_ArmMovementChangesCamberGain()
        Dim main = OpenMain()
        Dim front = Number(main.lblFrCGain.Text)
        Dim rear = Number(main.lblRrCGain.Text)
        ' An arm angle of 10 at each end must raise both gains above their static values.
        Leave(main.tboxFrArmAngle, "10")
        Leave(main.tboxRrArmAngle, "10")
        Assert.True(Number(main.lblFrCGain.Text) > front)
        Assert.True(Number(main.lblRrCGain.Text) > rear)
        ' An emptied box is reset to "0", and the test expects the gain at that angle to be zero
        ' to six places.
        Leave(main.tboxFrArmAngle, "")
        Assert.Equal("0", main.tboxFrArmAngle.Text)
        Assert.Equal(0, Number(main.lblFrCGain.Text), 6)
    End Sub

    <Fact>
    Public Sub Job13_ClickingAMountingPointSelectsIt()
        Dim main = OpenMain()
        Dim before = main.FrRollCentre.Text
        ' The second inner camber link position, (30, 37), where the front view draws it.
        Dim scale = CSng(Field(main, "FrScFact"))
        Dim pixel As New Point(CInt(Field(main, "FrX0") + 30 * scale), CInt(Field(main, "FrY0") - 37 * scale))
        ' The cursor is placed on the same point that is passed in the event args, so the click
        ' lands there whichever one the handler reads.
        Cursor.Position = main.picboxFront.PointToScreen(pixel)
        ' OnMouseClick is protected; reflection raises the click as a real one would.
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(main.picboxFront, {New MouseEventArgs(MouseButtons.Left, 1, pixel.X, pixel.Y, 0)})
        ' Positions are zero-based, so 1 is the second inner camber link position.
        Assert.Equal(1, Field(main, "FrICPos"))
        Assert.NotEqual(before, main.FrRollCentre.Text)
    End Sub

    <Fact>
    Public Sub Job14_AnimationRollsAndComesBackToTheStaticView()
        Dim main = OpenMain()
        Dim front = main.FrRollCentre.Text
        Dim rearKingPin = CDbl(Field(main, "RrX4"))
        ' Each animation must run without any dialog. The rear one runs with rbtnRrUp checked.
        Assert.Empty(Answering(Sub() main.btnFrAnimate.PerformClick()))
        main.rbtnRrUp.Checked = True
        Assert.Empty(Answering(Sub() main.btnRrAnimate.PerformClick()))
        ' After both runs the flag is cleared, the front label is back to its static text, and
        ' RrX4 is back to three places.
        Assert.False(CBool(Field(main, "booAnimate")))
        Assert.Equal(front, main.FrRollCentre.Text)
        Assert.Equal(rearKingPin, CDbl(Field(main, "RrX4")), 3)
    End Sub

    <Fact>
    Public Sub Job15_SetupFilesAreWrittenReadAndNotesKept()
        Dim main = OpenMain()
        main.btnSetupNotes.PerformClick()
        ' OK keeps the typed notes; the later Cancel must leave them unchanged.
        Forms.SetupNotes.tboxSetupNotes.Text = "soft springs"
        Forms.SetupNotes.btnOK.PerformClick()
        main.btnSetupNotes.PerformClick()
        Forms.SetupNotes.tboxSetupNotes.Text = "dropped"
        Forms.SetupNotes.btnCancel.PerformClick()
        Assert.Equal("soft springs", main.SNotes)

        ' A random temp name keeps each run's file apart.
        Dim file = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".txt")
        ' Answering types the path into the save dialog's editable combo and clicks Save.
        Answering(Sub() main.btnSaveSetup.PerformClick(), file)
        ' Expected layout: name line; front ride height, camber, tire diameter and width
        ' (5,0,64,26); a three-number line; the rear's four (6,-1,64,26); another three-number
        ' line; then the notes.
        Assert.Equal({"Sample Touring Car,1", "5,0,64,26", "0,0,1", "6,-1,64,26", "0,0,1", "soft springs"}, IO.File.ReadAllLines(file))
        ' The front box is changed and the notes cleared so that the load must restore both.
        Leave(main.tboxFrRHght, "8")
        main.SNotes = ""
        Answering(Sub() main.btnLoadSetup.PerformClick(), file)
        Assert.Equal("5", main.tboxFrRHght.Text)
        Assert.Equal(3.93, Number(main.FrRollCentre.Text), 2)
        ' StartsWith allows for a line end kept after the loaded notes.
        Assert.StartsWith("soft springs", main.SNotes)

        ' Two unreadable files: text not in the layout, and a model name the database lacks with
        ' only two lines.
        For Each content In {"not a setup", "Gone Car,9" & vbLf & "8,0,64,26"}
            IO.File.WriteAllText(file, content)
            ' The first reply answers the file dialog, the second the error box, so seen(1) is the
            ' error text.
            Dim seen = Answering(Sub() main.btnLoadSetup.PerformClick(), file, DialogResult.OK)
            Assert.StartsWith("Cannot read file from disk", seen(1))
        Next
        ' Neither failed load changes the front ride height.
        Assert.Equal("5", main.tboxFrRHght.Text)
    End Sub

    <Fact>
    Public Sub Job16_PrintInformsAndHelpOpensAbout()
        Dim main = OpenMain()
        ' Print shows one message box, answered with OK.
        Dim seen = Answering(Sub() main.PrintToolStripButton.PerformClick(), DialogResult.OK)
        Assert.StartsWith("Haven't figured this out Yet.", Assert.Single(seen))
        main.HelpToolStripButton.PerformClick()
        Application.DoEvents()
        Assert.True(Forms.About.Visible)
        ' The About form's caption must contain the application's title.
        Assert.Contains(Global.RCRollCentreV162.My.MyProject.Application.Info.Title, Forms.About.Text)
    End Sub
End Class
