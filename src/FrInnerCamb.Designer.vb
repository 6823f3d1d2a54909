<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrInnerCamb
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
        Me.FrSuspensionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrSuspensionTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrSuspensionTableAdapter()
        Me.TableAdapterManager = New RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager()
        Me.FrInnerCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrInnerCamberTableAdapter()
        Me.FrInnerCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrInnerCamberDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lblChassisName = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.BtnDraw = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrInnerCamberDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RCCarDataSet
        '
        Me.RCCarDataSet.DataSetName = "RCCarDataSet"
        Me.RCCarDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FrSuspensionBindingSource
        '
        Me.FrSuspensionBindingSource.DataMember = "FrSuspension"
        Me.FrSuspensionBindingSource.DataSource = Me.RCCarDataSet
        '
        'FrSuspensionTableAdapter
        '
        Me.FrSuspensionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ChassisTableAdapter = Nothing
        Me.TableAdapterManager.FrHingePinShimTableAdapter = Nothing
        Me.TableAdapterManager.FrInnerCamberTableAdapter = Me.FrInnerCamberTableAdapter
        Me.TableAdapterManager.FrOuterCamberTableAdapter = Nothing
        Me.TableAdapterManager.FrSuspensionTableAdapter = Me.FrSuspensionTableAdapter
        Me.TableAdapterManager.RrHingePinShimTableAdapter = Nothing
        Me.TableAdapterManager.RrInnerCamberTableAdapter = Nothing
        Me.TableAdapterManager.RrOuterCamberTableAdapter = Nothing
        Me.TableAdapterManager.RrSuspensionTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrInnerCamberTableAdapter
        '
        Me.FrInnerCamberTableAdapter.ClearBeforeFill = True
        '
        'FrInnerCamberBindingSource
        '
        Me.FrInnerCamberBindingSource.DataSource = Me.FrSuspensionBindingSource
        Me.FrInnerCamberBindingSource.DataMember = "FrSuspension_FrInnerCamber"
        '
        'FrInnerCamberDataGridView
        '
        Me.FrInnerCamberDataGridView.AllowUserToResizeColumns = False
        Me.FrInnerCamberDataGridView.AllowUserToResizeRows = False
        Me.FrInnerCamberDataGridView.AutoGenerateColumns = False
        Me.FrInnerCamberDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FrInnerCamberDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FrInnerCamberDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FrInnerCamberDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.FrInnerCamberDataGridView.Location = New System.Drawing.Point(12, 44)
        Me.FrInnerCamberDataGridView.MultiSelect = False
        Me.FrInnerCamberDataGridView.Name = "FrInnerCamberDataGridView"
        Me.FrInnerCamberDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.FrInnerCamberDataGridView.Size = New System.Drawing.Size(227, 150)
        Me.FrInnerCamberDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "HorOffset"
        Me.DataGridViewTextBoxColumn12.HeaderText = "HorOffset"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ToolTipText = "Enter the horizontal offset in millimetres from the Base Point"
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "VertOffset"
        Me.DataGridViewTextBoxColumn13.HeaderText = "VertOffset"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 80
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
        'FrInnerCamb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(407, 246)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.BtnDraw)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblChassisName)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.FrInnerCamberDataGridView)
        Me.Name = "FrInnerCamb"
        Me.Text = "Front Inner Camber Alternate Positions"
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrInnerCamberDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RCCarDataSet As RCCarDataSet
    Friend WithEvents FrSuspensionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrSuspensionTableAdapter As RCCarDataSetTableAdapters.FrSuspensionTableAdapter
    Friend WithEvents TableAdapterManager As RCCarDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FrInnerCamberTableAdapter As RCCarDataSetTableAdapters.FrInnerCamberTableAdapter
    Friend WithEvents FrInnerCamberBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrInnerCamberDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblChassisName As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnDraw As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
