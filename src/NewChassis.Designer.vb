<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewChassis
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.tboxCarWidth = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tboxChassThk = New System.Windows.Forms.TextBox()
        Me.tboxChassWidth = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tboxFrCamb = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tboxFrTDia = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tboxFrTWidth = New System.Windows.Forms.TextBox()
        Me.ChassisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RCCarDataSet = New RCRollCentreV162.RCCarDataSet()
        Me.btnCopyModel = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.tboxChassisName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChassisTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.ChassisTableAdapter()
        Me.TableAdapterManager = New RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager()
        Me.FrSuspensionTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrSuspensionTableAdapter()
        Me.RrSuspensionTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrSuspensionTableAdapter()
        Me.FrSuspensionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrSuspensionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpboxRrSusp = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.tboxRrX1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tboxRrRideHght = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tboxRrCamb = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.tboxRrY1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.tboxRrTWidth = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tboxRrTDia = New System.Windows.Forms.TextBox()
        Me.tboxRrLarm = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tboxRrX2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tboxRrY2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tboxRrLCamblnk = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tboxRrLAxle = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.tboxRrLKing = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.grpboxSusp = New System.Windows.Forms.GroupBox()
        Me.tboxFrX1 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tboxFrRideHght = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tboxFrY1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tboxFrLarm = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.tboxFrX2 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.tboxFrY2 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.tboxFrLCamblnk = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.tboxFrLAxle = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.tboxFrLKing = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.picboxVariables = New System.Windows.Forms.PictureBox()
        Me.cboxCopyChassis = New System.Windows.Forms.ComboBox()
        Me.ckboxHPShim = New System.Windows.Forms.CheckBox()
        Me.ckboxICambLnk = New System.Windows.Forms.CheckBox()
        Me.ckboxOCambLnk = New System.Windows.Forms.CheckBox()
        Me.lblModelCopy = New System.Windows.Forms.Label()
        Me.FrHingePinShimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrHingePinShimTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrHingePinShimTableAdapter()
        Me.FrInnerCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrInnerCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrInnerCamberTableAdapter()
        Me.FrOuterCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrOuterCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrOuterCamberTableAdapter()
        Me.RrInnerCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrInnerCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrInnerCamberTableAdapter()
        Me.RrOuterCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrOuterCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrOuterCamberTableAdapter()
        Me.RrHingePinShimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrHingePinShimTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrHingePinShimTableAdapter()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ChassisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpboxRrSusp.SuspendLayout()
        Me.grpboxSusp.SuspendLayout()
        CType(Me.picboxVariables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrOuterCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrOuterCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.tboxCarWidth)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.tboxChassThk)
        Me.GroupBox1.Controls.Add(Me.tboxChassWidth)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 294)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(199, 102)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Chassis Constants"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(148, 47)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(23, 13)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "mm"
        '
        'tboxCarWidth
        '
        Me.tboxCarWidth.Location = New System.Drawing.Point(85, 20)
        Me.tboxCarWidth.Name = "tboxCarWidth"
        Me.tboxCarWidth.Size = New System.Drawing.Size(57, 20)
        Me.tboxCarWidth.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(148, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "mm"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(148, 73)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 13)
        Me.Label32.TabIndex = 29
        Me.Label32.Text = "mm"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(15, 73)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 13)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "Chass Thk"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(15, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 13)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "CarWidth"
        '
        'tboxChassThk
        '
        Me.tboxChassThk.Location = New System.Drawing.Point(85, 70)
        Me.tboxChassThk.Name = "tboxChassThk"
        Me.tboxChassThk.Size = New System.Drawing.Size(57, 20)
        Me.tboxChassThk.TabIndex = 2
        '
        'tboxChassWidth
        '
        Me.tboxChassWidth.Location = New System.Drawing.Point(85, 44)
        Me.tboxChassWidth.Name = "tboxChassWidth"
        Me.tboxChassWidth.Size = New System.Drawing.Size(57, 20)
        Me.tboxChassWidth.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(15, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 13)
        Me.Label31.TabIndex = 27
        Me.Label31.Text = "ChassWidth"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(136, 50)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 13)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "deg"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(311, 50)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 13)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "mm"
        '
        'tboxFrCamb
        '
        Me.tboxFrCamb.Location = New System.Drawing.Point(73, 47)
        Me.tboxFrCamb.Name = "tboxFrCamb"
        Me.tboxFrCamb.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrCamb.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 50)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 13)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "Camb"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(184, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "Tire Dia"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(310, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "mm"
        '
        'tboxFrTDia
        '
        Me.tboxFrTDia.Location = New System.Drawing.Point(247, 22)
        Me.tboxFrTDia.Name = "tboxFrTDia"
        Me.tboxFrTDia.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrTDia.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(184, 50)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 13)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "Tire Width"
        '
        'tboxFrTWidth
        '
        Me.tboxFrTWidth.AcceptsTab = True
        Me.tboxFrTWidth.Location = New System.Drawing.Point(248, 47)
        Me.tboxFrTWidth.Name = "tboxFrTWidth"
        Me.tboxFrTWidth.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrTWidth.TabIndex = 3
        '
        'ChassisBindingSource
        '
        Me.ChassisBindingSource.DataMember = "Chassis"
        Me.ChassisBindingSource.DataSource = Me.RCCarDataSet
        '
        'RCCarDataSet
        '
        Me.RCCarDataSet.DataSetName = "RCCarDataSet"
        Me.RCCarDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCopyModel
        '
        Me.btnCopyModel.Location = New System.Drawing.Point(12, 51)
        Me.btnCopyModel.Name = "btnCopyModel"
        Me.btnCopyModel.Size = New System.Drawing.Size(100, 43)
        Me.btnCopyModel.TabIndex = 1
        Me.btnCopyModel.Text = "Copy Existing Model Values"
        Me.btnCopyModel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAdd.Location = New System.Drawing.Point(520, 656)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(100, 38)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Save and Exit"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(629, 656)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 37)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'tboxChassisName
        '
        Me.tboxChassisName.Location = New System.Drawing.Point(12, 25)
        Me.tboxChassisName.Name = "tboxChassisName"
        Me.tboxChassisName.Size = New System.Drawing.Size(199, 20)
        Me.tboxChassisName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "New Chassis Model Name"
        '
        'ChassisTableAdapter
        '
        Me.ChassisTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ChassisTableAdapter = Me.ChassisTableAdapter
        Me.TableAdapterManager.FrHingePinShimTableAdapter = Nothing
        Me.TableAdapterManager.FrInnerCamberTableAdapter = Nothing
        Me.TableAdapterManager.FrOuterCamberTableAdapter = Nothing
        Me.TableAdapterManager.FrSuspensionTableAdapter = Nothing
        Me.TableAdapterManager.RrHingePinShimTableAdapter = Nothing
        Me.TableAdapterManager.RrInnerCamberTableAdapter = Nothing
        Me.TableAdapterManager.RrOuterCamberTableAdapter = Nothing
        Me.TableAdapterManager.RrSuspensionTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrSuspensionTableAdapter
        '
        Me.FrSuspensionTableAdapter.ClearBeforeFill = True
        '
        'RrSuspensionTableAdapter
        '
        Me.RrSuspensionTableAdapter.ClearBeforeFill = True
        '
        'FrSuspensionBindingSource
        '
        Me.FrSuspensionBindingSource.DataSource = Me.ChassisBindingSource
        Me.FrSuspensionBindingSource.DataMember = "Chassis_FrSuspension"
        '
        'RrSuspensionBindingSource
        '
        Me.RrSuspensionBindingSource.DataSource = Me.ChassisBindingSource
        Me.RrSuspensionBindingSource.DataMember = "Chassis_RrSuspension"
        '
        'grpboxRrSusp
        '
        Me.grpboxRrSusp.Controls.Add(Me.Label57)
        Me.grpboxRrSusp.Controls.Add(Me.Label61)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrX1)
        Me.grpboxRrSusp.Controls.Add(Me.Label18)
        Me.grpboxRrSusp.Controls.Add(Me.Label2)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrRideHght)
        Me.grpboxRrSusp.Controls.Add(Me.Label60)
        Me.grpboxRrSusp.Controls.Add(Me.Label3)
        Me.grpboxRrSusp.Controls.Add(Me.Label4)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrCamb)
        Me.grpboxRrSusp.Controls.Add(Me.Label5)
        Me.grpboxRrSusp.Controls.Add(Me.Label59)
        Me.grpboxRrSusp.Controls.Add(Me.Label6)
        Me.grpboxRrSusp.Controls.Add(Me.Label58)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrY1)
        Me.grpboxRrSusp.Controls.Add(Me.Label7)
        Me.grpboxRrSusp.Controls.Add(Me.Label56)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrTWidth)
        Me.grpboxRrSusp.Controls.Add(Me.Label8)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrTDia)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrLarm)
        Me.grpboxRrSusp.Controls.Add(Me.Label9)
        Me.grpboxRrSusp.Controls.Add(Me.Label29)
        Me.grpboxRrSusp.Controls.Add(Me.Label10)
        Me.grpboxRrSusp.Controls.Add(Me.Label11)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrX2)
        Me.grpboxRrSusp.Controls.Add(Me.Label12)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrY2)
        Me.grpboxRrSusp.Controls.Add(Me.Label13)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrLCamblnk)
        Me.grpboxRrSusp.Controls.Add(Me.Label36)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrLAxle)
        Me.grpboxRrSusp.Controls.Add(Me.Label37)
        Me.grpboxRrSusp.Controls.Add(Me.Label38)
        Me.grpboxRrSusp.Controls.Add(Me.Label39)
        Me.grpboxRrSusp.Controls.Add(Me.Label40)
        Me.grpboxRrSusp.Controls.Add(Me.tboxRrLKing)
        Me.grpboxRrSusp.Controls.Add(Me.Label41)
        Me.grpboxRrSusp.Controls.Add(Me.Label42)
        Me.grpboxRrSusp.Location = New System.Drawing.Point(378, 405)
        Me.grpboxRrSusp.Name = "grpboxRrSusp"
        Me.grpboxRrSusp.Size = New System.Drawing.Size(351, 245)
        Me.grpboxRrSusp.TabIndex = 8
        Me.grpboxRrSusp.TabStop = False
        Me.grpboxRrSusp.Text = "Rear Suspension Geometry"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(138, 50)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(25, 13)
        Me.Label57.TabIndex = 19
        Me.Label57.Text = "deg"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(311, 50)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(23, 13)
        Me.Label61.TabIndex = 29
        Me.Label61.Text = "mm"
        '
        'tboxRrX1
        '
        Me.tboxRrX1.Location = New System.Drawing.Point(75, 95)
        Me.tboxRrX1.Name = "tboxRrX1"
        Me.tboxRrX1.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrX1.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "Ride Hght"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(185, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Camber Link"
        '
        'tboxRrRideHght
        '
        Me.tboxRrRideHght.Location = New System.Drawing.Point(75, 22)
        Me.tboxRrRideHght.Name = "tboxRrRideHght"
        Me.tboxRrRideHght.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrRideHght.TabIndex = 0
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(184, 25)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(44, 13)
        Me.Label60.TabIndex = 27
        Me.Label60.Text = "Tire Dia"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "King Pin"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Suspension Arm"
        '
        'tboxRrCamb
        '
        Me.tboxRrCamb.Location = New System.Drawing.Point(75, 47)
        Me.tboxRrCamb.Name = "tboxRrCamb"
        Me.tboxRrCamb.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrCamb.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "X1"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(184, 50)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(56, 13)
        Me.Label59.TabIndex = 27
        Me.Label59.Text = "Tire Width"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Y1"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(310, 25)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 13)
        Me.Label58.TabIndex = 29
        Me.Label58.Text = "mm"
        '
        'tboxRrY1
        '
        Me.tboxRrY1.Location = New System.Drawing.Point(75, 121)
        Me.tboxRrY1.Name = "tboxRrY1"
        Me.tboxRrY1.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrY1.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(138, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "mm"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(13, 50)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(34, 13)
        Me.Label56.TabIndex = 15
        Me.Label56.Text = "Camb"
        '
        'tboxRrTWidth
        '
        Me.tboxRrTWidth.AcceptsTab = True
        Me.tboxRrTWidth.Location = New System.Drawing.Point(248, 47)
        Me.tboxRrTWidth.Name = "tboxRrTWidth"
        Me.tboxRrTWidth.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrTWidth.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Larm"
        '
        'tboxRrTDia
        '
        Me.tboxRrTDia.Location = New System.Drawing.Point(247, 22)
        Me.tboxRrTDia.Name = "tboxRrTDia"
        Me.tboxRrTDia.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrTDia.TabIndex = 2
        '
        'tboxRrLarm
        '
        Me.tboxRrLarm.Location = New System.Drawing.Point(75, 147)
        Me.tboxRrLarm.Name = "tboxRrLarm"
        Me.tboxRrLarm.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrLarm.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(138, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "mm"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(138, 124)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 13)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "mm"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(138, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "mm"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(185, 98)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "X2"
        '
        'tboxRrX2
        '
        Me.tboxRrX2.Location = New System.Drawing.Point(248, 95)
        Me.tboxRrX2.Name = "tboxRrX2"
        Me.tboxRrX2.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrX2.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(185, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Y2"
        '
        'tboxRrY2
        '
        Me.tboxRrY2.Location = New System.Drawing.Point(248, 121)
        Me.tboxRrY2.Name = "tboxRrY2"
        Me.tboxRrY2.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrY2.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(184, 150)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "LCambLnk"
        '
        'tboxRrLCamblnk
        '
        Me.tboxRrLCamblnk.Location = New System.Drawing.Point(247, 147)
        Me.tboxRrLCamblnk.Name = "tboxRrLCamblnk"
        Me.tboxRrLCamblnk.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrLCamblnk.TabIndex = 9
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(139, 219)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 13)
        Me.Label36.TabIndex = 25
        Me.Label36.Text = "mm"
        '
        'tboxRrLAxle
        '
        Me.tboxRrLAxle.Location = New System.Drawing.Point(76, 216)
        Me.tboxRrLAxle.Name = "tboxRrLAxle"
        Me.tboxRrLAxle.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrLAxle.TabIndex = 11
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(13, 219)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 13)
        Me.Label37.TabIndex = 23
        Me.Label37.Text = "Laxle"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(311, 98)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(23, 13)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "mm"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(139, 193)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(23, 13)
        Me.Label39.TabIndex = 22
        Me.Label39.Text = "mm"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(311, 124)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 13)
        Me.Label40.TabIndex = 18
        Me.Label40.Text = "mm"
        '
        'tboxRrLKing
        '
        Me.tboxRrLKing.Location = New System.Drawing.Point(76, 186)
        Me.tboxRrLKing.Name = "tboxRrLKing"
        Me.tboxRrLKing.Size = New System.Drawing.Size(57, 20)
        Me.tboxRrLKing.TabIndex = 10
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(310, 150)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(23, 13)
        Me.Label41.TabIndex = 19
        Me.Label41.Text = "mm"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(12, 193)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(33, 13)
        Me.Label42.TabIndex = 20
        Me.Label42.Text = "Lking"
        '
        'grpboxSusp
        '
        Me.grpboxSusp.Controls.Add(Me.Label28)
        Me.grpboxSusp.Controls.Add(Me.Label26)
        Me.grpboxSusp.Controls.Add(Me.tboxFrX1)
        Me.grpboxSusp.Controls.Add(Me.Label20)
        Me.grpboxSusp.Controls.Add(Me.Label35)
        Me.grpboxSusp.Controls.Add(Me.Label23)
        Me.grpboxSusp.Controls.Add(Me.tboxFrRideHght)
        Me.grpboxSusp.Controls.Add(Me.tboxFrCamb)
        Me.grpboxSusp.Controls.Add(Me.Label34)
        Me.grpboxSusp.Controls.Add(Me.Label24)
        Me.grpboxSusp.Controls.Add(Me.Label25)
        Me.grpboxSusp.Controls.Add(Me.Label27)
        Me.grpboxSusp.Controls.Add(Me.Label14)
        Me.grpboxSusp.Controls.Add(Me.tboxFrTWidth)
        Me.grpboxSusp.Controls.Add(Me.tboxFrTDia)
        Me.grpboxSusp.Controls.Add(Me.Label15)
        Me.grpboxSusp.Controls.Add(Me.Label16)
        Me.grpboxSusp.Controls.Add(Me.tboxFrY1)
        Me.grpboxSusp.Controls.Add(Me.Label19)
        Me.grpboxSusp.Controls.Add(Me.Label17)
        Me.grpboxSusp.Controls.Add(Me.tboxFrLarm)
        Me.grpboxSusp.Controls.Add(Me.Label43)
        Me.grpboxSusp.Controls.Add(Me.Label44)
        Me.grpboxSusp.Controls.Add(Me.Label45)
        Me.grpboxSusp.Controls.Add(Me.Label46)
        Me.grpboxSusp.Controls.Add(Me.tboxFrX2)
        Me.grpboxSusp.Controls.Add(Me.Label47)
        Me.grpboxSusp.Controls.Add(Me.tboxFrY2)
        Me.grpboxSusp.Controls.Add(Me.Label48)
        Me.grpboxSusp.Controls.Add(Me.tboxFrLCamblnk)
        Me.grpboxSusp.Controls.Add(Me.Label49)
        Me.grpboxSusp.Controls.Add(Me.tboxFrLAxle)
        Me.grpboxSusp.Controls.Add(Me.Label50)
        Me.grpboxSusp.Controls.Add(Me.Label51)
        Me.grpboxSusp.Controls.Add(Me.Label52)
        Me.grpboxSusp.Controls.Add(Me.Label53)
        Me.grpboxSusp.Controls.Add(Me.tboxFrLKing)
        Me.grpboxSusp.Controls.Add(Me.Label54)
        Me.grpboxSusp.Controls.Add(Me.Label55)
        Me.grpboxSusp.Location = New System.Drawing.Point(12, 405)
        Me.grpboxSusp.Name = "grpboxSusp"
        Me.grpboxSusp.Size = New System.Drawing.Size(351, 245)
        Me.grpboxSusp.TabIndex = 7
        Me.grpboxSusp.TabStop = False
        Me.grpboxSusp.Text = "Front Suspension Geometry"
        '
        'tboxFrX1
        '
        Me.tboxFrX1.Location = New System.Drawing.Point(73, 95)
        Me.tboxFrX1.Name = "tboxFrX1"
        Me.tboxFrX1.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrX1.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 13)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Ride Hght"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(184, 79)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Camber Link"
        '
        'tboxFrRideHght
        '
        Me.tboxFrRideHght.Location = New System.Drawing.Point(73, 22)
        Me.tboxFrRideHght.Name = "tboxFrRideHght"
        Me.tboxFrRideHght.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrRideHght.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(3, 173)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 13)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "King Pin"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 79)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Suspension Arm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 98)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "X1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 124)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Y1"
        '
        'tboxFrY1
        '
        Me.tboxFrY1.Location = New System.Drawing.Point(73, 121)
        Me.tboxFrY1.Name = "tboxFrY1"
        Me.tboxFrY1.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrY1.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(136, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "mm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 149)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Larm"
        '
        'tboxFrLarm
        '
        Me.tboxFrLarm.Location = New System.Drawing.Point(73, 146)
        Me.tboxFrLarm.Name = "tboxFrLarm"
        Me.tboxFrLarm.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrLarm.TabIndex = 6
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(136, 98)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 13)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "mm"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(136, 124)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 13)
        Me.Label44.TabIndex = 9
        Me.Label44.Text = "mm"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(136, 149)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(23, 13)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "mm"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(185, 97)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(20, 13)
        Me.Label46.TabIndex = 11
        Me.Label46.Text = "X2"
        '
        'tboxFrX2
        '
        Me.tboxFrX2.Location = New System.Drawing.Point(248, 94)
        Me.tboxFrX2.Name = "tboxFrX2"
        Me.tboxFrX2.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrX2.TabIndex = 7
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(185, 123)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(20, 13)
        Me.Label47.TabIndex = 13
        Me.Label47.Text = "Y2"
        '
        'tboxFrY2
        '
        Me.tboxFrY2.Location = New System.Drawing.Point(248, 120)
        Me.tboxFrY2.Name = "tboxFrY2"
        Me.tboxFrY2.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrY2.TabIndex = 8
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(184, 149)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(58, 13)
        Me.Label48.TabIndex = 15
        Me.Label48.Text = "LCambLnk"
        '
        'tboxFrLCamblnk
        '
        Me.tboxFrLCamblnk.Location = New System.Drawing.Point(247, 146)
        Me.tboxFrLCamblnk.Name = "tboxFrLCamblnk"
        Me.tboxFrLCamblnk.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrLCamblnk.TabIndex = 9
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(136, 213)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(23, 13)
        Me.Label49.TabIndex = 25
        Me.Label49.Text = "mm"
        '
        'tboxFrLAxle
        '
        Me.tboxFrLAxle.Location = New System.Drawing.Point(73, 210)
        Me.tboxFrLAxle.Name = "tboxFrLAxle"
        Me.tboxFrLAxle.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrLAxle.TabIndex = 11
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 213)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(32, 13)
        Me.Label50.TabIndex = 23
        Me.Label50.Text = "Laxle"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(311, 97)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(23, 13)
        Me.Label51.TabIndex = 17
        Me.Label51.Text = "mm"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(136, 191)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(23, 13)
        Me.Label52.TabIndex = 22
        Me.Label52.Text = "mm"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(311, 123)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(23, 13)
        Me.Label53.TabIndex = 18
        Me.Label53.Text = "mm"
        '
        'tboxFrLKing
        '
        Me.tboxFrLKing.Location = New System.Drawing.Point(73, 184)
        Me.tboxFrLKing.Name = "tboxFrLKing"
        Me.tboxFrLKing.Size = New System.Drawing.Size(57, 20)
        Me.tboxFrLKing.TabIndex = 10
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(310, 149)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(23, 13)
        Me.Label54.TabIndex = 19
        Me.Label54.Text = "mm"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(9, 191)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(33, 13)
        Me.Label55.TabIndex = 20
        Me.Label55.Text = "Lking"
        '
        'picboxVariables
        '
        Me.picboxVariables.BackColor = System.Drawing.SystemColors.Window
        Me.picboxVariables.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picboxVariables.Image = My.Resources.Resources.Variables2
        Me.picboxVariables.Location = New System.Drawing.Point(226, 9)
        Me.picboxVariables.Name = "picboxVariables"
        Me.picboxVariables.Size = New System.Drawing.Size(503, 387)
        Me.picboxVariables.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picboxVariables.TabIndex = 39
        Me.picboxVariables.TabStop = False
        '
        'cboxCopyChassis
        '
        Me.cboxCopyChassis.DataSource = Me.ChassisBindingSource
        Me.cboxCopyChassis.DisplayMember = "ChassisName"
        Me.cboxCopyChassis.Enabled = False
        Me.cboxCopyChassis.FormattingEnabled = True
        Me.cboxCopyChassis.Location = New System.Drawing.Point(12, 112)
        Me.cboxCopyChassis.Name = "cboxCopyChassis"
        Me.cboxCopyChassis.Size = New System.Drawing.Size(199, 21)
        Me.cboxCopyChassis.TabIndex = 2
        Me.cboxCopyChassis.ValueMember = "ChassisID"
        Me.cboxCopyChassis.Visible = False
        '
        'ckboxHPShim
        '
        Me.ckboxHPShim.AutoSize = True
        Me.ckboxHPShim.Location = New System.Drawing.Point(12, 139)
        Me.ckboxHPShim.Name = "ckboxHPShim"
        Me.ckboxHPShim.Size = New System.Drawing.Size(130, 17)
        Me.ckboxHPShim.TabIndex = 3
        Me.ckboxHPShim.Text = "Copy Hinge Pin Shims"
        Me.ckboxHPShim.UseVisualStyleBackColor = True
        Me.ckboxHPShim.Visible = False
        '
        'ckboxICambLnk
        '
        Me.ckboxICambLnk.AutoSize = True
        Me.ckboxICambLnk.Location = New System.Drawing.Point(12, 162)
        Me.ckboxICambLnk.Name = "ckboxICambLnk"
        Me.ckboxICambLnk.Size = New System.Drawing.Size(184, 17)
        Me.ckboxICambLnk.TabIndex = 4
        Me.ckboxICambLnk.Text = "Copy Inner Camber Link Positions"
        Me.ckboxICambLnk.UseVisualStyleBackColor = True
        Me.ckboxICambLnk.Visible = False
        '
        'ckboxOCambLnk
        '
        Me.ckboxOCambLnk.AutoSize = True
        Me.ckboxOCambLnk.Location = New System.Drawing.Point(12, 185)
        Me.ckboxOCambLnk.Name = "ckboxOCambLnk"
        Me.ckboxOCambLnk.Size = New System.Drawing.Size(186, 17)
        Me.ckboxOCambLnk.TabIndex = 5
        Me.ckboxOCambLnk.Text = "Copy Outer Camber Link Positions"
        Me.ckboxOCambLnk.UseVisualStyleBackColor = True
        Me.ckboxOCambLnk.Visible = False
        '
        'lblModelCopy
        '
        Me.lblModelCopy.AutoSize = True
        Me.lblModelCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelCopy.Location = New System.Drawing.Point(12, 96)
        Me.lblModelCopy.Name = "lblModelCopy"
        Me.lblModelCopy.Size = New System.Drawing.Size(128, 13)
        Me.lblModelCopy.TabIndex = 44
        Me.lblModelCopy.Text = "Select Model to Copy"
        Me.lblModelCopy.Visible = False
        '
        'FrHingePinShimBindingSource
        '
        Me.FrHingePinShimBindingSource.DataSource = Me.FrSuspensionBindingSource
        Me.FrHingePinShimBindingSource.DataMember = "FrSuspension_FrHingePinShim"
        '
        'FrHingePinShimTableAdapter
        '
        Me.FrHingePinShimTableAdapter.ClearBeforeFill = True
        '
        'FrInnerCamberBindingSource
        '
        Me.FrInnerCamberBindingSource.DataSource = Me.FrSuspensionBindingSource
        Me.FrInnerCamberBindingSource.DataMember = "FrSuspension_FrInnerCamber"
        '
        'FrInnerCamberTableAdapter
        '
        Me.FrInnerCamberTableAdapter.ClearBeforeFill = True
        '
        'FrOuterCamberBindingSource
        '
        Me.FrOuterCamberBindingSource.DataSource = Me.FrSuspensionBindingSource
        Me.FrOuterCamberBindingSource.DataMember = "FrSuspension_FrOuterCamber"
        '
        'FrOuterCamberTableAdapter
        '
        Me.FrOuterCamberTableAdapter.ClearBeforeFill = True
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
        'RrOuterCamberBindingSource
        '
        Me.RrOuterCamberBindingSource.DataSource = Me.RrSuspensionBindingSource
        Me.RrOuterCamberBindingSource.DataMember = "RrSuspension_RrOuterCamber"
        '
        'RrOuterCamberTableAdapter
        '
        Me.RrOuterCamberTableAdapter.ClearBeforeFill = True
        '
        'RrHingePinShimBindingSource
        '
        Me.RrHingePinShimBindingSource.DataMember = "RrHingePinShim"
        Me.RrHingePinShimBindingSource.DataSource = Me.RCCarDataSet
        '
        'RrHingePinShimTableAdapter
        '
        Me.RrHingePinShimTableAdapter.ClearBeforeFill = True
        '
        'NewChassis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(741, 705)
        Me.Controls.Add(Me.lblModelCopy)
        Me.Controls.Add(Me.ckboxOCambLnk)
        Me.Controls.Add(Me.ckboxICambLnk)
        Me.Controls.Add(Me.ckboxHPShim)
        Me.Controls.Add(Me.cboxCopyChassis)
        Me.Controls.Add(Me.picboxVariables)
        Me.Controls.Add(Me.grpboxRrSusp)
        Me.Controls.Add(Me.grpboxSusp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tboxChassisName)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnCopyModel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "NewChassis"
        Me.Text = "Create a New Chassis Model"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ChassisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpboxRrSusp.ResumeLayout(False)
        Me.grpboxRrSusp.PerformLayout()
        Me.grpboxSusp.ResumeLayout(False)
        Me.grpboxSusp.PerformLayout()
        CType(Me.picboxVariables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrOuterCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrOuterCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tboxCarWidth As System.Windows.Forms.TextBox
    Friend WithEvents tboxFrCamb As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tboxFrTDia As System.Windows.Forms.TextBox
    Friend WithEvents tboxChassThk As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tboxChassWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents tboxFrTWidth As System.Windows.Forms.TextBox
    Friend WithEvents btnCopyModel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tboxChassisName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RCCarDataSet As RCRollCentreV162.RCCarDataSet
    Friend WithEvents ChassisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChassisTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.ChassisTableAdapter
    Friend WithEvents TableAdapterManager As RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FrSuspensionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrSuspensionTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.FrSuspensionTableAdapter
    Friend WithEvents RrSuspensionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RrSuspensionTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.RrSuspensionTableAdapter
    Friend WithEvents grpboxRrSusp As System.Windows.Forms.GroupBox
    Friend WithEvents tboxRrX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tboxRrRideHght As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tboxRrY1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tboxRrLarm As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tboxRrX2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tboxRrY2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tboxRrLCamblnk As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tboxRrLAxle As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents tboxRrLKing As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents grpboxSusp As System.Windows.Forms.GroupBox
    Friend WithEvents tboxFrX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents tboxFrRideHght As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tboxFrY1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tboxFrLarm As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents tboxFrX2 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents tboxFrY2 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents tboxFrLCamblnk As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents tboxFrLAxle As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents tboxFrLKing As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents picboxVariables As System.Windows.Forms.PictureBox
    Friend WithEvents cboxCopyChassis As System.Windows.Forms.ComboBox
    Friend WithEvents ckboxHPShim As System.Windows.Forms.CheckBox
    Friend WithEvents ckboxICambLnk As System.Windows.Forms.CheckBox
    Friend WithEvents ckboxOCambLnk As System.Windows.Forms.CheckBox
    Friend WithEvents lblModelCopy As System.Windows.Forms.Label
    Friend WithEvents FrHingePinShimBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrHingePinShimTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.FrHingePinShimTableAdapter
    Friend WithEvents FrInnerCamberBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrInnerCamberTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.FrInnerCamberTableAdapter
    Friend WithEvents FrOuterCamberBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrOuterCamberTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.FrOuterCamberTableAdapter
    Friend WithEvents RrInnerCamberBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RrInnerCamberTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.RrInnerCamberTableAdapter
    Friend WithEvents RrOuterCamberBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RrOuterCamberTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.RrOuterCamberTableAdapter
    Friend WithEvents RrHingePinShimBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RrHingePinShimTableAdapter As RCRollCentreV162.RCCarDataSetTableAdapters.RrHingePinShimTableAdapter
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents tboxRrCamb As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tboxRrTWidth As System.Windows.Forms.TextBox
    Friend WithEvents tboxRrTDia As System.Windows.Forms.TextBox
End Class
