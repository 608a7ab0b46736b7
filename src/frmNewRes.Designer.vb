<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewRes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewRes))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtResName = New System.Windows.Forms.TextBox
        Me.txtCapacity = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTransmissivity = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtStorCoefficient = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAquiferWidth = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnAddRes = New System.Windows.Forms.Button
        Me.TblMainReservoirTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblMainReservoirTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FY3DataDataSet = New FirmYield3.FY3DataDataSet
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnAddBathy = New System.Windows.Forms.Button
        Me.txtResID = New System.Windows.Forms.TextBox
        Me.btnAddClimate = New System.Windows.Forms.Button
        Me.btncontinue = New System.Windows.Forms.Button
        Me.txtDA = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnPUF = New System.Windows.Forms.Button
        Me.chkGW = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtSpillway = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtIntake = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtaddress1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.lblAddress2 = New System.Windows.Forms.Label
        Me.txtTown = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtZIP = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtPWSID = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.txtPWSSourceID = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtPALIS = New System.Windows.Forms.TextBox
        Me.cboSupplierName = New System.Windows.Forms.ComboBox
        Me.TblMainReservoirTableTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
        Me.TableAdapterManager = New FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
        Me.TblBathyHpsoInterpTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
        Me.TblDailyClimateTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
        Me.TblDailyStreamflowTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter
        Me.TblPublicWaterSuppliersTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter
        Me.TblWaterUseTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter
        Me.TblBathyHpsoInterpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDailyClimateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDailyStreamflowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPublicWaterSuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblWaterUseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtNewSupplierName = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        CType(Me.TblMainReservoirTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 138)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Reservoir Name*"
        '
        'txtResName
        '
        Me.txtResName.Location = New System.Drawing.Point(207, 131)
        Me.txtResName.Name = "txtResName"
        Me.txtResName.Size = New System.Drawing.Size(202, 20)
        Me.txtResName.TabIndex = 1
        '
        'txtCapacity
        '
        Me.txtCapacity.Location = New System.Drawing.Point(207, 157)
        Me.txtCapacity.Name = "txtCapacity"
        Me.txtCapacity.Size = New System.Drawing.Size(100, 20)
        Me.txtCapacity.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 13)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Maximum Usable Storage (Mgal)*"
        '
        'txtTransmissivity
        '
        Me.txtTransmissivity.Enabled = False
        Me.txtTransmissivity.Location = New System.Drawing.Point(570, 160)
        Me.txtTransmissivity.Name = "txtTransmissivity"
        Me.txtTransmissivity.Size = New System.Drawing.Size(90, 20)
        Me.txtTransmissivity.TabIndex = 17
        Me.txtTransmissivity.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(453, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Transmissivity*"
        '
        'txtStorCoefficient
        '
        Me.txtStorCoefficient.Enabled = False
        Me.txtStorCoefficient.Location = New System.Drawing.Point(570, 182)
        Me.txtStorCoefficient.Name = "txtStorCoefficient"
        Me.txtStorCoefficient.Size = New System.Drawing.Size(90, 20)
        Me.txtStorCoefficient.TabIndex = 18
        Me.txtStorCoefficient.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(453, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Storage Coefficient*"
        '
        'txtAquiferWidth
        '
        Me.txtAquiferWidth.Enabled = False
        Me.txtAquiferWidth.Location = New System.Drawing.Point(570, 206)
        Me.txtAquiferWidth.Name = "txtAquiferWidth"
        Me.txtAquiferWidth.Size = New System.Drawing.Size(90, 20)
        Me.txtAquiferWidth.TabIndex = 19
        Me.txtAquiferWidth.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(453, 206)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Width of Aquifer*"
        '
        'btnAddRes
        '
        Me.btnAddRes.Location = New System.Drawing.Point(456, 330)
        Me.btnAddRes.Name = "btnAddRes"
        Me.btnAddRes.Size = New System.Drawing.Size(99, 45)
        Me.btnAddRes.TabIndex = 20
        Me.btnAddRes.Text = "Add new " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reservoir"
        Me.btnAddRes.UseVisualStyleBackColor = True
        '
        'TblMainReservoirTableBindingNavigator
        '
        Me.TblMainReservoirTableBindingNavigator.AddNewItem = Nothing
        Me.TblMainReservoirTableBindingNavigator.BindingSource = Me.TblMainReservoirTableBindingSource
        Me.TblMainReservoirTableBindingNavigator.CountItem = Nothing
        Me.TblMainReservoirTableBindingNavigator.DeleteItem = Nothing
        Me.TblMainReservoirTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblMainReservoirTableBindingNavigator.MoveFirstItem = Nothing
        Me.TblMainReservoirTableBindingNavigator.MoveLastItem = Nothing
        Me.TblMainReservoirTableBindingNavigator.MoveNextItem = Nothing
        Me.TblMainReservoirTableBindingNavigator.MovePreviousItem = Nothing
        Me.TblMainReservoirTableBindingNavigator.Name = "TblMainReservoirTableBindingNavigator"
        Me.TblMainReservoirTableBindingNavigator.PositionItem = Nothing
        Me.TblMainReservoirTableBindingNavigator.Size = New System.Drawing.Size(719, 25)
        Me.TblMainReservoirTableBindingNavigator.TabIndex = 11
        Me.TblMainReservoirTableBindingNavigator.Text = "BindingNavigator1"
        Me.TblMainReservoirTableBindingNavigator.Visible = False
        '
        'TblMainReservoirTableBindingSource
        '
        Me.TblMainReservoirTableBindingSource.DataMember = "tblMainReservoirTable"
        Me.TblMainReservoirTableBindingSource.DataSource = Me.FY3DataDataSet
        '
        'FY3DataDataSet
        '
        Me.FY3DataDataSet.DataSetName = "FY3DataDataSet"
        Me.FY3DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnAddBathy
        '
        Me.btnAddBathy.Enabled = False
        Me.btnAddBathy.Location = New System.Drawing.Point(456, 395)
        Me.btnAddBathy.Name = "btnAddBathy"
        Me.btnAddBathy.Size = New System.Drawing.Size(99, 45)
        Me.btnAddBathy.TabIndex = 21
        Me.btnAddBathy.Text = "Import bathymetric data"
        Me.btnAddBathy.UseVisualStyleBackColor = True
        '
        'txtResID
        '
        Me.txtResID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "Reservoir_ID", True))
        Me.txtResID.Location = New System.Drawing.Point(248, 385)
        Me.txtResID.Name = "txtResID"
        Me.txtResID.Size = New System.Drawing.Size(100, 20)
        Me.txtResID.TabIndex = 14
        '
        'btnAddClimate
        '
        Me.btnAddClimate.Enabled = False
        Me.btnAddClimate.Location = New System.Drawing.Point(456, 459)
        Me.btnAddClimate.Name = "btnAddClimate"
        Me.btnAddClimate.Size = New System.Drawing.Size(99, 45)
        Me.btnAddClimate.TabIndex = 22
        Me.btnAddClimate.Text = "Import daily reservoir data"
        Me.btnAddClimate.UseVisualStyleBackColor = True
        '
        'btncontinue
        '
        Me.btncontinue.Enabled = False
        Me.btncontinue.Location = New System.Drawing.Point(582, 395)
        Me.btncontinue.Name = "btncontinue"
        Me.btncontinue.Size = New System.Drawing.Size(99, 45)
        Me.btncontinue.TabIndex = 24
        Me.btncontinue.Text = " Continue"
        Me.btncontinue.UseVisualStyleBackColor = True
        '
        'txtDA
        '
        Me.txtDA.Location = New System.Drawing.Point(207, 182)
        Me.txtDA.Name = "txtDA"
        Me.txtDA.Size = New System.Drawing.Size(100, 20)
        Me.txtDA.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(27, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(181, 13)
        Me.Label6.TabIndex = 92
        Me.Label6.Text = "Drainage Area to lake (square miles)*"
        '
        'btnPUF
        '
        Me.btnPUF.Enabled = False
        Me.btnPUF.Location = New System.Drawing.Point(582, 330)
        Me.btnPUF.Name = "btnPUF"
        Me.btnPUF.Size = New System.Drawing.Size(99, 45)
        Me.btnPUF.TabIndex = 23
        Me.btnPUF.Text = "Enter peak usage factors"
        Me.btnPUF.UseVisualStyleBackColor = True
        '
        'chkGW
        '
        Me.chkGW.AutoSize = True
        Me.chkGW.Location = New System.Drawing.Point(456, 121)
        Me.chkGW.Name = "chkGW"
        Me.chkGW.Size = New System.Drawing.Size(158, 30)
        Me.chkGW.TabIndex = 16
        Me.chkGW.Text = "Does this reservoir receive " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "groundwater contributions?*"
        Me.chkGW.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 209)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 13)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "Spillway Elevation (ft)"
        '
        'txtSpillway
        '
        Me.txtSpillway.Location = New System.Drawing.Point(207, 206)
        Me.txtSpillway.Name = "txtSpillway"
        Me.txtSpillway.Size = New System.Drawing.Size(100, 20)
        Me.txtSpillway.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(27, 234)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(146, 13)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "Elevation of lowest intake (ft):"
        '
        'txtIntake
        '
        Me.txtIntake.Location = New System.Drawing.Point(207, 231)
        Me.txtIntake.Name = "txtIntake"
        Me.txtIntake.Size = New System.Drawing.Size(100, 20)
        Me.txtIntake.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 388)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 13)
        Me.Label9.TabIndex = 97
        Me.Label9.Text = "Public Water Supplier*"
        '
        'txtaddress1
        '
        Me.txtaddress1.Enabled = False
        Me.txtaddress1.Location = New System.Drawing.Point(207, 469)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(202, 20)
        Me.txtaddress1.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(27, 472)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 99
        Me.Label10.Text = "Address:"
        '
        'txtAddress2
        '
        Me.txtAddress2.Enabled = False
        Me.txtAddress2.Location = New System.Drawing.Point(207, 494)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(202, 20)
        Me.txtAddress2.TabIndex = 12
        '
        'lblAddress2
        '
        Me.lblAddress2.AutoSize = True
        Me.lblAddress2.Location = New System.Drawing.Point(27, 497)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(48, 13)
        Me.lblAddress2.TabIndex = 30
        Me.lblAddress2.Text = "Address:"
        '
        'txtTown
        '
        Me.txtTown.Enabled = False
        Me.txtTown.Location = New System.Drawing.Point(207, 520)
        Me.txtTown.Name = "txtTown"
        Me.txtTown.Size = New System.Drawing.Size(202, 20)
        Me.txtTown.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(27, 523)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 13)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Town:"
        '
        'txtState
        '
        Me.txtState.Enabled = False
        Me.txtState.Location = New System.Drawing.Point(81, 549)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(40, 20)
        Me.txtState.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(27, 549)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "State:"
        '
        'txtZIP
        '
        Me.txtZIP.Enabled = False
        Me.txtZIP.Location = New System.Drawing.Point(248, 549)
        Me.txtZIP.Name = "txtZIP"
        Me.txtZIP.Size = New System.Drawing.Size(59, 20)
        Me.txtZIP.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(154, 549)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Zip Code:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(27, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(208, 17)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "Basic Reservoir Information"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(27, 326)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(202, 17)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "Water Supplier Information"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(26, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(621, 52)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = resources.GetString("Label16.Text")
        '
        'txtPWSID
        '
        Me.txtPWSID.Enabled = False
        Me.txtPWSID.Location = New System.Drawing.Point(207, 443)
        Me.txtPWSID.Name = "txtPWSID"
        Me.txtPWSID.Size = New System.Drawing.Size(202, 20)
        Me.txtPWSID.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(27, 448)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(123, 13)
        Me.Label17.TabIndex = 98
        Me.Label17.Text = "Public Water Supplier ID"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(582, 459)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 45)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 600)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(733, 22)
        Me.StatusStrip1.TabIndex = 44
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel1.Text = "Ready"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ProgressBar1.Visible = False
        '
        'txtPWSSourceID
        '
        Me.txtPWSSourceID.Location = New System.Drawing.Point(207, 258)
        Me.txtPWSSourceID.Name = "txtPWSSourceID"
        Me.txtPWSSourceID.Size = New System.Drawing.Size(100, 20)
        Me.txtPWSSourceID.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(26, 258)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 13)
        Me.Label18.TabIndex = 95
        Me.Label18.Text = "PWS Source ID"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(29, 282)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 13)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "PALIS code"
        '
        'txtPALIS
        '
        Me.txtPALIS.Location = New System.Drawing.Point(207, 285)
        Me.txtPALIS.Name = "txtPALIS"
        Me.txtPALIS.Size = New System.Drawing.Size(100, 20)
        Me.txtPALIS.TabIndex = 7
        '
        'cboSupplierName
        '
        Me.cboSupplierName.FormattingEnabled = True
        Me.cboSupplierName.Location = New System.Drawing.Point(207, 385)
        Me.cboSupplierName.Name = "cboSupplierName"
        Me.cboSupplierName.Size = New System.Drawing.Size(202, 21)
        Me.cboSupplierName.TabIndex = 8
        '
        'TblMainReservoirTableTableAdapter
        '
        Me.TblMainReservoirTableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblBathyHpsoInterpTableAdapter = Me.TblBathyHpsoInterpTableAdapter
        Me.TableAdapterManager.tblDailyClimateTableAdapter = Me.TblDailyClimateTableAdapter
        Me.TableAdapterManager.tblDailyStreamflowTableAdapter = Me.TblDailyStreamflowTableAdapter
        Me.TableAdapterManager.tblDillaStQTableAdapter = Nothing
        Me.TableAdapterManager.tblMainReservoirTableTableAdapter = Me.TblMainReservoirTableTableAdapter
        Me.TableAdapterManager.tblPublicWaterSuppliersTableAdapter = Me.TblPublicWaterSuppliersTableAdapter
        Me.TableAdapterManager.tblSYEBasinCharacteristicsTableAdapter = Nothing
        Me.TableAdapterManager.tblTempConfigurationTableTableAdapter = Nothing
        Me.TableAdapterManager.tblTempResInfoTableAdapter = Nothing
        Me.TableAdapterManager.tblTempSimOptionsTableAdapter = Nothing
        Me.TableAdapterManager.tblTempWUTableAdapter = Nothing
        Me.TableAdapterManager.tblWaterUseTableAdapter = Me.TblWaterUseTableAdapter
        Me.TableAdapterManager.UpdateOrder = FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblBathyHpsoInterpTableAdapter
        '
        Me.TblBathyHpsoInterpTableAdapter.ClearBeforeFill = True
        '
        'TblDailyClimateTableAdapter
        '
        Me.TblDailyClimateTableAdapter.ClearBeforeFill = True
        '
        'TblDailyStreamflowTableAdapter
        '
        Me.TblDailyStreamflowTableAdapter.ClearBeforeFill = True
        '
        'TblPublicWaterSuppliersTableAdapter
        '
        Me.TblPublicWaterSuppliersTableAdapter.ClearBeforeFill = True
        '
        'TblWaterUseTableAdapter
        '
        Me.TblWaterUseTableAdapter.ClearBeforeFill = True
        '
        'TblBathyHpsoInterpBindingSource
        '
        Me.TblBathyHpsoInterpBindingSource.DataMember = "tblBathyHpsoInterp"
        Me.TblBathyHpsoInterpBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblDailyClimateBindingSource
        '
        Me.TblDailyClimateBindingSource.DataMember = "tblDailyClimate"
        Me.TblDailyClimateBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblDailyStreamflowBindingSource
        '
        Me.TblDailyStreamflowBindingSource.DataMember = "tblDailyStreamflow"
        Me.TblDailyStreamflowBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblPublicWaterSuppliersBindingSource
        '
        Me.TblPublicWaterSuppliersBindingSource.DataMember = "tblPublicWaterSuppliers"
        Me.TblPublicWaterSuppliersBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblWaterUseBindingSource
        '
        Me.TblWaterUseBindingSource.DataMember = "tblWaterUse"
        Me.TblWaterUseBindingSource.DataSource = Me.FY3DataDataSet
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(26, 346)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(314, 26)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "Choose a water supplier from the list orchoose ""Add a new water " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "supplier"" to a" & _
            "dd a new supplier to the database."
        '
        'txtNewSupplierName
        '
        Me.txtNewSupplierName.Enabled = False
        Me.txtNewSupplierName.Location = New System.Drawing.Point(207, 417)
        Me.txtNewSupplierName.Name = "txtNewSupplierName"
        Me.txtNewSupplierName.Size = New System.Drawing.Size(202, 20)
        Me.txtNewSupplierName.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(29, 420)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 13)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "New supplier name"
        '
        'frmNewRes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(733, 622)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtNewSupplierName)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.cboSupplierName)
        Me.Controls.Add(Me.txtPALIS)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtPWSSourceID)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtPWSID)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtZIP)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtTown)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtAddress2)
        Me.Controls.Add(Me.lblAddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtIntake)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtSpillway)
        Me.Controls.Add(Me.chkGW)
        Me.Controls.Add(Me.btnPUF)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtDA)
        Me.Controls.Add(Me.btncontinue)
        Me.Controls.Add(Me.btnAddClimate)
        Me.Controls.Add(Me.txtResID)
        Me.Controls.Add(Me.btnAddBathy)
        Me.Controls.Add(Me.btnAddRes)
        Me.Controls.Add(Me.txtAquiferWidth)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtStorCoefficient)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTransmissivity)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCapacity)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtResName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TblMainReservoirTableBindingNavigator)
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "frmNewRes"
        Me.Text = "Add a new reservoir to database"
        Me.TopMost = True
        CType(Me.TblMainReservoirTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtResName As System.Windows.Forms.TextBox
    Friend WithEvents txtCapacity As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTransmissivity As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtStorCoefficient As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAquiferWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnAddRes As System.Windows.Forms.Button
    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblMainReservoirTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMainReservoirTableTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblMainReservoirTableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnAddBathy As System.Windows.Forms.Button
    Friend WithEvents txtResID As System.Windows.Forms.TextBox
    Friend WithEvents btnAddClimate As System.Windows.Forms.Button
    Friend WithEvents btncontinue As System.Windows.Forms.Button
    Friend WithEvents TblBathyHpsoInterpTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
    Friend WithEvents TblBathyHpsoInterpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyClimateTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
    Friend WithEvents TblDailyClimateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyStreamflowTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter
    Friend WithEvents TblDailyStreamflowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtDA As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnPUF As System.Windows.Forms.Button
    Friend WithEvents chkGW As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSpillway As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtIntake As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress2 As System.Windows.Forms.Label
    Friend WithEvents txtTown As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtZIP As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TblPublicWaterSuppliersTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter
    Friend WithEvents TblPublicWaterSuppliersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtPWSID As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents TblWaterUseTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter
    Friend WithEvents TblWaterUseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtPWSSourceID As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtPALIS As System.Windows.Forms.TextBox
    Friend WithEvents cboSupplierName As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtNewSupplierName As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
