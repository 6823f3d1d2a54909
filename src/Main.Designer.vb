Imports System.ComponentModel
Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.tctrlMain = New System.Windows.Forms.TabControl()
        Me.TabModel = New System.Windows.Forms.TabPage()
        Me.btnDeleteModel = New System.Windows.Forms.Button()
        Me.cboxChassisName = New System.Windows.Forms.ComboBox()
        Me.ChassisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RCCarDataSet = New RCRollCentreV162.RCCarDataSet()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.grpboxChass = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.tboxCarWidth = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tboxChassThk = New System.Windows.Forms.TextBox()
        Me.tboxChassWidth = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.picboxModel = New System.Windows.Forms.PictureBox()
        Me.btnVariable = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnModel = New System.Windows.Forms.Button()
        Me.grpboxSusp = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.btnOuter = New System.Windows.Forms.Button()
        Me.btnInner = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btnHPShim = New System.Windows.Forms.Button()
        Me.rbtnRear = New System.Windows.Forms.RadioButton()
        Me.tboxX1 = New System.Windows.Forms.TextBox()
        Me.SuspensionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.rbtnFront = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tboxCamb = New System.Windows.Forms.TextBox()
        Me.tboxTDia = New System.Windows.Forms.TextBox()
        Me.tboxTWidth = New System.Windows.Forms.TextBox()
        Me.tboxRideHght = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tboxY1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tboxLarm = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tboxX2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tboxY2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tboxLCamblnk = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tboxLAxle = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tboxLKing = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TabRollCentre = New System.Windows.Forms.TabPage()
        Me.btnSetupNotes = New System.Windows.Forms.Button()
        Me.btnSaveSetup = New System.Windows.Forms.Button()
        Me.btnLoadSetup = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbtnRrDown = New System.Windows.Forms.RadioButton()
        Me.rbtnRrUp = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbtnFrUp = New System.Windows.Forms.RadioButton()
        Me.rbtnFrDown = New System.Windows.Forms.RadioButton()
        Me.tboxRrCamber = New System.Windows.Forms.TextBox()
        Me.tboxFrCamber = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.tboxRrTWidth = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.tboxFrTWidth = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.hsbarRear = New System.Windows.Forms.HScrollBar()
        Me.hsbarFront = New System.Windows.Forms.HScrollBar()
        Me.btnRrAnimate = New System.Windows.Forms.Button()
        Me.btnFrAnimate = New System.Windows.Forms.Button()
        Me.tboxRrArmAngle = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.tboxFrArmAngle = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.tboxRrTDia = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.tboxRrRHght = New System.Windows.Forms.TextBox()
        Me.tboxFrTDia = New System.Windows.Forms.TextBox()
        Me.tboxFrRHght = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblRrCGain = New System.Windows.Forms.Label()
        Me.lblFrCGain = New System.Windows.Forms.Label()
        Me.RrRollCentre = New System.Windows.Forms.Label()
        Me.FrRollCentre = New System.Windows.Forms.Label()
        Me.cboxChassisNameSht2 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.picboxRear = New System.Windows.Forms.PictureBox()
        Me.picboxFront = New System.Windows.Forms.PictureBox()
        Me.RrSuspensionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrSuspensionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SuspID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChassisTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.ChassisTableAdapter()
        Me.TableAdapterManager = New RCRollCentreV162.RCCarDataSetTableAdapters.TableAdapterManager()
        Me.FrSuspensionTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrSuspensionTableAdapter()
        Me.RrSuspensionTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrSuspensionTableAdapter()
        Me.FrHingePinShimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrHingePinShimTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrHingePinShimTableAdapter()
        Me.FrInnerCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrInnerCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrInnerCamberTableAdapter()
        Me.FrOuterCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrOuterCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.FrOuterCamberTableAdapter()
        Me.RrHingePinShimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrHingePinShimTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrHingePinShimTableAdapter()
        Me.RrInnerCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrInnerCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrInnerCamberTableAdapter()
        Me.RrOuterCamberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RrOuterCamberTableAdapter = New RCRollCentreV162.RCCarDataSetTableAdapters.RrOuterCamberTableAdapter()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.tctrlMain.SuspendLayout()
        Me.TabModel.SuspendLayout()
        CType(Me.ChassisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpboxChass.SuspendLayout()
        CType(Me.picboxModel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpboxSusp.SuspendLayout()
        CType(Me.SuspensionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabRollCentre.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picboxRear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrOuterCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RrOuterCamberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'tctrlMain
        '
        Me.tctrlMain.Controls.Add(Me.TabModel)
        Me.tctrlMain.Controls.Add(Me.TabRollCentre)
        Me.tctrlMain.Location = New System.Drawing.Point(5, 28)
        Me.tctrlMain.Name = "tctrlMain"
        Me.tctrlMain.SelectedIndex = 0
        Me.tctrlMain.Size = New System.Drawing.Size(989, 602)
        Me.tctrlMain.TabIndex = 0
        '
        'TabModel
        '
        Me.TabModel.AutoScroll = True
        Me.TabModel.Controls.Add(Me.btnDeleteModel)
        Me.TabModel.Controls.Add(Me.cboxChassisName)
        Me.TabModel.Controls.Add(Me.btnNew)
        Me.TabModel.Controls.Add(Me.btnSave)
        Me.TabModel.Controls.Add(Me.Label39)
        Me.TabModel.Controls.Add(Me.grpboxChass)
        Me.TabModel.Controls.Add(Me.picboxModel)
        Me.TabModel.Controls.Add(Me.btnVariable)
        Me.TabModel.Controls.Add(Me.Label29)
        Me.TabModel.Controls.Add(Me.btnModel)
        Me.TabModel.Controls.Add(Me.grpboxSusp)
        Me.TabModel.Location = New System.Drawing.Point(4, 22)
        Me.TabModel.Name = "TabModel"
        Me.TabModel.Padding = New System.Windows.Forms.Padding(3)
        Me.TabModel.Size = New System.Drawing.Size(981, 576)
        Me.TabModel.TabIndex = 0
        Me.TabModel.Text = "Model"
        Me.TabModel.UseVisualStyleBackColor = True
        '
        'btnDeleteModel
        '
        Me.btnDeleteModel.Location = New System.Drawing.Point(395, 21)
        Me.btnDeleteModel.Name = "btnDeleteModel"
        Me.btnDeleteModel.Size = New System.Drawing.Size(75, 40)
        Me.btnDeleteModel.TabIndex = 38
        Me.btnDeleteModel.TabStop = False
        Me.btnDeleteModel.Text = "Delete Model"
        Me.btnDeleteModel.UseVisualStyleBackColor = True
        '
        'cboxChassisName
        '
        Me.cboxChassisName.DataSource = Me.ChassisBindingSource
        Me.cboxChassisName.DisplayMember = "ChassisName"
        Me.cboxChassisName.Location = New System.Drawing.Point(13, 32)
        Me.cboxChassisName.Name = "cboxChassisName"
        Me.cboxChassisName.Size = New System.Drawing.Size(190, 21)
        Me.cboxChassisName.TabIndex = 0
        Me.cboxChassisName.ValueMember = "ChassisID"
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
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(233, 21)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 40)
        Me.btnNew.TabIndex = 1
        Me.btnNew.TabStop = False
        Me.btnNew.Text = "New Model"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(314, 21)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 40)
        Me.btnSave.TabIndex = 2
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "Save/Upate Model"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 13)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 13)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "Car Model"
        '
        'grpboxChass
        '
        Me.grpboxChass.Controls.Add(Me.Label33)
        Me.grpboxChass.Controls.Add(Me.tboxCarWidth)
        Me.grpboxChass.Controls.Add(Me.Label32)
        Me.grpboxChass.Controls.Add(Me.Label22)
        Me.grpboxChass.Controls.Add(Me.Label30)
        Me.grpboxChass.Controls.Add(Me.tboxChassThk)
        Me.grpboxChass.Controls.Add(Me.tboxChassWidth)
        Me.grpboxChass.Controls.Add(Me.Label31)
        Me.grpboxChass.Controls.Add(Me.Label21)
        Me.grpboxChass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpboxChass.Location = New System.Drawing.Point(13, 72)
        Me.grpboxChass.Name = "grpboxChass"
        Me.grpboxChass.Size = New System.Drawing.Size(374, 77)
        Me.grpboxChass.TabIndex = 2
        Me.grpboxChass.TabStop = False
        Me.grpboxChass.Text = "Chassis Constants"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(148, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(23, 13)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "mm"
        '
        'tboxCarWidth
        '
        Me.tboxCarWidth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChassisBindingSource, "CarWidth", True))
        Me.tboxCarWidth.Location = New System.Drawing.Point(278, 31)
        Me.tboxCarWidth.Name = "tboxCarWidth"
        Me.tboxCarWidth.Size = New System.Drawing.Size(57, 20)
        Me.tboxCarWidth.TabIndex = 3
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(148, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 13)
        Me.Label32.TabIndex = 29
        Me.Label32.Text = "mm"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(341, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "mm"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(15, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 13)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "Chass Thk"
        '
        'tboxChassThk
        '
        Me.tboxChassThk.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChassisBindingSource, "ChassisThk", True))
        Me.tboxChassThk.Location = New System.Drawing.Point(85, 45)
        Me.tboxChassThk.Name = "tboxChassThk"
        Me.tboxChassThk.Size = New System.Drawing.Size(57, 20)
        Me.tboxChassThk.TabIndex = 1
        '
        'tboxChassWidth
        '
        Me.tboxChassWidth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChassisBindingSource, "ChassisWidth", True))
        Me.tboxChassWidth.Location = New System.Drawing.Point(85, 19)
        Me.tboxChassWidth.Name = "tboxChassWidth"
        Me.tboxChassWidth.Size = New System.Drawing.Size(57, 20)
        Me.tboxChassWidth.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(15, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 13)
        Me.Label31.TabIndex = 27
        Me.Label31.Text = "ChassWidth"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(208, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(54, 13)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "Car Width"
        '
        'picboxModel
        '
        Me.picboxModel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.picboxModel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picboxModel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picboxModel.Image = CType(resources.GetObject("picboxModel.Image"), System.Drawing.Image)
        Me.picboxModel.InitialImage = CType(resources.GetObject("picboxModel.InitialImage"), System.Drawing.Image)
        Me.picboxModel.Location = New System.Drawing.Point(411, 110)
        Me.picboxModel.Name = "picboxModel"
        Me.picboxModel.Size = New System.Drawing.Size(550, 422)
        Me.picboxModel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picboxModel.TabIndex = 0
        Me.picboxModel.TabStop = False
        '
        'btnVariable
        '
        Me.btnVariable.Location = New System.Drawing.Point(590, 72)
        Me.btnVariable.Name = "btnVariable"
        Me.btnVariable.Size = New System.Drawing.Size(88, 32)
        Me.btnVariable.TabIndex = 31
        Me.btnVariable.TabStop = False
        Me.btnVariable.Text = "Variables"
        Me.btnVariable.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(608, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(140, 13)
        Me.Label29.TabIndex = 32
        Me.Label29.Text = "Choose what to Display"
        '
        'btnModel
        '
        Me.btnModel.Location = New System.Drawing.Point(684, 72)
        Me.btnModel.Name = "btnModel"
        Me.btnModel.Size = New System.Drawing.Size(88, 32)
        Me.btnModel.TabIndex = 31
        Me.btnModel.TabStop = False
        Me.btnModel.Text = "Model"
        Me.btnModel.UseVisualStyleBackColor = True
        '
        'grpboxSusp
        '
        Me.grpboxSusp.Controls.Add(Me.Label28)
        Me.grpboxSusp.Controls.Add(Me.btnOuter)
        Me.grpboxSusp.Controls.Add(Me.btnInner)
        Me.grpboxSusp.Controls.Add(Me.Label26)
        Me.grpboxSusp.Controls.Add(Me.btnHPShim)
        Me.grpboxSusp.Controls.Add(Me.rbtnRear)
        Me.grpboxSusp.Controls.Add(Me.tboxX1)
        Me.grpboxSusp.Controls.Add(Me.Label27)
        Me.grpboxSusp.Controls.Add(Me.Label23)
        Me.grpboxSusp.Controls.Add(Me.rbtnFront)
        Me.grpboxSusp.Controls.Add(Me.Label20)
        Me.grpboxSusp.Controls.Add(Me.Label35)
        Me.grpboxSusp.Controls.Add(Me.tboxCamb)
        Me.grpboxSusp.Controls.Add(Me.tboxTDia)
        Me.grpboxSusp.Controls.Add(Me.tboxTWidth)
        Me.grpboxSusp.Controls.Add(Me.tboxRideHght)
        Me.grpboxSusp.Controls.Add(Me.Label25)
        Me.grpboxSusp.Controls.Add(Me.Label34)
        Me.grpboxSusp.Controls.Add(Me.Label1)
        Me.grpboxSusp.Controls.Add(Me.Label2)
        Me.grpboxSusp.Controls.Add(Me.Label24)
        Me.grpboxSusp.Controls.Add(Me.Label3)
        Me.grpboxSusp.Controls.Add(Me.tboxY1)
        Me.grpboxSusp.Controls.Add(Me.Label19)
        Me.grpboxSusp.Controls.Add(Me.Label4)
        Me.grpboxSusp.Controls.Add(Me.tboxLarm)
        Me.grpboxSusp.Controls.Add(Me.Label5)
        Me.grpboxSusp.Controls.Add(Me.Label6)
        Me.grpboxSusp.Controls.Add(Me.Label7)
        Me.grpboxSusp.Controls.Add(Me.Label13)
        Me.grpboxSusp.Controls.Add(Me.tboxX2)
        Me.grpboxSusp.Controls.Add(Me.Label12)
        Me.grpboxSusp.Controls.Add(Me.tboxY2)
        Me.grpboxSusp.Controls.Add(Me.Label11)
        Me.grpboxSusp.Controls.Add(Me.tboxLCamblnk)
        Me.grpboxSusp.Controls.Add(Me.Label16)
        Me.grpboxSusp.Controls.Add(Me.tboxLAxle)
        Me.grpboxSusp.Controls.Add(Me.Label17)
        Me.grpboxSusp.Controls.Add(Me.Label10)
        Me.grpboxSusp.Controls.Add(Me.Label14)
        Me.grpboxSusp.Controls.Add(Me.Label9)
        Me.grpboxSusp.Controls.Add(Me.tboxLKing)
        Me.grpboxSusp.Controls.Add(Me.Label8)
        Me.grpboxSusp.Controls.Add(Me.Label15)
        Me.grpboxSusp.Location = New System.Drawing.Point(13, 165)
        Me.grpboxSusp.Name = "grpboxSusp"
        Me.grpboxSusp.Size = New System.Drawing.Size(374, 391)
        Me.grpboxSusp.TabIndex = 3
        Me.grpboxSusp.TabStop = False
        Me.grpboxSusp.Text = "Suspension Geometry"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(146, 57)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 13)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "deg"
        '
        'btnOuter
        '
        Me.btnOuter.Location = New System.Drawing.Point(278, 269)
        Me.btnOuter.Name = "btnOuter"
        Me.btnOuter.Size = New System.Drawing.Size(75, 48)
        Me.btnOuter.TabIndex = 43
        Me.btnOuter.TabStop = False
        Me.btnOuter.Text = "Alternate Outer Positions"
        Me.btnOuter.UseVisualStyleBackColor = True
        '
        'btnInner
        '
        Me.btnInner.Location = New System.Drawing.Point(198, 270)
        Me.btnInner.Name = "btnInner"
        Me.btnInner.Size = New System.Drawing.Size(75, 47)
        Me.btnInner.TabIndex = 42
        Me.btnInner.TabStop = False
        Me.btnInner.Text = "Alternate Inner Positions"
        Me.btnInner.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(148, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 13)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "mm"
        '
        'btnHPShim
        '
        Me.btnHPShim.Location = New System.Drawing.Point(198, 195)
        Me.btnHPShim.Name = "btnHPShim"
        Me.btnHPShim.Size = New System.Drawing.Size(75, 23)
        Me.btnHPShim.TabIndex = 41
        Me.btnHPShim.TabStop = False
        Me.btnHPShim.Text = "Shims"
        Me.btnHPShim.UseVisualStyleBackColor = True
        '
        'rbtnRear
        '
        Me.rbtnRear.AutoSize = True
        Me.rbtnRear.Location = New System.Drawing.Point(218, 54)
        Me.rbtnRear.Name = "rbtnRear"
        Me.rbtnRear.Size = New System.Drawing.Size(106, 17)
        Me.rbtnRear.TabIndex = 40
        Me.rbtnRear.Text = "Rear Suspension"
        Me.rbtnRear.UseVisualStyleBackColor = True
        '
        'tboxX1
        '
        Me.tboxX1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "X1", True))
        Me.tboxX1.Location = New System.Drawing.Point(85, 166)
        Me.tboxX1.Name = "tboxX1"
        Me.tboxX1.Size = New System.Drawing.Size(57, 20)
        Me.tboxX1.TabIndex = 4
        '
        'SuspensionBindingSource
        '
        Me.SuspensionBindingSource.DataSource = Me.ChassisBindingSource
        Me.SuspensionBindingSource.DataMember = "Chassis_FrSuspension"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(15, 57)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 13)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "Camb"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(15, 109)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "Tire Dia"
        '
        'rbtnFront
        '
        Me.rbtnFront.AutoSize = True
        Me.rbtnFront.Location = New System.Drawing.Point(218, 31)
        Me.rbtnFront.Name = "rbtnFront"
        Me.rbtnFront.Size = New System.Drawing.Size(107, 17)
        Me.rbtnFront.TabIndex = 39
        Me.rbtnFront.Text = "Front Suspension"
        Me.rbtnFront.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(15, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 13)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Ride Hght"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(22, 224)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Camber Link"
        '
        'tboxCamb
        '
        Me.tboxCamb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "Camber", True))
        Me.tboxCamb.Location = New System.Drawing.Point(85, 54)
        Me.tboxCamb.Name = "tboxCamb"
        Me.tboxCamb.Size = New System.Drawing.Size(57, 20)
        Me.tboxCamb.TabIndex = 1
        '
        'tboxTDia
        '
        Me.tboxTDia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "TireDia", True))
        Me.tboxTDia.Location = New System.Drawing.Point(85, 106)
        Me.tboxTDia.Name = "tboxTDia"
        Me.tboxTDia.Size = New System.Drawing.Size(57, 20)
        Me.tboxTDia.TabIndex = 3
        '
        'tboxTWidth
        '
        Me.tboxTWidth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "TireWidth", True))
        Me.tboxTWidth.Location = New System.Drawing.Point(85, 80)
        Me.tboxTWidth.Name = "tboxTWidth"
        Me.tboxTWidth.Size = New System.Drawing.Size(57, 20)
        Me.tboxTWidth.TabIndex = 2
        '
        'tboxRideHght
        '
        Me.tboxRideHght.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "RideHght", True))
        Me.tboxRideHght.Location = New System.Drawing.Point(85, 28)
        Me.tboxRideHght.Name = "tboxRideHght"
        Me.tboxRideHght.Size = New System.Drawing.Size(57, 20)
        Me.tboxRideHght.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(148, 109)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "mm"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(21, 317)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 13)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "King Pin"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Suspension Arm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 169)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "X1"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(15, 83)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 13)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "Tire Width"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 195)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Y1"
        '
        'tboxY1
        '
        Me.tboxY1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "Y1", True))
        Me.tboxY1.Location = New System.Drawing.Point(85, 192)
        Me.tboxY1.Name = "tboxY1"
        Me.tboxY1.Size = New System.Drawing.Size(57, 20)
        Me.tboxY1.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(148, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "mm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(215, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Larm"
        '
        'tboxLarm
        '
        Me.tboxLarm.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "Larm", True))
        Me.tboxLarm.Location = New System.Drawing.Point(278, 166)
        Me.tboxLarm.Name = "tboxLarm"
        Me.tboxLarm.Size = New System.Drawing.Size(57, 20)
        Me.tboxLarm.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(148, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "mm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(148, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "mm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(341, 169)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "mm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(22, 243)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "X2"
        '
        'tboxX2
        '
        Me.tboxX2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "X2", True))
        Me.tboxX2.Location = New System.Drawing.Point(85, 240)
        Me.tboxX2.Name = "tboxX2"
        Me.tboxX2.Size = New System.Drawing.Size(57, 20)
        Me.tboxX2.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(22, 269)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Y2"
        '
        'tboxY2
        '
        Me.tboxY2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "Y2", True))
        Me.tboxY2.Location = New System.Drawing.Point(85, 266)
        Me.tboxY2.Name = "tboxY2"
        Me.tboxY2.Size = New System.Drawing.Size(57, 20)
        Me.tboxY2.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(215, 243)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "LCambLnk"
        '
        'tboxLCamblnk
        '
        Me.tboxLCamblnk.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "LCambLnk", True))
        Me.tboxLCamblnk.Location = New System.Drawing.Point(278, 240)
        Me.tboxLCamblnk.Name = "tboxLCamblnk"
        Me.tboxLCamblnk.Size = New System.Drawing.Size(57, 20)
        Me.tboxLCamblnk.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(148, 361)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "mm"
        '
        'tboxLAxle
        '
        Me.tboxLAxle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "Laxle", True))
        Me.tboxLAxle.Location = New System.Drawing.Point(85, 358)
        Me.tboxLAxle.Name = "tboxLAxle"
        Me.tboxLAxle.Size = New System.Drawing.Size(57, 20)
        Me.tboxLAxle.TabIndex = 11
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(22, 361)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 13)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "Laxle"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(148, 243)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "mm"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(148, 335)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "mm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(148, 269)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "mm"
        '
        'tboxLKing
        '
        Me.tboxLKing.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SuspensionBindingSource, "LKing", True))
        Me.tboxLKing.Location = New System.Drawing.Point(85, 328)
        Me.tboxLKing.Name = "tboxLKing"
        Me.tboxLKing.Size = New System.Drawing.Size(57, 20)
        Me.tboxLKing.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(341, 243)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(21, 335)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Lking"
        '
        'TabRollCentre
        '
        Me.TabRollCentre.BackColor = System.Drawing.Color.Transparent
        Me.TabRollCentre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabRollCentre.Controls.Add(Me.btnSetupNotes)
        Me.TabRollCentre.Controls.Add(Me.btnSaveSetup)
        Me.TabRollCentre.Controls.Add(Me.btnLoadSetup)
        Me.TabRollCentre.Controls.Add(Me.GroupBox2)
        Me.TabRollCentre.Controls.Add(Me.GroupBox1)
        Me.TabRollCentre.Controls.Add(Me.tboxRrCamber)
        Me.TabRollCentre.Controls.Add(Me.tboxFrCamber)
        Me.TabRollCentre.Controls.Add(Me.Label61)
        Me.TabRollCentre.Controls.Add(Me.Label53)
        Me.TabRollCentre.Controls.Add(Me.Label60)
        Me.TabRollCentre.Controls.Add(Me.Label52)
        Me.TabRollCentre.Controls.Add(Me.Label59)
        Me.TabRollCentre.Controls.Add(Me.Label51)
        Me.TabRollCentre.Controls.Add(Me.tboxRrTWidth)
        Me.TabRollCentre.Controls.Add(Me.Label58)
        Me.TabRollCentre.Controls.Add(Me.tboxFrTWidth)
        Me.TabRollCentre.Controls.Add(Me.Label50)
        Me.TabRollCentre.Controls.Add(Me.Label62)
        Me.TabRollCentre.Controls.Add(Me.Label49)
        Me.TabRollCentre.Controls.Add(Me.hsbarRear)
        Me.TabRollCentre.Controls.Add(Me.hsbarFront)
        Me.TabRollCentre.Controls.Add(Me.btnRrAnimate)
        Me.TabRollCentre.Controls.Add(Me.btnFrAnimate)
        Me.TabRollCentre.Controls.Add(Me.tboxRrArmAngle)
        Me.TabRollCentre.Controls.Add(Me.Label48)
        Me.TabRollCentre.Controls.Add(Me.Label47)
        Me.TabRollCentre.Controls.Add(Me.Label57)
        Me.TabRollCentre.Controls.Add(Me.tboxFrArmAngle)
        Me.TabRollCentre.Controls.Add(Me.Label56)
        Me.TabRollCentre.Controls.Add(Me.Label46)
        Me.TabRollCentre.Controls.Add(Me.Label55)
        Me.TabRollCentre.Controls.Add(Me.Label45)
        Me.TabRollCentre.Controls.Add(Me.Label54)
        Me.TabRollCentre.Controls.Add(Me.Label44)
        Me.TabRollCentre.Controls.Add(Me.tboxRrTDia)
        Me.TabRollCentre.Controls.Add(Me.Label43)
        Me.TabRollCentre.Controls.Add(Me.tboxRrRHght)
        Me.TabRollCentre.Controls.Add(Me.tboxFrTDia)
        Me.TabRollCentre.Controls.Add(Me.tboxFrRHght)
        Me.TabRollCentre.Controls.Add(Me.Label42)
        Me.TabRollCentre.Controls.Add(Me.Label38)
        Me.TabRollCentre.Controls.Add(Me.Label41)
        Me.TabRollCentre.Controls.Add(Me.Label40)
        Me.TabRollCentre.Controls.Add(Me.lblRrCGain)
        Me.TabRollCentre.Controls.Add(Me.lblFrCGain)
        Me.TabRollCentre.Controls.Add(Me.RrRollCentre)
        Me.TabRollCentre.Controls.Add(Me.FrRollCentre)
        Me.TabRollCentre.Controls.Add(Me.cboxChassisNameSht2)
        Me.TabRollCentre.Controls.Add(Me.Label37)
        Me.TabRollCentre.Controls.Add(Me.Label36)
        Me.TabRollCentre.Controls.Add(Me.Label18)
        Me.TabRollCentre.Controls.Add(Me.picboxRear)
        Me.TabRollCentre.Controls.Add(Me.picboxFront)
        Me.TabRollCentre.Location = New System.Drawing.Point(4, 22)
        Me.TabRollCentre.Name = "TabRollCentre"
        Me.TabRollCentre.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRollCentre.Size = New System.Drawing.Size(981, 576)
        Me.TabRollCentre.TabIndex = 1
        Me.TabRollCentre.Text = "Setup"
        Me.TabRollCentre.UseVisualStyleBackColor = True
        '
        'btnSetupNotes
        '
        Me.btnSetupNotes.Location = New System.Drawing.Point(898, 472)
        Me.btnSetupNotes.Name = "btnSetupNotes"
        Me.btnSetupNotes.Size = New System.Drawing.Size(75, 52)
        Me.btnSetupNotes.TabIndex = 67
        Me.btnSetupNotes.Text = "Setup Notes"
        Me.btnSetupNotes.UseVisualStyleBackColor = True
        '
        'btnSaveSetup
        '
        Me.btnSaveSetup.Location = New System.Drawing.Point(898, 534)
        Me.btnSaveSetup.Name = "btnSaveSetup"
        Me.btnSaveSetup.Size = New System.Drawing.Size(75, 36)
        Me.btnSaveSetup.TabIndex = 66
        Me.btnSaveSetup.Text = "Save Setup"
        Me.btnSaveSetup.UseVisualStyleBackColor = True
        '
        'btnLoadSetup
        '
        Me.btnLoadSetup.Location = New System.Drawing.Point(817, 534)
        Me.btnLoadSetup.Name = "btnLoadSetup"
        Me.btnLoadSetup.Size = New System.Drawing.Size(75, 36)
        Me.btnLoadSetup.TabIndex = 65
        Me.btnLoadSetup.Text = "Load Setup"
        Me.btnLoadSetup.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbtnRrDown)
        Me.GroupBox2.Controls.Add(Me.rbtnRrUp)
        Me.GroupBox2.Location = New System.Drawing.Point(826, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(125, 56)
        Me.GroupBox2.TabIndex = 64
        Me.GroupBox2.TabStop = False
        '
        'rbtnRrDown
        '
        Me.rbtnRrDown.AutoSize = True
        Me.rbtnRrDown.Checked = True
        Me.rbtnRrDown.Location = New System.Drawing.Point(6, 11)
        Me.rbtnRrDown.Name = "rbtnRrDown"
        Me.rbtnRrDown.Size = New System.Drawing.Size(113, 17)
        Me.rbtnRrDown.TabIndex = 1
        Me.rbtnRrDown.TabStop = True
        Me.rbtnRrDown.Text = "Roll Chassis Down"
        Me.rbtnRrDown.UseVisualStyleBackColor = True
        '
        'rbtnRrUp
        '
        Me.rbtnRrUp.AutoSize = True
        Me.rbtnRrUp.Location = New System.Drawing.Point(6, 34)
        Me.rbtnRrUp.Name = "rbtnRrUp"
        Me.rbtnRrUp.Size = New System.Drawing.Size(99, 17)
        Me.rbtnRrUp.TabIndex = 2
        Me.rbtnRrUp.Text = "Roll Chassis Up"
        Me.rbtnRrUp.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbtnFrUp)
        Me.GroupBox1.Controls.Add(Me.rbtnFrDown)
        Me.GroupBox1.Location = New System.Drawing.Point(347, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(125, 56)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        '
        'rbtnFrUp
        '
        Me.rbtnFrUp.AutoSize = True
        Me.rbtnFrUp.Location = New System.Drawing.Point(12, 33)
        Me.rbtnFrUp.Name = "rbtnFrUp"
        Me.rbtnFrUp.Size = New System.Drawing.Size(99, 17)
        Me.rbtnFrUp.TabIndex = 2
        Me.rbtnFrUp.Text = "Roll Chassis Up"
        Me.rbtnFrUp.UseVisualStyleBackColor = True
        '
        'rbtnFrDown
        '
        Me.rbtnFrDown.AutoSize = True
        Me.rbtnFrDown.Checked = True
        Me.rbtnFrDown.Location = New System.Drawing.Point(12, 11)
        Me.rbtnFrDown.Name = "rbtnFrDown"
        Me.rbtnFrDown.Size = New System.Drawing.Size(113, 17)
        Me.rbtnFrDown.TabIndex = 1
        Me.rbtnFrDown.TabStop = True
        Me.rbtnFrDown.Text = "Roll Chassis Down"
        Me.rbtnFrDown.UseVisualStyleBackColor = True
        '
        'tboxRrCamber
        '
        Me.tboxRrCamber.Location = New System.Drawing.Point(584, 481)
        Me.tboxRrCamber.Name = "tboxRrCamber"
        Me.tboxRrCamber.Size = New System.Drawing.Size(66, 20)
        Me.tboxRrCamber.TabIndex = 7
        '
        'tboxFrCamber
        '
        Me.tboxFrCamber.Location = New System.Drawing.Point(97, 481)
        Me.tboxFrCamber.Name = "tboxFrCamber"
        Me.tboxFrCamber.Size = New System.Drawing.Size(66, 20)
        Me.tboxFrCamber.TabIndex = 2
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(523, 484)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(43, 13)
        Me.Label61.TabIndex = 62
        Me.Label61.Text = "Camber"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(36, 484)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(43, 13)
        Me.Label53.TabIndex = 62
        Me.Label53.Text = "Camber"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(656, 537)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 13)
        Me.Label60.TabIndex = 61
        Me.Label60.Text = "mm"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(169, 537)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(23, 13)
        Me.Label52.TabIndex = 61
        Me.Label52.Text = "mm"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(656, 511)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(23, 13)
        Me.Label59.TabIndex = 60
        Me.Label59.Text = "mm"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(169, 511)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(23, 13)
        Me.Label51.TabIndex = 60
        Me.Label51.Text = "mm"
        '
        'tboxRrTWidth
        '
        Me.tboxRrTWidth.Location = New System.Drawing.Point(584, 534)
        Me.tboxRrTWidth.Name = "tboxRrTWidth"
        Me.tboxRrTWidth.Size = New System.Drawing.Size(66, 20)
        Me.tboxRrTWidth.TabIndex = 9
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(522, 537)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(56, 13)
        Me.Label58.TabIndex = 58
        Me.Label58.Text = "Tire Width"
        '
        'tboxFrTWidth
        '
        Me.tboxFrTWidth.Location = New System.Drawing.Point(97, 534)
        Me.tboxFrTWidth.Name = "tboxFrTWidth"
        Me.tboxFrTWidth.Size = New System.Drawing.Size(66, 20)
        Me.tboxFrTWidth.TabIndex = 4
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(35, 537)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(56, 13)
        Me.Label50.TabIndex = 58
        Me.Label50.Text = "Tire Width"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(733, 53)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(87, 13)
        Me.Label62.TabIndex = 57
        Me.Label62.Text = "Animation Speed"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(254, 53)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(87, 13)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "Animation Speed"
        '
        'hsbarRear
        '
        Me.hsbarRear.Location = New System.Drawing.Point(722, 71)
        Me.hsbarRear.Maximum = 1000
        Me.hsbarRear.Minimum = 10
        Me.hsbarRear.Name = "hsbarRear"
        Me.hsbarRear.Size = New System.Drawing.Size(112, 17)
        Me.hsbarRear.TabIndex = 56
        Me.hsbarRear.Value = 10
        '
        'hsbarFront
        '
        Me.hsbarFront.Location = New System.Drawing.Point(234, 71)
        Me.hsbarFront.Maximum = 1000
        Me.hsbarFront.Minimum = 10
        Me.hsbarFront.Name = "hsbarFront"
        Me.hsbarFront.Size = New System.Drawing.Size(112, 17)
        Me.hsbarFront.TabIndex = 56
        Me.hsbarFront.Value = 10
        '
        'btnRrAnimate
        '
        Me.btnRrAnimate.Location = New System.Drawing.Point(742, 18)
        Me.btnRrAnimate.Name = "btnRrAnimate"
        Me.btnRrAnimate.Size = New System.Drawing.Size(75, 28)
        Me.btnRrAnimate.TabIndex = 52
        Me.btnRrAnimate.TabStop = False
        Me.btnRrAnimate.Text = "Animate"
        Me.btnRrAnimate.UseVisualStyleBackColor = True
        '
        'btnFrAnimate
        '
        Me.btnFrAnimate.Location = New System.Drawing.Point(257, 18)
        Me.btnFrAnimate.Name = "btnFrAnimate"
        Me.btnFrAnimate.Size = New System.Drawing.Size(75, 28)
        Me.btnFrAnimate.TabIndex = 52
        Me.btnFrAnimate.TabStop = False
        Me.btnFrAnimate.Text = "Animate"
        Me.btnFrAnimate.UseVisualStyleBackColor = True
        '
        'tboxRrArmAngle
        '
        Me.tboxRrArmAngle.Location = New System.Drawing.Point(745, 487)
        Me.tboxRrArmAngle.Name = "tboxRrArmAngle"
        Me.tboxRrArmAngle.Size = New System.Drawing.Size(26, 20)
        Me.tboxRrArmAngle.TabIndex = 10
        Me.tboxRrArmAngle.Text = "5"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(777, 488)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(89, 13)
        Me.Label48.TabIndex = 50
        Me.Label48.Text = "deg armovement)"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(289, 496)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(89, 13)
        Me.Label47.TabIndex = 49
        Me.Label47.Text = "deg armovement)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(656, 484)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(25, 13)
        Me.Label57.TabIndex = 47
        Me.Label57.Text = "deg"
        '
        'tboxFrArmAngle
        '
        Me.tboxFrArmAngle.Location = New System.Drawing.Point(257, 495)
        Me.tboxFrArmAngle.Name = "tboxFrArmAngle"
        Me.tboxFrArmAngle.Size = New System.Drawing.Size(26, 20)
        Me.tboxFrArmAngle.TabIndex = 5
        Me.tboxFrArmAngle.Text = "5"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(656, 457)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 13)
        Me.Label56.TabIndex = 46
        Me.Label56.Text = "mm"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(169, 484)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 13)
        Me.Label46.TabIndex = 47
        Me.Label46.Text = "deg"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(523, 511)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(44, 13)
        Me.Label55.TabIndex = 45
        Me.Label55.Text = "Tire Dia"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(169, 457)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(23, 13)
        Me.Label45.TabIndex = 46
        Me.Label45.Text = "mm"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(523, 457)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(55, 13)
        Me.Label54.TabIndex = 44
        Me.Label54.Text = "Ride Hght"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(36, 511)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(44, 13)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Tire Dia"
        '
        'tboxRrTDia
        '
        Me.tboxRrTDia.Location = New System.Drawing.Point(584, 508)
        Me.tboxRrTDia.Name = "tboxRrTDia"
        Me.tboxRrTDia.Size = New System.Drawing.Size(66, 20)
        Me.tboxRrTDia.TabIndex = 8
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(36, 457)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(55, 13)
        Me.Label43.TabIndex = 44
        Me.Label43.Text = "Ride Hght"
        '
        'tboxRrRHght
        '
        Me.tboxRrRHght.Location = New System.Drawing.Point(584, 454)
        Me.tboxRrRHght.Name = "tboxRrRHght"
        Me.tboxRrRHght.Size = New System.Drawing.Size(66, 20)
        Me.tboxRrRHght.TabIndex = 6
        '
        'tboxFrTDia
        '
        Me.tboxFrTDia.Location = New System.Drawing.Point(97, 508)
        Me.tboxFrTDia.Name = "tboxFrTDia"
        Me.tboxFrTDia.Size = New System.Drawing.Size(66, 20)
        Me.tboxFrTDia.TabIndex = 3
        '
        'tboxFrRHght
        '
        Me.tboxFrRHght.Location = New System.Drawing.Point(97, 454)
        Me.tboxFrRHght.Name = "tboxFrRHght"
        Me.tboxFrRHght.Size = New System.Drawing.Size(66, 20)
        Me.tboxFrRHght.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(719, 488)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(22, 13)
        Me.Label42.TabIndex = 41
        Me.Label42.Text = "(for"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(229, 496)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 13)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "(for"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(522, 53)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 20)
        Me.Label41.TabIndex = 39
        Me.Label41.Text = "Rear Setup" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(36, 73)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(195, 15)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "(Click to select link positions)"
        '
        'lblRrCGain
        '
        Me.lblRrCGain.AutoSize = True
        Me.lblRrCGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRrCGain.Location = New System.Drawing.Point(719, 472)
        Me.lblRrCGain.Name = "lblRrCGain"
        Me.lblRrCGain.Size = New System.Drawing.Size(98, 16)
        Me.lblRrCGain.TabIndex = 37
        Me.lblRrCGain.Text = "Camber Gain"
        '
        'lblFrCGain
        '
        Me.lblFrCGain.AutoSize = True
        Me.lblFrCGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrCGain.Location = New System.Drawing.Point(229, 480)
        Me.lblFrCGain.Name = "lblFrCGain"
        Me.lblFrCGain.Size = New System.Drawing.Size(98, 16)
        Me.lblFrCGain.TabIndex = 36
        Me.lblFrCGain.Text = "Camber Gain"
        '
        'RrRollCentre
        '
        Me.RrRollCentre.AutoSize = True
        Me.RrRollCentre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RrRollCentre.Location = New System.Drawing.Point(719, 454)
        Me.RrRollCentre.Name = "RrRollCentre"
        Me.RrRollCentre.Size = New System.Drawing.Size(128, 16)
        Me.RrRollCentre.TabIndex = 35
        Me.RrRollCentre.Text = "Static Roll Centre"
        '
        'FrRollCentre
        '
        Me.FrRollCentre.AutoSize = True
        Me.FrRollCentre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrRollCentre.Location = New System.Drawing.Point(228, 458)
        Me.FrRollCentre.Name = "FrRollCentre"
        Me.FrRollCentre.Size = New System.Drawing.Size(128, 16)
        Me.FrRollCentre.TabIndex = 34
        Me.FrRollCentre.Text = "Static Roll Centre"
        '
        'cboxChassisNameSht2
        '
        Me.cboxChassisNameSht2.DataSource = Me.ChassisBindingSource
        Me.cboxChassisNameSht2.DisplayMember = "ChassisName"
        Me.cboxChassisNameSht2.FormattingEnabled = True
        Me.cboxChassisNameSht2.Location = New System.Drawing.Point(34, 25)
        Me.cboxChassisNameSht2.Name = "cboxChassisNameSht2"
        Me.cboxChassisNameSht2.Size = New System.Drawing.Size(192, 21)
        Me.cboxChassisNameSht2.TabIndex = 0
        Me.cboxChassisNameSht2.ValueMember = "ChassisID"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(31, 9)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(64, 13)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Car Model"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(523, 74)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(195, 15)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "(Click to select link positions)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(35, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 20)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Front Setup"
        '
        'picboxRear
        '
        Me.picboxRear.BackColor = System.Drawing.Color.White
        Me.picboxRear.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picboxRear.Location = New System.Drawing.Point(526, 92)
        Me.picboxRear.Name = "picboxRear"
        Me.picboxRear.Size = New System.Drawing.Size(425, 350)
        Me.picboxRear.TabIndex = 1
        Me.picboxRear.TabStop = False
        '
        'picboxFront
        '
        Me.picboxFront.BackColor = System.Drawing.Color.White
        Me.picboxFront.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picboxFront.Location = New System.Drawing.Point(39, 92)
        Me.picboxFront.Name = "picboxFront"
        Me.picboxFront.Size = New System.Drawing.Size(425, 350)
        Me.picboxFront.TabIndex = 0
        Me.picboxFront.TabStop = False
        '
        'RrSuspensionBindingSource
        '
        Me.RrSuspensionBindingSource.DataSource = Me.ChassisBindingSource
        Me.RrSuspensionBindingSource.DataMember = "Chassis_RrSuspension"
        '
        'FrSuspensionBindingSource
        '
        Me.FrSuspensionBindingSource.DataSource = Me.ChassisBindingSource
        Me.FrSuspensionBindingSource.DataMember = "Chassis_FrSuspension"
        '
        'SuspID
        '
        Me.SuspID.DataPropertyName = "SuspID"
        Me.SuspID.HeaderText = "SuspID"
        Me.SuspID.Name = "SuspID"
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
        Me.TableAdapterManager.FrSuspensionTableAdapter = Me.FrSuspensionTableAdapter
        Me.TableAdapterManager.RrHingePinShimTableAdapter = Nothing
        Me.TableAdapterManager.RrInnerCamberTableAdapter = Nothing
        Me.TableAdapterManager.RrOuterCamberTableAdapter = Nothing
        Me.TableAdapterManager.RrSuspensionTableAdapter = Me.RrSuspensionTableAdapter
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
        'RrHingePinShimBindingSource
        '
        Me.RrHingePinShimBindingSource.DataSource = Me.RrSuspensionBindingSource
        Me.RrHingePinShimBindingSource.DataMember = "RrSuspension_RrHingePinShim"
        '
        'RrHingePinShimTableAdapter
        '
        Me.RrHingePinShimTableAdapter.ClearBeforeFill = True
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
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.toolStripSeparator, Me.DeleteToolStripButton, Me.HelpToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(994, 25)
        Me.ToolStrip.TabIndex = 1
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "&New"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteToolStripButton.Image = CType(resources.GetObject("DeleteToolStripButton.Image"), System.Drawing.Image)
        Me.DeleteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        Me.DeleteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteToolStripButton.Text = "Delete Model"
        Me.DeleteToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(994, 672)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.tctrlMain)
        Me.Name = "Main"
        Me.Text = "RC Roll Centre"
        Me.tctrlMain.ResumeLayout(False)
        Me.TabModel.ResumeLayout(False)
        Me.TabModel.PerformLayout()
        CType(Me.ChassisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RCCarDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpboxChass.ResumeLayout(False)
        Me.grpboxChass.PerformLayout()
        CType(Me.picboxModel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpboxSusp.ResumeLayout(False)
        Me.grpboxSusp.PerformLayout()
        CType(Me.SuspensionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRollCentre.ResumeLayout(False)
        Me.TabRollCentre.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picboxRear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxFront, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrSuspensionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrOuterCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrHingePinShimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrInnerCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RrOuterCamberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
