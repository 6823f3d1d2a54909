<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RRrInnerCamb
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RCCarDataSet = New RCRollCentreV162.RCCarDataSet()
        Me.RrInnerCamberDataGridView = New System.Windows.Forms.DataGridView()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lblChassisName = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.BtnDraw = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.RrSuspensionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrSuspensionTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrSuspensionTableAdapter()
        Me.TableAdapterManager = New RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager()
        Me.RrInnerCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrInnerCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrInnerCamberTableAdapter()
        Me.HorOffsetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VertOffsetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrInnerCamberDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RCCarDataSet
        '
        Me.RCCarDataSet.DataSetName = "RCCarDataSet"
        Me.RCCarDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RrInnerCamberDataGridView
        '
        Me.RrInnerCamberDataGridView.AllowUserToResizeColumns = False
        Me.RrInnerCamberDataGridView.AllowUserToResizeRows = False
        Me.RrInnerCamberDataGridView.AutoGenerateColumns = False
        Me.RrInnerCamberDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RrInnerCamberDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RrInnerCamberDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RrInnerCamberDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HorOffsetDataGridViewTextBoxColumn, Me.VertOffsetDataGridViewTextBoxColumn})
        Me.RrInnerCamberDataGridView.Location = New System.Drawing.Point(12, 44)
        Me.RrInnerCamberDataGridView.MultiSelect = False
        Me.RrInnerCamberDataGridView.Name = "RrInnerCamberDataGridView"
        Me.RrInnerCamberDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.RrInnerCamberDataGridView.Size = New System.Drawing.Size(227, 150)
        Me.RrInnerCamberDataGridView.TabIndex = 2
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(12, 211)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(245, 205)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 34)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Save and Exit"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblChassisName
        '
        Me.lblChassisName.AutoSize = True
        Me.lblChassisName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChassisName.Location = New System.Drawing.Point(12, 18)
        Me.lblChassisName.Name = "lblChassisName"
        Me.lblChassisName.Size = New System.Drawing.Size(45, 13)
        Me.lblChassisName.TabIndex = 6
        Me.lblChassisName.Text = "Label1"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(245, 44)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'BtnDraw
        '
        Me.BtnDraw.Location = New System.Drawing.Point(320, 15)
        Me.BtnDraw.Name = "BtnDraw"
        Me.BtnDraw.Size = New System.Drawing.Size(75, 23)
        Me.BtnDraw.TabIndex = 8
        Me.BtnDraw.Text = "ReDraw"
        Me.BtnDraw.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(320, 205)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 34)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "Exit without Saving"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'RrSuspensionBindingSource
        '
        Me.RrSuspensionBindingSource.DataMember = "RrSuspension"
        Me.RrSuspensionBindingSource.DataSource = Me.RCCarDataSet
        '
        'RrSuspensionTableAdapter
        '
        Me.RrSuspensionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ChassisTableAdapter = Nothing
        Me.TableAdapterManager.FrHingePinShimTableAdapter = Nothing
        Me.TableAdapterManager.FrInnerCamberTableAdapter = Nothing
        Me.TableAdapterManager.FrOuterCamberTableAdapter = Nothing
        Me.TableAdapterManager.FrSuspensionTableAdapter = Nothing
        Me.TableAdapterManager.RrHingePinShimTableAdapter = Nothing
        Me.TableAdapterManager.RrInnerCamberTableAdapter = Me.RrInnerCamberTableAdapter
        Me.TableAdapterManager.RrOuterCamberTableAdapter = Nothing
        Me.TableAdapterManager.RrSuspensionTableAdapter = Me.RrSuspensionTableAdapter
        Me.TableAdapterManager.UpdateOrder = RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RrInnerCamberBindingSource
        '
        Me.RrInnerCamberBindingSource.DataSource = Me.RrSuspensionBindingSource
        Me.RrInnerCamberBindingSource.DataMember = "RrSuspension_RrInnerCamber"
        '
        'RrInnerCamberTableAdapter
        '
        Me.RrInnerCamberTableAdapter.ClearBeforeFill = True
        '
        'HorOffsetDataGridViewTextBoxColumn
        '
        Me.HorOffsetDataGridViewTextBoxColumn.DataPropertyName = "HorOffset"
        Me.HorOffsetDataGridViewTextBoxColumn.HeaderText = "HorOffset"
        Me.HorOffsetDataGridViewTextBoxColumn.Name = "HorOffsetDataGridViewTextBoxColumn"
        Me.HorOffsetDataGridViewTextBoxColumn.Width = 80
        '
        'VertOffsetDataGridViewTextBoxColumn
        '
        Me.VertOffsetDataGridViewTextBoxColumn.DataPropertyName = "VertOffset"
        Me.VertOffsetDataGridViewTextBoxColumn.HeaderText = "VertOffset"
        Me.VertOffsetDataGridViewTextBoxColumn.Name = "VertOffsetDataGridViewTextBoxColumn"
        Me.VertOffsetDataGridViewTextBoxColumn.Width = 80
        '
        'RRrInnerCamb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 259)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.BtnDraw)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblChassisName)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.RrInnerCamberDataGridView)
        Me.Name = "RRrInnerCamb"
        Me.Text = "Rear Inner Camber Alternate Positions"
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrInnerCamberDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RCCarDataSet As RCRollCentreV162.RCCarDataSet
    Friend WithEvents RrInnerCamberDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblChassisName As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnDraw As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents RrSuspensionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RrSuspensionTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.RrSuspensionTableAdapter
    Friend WithEvents TableAdapterManager As RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RrInnerCamberTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.RrInnerCamberTableAdapter
    Friend WithEvents RrInnerCamberBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HorOffsetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VertOffsetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
