Public Class RRrInnerCamb
    Dim XFormSize As Integer
    Dim YFormSize As Integer
    Dim XPictSize As Integer    ' Width of the Picture Box in pixels
    Dim YPictSize As Integer    ' Height of the Picture Box in pixels
    Dim ScFact As Integer   ' Scale factor for the position plot
    ''' <summary>
    ''' D is the mark size in pixels for both the centre mark and the crosses.
    ''' </summary>
    Const D As Integer = 10

    ' Used to draw the position plot
    Dim myPen1 As New System.Drawing.Pen(System.Drawing.Color.Black)
    Dim myPen2 As New System.Drawing.Pen(System.Drawing.Color.Black)
    Dim myPen3 As New System.Drawing.Pen(System.Drawing.Color.Black)
    Private Sub RRrInnerCamb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The parent table is filled before the child table so that each inner camber row finds
        ' its suspension through the relation.
        Me.RrSuspensionTableAdapter.Fill(Me.RCCarDataSet.RrSuspension)
        Me.RrInnerCamberTableAdapter.Fill(Me.RCCarDataSet.RrInnerCamber)

        ' Put the name of the Chassis as a Label
        lblChassisName.Text = "Rear Inner Camber Link Positions for " & Main.cboxChassisName.Text

        ' Main data entry form is the Parent of this child. The Rear Suspension ID corresponding to the current Chassis 
        ' data displayed at parent level
        Dim SuspID As Integer = CInt(Main.RrSuspensionBindingSource.Current("SuspID")) 'Suspension ID
        ' Move to this record in the binding source and datarow.
        Dim i As Integer
        Dim SuspRow As RCCarDataSet.RrSuspensionRow
        i = 0
        RrSuspensionBindingSource.MoveFirst()  ' Move to the first record
        SuspRow = RCCarDataSet.RrSuspension.Item(i)
        ' The binding source position and index i move together so that, when the loop ends, the
        ' current suspension is the one chosen on Main. The child binding source follows the
        ' RrSuspension_RrInnerCamber relation, so the grid then shows only that suspension's
        ' positions.
        Do While Not (SuspRow.SuspID = SuspID)
            RrSuspensionBindingSource.MoveNext()
            i = i + 1
            SuspRow = RCCarDataSet.RrSuspension.Item(i)
        Loop
        ' Under Mono a grid binds its columns to the fields of the list it is given, so it is
        ' given its binding source here, after Fill, and not in InitializeComponent.
        Me.RrInnerCamberDataGridView.DataSource = Me.RrInnerCamberBindingSource

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim RowCount As Integer = Me.RrInnerCamberBindingSource.Count
        ' More than 14 rows blocks the save and leaves the window open so extra rows can be
        ' deleted.
        If RowCount > 14 Then
            MsgBox("You have exceeded the maximum number" & vbCr & _
                   "of Inner Camber Link Pivot positions allowed.!!!!" & vbCr & _
                   "Only 14 alternate positions are permitted." & vbCr & _
                   "Please delete the additional rows.", , "Data Error")
            Exit Sub
        End If

        ' Validate the binding source
        If Me.Validate Then
            Me.Validate()

            ' The grid's empty new row, when it is current, is dropped rather than stored.
            If Me.RrInnerCamberDataGridView.CurrentRow.IsNewRow Then Me.RrInnerCamberBindingSource.CancelEdit()
            ' This commits the current row to the dataset; otherwise UpdateAll would not see it.
            Me.RrInnerCamberBindingSource.EndEdit()

            Dim affectedRows As Integer = TableAdapterManager.UpdateAll(Me.RCCarDataSet)

            ' Inform the parent form of the update
            Main.RrInnerCamberTableAdapter.Fill(Main.RCCarDataSet.RrInnerCamber)

        Else
            ' Alert the user that the validation has failed. No update to the database is made.
            MessageBox.Show(Me, "Validation errors occurred.", "Save", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The window stays open so that the rows can be corrected.
            Exit Sub
        End If

        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Selecting the current row makes it SelectedRows(0) for the removal below. MultiSelect is
        ' off, so only one row is ever selected.
        Me.RrInnerCamberDataGridView.CurrentRow.Selected = True

        ' No is the default button.
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete the selected row?", _
                                                     "Delete Inner Camber Row?", MessageBoxButtons.YesNo, _
                                                     MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, _
                                                     MessageBoxOptions.DefaultDesktopOnly, False)

        ' User clicked Yes
        ' The grid's empty new row holds no position, so there is nothing to remove there.
        If result = Windows.Forms.DialogResult.Yes And Not Me.RrInnerCamberDataGridView.CurrentRow.IsNewRow Then
            Try
                ' Delete the row from the grid
                ' Removed through the grid's binding source, which under Mono is what deletes the bound row.
                Me.RrInnerCamberBindingSource.RemoveAt(Me.RrInnerCamberDataGridView.SelectedRows(0).Index)
            Catch ex As Exception
                MessageBox.Show("Problem when deleting row: " & ex.Message)
            End Try
        End If

        ' Redraw the Arm Picture 
        Me.PictureBox2.Invalidate()
    End Sub

    Private Sub PictureBox2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        Dim X As Integer, XX As Integer
        Dim Y As Integer, YY As Integer
        Dim grid As DataGridView = Me.RrInnerCamberDataGridView
        Dim RowNb As Integer = grid.RowCount
        Dim g As Graphics
        g = e.Graphics
        ' Get current Picture Size
        XPictSize = Me.PictureBox2.Width
        YPictSize = Me.PictureBox2.Height

        ' Margin around the drawing
        X = CInt(Int(0.1 * XPictSize))

        Dim XScFact As Double
        Dim YScFact As Double

        ' Loop through the Data Grid View to Obtain the extreme values
        Dim hOmin As Single = 0
        Dim hOmax As Single = 0
        Dim hO As Single

        Dim vOmin As Single = 0
        Dim vOmax As Single = 0
        Dim vO As Single


        If RowNb > 1 Then
            ' The loop stops one short of RowCount and reads row i - 1, so the grid's empty
            ' new-entry row is never read. RowNb <= 1 therefore means there are no positions to
            ' plot.
            For i As Integer = 1 To RowNb - 1
                ' A row with an empty offset is not plotted.
                If IsDBNull(grid.Item(0, i - 1).Value) OrElse IsDBNull(grid.Item(1, i - 1).Value) Then Continue For
                hO = CSng(grid.Item(0, i - 1).Value)
                If hO < hOmin Then hOmin = hO
                If hO > hOmax Then hOmax = hO

                vO = CSng(grid.Item(1, i - 1).Value)
                If vO < vOmin Then vOmin = vO
                If vO > vOmax Then vOmax = vO
            Next

            ' Because min and max start at 0, they can only be equal when every offset is 0.
            ' Widening the span to 1 avoids dividing by zero below.
            If (hOmin = hOmax) And (hOmin = 0) Then hOmax = 1
            If (vOmin = vOmax) And (vOmin = 0) Then vOmax = 1
        End If

        If RowNb <= 1 Then
            ScFact = 1
        Else
            ' Calculate maximum scale factor respectively in vertical and horizontal direction 
            XScFact = (XPictSize - 2 * X) / (hOmax - hOmin)
            YScFact = (YPictSize - 2 * X) / (vOmax - vOmin)

            ' Take the smaller XScFact ... YScFact as the final Scale factor
            If XScFact > YScFact Then
                ScFact = CInt(YScFact)
            Else : ScFact = CInt(XScFact)
            End If
        End If

        ' Translate XY origin
        XX = X
        YY = YPictSize - X
        ' This flips the Y axis so a positive VertOffset plots upward, with the origin at the
        ' bottom-left corner inside the margin.
        Dim myMatrix As New System.Drawing.Drawing2D.Matrix(1, 0, 0, -1.0!, XX, YY)
        g.Transform = myMatrix

        myPen1.Width = 1

        If RowNb <= 1 Then
            ' Mark the centre of drawing
            X = CInt(Int(XPictSize - 2 * X) / 2)
            Y = CInt(Int(YPictSize - 2 * XX) / 2)
            CentreMark(myPen1, Me.PictureBox2, e.Graphics, X, Y, D)
        Else
            ' Mark the centre of drawing
            X = CInt(-hOmin * ScFact)
            Y = CInt(-vOmin * ScFact)
            CentreMark(myPen1, Me.PictureBox2, e.Graphics, X, Y, D)

            For i As Integer = 1 To RowNb - 1
                If IsDBNull(grid.Item(0, i - 1).Value) OrElse IsDBNull(grid.Item(1, i - 1).Value) Then Continue For
                X = CInt((grid.Item(0, i - 1).Value - hOmin) * ScFact)
                Y = CInt((grid.Item(1, i - 1).Value - vOmin) * ScFact)

                ' Draw a Mark at this postion
                Cross(myPen1, Me.PictureBox2, e.Graphics, X, Y, D)
            Next

        End If

    End Sub

    Public Sub CentreMark(ByVal MyPen As System.Drawing.Pen, ByVal pic As PictureBox, ByVal g As Graphics, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Dr As Integer)
        ' Draw Circle of Diameter Dr with a cross through its centre
        g.DrawEllipse(MyPen, New Rectangle(CInt(X1 - Dr / 2), CInt(Y1 - Dr / 2), Dr, Dr))
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub

    Public Sub Cross(ByVal MyPen As System.Drawing.Pen, ByVal pic As PictureBox, ByVal g As Graphics, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Dr As Integer)
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub

    Private Sub BtnDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDraw.Click
        ' Redraw the Arm Picture 
        Me.PictureBox2.Invalidate()
    End Sub

    'This if condition is used when, in edit mode for a row, the user changes 
    'a value in a cell and then moves to a cell in another row. The data strore
    '- NOTE - in EDIT mode are only updated to the grid AFTER validation of that cell
    Private Sub RrInnerCamberDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles RrInnerCamberDataGridView.CellValidating
        ' Put in 0 if no value entered for Offset
        Dim MyGrid As System.Windows.Forms.DataGridView = Me.RrInnerCamberDataGridView
        ' A blank partner cell in the same row is set to 0, so every plotted row has both offsets.
        If (e.ColumnIndex = 1) AndAlso (MyGrid.Item(e.ColumnIndex - 1, e.RowIndex).FormattedValue = "") Then
            MyGrid.Item(e.ColumnIndex - 1, e.RowIndex).Value = 0
        End If

        If (e.ColumnIndex = 0) AndAlso (MyGrid.Item(e.ColumnIndex + 1, e.RowIndex).FormattedValue = "") Then
            MyGrid.Item(e.ColumnIndex + 1, e.RowIndex).Value = 0
        End If

        ' Redraw the Arm Picture 
        Me.PictureBox2.Invalidate()
    End Sub

    ' You need this even though you do nothing with the data error
    Private Sub RrInnerCamberDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles RrInnerCamberDataGridView.DataError

    End Sub

    Private Sub RrSuspensionBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.RrSuspensionBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RCCarDataSet)

    End Sub

End Class
