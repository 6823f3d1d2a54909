' Edits the front hinge pin shims of the suspension selected on the Main form and plots their
' thicknesses. Load fills the shim and suspension tables and moves the suspension binding source
' onto the selected suspension, so the grid, bound to the child shim source, lists that
' suspension's shims. Add commits the grid's edits to the database, refills Main's shim table and
' closes; Delete removes a grid row after confirmation. Each paint rescales the plot from the grid
' values, so Delete and Draw call Invalidate on the picture box.
Imports System.Drawing.Drawing2D
Public Class FrHingePinShim
    Dim XFormSize, YFormSize, XPictSize, YPictSize As Integer
    ''' <summary>
    ''' Pixels per unit of shim thickness, recomputed on each paint.
    ''' </summary>
    Dim ScFact As Integer
    ''' <summary>
    ''' Mark size in pixels: the circle's diameter and the length of each cross arm.
    ''' </summary>
    Const D = 10

    Dim myPen1, myPen2, myPen3 As New Pen(Color.Black)

    Private Sub FrHingePinShim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SuspRow As RCCarDataSet.FrSuspensionRow
        Dim FrSuspnId As Integer
        Dim ListPosn As Integer

        Me.FrHingePinShimTableAdapter.Fill(Me.RCCarDataSet.FrHingePinShim)
        Me.FrSuspensionTableAdapter.Fill(Me.RCCarDataSet.FrSuspension)

        lblChassisName.Text = "Front Hinge Pin Shims for " & Main.cboxChassisName.Text

        ' The SuspID of the row current on Main's suspension binding source picks the suspension
        ' whose shims are shown.
        FrSuspnId = CInt(Main.FrSuspensionBindingSource.Current("SuspID"))

        ' ListPosn follows the binding source position so SuspRow is the table row the source is
        ' on; the loop ends with the source left on the matching suspension.
        ListPosn = 0
        FrSuspensionBindingSource.MoveFirst()
        SuspRow = Me.RCCarDataSet.FrSuspension(ListPosn)

        Do Until SuspRow.SuspID = FrSuspnId
            FrSuspensionBindingSource.MoveNext()
            ListPosn = ListPosn + 1
            SuspRow = Me.RCCarDataSet.FrSuspension(ListPosn)
        Loop
        ' Under Mono a grid binds its columns to the fields of the list it is given, so it is
        ' given its binding source here, after Fill, and not in InitializeComponent.
        Me.FrHingePinShimDataGridView.DataSource = Me.FrSuspensionFrHingePinShimBindingSource

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim NumShims As Integer

        NumShims = FrHingePinShimBindingSource.Count
        ' More than 3 rows refuses the save and leaves the form open so rows can be deleted.
        If NumShims > 3 Then
            MsgBox("You have exceeded the maximum number" & vbCr & "of hinge pin shims allowed.!!!!" & vbCr & "Only 3 alternate positions are permitted." & vbCr & "Please delete the additional rows.", MsgBoxStyle.OkOnly, "Data Error")
            Exit Sub
        Else
            If Me.Validate Then
                Me.Validate()
                ' The grid's empty new row, when it is current, is dropped rather than stored.
                If Me.FrHingePinShimDataGridView.CurrentRow.IsNewRow Then Me.FrSuspensionFrHingePinShimBindingSource.CancelEdit()
                ' EndEdit commits pending grid edits to the dataset before Update writes the
                ' changes to the database.
                Me.FrSuspensionFrHingePinShimBindingSource.EndEdit()
                Me.FrHingePinShimTableAdapter.Update(Me.RCCarDataSet)

                ' Main's copy of the shim table is refilled so the main form shows what was just
                ' saved.
                Main.FrHingePinShimTableAdapter.Fill(Main.RCCarDataSet.FrHingePinShim)

            Else
                System.Windows.Forms.MessageBox.Show(Me, "Validation errors occurred.", _
                  "Save", System.Windows.Forms.MessageBoxButtons.OK, _
                  System.Windows.Forms.MessageBoxIcon.Warning)
                Exit Sub
            End If
            Me.Close()
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim result As DialogResult

        Me.FrHingePinShimDataGridView.CurrentRow.Selected = True
        ' Button2 makes No the default, so pressing Enter does not delete.
        result = MessageBox.Show("Are you sure you want to delete the selected row?", _
            "Delete Hinge Pin Shim Row?", _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button2, _
            MessageBoxOptions.DefaultDesktopOnly, False)
        ' The grid's empty new row holds no shim, so there is nothing to remove there.
        If result = DialogResult.Yes And Not FrHingePinShimDataGridView.CurrentRow.IsNewRow Then
            ' Removed through the grid's binding source, which under Mono is what deletes the bound row.
            FrSuspensionFrHingePinShimBindingSource.RemoveAt(FrHingePinShimDataGridView.SelectedRows(0).Index)
        End If
        ' Repaints so the plot drops the removed thickness; this runs whether or not the delete
        ' was confirmed.
        PictureBox2.Invalidate()
    End Sub
    Private Sub PictureBox2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        Dim DG = Me.FrHingePinShimDataGridView
        Dim NumRows As Integer
        Dim myGraphic As Graphics
        Dim mymatrix As Matrix

        Dim i, j, k, l As Integer
        Dim ShimThk, MinThk, MaxThk As Single
        Dim PlotMargin As Integer

        ' RowCount includes the grid's new row when one is shown; the loops below read rows 0 to
        ' NumRows-2, so the last row is never plotted.
        NumRows = DG.RowCount
        myGraphic = e.Graphics
        XPictSize = PictureBox2.Width
        YPictSize = PictureBox2.Height

        'Define the plot space
        PlotMargin = CInt(Int(0.1 * XPictSize))

        ' Both limits start at zero, so the scaled range always contains zero thickness.
        MinThk = 0.0 : MaxThk = 0

        'Get the max and min values of Front Type
        If NumRows > 1 Then
            For i = 1 To NumRows - 1
                ' A row whose thickness is still empty is not plotted.
                If IsDBNull(DG(0, i - 1).Value) Then Continue For
                'Get the value of the next shim thickness from the datagrid view
                ShimThk = CSng(DG(0, i - 1).Value)
                If ShimThk < MinThk Then
                    MinThk = ShimThk
                End If
                If ShimThk > MaxThk Then
                    MaxThk = ShimThk
                End If
            Next
            ' When every plotted value is zero, or none is plotted, the range would be zero and
            ' ScFact would divide by it; a range of 1 is used instead.
            If MinThk = MaxThk And MinThk = 0 Then
                MaxThk = 1
            End If
        End If

        If NumRows <= 1 Then
            ScFact = 1
        Else
            ' Example: a 200 by 300 picture gives PlotMargin 20; shims 0.5 and 1.5 give a range of
            ' 0 to 1.5 and ScFact = CInt(260 / 1.5) = 173 pixels per unit.
            ScFact = CInt((YPictSize - 2 * PlotMargin) / (MaxThk - MinThk))
        End If

        j = PlotMargin : k = CInt(YPictSize - PlotMargin)
        ' The matrix flips y and moves the origin to the bottom-left plot margin, so y grows
        ' upward from PlotMargin above the bottom edge.
        mymatrix = New Matrix(1, 0, 0, -1, j, k)

        myGraphic.Transform = mymatrix

        myPen1.Width = 1.0

        If NumRows <= 1 Then
            ' With no shim rows only a centre mark is drawn, at the middle of the plot area.
            i = CInt(Int(XPictSize - 2 * PlotMargin) / 2)
            j = CInt(Int(YPictSize - 2 * PlotMargin) / 2)
            Call CentreMark(mymatrix, myPen1, PictureBox2, e.Graphics, i, j, D)
        Else
            i = CInt(Int(XPictSize - 2 * PlotMargin) / 2)
            ' Zero thickness sits at -MinThk * ScFact, above the bottom edge when there are negative
            ' shims.
            j = CInt(-MinThk * ScFact)
            Call CentreMark(mymatrix, myPen1, PictureBox2, e.Graphics, i, j, D)

            For l = 1 To NumRows - 1
                If IsDBNull(DG(0, l - 1).Value) Then Continue For
                i = CInt(Int(XPictSize - 2 * PlotMargin) / 2)
                ' Continuing the example, 1.5 lands about 260 pixels above the origin, the top of
                ' the plot area, and 0.5 lands near 86.
                j = (DG(0, l - 1).Value - MinThk) * ScFact
                Call Cross(myPen1, PictureBox2, e.Graphics, i, j, D)
            Next
        End If

    End Sub
    Public Sub CentreMark(ByVal myMatrix As Matrix, ByVal MyPen As Pen, ByVal pic As PictureBox, ByVal g As Graphics, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Dr As Integer)

        ' Draws a circle of diameter Dr centred on the point, then crossing lines that reach Dr on
        ' either side.
        g.DrawEllipse(MyPen, New Rectangle(X1 - Dr / 2, Y1 - Dr / 2, Dr, Dr))

        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub
    Public Sub Cross(ByVal MyPen As Pen, ByVal pic As PictureBox, ByVal g As Graphics, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Dr As Integer)

        ' The arms reach Dr from the point in each direction, in whatever transform g currently
        ' has.
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub
    Private Sub BtnDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDraw.Click
        ' Forces Paint to rescale and redraw from the current grid values.
        PictureBox2.Invalidate()
    End Sub
    Private Sub FrHingePinShimDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

    End Sub

End Class
