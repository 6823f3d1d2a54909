Public Class FrOuterCamb
    Const D As Integer = 10
    Dim myPen1 As New Pen(Color.Black)
    Dim myPen2 As New Pen(Color.Black)
    Dim myPen3 As New Pen(Color.Black)
    Dim XFormSize As Integer
    Dim YFormSize As Integer
    Dim XPictSize As Integer
    Dim YPictSize As Integer
    Dim ScFact As Integer
    Private Sub FrOuterCamb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FrOuterCamberTableAdapter.Fill(Me.RCCarDataSet.FrOuterCamber)
        Me.FrSuspensionTableAdapter.Fill(Me.RCCarDataSet.FrSuspension)
        lblChassisName.Text = "Front Outer Camber Link Positions" & " for " & Main.cboxChassisName.Text
        Dim MyCurrentSuspID As Integer

        MyCurrentSuspID = Main.FrSuspensionBindingSource.Current("SuspID")

        Dim RowIndex As Integer = 0
        FrSuspensionBindingSource.MoveFirst()
        Dim curRecord As RCCarDataSet.FrSuspensionRow = RCCarDataSet.FrSuspension(RowIndex)
        ' Walks this form's suspension list to the row Main has selected, so the child
        ' FrOuterCamberBindingSource shows only that suspension's camber rows. That SuspID must
        ' exist here, and the binding order must match the table row order.
        While curRecord.SuspID <> MyCurrentSuspID
            FrSuspensionBindingSource.MoveNext()
            RowIndex += 1
            curRecord = RCCarDataSet.FrSuspension(RowIndex)
        End While
        ' Under Mono a grid binds its columns to the fields of the list it is given, so it is
        ' given its binding source here, after Fill, and not in InitializeComponent.
        Me.FrOuterCamberDataGridView.DataSource = Me.FrOuterCamberBindingSource
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim NumRows As Integer
        NumRows = Me.FrOuterCamberBindingSource.Count
        ' Seven bound rows or fewer are saved. More are refused and the form stays open.
        If NumRows > 7 Then
            MsgBox("You have exceeded the maximum number" + Chr(13) + "of Outer Camber Link Pivot positions allowed.!!!!" + Chr(13) + "Only 7 alternate positions are permitted." + Chr(13) + "Please delete the additional rows.", vbOKOnly, "Data Error")
            Exit Sub
        End If
        If Me.Validate Then
            ' The Validate method fires the Validating and Validated events 
            ' for the control with the focus and then the DataGridView control.
            Me.Validate()
            ' The grid's empty new row, when it is current, is dropped rather than stored.
            If Me.FrOuterCamberDataGridView.CurrentRow.IsNewRow Then Me.FrOuterCamberBindingSource.CancelEdit()
            ' Commits the pending grid edit so UpdateAll sees it.
            Me.FrOuterCamberBindingSource.EndEdit()
            ' Main refills its own copy afterwards so it sees the saved rows.
            Me.TableAdapterManager.UpdateAll(Me.RCCarDataSet)
            Main.FrOuterCamberTableAdapter.Fill(Main.RCCarDataSet.FrOuterCamber)
        Else
            ' The Validate method can return a Boolean value that you can check
            ' to make sure that all validation criteria are met before attempting
            ' to commit it to the database.
            MessageBox.Show(Me, "Validation errors occurred.", "Save", _
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Marks the current row so that SelectedRows(0) is the row removed. The removal reaches
        ' the database only through Save and Exit.
        FrOuterCamberDataGridView.CurrentRow.Selected = True

        Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete the selected row?", "Delete Outer Camber Row?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, MessageBoxOptions.DefaultDesktopOnly, False)
        ' The grid's empty new row holds no position, so there is nothing to remove there.
        If result = vbYes And Not FrOuterCamberDataGridView.CurrentRow.IsNewRow Then
            Try
                ' Removed through the grid's binding source, which under Mono is what deletes the bound row.
                FrOuterCamberBindingSource.RemoveAt(FrOuterCamberDataGridView.SelectedRows(0).Index)
            Catch ex As Exception
                MessageBox.Show("Problem when deleting folder: " + ex.Message)
            End Try
        End If
        PictureBox2.Invalidate()
    End Sub
    Private Sub PictureBox2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        Const Dr As Integer = 10
        Dim X As Single
        Dim Y As Single
        ' Starting at zero keeps the reference point (0, 0) inside the plotted range.
        Dim MinX As Single = 0
        Dim MinY As Single = 0
        Dim MaxX As Single = 0
        Dim MaxY As Single = 0

        XPictSize = PictureBox2.Width
        YPictSize = PictureBox2.Height
        Dim RowCount As Integer
        RowCount = FrOuterCamberDataGridView.RowCount
        Dim g As Graphics = e.Graphics

        ' Plot margin of a tenth of the width on each side, 15 pixels for the 150-pixel box.
        Dim Offset As Integer = Int(0.1 * XPictSize)
        Dim Rowi As Integer
        Dim XScFact As Double
        Dim YScFact As Double
        Dim XPos As Integer
        Dim YPos As Integer

        If RowCount > 1 Then   'find minimum and maximum values of X and Y coords
            ' The grid's RowCount includes its empty new-entry row, hence RowCount - 1.
            For Rowi = 1 To RowCount - 1     'look at all rows of sapreadsheet except last one, which should be empty
                ' A row with an empty offset is not plotted.
                If IsDBNull(FrOuterCamberDataGridView.Item(0, Rowi - 1).Value) OrElse IsDBNull(FrOuterCamberDataGridView.Item(1, Rowi - 1).Value) Then Continue For
                X = FrOuterCamberDataGridView.Item(0, Rowi - 1).Value
                If X < MinX Then
                    MinX = X
                End If
                If X > MaxX Then
                    MaxX = X
                End If
                Y = FrOuterCamberDataGridView.Item(1, Rowi - 1).Value
                If Y < MinY Then
                    MinY = Y
                End If
                If Y > MaxY Then
                    MaxY = Y
                End If
            Next

            ' Both extremes equal zero only when every value is zero. A range of 1 then prevents
            ' dividing by zero below.
            If MinX = MaxX And MinX = 0 Then
                MaxX = 1
            End If

            If MinY = MaxY And MinY = 0 Then
                MaxY = 1
            End If

        End If    ' ScFact is an integer. Thus the pix/mm factor can either make the movement over the largest range feature
        ' either hit both sides of the picture box nicely or get clipped. To minimise the latter then
        ' the ScFact is calulated on the smallest range feature
        ' unless that feature is zero i.e. there is no movement in X or Y.
        ' If both range features are zero then no movement is identified/plotted. Just a cross at picture centre.

        If RowCount <= 1 Then
            ScFact = 1
        Else
            ' Pixels per mm over the drawable area. A 150-pixel box gives Offset 15 and 120 usable
            ' pixels. X from -2 to 4 mm gives 120 / 6 = 20 and Y from 0 to 3 mm gives 40. The
            ' smaller value, 20, is kept so neither axis is clipped. Assigning it to the Integer
            ' ScFact rounds it.
            XScFact = (XPictSize - 2 * Offset) / (MaxX - MinX)     'this defines the pixels/mm. 
            YScFact = (YPictSize - 2 * Offset) / (MaxY - MinY)
            If XScFact > YScFact Then
                ScFact = YScFact
            Else
                ScFact = XScFact
            End If
        End If


        ' Set the Transform property: origin near the bottom-left corner, Y axis pointing upwards.
        Dim XOrigin As Integer = Offset
        Dim YOrigin As Integer = YPictSize - Offset
        Dim Matrix1 As System.Drawing.Drawing2D.Matrix
        ' Flips the Y axis and moves the origin to the Offset margin at the bottom-left, so larger
        ' vertical offsets plot higher.
        Matrix1 = New Drawing2D.Matrix(1.0F, 0.0F, 0.0F, -1.0F, XOrigin, YOrigin)
        g.Transform = Matrix1
        myPen1.Width = 1

        If RowCount <= 1 Then                                'cross at centre of picture box if no movement or only one point to draw
            ' For a 150-pixel box, (150 - 30) / 2 = 60, which lands at the box centre once the
            ' transform adds Offset.
            XPos = Int(XPictSize - 2 * Offset) / 2
            YPos = Int(YPictSize - 2 * Offset) / 2
            CentreMark(myPen1, PictureBox2, e.Graphics, XPos, YPos, Dr)
        Else

            ' The reference position sits MinX and MinY away from the lower-left corner of the
            ' drawable area.
            XPos = (0 - MinX) * ScFact      'distance from lhs pixel to start of drawing in pixels
            YPos = (0 - MinY) * ScFact
            CentreMark(myPen1, PictureBox2, e.Graphics, XPos, YPos, Dr)
            For Rowi = 1 To RowCount - 1    'loop for all rows except last which should be empty
                If IsDBNull(FrOuterCamberDataGridView.Item(0, Rowi - 1).Value) OrElse IsDBNull(FrOuterCamberDataGridView.Item(1, Rowi - 1).Value) Then Continue For
                XPos = (FrOuterCamberDataGridView.Item(0, Rowi - 1).Value - MinX) * ScFact
                YPos = (FrOuterCamberDataGridView.Item(1, Rowi - 1).Value - MinY) * ScFact
                Cross(myPen1, PictureBox2, e.Graphics, XPos, YPos, Dr)
            Next
        End If
    End Sub

    Sub CentreMark(ByVal MyPen As Pen, ByVal pic As System.Windows.Forms.PictureBox, ByVal g As Graphics, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Dr As Integer)
        g.DrawEllipse(MyPen, New Rectangle(X1 - Dr / 2, Y1 - Dr / 2, Dr, Dr))
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub

    Sub Cross(ByVal MyPen As Pen, ByVal pic As System.Windows.Forms.PictureBox, ByVal g As Graphics, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Dr As Integer)
        g.DrawLine(MyPen, X1, Y1 - Dr, X1, Y1 + Dr)
        g.DrawLine(MyPen, X1 - Dr, Y1, X1 + Dr, Y1)
    End Sub

    Private Sub BtnDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDraw.Click
        PictureBox2.Invalidate()
    End Sub

    Private Sub FrOuterCamberDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles FrOuterCamberDataGridView.CellValidating
        Dim dataGridView1 As DataGridView = FrOuterCamberDataGridView
        ' Leaving one offset cell fills an empty partner cell with 0, so the plot never reads a
        ' blank value.
        If e.ColumnIndex = 1 Then
            If dataGridView1(e.ColumnIndex - 1, e.RowIndex).FormattedValue = "" Then
                dataGridView1(e.ColumnIndex - 1, e.RowIndex).Value = 0
            End If
        End If

        If e.ColumnIndex = 0 Then
            If dataGridView1(e.ColumnIndex + 1, e.RowIndex).FormattedValue = "" Then
                dataGridView1(e.ColumnIndex + 1, e.RowIndex).Value = 0
            End If
        End If
        PictureBox2.Invalidate()
    End Sub

    ''' <summary>
    ''' Having a handler suppresses the grid's default dialog for values that fail to convert.
    ''' </summary>
    Private Sub FrOuterCamberDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles FrOuterCamberDataGridView.DataError

    End Sub
End Class
