Imports System.Data.SqlServerCe
Public Class RrHingePinShim
    ''' <summary>
    ''' XFormSize and YFormSize are declared here; the plot takes its size from PictureBox2 on each
    ''' paint instead.
    ''' </summary>
    Dim XFormSize As Integer
    Dim YFormSize As Integer
    Dim XPictSize As Integer
    Dim YPictSize As Integer
    ''' <summary>
    ''' Integer pixels per unit of shim thickness, worked out again on each paint from the box
    ''' height and the thickness range.
    ''' </summary>
    Dim ScFact As Integer
    ''' <summary>
    ''' D also sets how far each arm of a cross reaches from its centre.
    ''' </summary>
    Const D As Integer = 10 'Diameter of Cirle Points
    Dim myPen1 As New Pen(Color.Black)
    Dim myPen2 As New Pen(Color.Black)
    Dim myPen3 As New Pen(Color.Black)

    ''' <summary>
    ''' Loads both tables, then moves RrSuspensionBindingSource onto the suspension that Main has
    ''' current. The search ends only on a match, so that SuspID must be in RrSuspension.
    ''' </summary>
    Private Sub RrHingePinShim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RrHingePinShimTableAdapter.Fill(Me.RCCarDataSet.RrHingePinShim)
        Me.RrSuspensionTableAdapter.Fill(Me.RCCarDataSet.RrSuspension)
        lblChassisName.Text = "Rear Hinge Pin Shims for " & Main.cboxChassisName.Text
        Dim ID As Integer
        Dim i As Integer
        Dim CurRow As RCCarDataSet.RrSuspensionRow
        ID = Main.RrSuspensionBindingSource.Current("SuspID")
        i = 0
        ' Index i is kept in step with the binding source position: both start at the first row
        ' and advance together on each pass.
        RrSuspensionBindingSource.MoveFirst()
        CurRow = RCCarDataSet.RrSuspension(i)
        While (CurRow.SuspID <> ID)
            RrSuspensionBindingSource.MoveNext()
            i += 1
            CurRow = RCCarDataSet.RrSuspension(i)
        End While
        ' Under Mono a grid binds its columns to the fields of the list it is given, so it is
        ' given its binding source here, after Fill, and not in InitializeComponent.
        Me.RrHingePinShimDataGridView.DataSource = Me.RrHingePinShimBindingSource
    End Sub

    ''' <summary>
    ''' Acts as Save and Exit. It checks the row limit and validation, commits pending grid edits,
    ''' writes the dataset, refreshes Main's copy of the shims and closes the form.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim RowCount As Integer
        RowCount = RrHingePinShimBindingSource.Count
        ' Count above 3 blocks the save, so four rows are refused and three are accepted.
        If RowCount > 3 Then
            MsgBox("You have exceeded the maximum number" & Chr(13) & _
                             "of hinge pin shims allowed.!!!!" & Chr(13) & _
                             "Only 3 alternate positions are permitted." & Chr(13) & _
                             "Please delete the additional rows.", _
                             , "Data Error")
            Exit Sub
        End If
        ' If validation fails, nothing is written and the form stays open.
        If Me.Validate Then
            Me.Validate()
            ' The grid's empty new row, when it is current, is dropped rather than stored.
            If RrHingePinShimDataGridView.CurrentRow.IsNewRow Then RrHingePinShimBindingSource.CancelEdit()
            RrHingePinShimBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.RCCarDataSet)
            ' Main keeps its own dataset, so it reloads the shim table to see what was just saved.
            Main.RrHingePinShimTableAdapter.Fill(Main.RCCarDataSet.RrHingePinShim)
        Else
            System.Windows.Forms.MessageBox.Show(Me, "Validation errors occurred.", "Save", _
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Selecting the current row makes SelectedRows(0) below refer to it when the row is
        ' removed.
        RrHingePinShimDataGridView.CurrentRow.Selected = True
        Dim iResponse As DialogResult
        iResponse = MessageBox.Show("Are you sure you want to delete the" & _
        " selected row?", "Delete Hinge Pin Shim Row?", _
                       MessageBoxButtons.YesNo, _
                       MessageBoxIcon.Question, _
                       MessageBoxDefaultButton.Button2, _
                       MessageBoxOptions.DefaultDesktopOnly, _
                       False)
        ' The grid's empty new row holds no shim, so there is nothing to remove there.
        If iResponse = DialogResult.Yes And Not RrHingePinShimDataGridView.CurrentRow.IsNewRow Then
            ' Removed only from the dataset; the database changes on Save and Exit.
            ' Removed through the grid's binding source, which under Mono is what deletes the bound row.
            RrHingePinShimBindingSource.RemoveAt(RrHingePinShimDataGridView.SelectedRows(0).Index)
        End If
        ' Redraws so the plot drops the removed shim.
        PictureBox2.Invalidate()
    End Sub
    Private Sub PictureBox2_Paint(ByVal sender As System.Object, _
                    ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        Dim g As Graphics
        Dim m As System.Drawing.Drawing2D.Matrix
        Dim Row, RowCount As Integer

        With RrHingePinShimDataGridView
            ' RowCount includes the grid's trailing new row, so the loops cover only rows 0 to
            ' RowCount - 2.
            RowCount = .RowCount
            g = e.Graphics
            XPictSize = PictureBox2.Width
            YPictSize = PictureBox2.Height
            Dim PlotMargin As Integer = Int(0.1 * XPictSize)
            Dim XOrigin, XPos, YOrigin, YPos As Integer
            Dim Max, Min, CurVal As Single
            ' Min and Max start at 0, so the range always includes zero. For example, shims 0.5
            ' and 1.2 give Min 0 and Max 1.2.
            Min = 0
            Max = 0
            If RowCount > 1 Then
                For Row = 1 To RowCount - 1
                    ' A row whose ShimThk is still empty is not plotted.
                    If IsDBNull(.Item(0, Row - 1).Value) Then Continue For
                    CurVal = .Item(0, Row - 1).Value
                    If CurVal < Min Then Min = CurVal
                    If CurVal > Max Then Max = CurVal
                Next Row
                ' When every shim is 0, Max becomes 1 so the scale below does not divide by zero.
                If Min = Max And Min = 0 Then Max = 1
            End If
            ' With only the new row present there is nothing to scale, and the centre mark is
            ' drawn in the middle of the plot.
            If RowCount <= 1 Then
                ScFact = 1
            Else
                ' Integer scale: a 150 box gives PlotMargin = 15 and 120 pixels, so shims 0 and 0.7 give
                ' 171.
                ScFact = (YPictSize - 2 * PlotMargin) / (Max - Min)
            End If
            XOrigin = PlotMargin
            YOrigin = YPictSize - PlotMargin
            ' Flips the Y axis and moves the origin to the lower-left margin corner, so larger
            ' values are drawn higher. A 150-pixel-high box with a 15 margin puts the origin at y
            ' = 135.
            m = New System.Drawing.Drawing2D.Matrix(1, 0, 0, -1, XOrigin, YOrigin)
            g.Transform = m
            m.Dispose()
            myPen1.Width = 1
            If RowCount <= 1 Then
                ' Centres horizontally inside the margins. For a 200-wide box, PlotMargin 20 gives
                ' 160 / 2 = 80 pixels right of the origin.
                XPos = Int(XPictSize - 2 * PlotMargin) / 2
                YPos = Int(YPictSize - 2 * PlotMargin) / 2
                CentreMark(myPen1, PictureBox2, e.Graphics, XPos, YPos, D)
            Else
                XPos = Int(XPictSize - 2 * PlotMargin) / 2
                ' The centre mark sits at thickness zero. Min is never above 0, so this is at or
                ' above the origin.
                YPos = -Min * ScFact
                CentreMark(myPen1, PictureBox2, e.Graphics, XPos, YPos, D)
                For Row = 1 To RowCount - 1
                    If IsDBNull(.Item(0, Row - 1).Value) Then Continue For
                    XPos = Int(XPictSize - 2 * PlotMargin) / 2
                    ' Each shim is plotted at its height above Min. For example, 0.7 with Min 0
                    ' and ScFact 171 gives 119.7, stored as 120.
                    YPos = (.Item(0, Row - 1).Value - Min) * ScFact
                    Cross(myPen1, PictureBox2, e.Graphics, XPos, YPos, D)
                Next Row
            End If
        End With
    End Sub
    ''' <summary>
    ''' Draws a circle of diameter Dr around (X1, Y1) with a cross whose arms reach Dr from the
    ''' centre. It marks the zero position.
    ''' </summary>
    Public Sub CentreMark(ByVal MyPen As Pen, ByVal pic As PictureBox, _
                          ByVal g As Graphics, ByVal X1 As Integer, _
                          ByVal Y1 As Integer, ByVal Dr As Integer)
        g.DrawEllipse(MyPen, New Rectangle(X1 - Dr / 2, Y1 - Dr / 2, Dr, Dr))
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub
    ''' <summary>
    ''' Draws the same cross as CentreMark without the circle. It marks each shim.
    ''' </summary>
    Public Sub Cross(ByVal MyPen As Pen, ByVal pic As PictureBox, _
                          ByVal g As Graphics, ByVal X1 As Integer, _
                          ByVal Y1 As Integer, ByVal Dr As Integer)
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub
    ''' <summary>
    ''' Repaints the plot from the grid's current values, so unsaved edits are shown too.
    ''' </summary>
    Private Sub BtnDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDraw.Click
        PictureBox2.Invalidate()
    End Sub
    Private Sub RrHingePinShimDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

        ' Do nothing.

    End Sub
    ''' <summary>
    ''' Ends the suspension row's pending edit before UpdateAll writes every changed table in the
    ''' dataset.
    ''' </summary>
    Private Sub RrSuspensionBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.RrSuspensionBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RCCarDataSet)
    End Sub
End Class
