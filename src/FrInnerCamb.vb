Public Class FrInnerCamb

    Dim XFormSize, YFormSize, XPictSize, YPictSize, ScFact As Integer
    ''' <summary>
    ''' Half length of each plotted mark in pixels; the centre circle is D across.
    ''' </summary>
    Const D = 10
    Dim myPen1 As New Pen(System.Drawing.Color.Black)
    Dim myPen2 As New Pen(System.Drawing.Color.Black)
    Dim myPen3 As New Pen(System.Drawing.Color.Black)

    Private Sub FrInnerCamb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FrInnerCamberTableAdapter.Fill(Me.RCCarDataSet.FrInnerCamber)
        Me.FrSuspensionTableAdapter.Fill(Me.RCCarDataSet.FrSuspension)

        lblChassisName.Text = "Front Inner Camber Link Positions for " & Main.cboxChassisName.Text

        'Position Datagrid to suit the current chassis
        'identify current suspension ID
        Dim SuspView As Object
        SuspView = Main.FrSuspensionBindingSource.Current
        Dim SuspRow As RCCarDataSet.FrSuspensionRow
        Dim SuspId As Integer = SuspView("SuspID")
        Dim i As Integer = 0

        ' Step the parent binding source forward in step with row index i until it sits on the
        ' suspension chosen in Main. The inner camber grid is bound through the
        ' FrSuspension_FrInnerCamber relation, so it then lists only that suspension's positions.
        ' This relies on the binding source and the table sharing the same row order.
        Me.FrSuspensionBindingSource.MoveFirst()
        SuspRow = Me.RCCarDataSet.FrSuspension(i)
        While SuspRow.SuspID <> SuspId
            Me.FrSuspensionBindingSource.MoveNext()
            i += 1
            SuspRow = Me.RCCarDataSet.FrSuspension(i)
        End While
        ' Under Mono a grid binds its columns to the fields of the list it is given, so it is
        ' given its binding source here, after Fill, and not in InitializeComponent.
        Me.FrInnerCamberDataGridView.DataSource = Me.FrInnerCamberBindingSource

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        'Check for maximum number of camber records
        Dim rCount As Integer
        rCount = Me.FrInnerCamberBindingSource.Count

        ' Fourteen rows are accepted; fifteen or more keeps the form open so rows can be deleted.
        If rCount > 14 Then
            MsgBox("You have exceeded the maximum number" & Chr(13) & _
                   "of Inner Camber Link Pivot positions allowed.!!!!" & Chr(13) & _
                   "Only 14 alternate positions are permitted." & Chr(13) & _
                   "Please delete the additional rows.", , "Data Error")
        Else
            If Me.Validate Then
                Me.Validate()
                ' The grid's empty new row, when it is current, is dropped rather than stored.
                If Me.FrInnerCamberDataGridView.CurrentRow.IsNewRow Then Me.FrInnerCamberBindingSource.CancelEdit()
                ' Commits the pending grid row into the dataset so UpdateAll sends it.
                Me.FrInnerCamberBindingSource.EndEdit()
                Dim dambertotal As Integer = Me.TableAdapterManager.UpdateAll(Me.RCCarDataSet)
                ' Refills Main's copy of the table so it sees the saved rows.
                Main.FrInnerCamberTableAdapter.Fill(Main.RCCarDataSet.FrInnerCamber)

            Else
                System.Windows.Forms.MessageBox.Show(Me, "Validation errors occurred.",
                                                     "Save", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' The form stays open so that the rows can be corrected.
                Exit Sub
            End If
            Me.Close()
        End If

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        'Delete the currently selected row in the datagrid

        Me.FrInnerCamberDataGridView.CurrentRow.Selected = True
        Dim result As DialogResult = MessageBox.Show _
                                        ("Are you sure you want to delete the selected row?", "Delete Inner Camber Row?", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                         MessageBoxDefaultButton.Button2, MessageBoxOptions.DefaultDesktopOnly, False)
        ' The grid's empty new row holds no position, so there is nothing to remove there.
        If result = DialogResult.Yes And Not FrInnerCamberDataGridView.CurrentRow.IsNewRow Then
            ' continue with deletion 
            Try
                ' The current row was marked selected above, so SelectedRows(0) is that row.
                ' Removal changes only the dataset; the database follows on Save and Exit.
                ' Removed through the grid's binding source, which under Mono is what deletes the bound row.
                FrInnerCamberBindingSource.RemoveAt(FrInnerCamberDataGridView.SelectedRows(0).Index)
            Catch ex As Exception
                MessageBox.Show("Problem when deleting row: " & ex.Message)
            End Try
        End If

        PictureBox2.Invalidate()

    End Sub

    Private Sub PictureBox2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        Dim XOrigin, YOrigin, PlotMargin As Integer
        Dim XScFact, YScFact As Double
        Dim XMin, YMin, XMax, YMax As Single
        Dim myMatrix As System.Drawing.Drawing2D.Matrix
        Dim X1, Y1 As Integer
        Dim X1S, Y1S As Single
        Dim gr As Graphics
        Dim iRow As Integer
        Dim myDGV = FrInnerCamberDataGridView
        Dim nRows As Integer = myDGV.RowCount
        gr = e.Graphics
        XPictSize = PictureBox2.Width
        YPictSize = PictureBox2.Height
        ' Margin of a tenth of the width on each side: 15 pixels for a 150 pixel box.
        PlotMargin = CInt(Int(0.1 * XPictSize))      'Offset for drawing area
        XMin = 0.0
        XMax = 0.0
        YMin = 0.0
        YMax = 0.0

        'Determine the size of the bounding rectangle
        If nRows > 1 Then
            ' The last grid row is the empty new-row placeholder, so only rows 0 to nRows-2 are
            ' read; nRows of 1 or less means there is no data.
            For iRow = 1 To nRows - 1
                ' A row with an empty offset is not plotted.
                If IsDBNull(myDGV(0, iRow - 1).Value) OrElse IsDBNull(myDGV(1, iRow - 1).Value) Then Continue For
                X1S = myDGV(0, iRow - 1).Value
                If X1S < XMin Then XMin = X1S
                If X1S > XMax Then XMax = X1S
                'Determine Min/Max Y values
                Y1S = myDGV(1, iRow - 1).Value
                If Y1S < YMin Then YMin = Y1S
                If Y1S > YMax Then YMax = Y1S
            Next
            ' Because the bounds start at zero, the range is zero only when every offset is zero;
            ' widening it to 1 avoids dividing by zero below.
            If XMin = XMax And XMin = 0.0 Then XMax = 1.0
            If YMin = YMax And YMin = 0.0 Then YMax = 1.0

        End If

        'Determine the scale factor. Choose the smallest
        'because the horizontal and vertical dimensions
        'may not both fit within the allowable space in
        'the picture box
        If nRows <= 1 Then
            ScFact = 1                                                      'Arbitrary value for rendering process
        Else
            ' Example: a 150 pixel box gives PlotMargin = 15 and 120 pixels to fill. Offsets from -3 to 5
            ' give 120/8 = 15 and vertical 0 to 4 give 30; the smaller, 15, is kept so both axes
            ' fit.
            XScFact = (XPictSize - 2 * PlotMargin) / (XMax - XMin)         'Horizontal scale factor
            YScFact = (YPictSize - 2 * PlotMargin) / (YMax - YMin)         'Vertical scale factor
            If XScFact > YScFact Then
                ScFact = CInt(YScFact)
            Else
                ScFact = CInt(XScFact)
            End If
        End If

        'Determine the Origin to allow for margins
        XOrigin = PlotMargin
        YOrigin = YPictSize - PlotMargin
        ' Moves the origin to the lower left margin and flips y so positive vertical offsets plot
        ' upwards.
        myMatrix = New Drawing2D.Matrix(1, 0, 0, -1, XOrigin, YOrigin)   'Transform coordinates using XOrigin and YOrigin and yAxis flip
        gr.Transform = myMatrix
        myMatrix.Dispose()

        'Plot the data
        myPen1.Width = 1
        If nRows <= 1 Then
            ' With no data only the hub centre is drawn, mid way inside the margins: 60, 60 for a
            ' 150 pixel box.
            X1 = CInt(Int(XPictSize - 2 * PlotMargin) / 2)                           'mid width of actual Picturebox
            Y1 = CInt(Int(YPictSize - 2 * PlotMargin) / 2)                           'mid height of actual Picturebox
            CentreMark(myPen1, PictureBox2, e.Graphics, X1, Y1, D)  'plot the hub centre
        Else
            ' The hub centre is offset (0,0); with XMin -3 and ScFact 15 it lands at x = 45.
            X1 = CInt(-XMin * ScFact)                                          'Set origin to be minimum coordinates
            Y1 = CInt(-YMin * ScFact)                                          'Set origin to be minimum coordinates
            CentreMark(myPen1, PictureBox2, e.Graphics, X1, Y1, D)  'plot the hub centre
            For iRow = 1 To nRows - 1
                If IsDBNull(myDGV(0, iRow - 1).Value) OrElse IsDBNull(myDGV(1, iRow - 1).Value) Then Continue For
                X1 = (myDGV(0, iRow - 1).Value - XMin) * ScFact    'rescale the coordinates using the scale factor
                Y1 = (myDGV(1, iRow - 1).Value - YMin) * ScFact    'rescale the coordinates using the scale factor
                Cross(myPen1, PictureBox2, e.Graphics, X1, Y1, D)
            Next
        End If
    End Sub
    Public Sub CentreMark(ByVal MyPen As Pen, ByVal pic As PictureBox, ByVal g As Graphics, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Dr As Integer)
        'Drawing of cross to show the rod axis
        'X1,Y1 are the coordinates
        'dr = half length of the mark

        g.DrawEllipse(MyPen, New Rectangle(CInt(X1 - Dr / 2), CInt(Y1 - Dr / 2), CInt(Dr), CInt(Dr)))
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)


    End Sub
    Public Sub Cross(ByVal MyPen As Pen, ByVal pic As PictureBox, ByVal g As Graphics, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Dr As Integer)
        'Drawing of cross to show the rod axis
        'X1,Y1 are the coordinates
        'dr = half length of the mark

        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)

    End Sub

    Private Sub BtnDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDraw.Click
        PictureBox2.Invalidate()

    End Sub

    Private Sub FrInnerCamberDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles FrInnerCamberDataGridView.CellValidating
        'Populates to zero any null horizontal or vertical offset input

        With FrInnerCamberDataGridView
            If e.ColumnIndex = 1 Then
                ' Leaving one offset fills the other offset of the same row with 0 when it is
                ' blank, so a row never keeps one empty offset.
                If .Item(e.ColumnIndex - 1, e.RowIndex).FormattedValue = "" Then .Item(e.ColumnIndex - 1, e.RowIndex).Value = 0
            End If
            If e.ColumnIndex = 0 Then
                If .Item(e.ColumnIndex + 1, e.RowIndex).FormattedValue = "" Then .Item(e.ColumnIndex + 1, e.RowIndex).Value = 0
            End If
        End With
        PictureBox2.Invalidate()

    End Sub

    ''' <summary>
    ''' Having a handler, even an empty one, stops the grid showing its default dialog when typed
    ''' text cannot convert to the column type.
    ''' </summary>
    Private Sub FrInnerCamberDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles FrInnerCamberDataGridView.DataError
    End Sub

End Class
