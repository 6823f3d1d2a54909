<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RrHingePinShim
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
        Me.components = New System.ComponentModel.Container
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblChassisName = New System.Windows.Forms.Label
        Me.BtnDraw = New System.Windows.Forms.Button
        Me.RrHingePinShimDataGridView = New System.Windows.Forms.DataGridView
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.RCCarDataSet = New RCRollCentreV162.RCCarDataSet
        Me.RrSuspensionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrSuspensionTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrSuspensionTableAdapter
        Me.TableAdapterManager = New RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager
        Me.RrHingePinShimTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrHingePinShimTableAdapter
        Me.RrHingePinShimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShimThkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.RrHingePinShimDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.btnAdd.Location = New System.Drawing.Point(173, 205)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 34)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Save and Exit"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(248, 205)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 34)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Exit without Saving"
        Me.btnCancel.UseVisualStyleBackColor = True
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
        'BtnDraw
        '
        Me.BtnDraw.Location = New System.Drawing.Point(248, 15)
        Me.BtnDraw.Name = "BtnDraw"
        Me.BtnDraw.Size = New System.Drawing.Size(75, 23)
        Me.BtnDraw.TabIndex = 8
        Me.BtnDraw.Text = "ReDraw"
        Me.BtnDraw.UseVisualStyleBackColor = True
        '
        'RrHingePinShimDataGridView
        '
        Me.RrHingePinShimDataGridView.AutoGenerateColumns = False
        Me.RrHingePinShimDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RrHingePinShimDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RrHingePinShimDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ShimThkDataGridViewTextBoxColumn})
        Me.RrHingePinShimDataGridView.Location = New System.Drawing.Point(15, 44)
        Me.RrHingePinShimDataGridView.Name = "RrHingePinShimDataGridView"
        Me.RrHingePinShimDataGridView.Size = New System.Drawing.Size(152, 150)
        Me.RrHingePinShimDataGridView.TabIndex = 9
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(173, 44)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'RCCarDataSet
        '
        Me.RCCarDataSet.DataSetName = "RCCarDataSet"
        Me.RCCarDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.RrHingePinShimTableAdapter = Me.RrHingePinShimTableAdapter
        Me.TableAdapterManager.RrInnerCamberTableAdapter = Nothing
        Me.TableAdapterManager.RrOuterCamberTableAdapter = Nothing
        Me.TableAdapterManager.RrSuspensionTableAdapter = Me.RrSuspensionTableAdapter
        Me.TableAdapterManager.UpdateOrder = RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RrHingePinShimTableAdapter
        '
        Me.RrHingePinShimTableAdapter.ClearBeforeFill = True
        '
        'RrHingePinShimBindingSource
        '
        Me.RrHingePinShimBindingSource.DataSource = Me.RrSuspensionBindingSource
        Me.RrHingePinShimBindingSource.DataMember = "RrSuspension_RrHingePinShim"
        '
        'ShimThkDataGridViewTextBoxColumn
        '
        Me.ShimThkDataGridViewTextBoxColumn.DataPropertyName = "ShimThk"
        Me.ShimThkDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.ShimThkDataGridViewTextBoxColumn.HeaderText = "ShimThk"
        Me.ShimThkDataGridViewTextBoxColumn.Name = "ShimThkDataGridViewTextBoxColumn"
        '
        'RrHingePinShim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 259)
        Me.Controls.Add(Me.RrHingePinShimDataGridView)
        Me.Controls.Add(Me.BtnDraw)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblChassisName)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Name = "RrHingePinShim"
        Me.Text = "Rear Hinge Pin Shims"
        CType(Me.RrHingePinShimDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblChassisName As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnDraw As System.Windows.Forms.Button
    Friend WithEvents RrHingePinShimDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RCCarDataSet As RCRollCentreV162.RCCarDataSet
    Friend WithEvents RrSuspensionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RrSuspensionTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.RrSuspensionTableAdapter
    Friend WithEvents TableAdapterManager As RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RrHingePinShimTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.RrHingePinShimTableAdapter
    Friend WithEvents RrHingePinShimBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShimThkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
