Imports System.Data.SqlServerCe
Public Class RrOuterCamb

    Dim XFormSize As Int32 'Dims for Picture size and scale factor
    Dim YFormSize As Int32
    Dim XPictSize As Int32
    Dim YPictSize As Int32
    Dim ScFact As Int32

    Const D As Integer = 10 'Const for dia of Wheel/Tyre
    Dim myPen1 As Pen = New Pen(Drawing.Color.Black)
    Dim myPen2 As Pen = New Pen(Drawing.Color.Black)
    Dim myPen3 As Pen = New Pen(Drawing.Color.Black)

    Private Sub RrOuterCamb_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The parent table is filled first because the grid is bound through the
        ' RrSuspension_RrOuterCamber relation.
        Me.RrSuspensionTableAdapter.Fill(Me.RCCarDataSet.RrSuspension)
        Me.RrOuterCamberTableAdapter.Fill(Me.RCCarDataSet.RrOuterCamber)
        lblChassisName.Text = "Rear Outer Camber Link Positions for " + Main.cboxChassisName.Text

        'The following code should locate the Suspensions record
        'based on the current SuspID in Main
        Dim ID As Integer = Main.RrSuspensionBindingSource.Current("SuspID")
        Dim RrPos As Integer = 0
        Dim SuspRow As RCCarDataSet.RrSuspensionRow
        Me.RrSuspensionBindingSource.MoveFirst()
        SuspRow = Me.RCCarDataSet.RrSuspension.Item(RrPos)
        ' The binding source is moved in step with the table index so that the grid shows the
        ' child rows of Main's current suspension. The ID must exist in RrSuspension, or Item runs
        ' past the last row.
        Do While SuspRow.SuspID <> ID
            Me.RrSuspensionBindingSource.MoveNext()
            RrPos += 1
            SuspRow = Me.RCCarDataSet.RrSuspension.Item(RrPos)
        Loop
        ' Under Mono a grid binds its columns to the fields of the list it is given, so it is
        ' given its binding source here, after Fill, and not in InitializeComponent.
        Me.RrOuterCamberDataGridView.DataSource = Me.RrOuterCamberBindingSource

    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        ' Eight or more rows are refused, and nothing is saved or closed.
        If RrOuterCamberBindingSource.Count > 7 Then
            MsgBox("You have exceeded the maximum number" + Chr(13) +
                   "of Outer Camber Link Pivot positions allowed.!!!!" + Chr(13) +
                   "Only 7 alternate positions are permitted." + Chr(13) +
                  "Please delete the additional rows.", , "Data Error")
            Exit Sub
        End If
        If Me.Validate Then
            Validate()
            ' The grid's empty new row, when it is current, is dropped rather than stored.
            If Me.RrOuterCamberDataGridView.CurrentRow.IsNewRow Then Me.RrOuterCamberBindingSource.CancelEdit()
            ' Commits any pending grid edit into the DataSet before UpdateAll writes it.
            Me.RrOuterCamberBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RCCarDataSet)
            ' Refills Main's copy so that it sees the saved rows.
            Main.RrOuterCamberTableAdapter.Fill(Main.RCCarDataSet.RrOuterCamber)
        Else
            System.Windows.Forms.MessageBox.Show(Me,
                    "Validation errors occurred.", "Save",
                     MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Me.Close()
    End Sub


    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        RrOuterCamberDataGridView.CurrentRow.Selected = True

        'prompt for confirmation   
        Dim Answer As System.Windows.Forms.DialogResult
        Answer = MessageBox.Show("Are you sure you want to delete the selected row?", _
        "Delete Outer Camber Row?", MessageBoxButtons.YesNo, _
        MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, _
        MessageBoxOptions.DefaultDesktopOnly, False)

        ' The grid's empty new row holds no position, so there is nothing to remove there.
        If Answer = Windows.Forms.DialogResult.Yes And Not Me.RrOuterCamberDataGridView.CurrentRow.IsNewRow Then
            Try
                ' This removes the bound row from the DataSet only; it is written to the database
                ' on Save and Exit.
                ' Removed through the grid's binding source, which under Mono is what deletes the bound row.
                Me.RrOuterCamberBindingSource.RemoveAt(Me.RrOuterCamberDataGridView.SelectedRows(0).Index)
            Catch ex As Exception
                MessageBox.Show("Problem when deleting folder: " & ex.Message)
            End Try
        End If

        PictureBox2.Invalidate()

    End Sub

    Private Sub PictureBox2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        Dim RowN, i, XPos, YPos As Int32
        Dim MyDataGridView As DataGridView = Me.RrOuterCamberDataGridView
        RowN = RrOuterCamberDataGridView.RowCount  'Set RowN to Total no of Rows
        Dim myG As Drawing.Graphics
        myG = e.Graphics 'Reference the graphics object in the Event
        XPictSize = PictureBox2.Width 'Save width to variable
        YPictSize = PictureBox2.Height 'Save height to variable
        Dim Bord As Integer = Int(0.1 * XPictSize) 'Define buffer round picture box

        Dim X, Y, Xmn, Ymn, Xmx, Ymx As Single
        ' Min and max start at zero, so the zero offset always lies inside the plotted range.
        Xmn = 0
        Xmx = 0
        Ymn = 0
        Ymx = 0
        If RowN > 1 Then 'Find the max and min values in the table for horizontal and vertical
            ' RowCount includes the blank new-entry row at the bottom, so only rows 0 to RowN-2
            ' hold data and are scanned.
            For i = 1 To (RowN - 1) 'Find the horixaontal values
                ' A row with an empty offset is not plotted.
                If IsDBNull(MyDataGridView.Item(0, i - 1).Value) OrElse IsDBNull(MyDataGridView.Item(1, i - 1).Value) Then Continue For
                X = MyDataGridView.Item(0, i - 1).Value
                If X < Xmn Then Xmn = X
                If X > Xmx Then Xmx = X
                Y = MyDataGridView.Item(1, i - 1).Value 'Find the vertical values
                If Y < Ymn Then Ymn = Y
                If Y > Ymx Then Ymx = Y
            Next i
            ' Xmn is never above 0 and Xmx never below it, so they are equal only when every value
            ' is zero; forcing a span of 1 stops a divide by zero.
            If Xmn = Xmx And Xmn = 0 Then Xmx = 1
            If Ymn = Ymx And Ymn = 0 Then Ymx = 1
        End If

        If RowN <= 1 Then
            ScFact = 1
        Else
            Dim XScFact, YScFact As Double 'Used to find the 
            XScFact = (XPictSize - 2 * Bord) / (Xmx - Xmn) 'scale facts if reqd
            YScFact = (YPictSize - 2 * Bord) / (Ymx - Ymn)
            ' The smaller factor is used for both axes so both ranges fit and the shape keeps its
            ' proportions. With a 150 box, Bord is 15 and 120 is usable; offsets from -2 to 4 give
            ' 120 / 6 = 20.
            If XScFact > YScFact Then
                ScFact = YScFact
            Else
                ScFact = XScFact
            End If
        End If
        XPos = Bord 'Matrix to place centre of coordinate system at bottom left
        YPos = YPictSize - Bord
        ' Flips Y so that up is positive and puts the origin Bord in from the bottom left, (15,
        ' 135) for a 150 box.
        Dim myMatrix As New Drawing2D.Matrix(1, 0, 0, -1, XPos, YPos)
        myG.Transform = myMatrix
        myPen1.Width = 1 'Set line width

        If RowN <= 1 Then
            Dim XCent, YCent As Int32 'Marker for centre of system. If no data found
            ' With no data the centre mark goes in the middle of the usable area, (60, 60) for a
            ' 150 box.
            XCent = (Int(XPictSize - 2 * Bord)) / 2
            YCent = (Int(YPictSize - 2 * Bord)) / 2
            CentreMark(myPen1, PictureBox2, e.Graphics, XCent, YCent, D)
            Exit Sub
        End If
        Dim Xc, Yc As Int32 'Centre of Coordinate System
        ' Plot position of the zero offset. With Xmn = -2 and ScFact = 20 it sits 40 in from the
        ' origin.
        Xc = -Xmn * ScFact
        Yc = -Ymn * ScFact
        CentreMark(myPen1, PictureBox2, e.Graphics, Xc, Yc, D)
        For i = 1 To RowN - 1 'Plot the Cross points for the vertical data
            If IsDBNull(MyDataGridView.Item(0, i - 1).Value) OrElse IsDBNull(MyDataGridView.Item(1, i - 1).Value) Then Continue For
            XPos = (MyDataGridView.Item(0, i - 1).Value - Xmn) * ScFact 'Locate the coordinate system to fit pictbox
            YPos = (MyDataGridView.Item(1, i - 1).Value - Ymn) * ScFact
            Cross(myPen1, PictureBox2, e.Graphics, XPos, YPos, D) 'Call the mark routine
        Next i

    End Sub

    Sub CentreMark(MyPen As Pen, pic As System.Windows.Forms.PictureBox,
                  g As Drawing.Graphics, X1 As Integer, Y1 As Integer, Dr As Integer)
        g.DrawEllipse(MyPen, New Rectangle(X1 - Dr / 2, Y1 - Dr / 2, Dr, Dr))
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub

    Sub Cross(MyPen As Pen, pic As System.Windows.Forms.PictureBox,
                  g As Drawing.Graphics, X1 As Integer, Y1 As Integer, Dr As Integer)
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub

    Private Sub BtnDraw_Click(sender As System.Object, e As System.EventArgs) Handles BtnDraw.Click
        PictureBox2.Invalidate()
    End Sub

    Private Sub RrOuterCamberDataGridView_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles RrOuterCamberDataGridView.CellValidating
        'This is used to ensure that cells are either both completed or are both blank 
        Dim DGV As DataGridView = RrOuterCamberDataGridView
        'When the VertOffset (Column 1) cell is validated, a blank HorOffset (Column 0) is set to 0
        If e.ColumnIndex = 1 Then
            ' Filling a blank partner cell with 0 means plotting always finds a number in both
            ' columns of a row.
            If DGV.Item(e.ColumnIndex - 1, e.RowIndex).FormattedValue = "" Then
                DGV.Item(e.ColumnIndex - 1, e.RowIndex).Value = 0
            End If
        End If
        'When the HorOffset (Column 0) cell is validated, a blank VertOffset (Column 1) is set to 0
        If e.ColumnIndex = 0 Then
            If DGV.Item(e.ColumnIndex + 1, e.RowIndex).FormattedValue = "" Then
                DGV.Item(e.ColumnIndex + 1, e.RowIndex).Value = 0
            End If
        End If
        PictureBox2.Invalidate()

    End Sub

    ''' <summary>
    ''' An empty handler stops the grid showing its default error dialog.
    ''' </summary>
    Private Sub RrOuterCamberDataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles RrOuterCamberDataGridView.DataError

    End Sub


    Private Sub RrSuspensionBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.RrSuspensionBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RCCarDataSet)

    End Sub
End Class
