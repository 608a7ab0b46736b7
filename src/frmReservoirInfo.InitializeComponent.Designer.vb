Partial Class frmReservoirInfo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReservoirNameLabel As System.Windows.Forms.Label
        Dim PalisCodeLabel As System.Windows.Forms.Label
        Dim FullPWSIDLabel As System.Windows.Forms.Label
        Dim ZipCodeLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim TownLabel As System.Windows.Forms.Label
        Dim Address2Label As System.Windows.Forms.Label
        Dim Address1Label As System.Windows.Forms.Label
        Dim PublicWaterSupplierNameLabel As System.Windows.Forms.Label
        Dim UsableReservoirCapacityLabel As System.Windows.Forms.Label
        Dim SpillwayElevationLabel As System.Windows.Forms.Label
        Dim LowestIntakeElevationLabel As System.Windows.Forms.Label
        Dim HasGroundWaterLabel As System.Windows.Forms.Label
        Dim TransmissivityLabel As System.Windows.Forms.Label
        Dim StorageCoefficientLabel As System.Windows.Forms.Label
        Dim PeakUsageFactorLabel As System.Windows.Forms.Label
        Dim SupplierIDLabel As System.Windows.Forms.Label
        Dim Release_MgalLabel As System.Windows.Forms.Label
        Dim OtherWd_MgalLabel As System.Windows.Forms.Label
        Dim WidthOfAquiferLabel As System.Windows.Forms.Label
        Dim WatershedAreaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReservoirInfo))
        Me.txtResName = New System.Windows.Forms.TextBox
        Me.TblMainReservoirTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FY3DataDataSet = New FirmYield3.FY3DataDataSet
        Me.PalisCodeTextBox = New System.Windows.Forms.TextBox
        Me.FullPWSIDTextBox = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabResInfo = New System.Windows.Forms.TabPage
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnExportBathy = New System.Windows.Forms.Button
        Me.txtDA = New System.Windows.Forms.TextBox
        Me.btnExportClimate = New System.Windows.Forms.Button
        Me.txtAquiferWidth = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.btnExportQ = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtStorageCoef = New System.Windows.Forms.TextBox
        Me.txtTransmissivity = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.chkHasGroundwater = New System.Windows.Forms.CheckBox
        Me.LowestIntakeElevationTextBox = New System.Windows.Forms.TextBox
        Me.SpillwayElevationTextBox = New System.Windows.Forms.TextBox
        Me.txtCapacity = New System.Windows.Forms.TextBox
        Me.tabWaterUse = New System.Windows.Forms.TabPage
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnRestoreWD = New System.Windows.Forms.Button
        Me.btnEditWd = New System.Windows.Forms.Button
        Me.txtOtherwd12 = New System.Windows.Forms.TextBox
        Me.TblWaterUseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtOtherwd11 = New System.Windows.Forms.TextBox
        Me.txtOtherwd10 = New System.Windows.Forms.TextBox
        Me.txtOtherwd9 = New System.Windows.Forms.TextBox
        Me.txtOtherwd8 = New System.Windows.Forms.TextBox
        Me.txtOtherwd7 = New System.Windows.Forms.TextBox
        Me.txtOtherwd5 = New System.Windows.Forms.TextBox
        Me.txtOtherwd6 = New System.Windows.Forms.TextBox
        Me.txtOtherwd4 = New System.Windows.Forms.TextBox
        Me.txtOtherwd2 = New System.Windows.Forms.TextBox
        Me.txtOtherwd3 = New System.Windows.Forms.TextBox
        Me.txtOtherwd1 = New System.Windows.Forms.TextBox
        Me.btnRestoreRelease = New System.Windows.Forms.Button
        Me.btnEditRelease = New System.Windows.Forms.Button
        Me.txtRelease2 = New System.Windows.Forms.TextBox
        Me.txtRelease12 = New System.Windows.Forms.TextBox
        Me.txtRelease10 = New System.Windows.Forms.TextBox
        Me.txtRelease11 = New System.Windows.Forms.TextBox
        Me.txtRelease8 = New System.Windows.Forms.TextBox
        Me.txtRelease9 = New System.Windows.Forms.TextBox
        Me.txtRelease7 = New System.Windows.Forms.TextBox
        Me.txtRelease6 = New System.Windows.Forms.TextBox
        Me.txtRelease5 = New System.Windows.Forms.TextBox
        Me.txtRelease4 = New System.Windows.Forms.TextBox
        Me.txtRelease3 = New System.Windows.Forms.TextBox
        Me.txtRelease1 = New System.Windows.Forms.TextBox
        Me.btnRestorPUFs = New System.Windows.Forms.Button
        Me.btnEditPUF = New System.Windows.Forms.Button
        Me.lblMonth12 = New System.Windows.Forms.Label
        Me.lblMonth11 = New System.Windows.Forms.Label
        Me.txtPUF12 = New System.Windows.Forms.TextBox
        Me.txtPUF11 = New System.Windows.Forms.TextBox
        Me.lblMonth10 = New System.Windows.Forms.Label
        Me.lblMonth8 = New System.Windows.Forms.Label
        Me.lblMonth9 = New System.Windows.Forms.Label
        Me.txtPUF9 = New System.Windows.Forms.TextBox
        Me.txtPUF8 = New System.Windows.Forms.TextBox
        Me.txtPUF10 = New System.Windows.Forms.TextBox
        Me.txtPUF7 = New System.Windows.Forms.TextBox
        Me.txtPUF6 = New System.Windows.Forms.TextBox
        Me.lblMonth7 = New System.Windows.Forms.Label
        Me.lblMonth6 = New System.Windows.Forms.Label
        Me.lblMonth5 = New System.Windows.Forms.Label
        Me.lblMonth4 = New System.Windows.Forms.Label
        Me.lblMonth3 = New System.Windows.Forms.Label
        Me.lblMonth2 = New System.Windows.Forms.Label
        Me.txtPUF5 = New System.Windows.Forms.TextBox
        Me.txtPUF4 = New System.Windows.Forms.TextBox
        Me.txtPUF3 = New System.Windows.Forms.TextBox
        Me.txtPUF2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblMonth1 = New System.Windows.Forms.Label
        Me.txtPUF1 = New System.Windows.Forms.TextBox
        Me.tabSuppolierInfo = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtSupplierID = New System.Windows.Forms.TextBox
        Me.ZipCodeTextBox = New System.Windows.Forms.TextBox
        Me.TblPublicWaterSuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.TownTextBox = New System.Windows.Forms.TextBox
        Me.Address2TextBox = New System.Windows.Forms.TextBox
        Me.Address1TextBox = New System.Windows.Forms.TextBox
        Me.PublicWaterSupplierNameTextBox = New System.Windows.Forms.TextBox
        Me.tabSimOptions = New System.Windows.Forms.TabPage
        Me.lblReliability = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtDemandReduction2 = New System.Windows.Forms.TextBox
        Me.txtDemandReduction1 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPctStorage2 = New System.Windows.Forms.TextBox
        Me.txtPctStorage1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtFailMag = New System.Windows.Forms.TextBox
        Me.txtFailDur = New System.Windows.Forms.TextBox
        Me.txtFailPer = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtDemandReduction = New System.Windows.Forms.TextBox
        Me.txtPctStorage = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtFailureDays = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.txtResID = New System.Windows.Forms.TextBox
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Progressbar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtSupplierName = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.pnlLine1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.chkExport = New System.Windows.Forms.CheckBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.txtFirmYield = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkSummary = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TblSYEBasinCharacteristicsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMainReservoirTableTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
        Me.TableAdapterManager = New FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
        Me.TblBathyHpsoInterpTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
        Me.TblDailyClimateTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
        Me.TblDailyStreamflowTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter
        Me.TblDillaStQTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDillaStQTableAdapter
        Me.TblPublicWaterSuppliersTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter
        Me.TblSYEBasinCharacteristicsTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblSYEBasinCharacteristicsTableAdapter
        Me.TblWaterUseTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter
        Me.TblDailyStreamflowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDailyClimateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblBathyHpsoInterpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDillaStQBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        ReservoirNameLabel = New System.Windows.Forms.Label
        PalisCodeLabel = New System.Windows.Forms.Label
        FullPWSIDLabel = New System.Windows.Forms.Label
        ZipCodeLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        TownLabel = New System.Windows.Forms.Label
        Address2Label = New System.Windows.Forms.Label
        Address1Label = New System.Windows.Forms.Label
        PublicWaterSupplierNameLabel = New System.Windows.Forms.Label
        UsableReservoirCapacityLabel = New System.Windows.Forms.Label
        SpillwayElevationLabel = New System.Windows.Forms.Label
        LowestIntakeElevationLabel = New System.Windows.Forms.Label
        HasGroundWaterLabel = New System.Windows.Forms.Label
        TransmissivityLabel = New System.Windows.Forms.Label
        StorageCoefficientLabel = New System.Windows.Forms.Label
        PeakUsageFactorLabel = New System.Windows.Forms.Label
        SupplierIDLabel = New System.Windows.Forms.Label
        Release_MgalLabel = New System.Windows.Forms.Label
        OtherWd_MgalLabel = New System.Windows.Forms.Label
        WidthOfAquiferLabel = New System.Windows.Forms.Label
        WatershedAreaLabel = New System.Windows.Forms.Label
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabResInfo.SuspendLayout()
        Me.tabWaterUse.SuspendLayout()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSuppolierInfo.SuspendLayout()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSimOptions.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.TblSYEBasinCharacteristicsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDillaStQBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReservoirNameLabel
        '
        ReservoirNameLabel.AutoSize = True
        ReservoirNameLabel.Location = New System.Drawing.Point(64, 69)
        ReservoirNameLabel.Name = "ReservoirNameLabel"
        ReservoirNameLabel.Size = New System.Drawing.Size(86, 13)
        ReservoirNameLabel.TabIndex = 1
        ReservoirNameLabel.Text = "Reservoir Name:"
        '
        'PalisCodeLabel
        '
        PalisCodeLabel.AutoSize = True
        PalisCodeLabel.Location = New System.Drawing.Point(90, 94)
        PalisCodeLabel.Name = "PalisCodeLabel"
        PalisCodeLabel.Size = New System.Drawing.Size(60, 13)
        PalisCodeLabel.TabIndex = 5
        PalisCodeLabel.Text = "Palis Code:"
        '
        'FullPWSIDLabel
        '
        FullPWSIDLabel.AutoSize = True
        FullPWSIDLabel.Location = New System.Drawing.Point(262, 94)
        FullPWSIDLabel.Name = "FullPWSIDLabel"
        FullPWSIDLabel.Size = New System.Drawing.Size(84, 13)
        FullPWSIDLabel.TabIndex = 7
        FullPWSIDLabel.Text = "PWS source ID:"
        '
        'ZipCodeLabel
        '
        ZipCodeLabel.AutoSize = True
        ZipCodeLabel.Location = New System.Drawing.Point(146, 275)
        ZipCodeLabel.Name = "ZipCodeLabel"
        ZipCodeLabel.Size = New System.Drawing.Size(53, 13)
        ZipCodeLabel.TabIndex = 27
        ZipCodeLabel.Text = "Zip Code:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(395, 236)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(35, 13)
        StateLabel.TabIndex = 25
        StateLabel.Text = "State:"
        '
        'TownLabel
        '
        TownLabel.AutoSize = True
        TownLabel.Location = New System.Drawing.Point(162, 236)
        TownLabel.Name = "TownLabel"
        TownLabel.Size = New System.Drawing.Size(37, 13)
        TownLabel.TabIndex = 23
        TownLabel.Text = "Town:"
        '
        'Address2Label
        '
        Address2Label.AutoSize = True
        Address2Label.Location = New System.Drawing.Point(145, 206)
        Address2Label.Name = "Address2Label"
        Address2Label.Size = New System.Drawing.Size(54, 13)
        Address2Label.TabIndex = 21
        Address2Label.Text = "Address2:"
        '
        'Address1Label
        '
        Address1Label.AutoSize = True
        Address1Label.Location = New System.Drawing.Point(145, 178)
        Address1Label.Name = "Address1Label"
        Address1Label.Size = New System.Drawing.Size(54, 13)
        Address1Label.TabIndex = 19
        Address1Label.Text = "Address1:"
        '
        'PublicWaterSupplierNameLabel
        '
        PublicWaterSupplierNameLabel.AutoSize = True
        PublicWaterSupplierNameLabel.Location = New System.Drawing.Point(120, 109)
        PublicWaterSupplierNameLabel.Name = "PublicWaterSupplierNameLabel"
        PublicWaterSupplierNameLabel.Size = New System.Drawing.Size(79, 13)
        PublicWaterSupplierNameLabel.TabIndex = 18
        PublicWaterSupplierNameLabel.Text = "Supplier Name:"
        '
        'UsableReservoirCapacityLabel
        '
        UsableReservoirCapacityLabel.AutoSize = True
        UsableReservoirCapacityLabel.Location = New System.Drawing.Point(11, 155)
        UsableReservoirCapacityLabel.Name = "UsableReservoirCapacityLabel"
        UsableReservoirCapacityLabel.Size = New System.Drawing.Size(178, 13)
        UsableReservoirCapacityLabel.TabIndex = 2
        UsableReservoirCapacityLabel.Text = "Maximum Reservoir Capacity (Mgal):"
        '
        'SpillwayElevationLabel
        '
        SpillwayElevationLabel.AutoSize = True
        SpillwayElevationLabel.Location = New System.Drawing.Point(82, 181)
        SpillwayElevationLabel.Name = "SpillwayElevationLabel"
        SpillwayElevationLabel.Size = New System.Drawing.Size(110, 13)
        SpillwayElevationLabel.TabIndex = 4
        SpillwayElevationLabel.Text = "Spillway Elevation (ft):"
        '
        'LowestIntakeElevationLabel
        '
        LowestIntakeElevationLabel.AutoSize = True
        LowestIntakeElevationLabel.Location = New System.Drawing.Point(43, 207)
        LowestIntakeElevationLabel.Name = "LowestIntakeElevationLabel"
        LowestIntakeElevationLabel.Size = New System.Drawing.Size(146, 13)
        LowestIntakeElevationLabel.TabIndex = 6
        LowestIntakeElevationLabel.Text = "Elevation of lowest intake (ft):"
        '
        'HasGroundWaterLabel
        '
        HasGroundWaterLabel.AutoSize = True
        HasGroundWaterLabel.Location = New System.Drawing.Point(128, 248)
        HasGroundWaterLabel.Name = "HasGroundWaterLabel"
        HasGroundWaterLabel.Size = New System.Drawing.Size(196, 39)
        HasGroundWaterLabel.TabIndex = 8
        HasGroundWaterLabel.Text = "Check this box to include groundwater " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "contributions in firm" & _
            " yeild calculation and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "enter the aquifer properties."
        '
        'TransmissivityLabel
        '
        TransmissivityLabel.AutoSize = True
        TransmissivityLabel.Location = New System.Drawing.Point(77, 308)
        TransmissivityLabel.Name = "TransmissivityLabel"
        TransmissivityLabel.Size = New System.Drawing.Size(112, 13)
        TransmissivityLabel.TabIndex = 10
        TransmissivityLabel.Text = "Transmissivity (ft/day):"
        '
        'StorageCoefficientLabel
        '
        StorageCoefficientLabel.AutoSize = True
        StorageCoefficientLabel.Location = New System.Drawing.Point(89, 337)
        StorageCoefficientLabel.Name = "StorageCoefficientLabel"
        StorageCoefficientLabel.Size = New System.Drawing.Size(100, 13)
        StorageCoefficientLabel.TabIndex = 12
        StorageCoefficientLabel.Text = "Storage Coefficient:"
        '
        'PeakUsageFactorLabel
        '
        PeakUsageFactorLabel.AutoSize = True
        PeakUsageFactorLabel.Location = New System.Drawing.Point(139, 18)
        PeakUsageFactorLabel.Name = "PeakUsageFactorLabel"
        PeakUsageFactorLabel.Size = New System.Drawing.Size(72, 39)
        PeakUsageFactorLabel.TabIndex = 1
        PeakUsageFactorLabel.Text = "Peak Usage " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factors," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dimensi" & _
            "onless"
        PeakUsageFactorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SupplierIDLabel
        '
        SupplierIDLabel.AutoSize = True
        SupplierIDLabel.Location = New System.Drawing.Point(73, 144)
        SupplierIDLabel.Name = "SupplierIDLabel"
        SupplierIDLabel.Size = New System.Drawing.Size(126, 13)
        SupplierIDLabel.TabIndex = 29
        SupplierIDLabel.Text = "Public Water Supplier ID:"
        '
        'Release_MgalLabel
        '
        Release_MgalLabel.AutoSize = True
        Release_MgalLabel.Location = New System.Drawing.Point(248, 18)
        Release_MgalLabel.Name = "Release_MgalLabel"
        Release_MgalLabel.Size = New System.Drawing.Size(99, 39)
        Release_MgalLabel.TabIndex = 31
        Release_MgalLabel.Text = "Controlled releases " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in million gallons " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "per day"
        Release_MgalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OtherWd_MgalLabel
        '
        OtherWd_MgalLabel.AutoSize = True
        OtherWd_MgalLabel.Location = New System.Drawing.Point(349, 18)
        OtherWd_MgalLabel.Name = "OtherWd_MgalLabel"
        OtherWd_MgalLabel.Size = New System.Drawing.Size(118, 39)
        OtherWd_MgalLabel.TabIndex = 45
        OtherWd_MgalLabel.Text = "Withdrawals from other " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "users in million gallons " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "per day"
        '
        'WidthOfAquiferLabel
        '
        WidthOfAquiferLabel.AutoSize = True
        WidthOfAquiferLabel.Location = New System.Drawing.Point(86, 359)
        WidthOfAquiferLabel.Name = "WidthOfAquiferLabel"
        WidthOfAquiferLabel.Size = New System.Drawing.Size(103, 13)
        WidthOfAquiferLabel.TabIndex = 17
        WidthOfAquiferLabel.Text = "Width Of Aquifer (ft):"
        '
        'WatershedAreaLabel
        '
        WatershedAreaLabel.AutoSize = True
        WatershedAreaLabel.Location = New System.Drawing.Point(35, 129)
        WatershedAreaLabel.Name = "WatershedAreaLabel"
        WatershedAreaLabel.Size = New System.Drawing.Size(154, 13)
        WatershedAreaLabel.TabIndex = 18
        WatershedAreaLabel.Text = "Watershed Area (square miles):"
        '
        'txtResName
        '
        Me.txtResName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "ReservoirName", True))
        Me.txtResName.Location = New System.Drawing.Point(156, 69)
        Me.txtResName.Name = "txtResName"
        Me.txtResName.ReadOnly = True
        Me.txtResName.Size = New System.Drawing.Size(310, 20)
        Me.txtResName.TabIndex = 2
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
        'PalisCodeTextBox
        '
        Me.PalisCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "PalisCode", True))
        Me.PalisCodeTextBox.Location = New System.Drawing.Point(156, 92)
        Me.PalisCodeTextBox.Name = "PalisCodeTextBox"
        Me.PalisCodeTextBox.ReadOnly = True
        Me.PalisCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PalisCodeTextBox.TabIndex = 6
        '
        'FullPWSIDTextBox
        '
        Me.FullPWSIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "FullPWSID", True))
        Me.FullPWSIDTextBox.Location = New System.Drawing.Point(352, 92)
        Me.FullPWSIDTextBox.Name = "FullPWSIDTextBox"
        Me.FullPWSIDTextBox.ReadOnly = True
        Me.FullPWSIDTextBox.Size = New System.Drawing.Size(114, 20)
        Me.FullPWSIDTextBox.TabIndex = 8
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabResInfo)
        Me.TabControl1.Controls.Add(Me.tabWaterUse)
        Me.TabControl1.Controls.Add(Me.tabSuppolierInfo)
        Me.TabControl1.Controls.Add(Me.tabSimOptions)
        Me.TabControl1.Location = New System.Drawing.Point(67, 265)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(738, 423)
        Me.TabControl1.TabIndex = 9
        '
        'tabResInfo
        '
        Me.tabResInfo.AutoScroll = True
        Me.tabResInfo.BackColor = System.Drawing.SystemColors.Control
        Me.tabResInfo.Controls.Add(Me.Button7)
        Me.tabResInfo.Controls.Add(Me.Label18)
        Me.tabResInfo.Controls.Add(Me.Panel2)
        Me.tabResInfo.Controls.Add(Me.Label17)
        Me.tabResInfo.Controls.Add(WatershedAreaLabel)
        Me.tabResInfo.Controls.Add(Me.btnExportBathy)
        Me.tabResInfo.Controls.Add(Me.txtDA)
        Me.tabResInfo.Controls.Add(WidthOfAquiferLabel)
        Me.tabResInfo.Controls.Add(Me.btnExportClimate)
        Me.tabResInfo.Controls.Add(Me.txtAquiferWidth)
        Me.tabResInfo.Controls.Add(Me.Button2)
        Me.tabResInfo.Controls.Add(Me.btnExportQ)
        Me.tabResInfo.Controls.Add(Me.Button1)
        Me.tabResInfo.Controls.Add(StorageCoefficientLabel)
        Me.tabResInfo.Controls.Add(Me.txtStorageCoef)
        Me.tabResInfo.Controls.Add(TransmissivityLabel)
        Me.tabResInfo.Controls.Add(Me.txtTransmissivity)
        Me.tabResInfo.Controls.Add(HasGroundWaterLabel)
        Me.tabResInfo.Controls.Add(Me.Button3)
        Me.tabResInfo.Controls.Add(Me.chkHasGroundwater)
        Me.tabResInfo.Controls.Add(LowestIntakeElevationLabel)
        Me.tabResInfo.Controls.Add(Me.LowestIntakeElevationTextBox)
        Me.tabResInfo.Controls.Add(SpillwayElevationLabel)
        Me.tabResInfo.Controls.Add(Me.SpillwayElevationTextBox)
        Me.tabResInfo.Controls.Add(UsableReservoirCapacityLabel)
        Me.tabResInfo.Controls.Add(Me.txtCapacity)
        Me.tabResInfo.Location = New System.Drawing.Point(4, 22)
        Me.tabResInfo.Name = "tabResInfo"
        Me.tabResInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabResInfo.Size = New System.Drawing.Size(730, 397)
        Me.tabResInfo.TabIndex = 0
        Me.tabResInfo.Text = "Reservoir Information"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(415, 272)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(129, 52)
        Me.Button7.TabIndex = 26
        Me.Button7.Text = "View / Edit Groundwater Scaling Parameter"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(27, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(271, 85)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Reservoir and aquifer characteristics.  To" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " include grou" & _
            "ndwater contributions in firm " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "yield calculations, place a check mark in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the checkbox and enter th" & _
            "e appropriate " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "parameter values."
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(361, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 370)
        Me.Panel2.TabIndex = 24
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(420, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(256, 51)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "View daily streamlfow, precipitation, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "evaporation, and stage-stora" & _
            "ge data or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "export data to a text file."
        '
        'btnExportBathy
        '
        Me.btnExportBathy.Location = New System.Drawing.Point(579, 233)
        Me.btnExportBathy.Name = "btnExportBathy"
        Me.btnExportBathy.Size = New System.Drawing.Size(129, 29)
        Me.btnExportBathy.TabIndex = 22
        Me.btnExportBathy.Text = "Export bathymetric data"
        Me.btnExportBathy.UseVisualStyleBackColor = True
        '
        'txtDA
        '
        Me.txtDA.BackColor = System.Drawing.SystemColors.Control
        Me.txtDA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "WatershedArea", True))
        Me.txtDA.Location = New System.Drawing.Point(198, 126)
        Me.txtDA.Name = "txtDA"
        Me.txtDA.Size = New System.Drawing.Size(100, 20)
        Me.txtDA.TabIndex = 19
        '
        'btnExportClimate
        '
        Me.btnExportClimate.Location = New System.Drawing.Point(579, 184)
        Me.btnExportClimate.Name = "btnExportClimate"
        Me.btnExportClimate.Size = New System.Drawing.Size(129, 29)
        Me.btnExportClimate.TabIndex = 21
        Me.btnExportClimate.Text = "Export climate data"
        Me.btnExportClimate.UseVisualStyleBackColor = True
        '
        'txtAquiferWidth
        '
        Me.txtAquiferWidth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "WidthOfAquifer", True))
        Me.txtAquiferWidth.Location = New System.Drawing.Point(198, 356)
        Me.txtAquiferWidth.Name = "txtAquiferWidth"
        Me.txtAquiferWidth.Size = New System.Drawing.Size(100, 20)
        Me.txtAquiferWidth.TabIndex = 18
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(415, 184)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 29)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "View climate data"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnExportQ
        '
        Me.btnExportQ.Location = New System.Drawing.Point(579, 136)
        Me.btnExportQ.Name = "btnExportQ"
        Me.btnExportQ.Size = New System.Drawing.Size(129, 29)
        Me.btnExportQ.TabIndex = 20
        Me.btnExportQ.Text = "Export streamflow"
        Me.btnExportQ.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(415, 231)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 29)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "View bathymetric data"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtStorageCoef
        '
        Me.txtStorageCoef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "StorageCoefficient", True))
        Me.txtStorageCoef.Location = New System.Drawing.Point(198, 330)
        Me.txtStorageCoef.Name = "txtStorageCoef"
        Me.txtStorageCoef.Size = New System.Drawing.Size(100, 20)
        Me.txtStorageCoef.TabIndex = 13
        '
        'txtTransmissivity
        '
        Me.txtTransmissivity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "Transmissivity", True))
        Me.txtTransmissivity.Location = New System.Drawing.Point(198, 304)
        Me.txtTransmissivity.Name = "txtTransmissivity"
        Me.txtTransmissivity.Size = New System.Drawing.Size(100, 20)
        Me.txtTransmissivity.TabIndex = 11
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(415, 136)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(129, 29)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "View streamflow"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'chkHasGroundwater
        '
        Me.chkHasGroundwater.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblMainReservoirTableBindingSource, "HasGroundWater", True))
        Me.chkHasGroundwater.Location = New System.Drawing.Point(100, 256)
        Me.chkHasGroundwater.Name = "chkHasGroundwater"
        Me.chkHasGroundwater.Size = New System.Drawing.Size(29, 24)
        Me.chkHasGroundwater.TabIndex = 9
        Me.chkHasGroundwater.UseVisualStyleBackColor = True
        '
        'LowestIntakeElevationTextBox
        '
        Me.LowestIntakeElevationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "LowestIntakeElevation", True))
        Me.LowestIntakeElevationTextBox.Location = New System.Drawing.Point(198, 204)
        Me.LowestIntakeElevationTextBox.Name = "LowestIntakeElevationTextBox"
        Me.LowestIntakeElevationTextBox.ReadOnly = True
        Me.LowestIntakeElevationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LowestIntakeElevationTextBox.TabIndex = 7
        '
        'SpillwayElevationTextBox
        '
        Me.SpillwayElevationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "SpillwayElevation", True))
        Me.SpillwayElevationTextBox.Location = New System.Drawing.Point(198, 178)
        Me.SpillwayElevationTextBox.Name = "SpillwayElevationTextBox"
        Me.SpillwayElevationTextBox.ReadOnly = True
        Me.SpillwayElevationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SpillwayElevationTextBox.TabIndex = 5
        '
        'txtCapacity
        '
        Me.txtCapacity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "UsableReservoirCapacity", True))
        Me.txtCapacity.Location = New System.Drawing.Point(198, 152)
        Me.txtCapacity.Name = "txtCapacity"
        Me.txtCapacity.ReadOnly = True
        Me.txtCapacity.Size = New System.Drawing.Size(100, 20)
        Me.txtCapacity.TabIndex = 3
        '
        'tabWaterUse
        '
        Me.tabWaterUse.AutoScroll = True
        Me.tabWaterUse.Controls.Add(Me.Label15)
        Me.tabWaterUse.Controls.Add(Me.btnRestoreWD)
        Me.tabWaterUse.Controls.Add(Me.btnEditWd)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd12)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd11)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd10)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd9)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd8)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd7)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd5)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd6)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd4)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd2)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd3)
        Me.tabWaterUse.Controls.Add(Me.txtOtherwd1)
        Me.tabWaterUse.Controls.Add(OtherWd_MgalLabel)
        Me.tabWaterUse.Controls.Add(Me.btnRestoreRelease)
        Me.tabWaterUse.Controls.Add(Me.btnEditRelease)
        Me.tabWaterUse.Controls.Add(Me.txtRelease2)
        Me.tabWaterUse.Controls.Add(Me.txtRelease12)
        Me.tabWaterUse.Controls.Add(Me.txtRelease10)
        Me.tabWaterUse.Controls.Add(Me.txtRelease11)
        Me.tabWaterUse.Controls.Add(Me.txtRelease8)
        Me.tabWaterUse.Controls.Add(Me.txtRelease9)
        Me.tabWaterUse.Controls.Add(Me.txtRelease7)
        Me.tabWaterUse.Controls.Add(Me.txtRelease6)
        Me.tabWaterUse.Controls.Add(Me.txtRelease5)
        Me.tabWaterUse.Controls.Add(Me.txtRelease4)
        Me.tabWaterUse.Controls.Add(Me.txtRelease3)
        Me.tabWaterUse.Controls.Add(Release_MgalLabel)
        Me.tabWaterUse.Controls.Add(Me.txtRelease1)
        Me.tabWaterUse.Controls.Add(Me.btnRestorPUFs)
        Me.tabWaterUse.Controls.Add(Me.btnEditPUF)
        Me.tabWaterUse.Controls.Add(Me.lblMonth12)
        Me.tabWaterUse.Controls.Add(Me.lblMonth11)
        Me.tabWaterUse.Controls.Add(Me.txtPUF12)
        Me.tabWaterUse.Controls.Add(Me.txtPUF11)
        Me.tabWaterUse.Controls.Add(Me.lblMonth10)
        Me.tabWaterUse.Controls.Add(Me.lblMonth8)
        Me.tabWaterUse.Controls.Add(Me.lblMonth9)
        Me.tabWaterUse.Controls.Add(Me.txtPUF9)
        Me.tabWaterUse.Controls.Add(Me.txtPUF8)
        Me.tabWaterUse.Controls.Add(Me.txtPUF10)
        Me.tabWaterUse.Controls.Add(Me.txtPUF7)
        Me.tabWaterUse.Controls.Add(Me.txtPUF6)
        Me.tabWaterUse.Controls.Add(Me.lblMonth7)
        Me.tabWaterUse.Controls.Add(Me.lblMonth6)
        Me.tabWaterUse.Controls.Add(Me.lblMonth5)
        Me.tabWaterUse.Controls.Add(Me.lblMonth4)
        Me.tabWaterUse.Controls.Add(Me.lblMonth3)
        Me.tabWaterUse.Controls.Add(Me.lblMonth2)
        Me.tabWaterUse.Controls.Add(Me.txtPUF5)
        Me.tabWaterUse.Controls.Add(Me.txtPUF4)
        Me.tabWaterUse.Controls.Add(Me.txtPUF3)
        Me.tabWaterUse.Controls.Add(Me.txtPUF2)
        Me.tabWaterUse.Controls.Add(Me.Label1)
        Me.tabWaterUse.Controls.Add(Me.lblMonth1)
        Me.tabWaterUse.Controls.Add(PeakUsageFactorLabel)
        Me.tabWaterUse.Controls.Add(Me.txtPUF1)
        Me.tabWaterUse.Location = New System.Drawing.Point(4, 22)
        Me.tabWaterUse.Name = "tabWaterUse"
        Me.tabWaterUse.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWaterUse.Size = New System.Drawing.Size(730, 397)
        Me.tabWaterUse.TabIndex = 1
        Me.tabWaterUse.Text = "Water Use and Reservoir Operation"
        Me.tabWaterUse.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(486, 42)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(236, 85)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "Edit peak usage factors (PUFs), " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "controlled releases, or wi" & _
            "thdrawals " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "by other users by pressing a button " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "below." & _
            "  Peak usage factors must " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "add up to 12." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnRestoreWD
        '
        Me.btnRestoreWD.Enabled = False
        Me.btnRestoreWD.Location = New System.Drawing.Point(539, 282)
        Me.btnRestoreWD.Name = "btnRestoreWD"
        Me.btnRestoreWD.Size = New System.Drawing.Size(95, 50)
        Me.btnRestoreWD.TabIndex = 59
        Me.btnRestoreWD.Text = "Restore default withdrawals by other users" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnRestoreWD.UseVisualStyleBackColor = True
        Me.btnRestoreWD.Visible = False
        '
        'btnEditWd
        '
        Me.btnEditWd.Location = New System.Drawing.Point(539, 282)
        Me.btnEditWd.Name = "btnEditWd"
        Me.btnEditWd.Size = New System.Drawing.Size(95, 50)
        Me.btnEditWd.TabIndex = 58
        Me.btnEditWd.Text = "Edit withdrawals by other users"
        Me.btnEditWd.UseVisualStyleBackColor = True
        '
        'txtOtherwd12
        '
        Me.txtOtherwd12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd12.Location = New System.Drawing.Point(356, 350)
        Me.txtOtherwd12.Name = "txtOtherwd12"
        Me.txtOtherwd12.ReadOnly = True
        Me.txtOtherwd12.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd12.TabIndex = 57
        '
        'TblWaterUseBindingSource
        '
        Me.TblWaterUseBindingSource.DataMember = "tblWaterUse"
        Me.TblWaterUseBindingSource.DataSource = Me.FY3DataDataSet
        '
        'txtOtherwd11
        '
        Me.txtOtherwd11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd11.Location = New System.Drawing.Point(356, 324)
        Me.txtOtherwd11.Name = "txtOtherwd11"
        Me.txtOtherwd11.ReadOnly = True
        Me.txtOtherwd11.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd11.TabIndex = 56
        '
        'txtOtherwd10
        '
        Me.txtOtherwd10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd10.Location = New System.Drawing.Point(356, 298)
        Me.txtOtherwd10.Name = "txtOtherwd10"
        Me.txtOtherwd10.ReadOnly = True
        Me.txtOtherwd10.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd10.TabIndex = 55
        '
        'txtOtherwd9
        '
        Me.txtOtherwd9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd9.Location = New System.Drawing.Point(356, 272)
        Me.txtOtherwd9.Name = "txtOtherwd9"
        Me.txtOtherwd9.ReadOnly = True
        Me.txtOtherwd9.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd9.TabIndex = 54
        '
        'txtOtherwd8
        '
        Me.txtOtherwd8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd8.Location = New System.Drawing.Point(356, 246)
        Me.txtOtherwd8.Name = "txtOtherwd8"
        Me.txtOtherwd8.ReadOnly = True
        Me.txtOtherwd8.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd8.TabIndex = 53
        '
        'txtOtherwd7
        '
        Me.txtOtherwd7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd7.Location = New System.Drawing.Point(356, 220)
        Me.txtOtherwd7.Name = "txtOtherwd7"
        Me.txtOtherwd7.ReadOnly = True
        Me.txtOtherwd7.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd7.TabIndex = 52
        '
        'txtOtherwd5
        '
        Me.txtOtherwd5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd5.Location = New System.Drawing.Point(356, 168)
        Me.txtOtherwd5.Name = "txtOtherwd5"
        Me.txtOtherwd5.ReadOnly = True
        Me.txtOtherwd5.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd5.TabIndex = 50
        '
        'txtOtherwd6
        '
        Me.txtOtherwd6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd6.Location = New System.Drawing.Point(356, 194)
        Me.txtOtherwd6.Name = "txtOtherwd6"
        Me.txtOtherwd6.ReadOnly = True
        Me.txtOtherwd6.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd6.TabIndex = 51
        '
        'txtOtherwd4
        '
        Me.txtOtherwd4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd4.Location = New System.Drawing.Point(356, 142)
        Me.txtOtherwd4.Name = "txtOtherwd4"
        Me.txtOtherwd4.ReadOnly = True
        Me.txtOtherwd4.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd4.TabIndex = 49
        '
        'txtOtherwd2
        '
        Me.txtOtherwd2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd2.Location = New System.Drawing.Point(356, 90)
        Me.txtOtherwd2.Name = "txtOtherwd2"
        Me.txtOtherwd2.ReadOnly = True
        Me.txtOtherwd2.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd2.TabIndex = 47
        '
        'txtOtherwd3
        '
        Me.txtOtherwd3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd3.Location = New System.Drawing.Point(356, 116)
        Me.txtOtherwd3.Name = "txtOtherwd3"
        Me.txtOtherwd3.ReadOnly = True
        Me.txtOtherwd3.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd3.TabIndex = 48
        '
        'txtOtherwd1
        '
        Me.txtOtherwd1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "OtherWd_Mgal", True))
        Me.txtOtherwd1.Location = New System.Drawing.Point(356, 64)
        Me.txtOtherwd1.Name = "txtOtherwd1"
        Me.txtOtherwd1.ReadOnly = True
        Me.txtOtherwd1.Size = New System.Drawing.Size(62, 20)
        Me.txtOtherwd1.TabIndex = 46
        '
        'btnRestoreRelease
        '
        Me.btnRestoreRelease.Enabled = False
        Me.btnRestoreRelease.Location = New System.Drawing.Point(539, 223)
        Me.btnRestoreRelease.Name = "btnRestoreRelease"
        Me.btnRestoreRelease.Size = New System.Drawing.Size(95, 43)
        Me.btnRestoreRelease.TabIndex = 45
        Me.btnRestoreRelease.Text = "Restore default releases"
        Me.btnRestoreRelease.UseVisualStyleBackColor = True
        Me.btnRestoreRelease.Visible = False
        '
        'btnEditRelease
        '
        Me.btnEditRelease.Location = New System.Drawing.Point(539, 223)
        Me.btnEditRelease.Name = "btnEditRelease"
        Me.btnEditRelease.Size = New System.Drawing.Size(95, 43)
        Me.btnEditRelease.TabIndex = 44
        Me.btnEditRelease.Text = "Edit required releases"
        Me.btnEditRelease.UseVisualStyleBackColor = True
        '
        'txtRelease2
        '
        Me.txtRelease2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease2.Location = New System.Drawing.Point(251, 90)
        Me.txtRelease2.Name = "txtRelease2"
        Me.txtRelease2.ReadOnly = True
        Me.txtRelease2.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease2.TabIndex = 33
        '
        'txtRelease12
        '
        Me.txtRelease12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease12.Location = New System.Drawing.Point(251, 350)
        Me.txtRelease12.Name = "txtRelease12"
        Me.txtRelease12.ReadOnly = True
        Me.txtRelease12.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease12.TabIndex = 43
        '
        'txtRelease10
        '
        Me.txtRelease10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease10.Location = New System.Drawing.Point(251, 298)
        Me.txtRelease10.Name = "txtRelease10"
        Me.txtRelease10.ReadOnly = True
        Me.txtRelease10.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease10.TabIndex = 41
        '
        'txtRelease11
        '
        Me.txtRelease11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease11.Location = New System.Drawing.Point(251, 324)
        Me.txtRelease11.Name = "txtRelease11"
        Me.txtRelease11.ReadOnly = True
        Me.txtRelease11.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease11.TabIndex = 42
        '
        'txtRelease8
        '
        Me.txtRelease8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease8.Location = New System.Drawing.Point(251, 246)
        Me.txtRelease8.Name = "txtRelease8"
        Me.txtRelease8.ReadOnly = True
        Me.txtRelease8.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease8.TabIndex = 39
        '
        'txtRelease9
        '
        Me.txtRelease9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease9.Location = New System.Drawing.Point(251, 272)
        Me.txtRelease9.Name = "txtRelease9"
        Me.txtRelease9.ReadOnly = True
        Me.txtRelease9.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease9.TabIndex = 40
        '
        'txtRelease7
        '
        Me.txtRelease7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease7.Location = New System.Drawing.Point(251, 220)
        Me.txtRelease7.Name = "txtRelease7"
        Me.txtRelease7.ReadOnly = True
        Me.txtRelease7.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease7.TabIndex = 38
        '
        'txtRelease6
        '
        Me.txtRelease6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease6.Location = New System.Drawing.Point(251, 194)
        Me.txtRelease6.Name = "txtRelease6"
        Me.txtRelease6.ReadOnly = True
        Me.txtRelease6.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease6.TabIndex = 37
        '
        'txtRelease5
        '
        Me.txtRelease5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease5.Location = New System.Drawing.Point(251, 168)
        Me.txtRelease5.Name = "txtRelease5"
        Me.txtRelease5.ReadOnly = True
        Me.txtRelease5.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease5.TabIndex = 36
        '
        'txtRelease4
        '
        Me.txtRelease4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease4.Location = New System.Drawing.Point(251, 142)
        Me.txtRelease4.Name = "txtRelease4"
        Me.txtRelease4.ReadOnly = True
        Me.txtRelease4.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease4.TabIndex = 35
        '
        'txtRelease3
        '
        Me.txtRelease3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease3.Location = New System.Drawing.Point(251, 116)
        Me.txtRelease3.Name = "txtRelease3"
        Me.txtRelease3.ReadOnly = True
        Me.txtRelease3.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease3.TabIndex = 34
        '
        'txtRelease1
        '
        Me.txtRelease1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "Release_Mgal", True))
        Me.txtRelease1.Location = New System.Drawing.Point(251, 64)
        Me.txtRelease1.Name = "txtRelease1"
        Me.txtRelease1.ReadOnly = True
        Me.txtRelease1.Size = New System.Drawing.Size(62, 20)
        Me.txtRelease1.TabIndex = 32
        '
        'btnRestorPUFs
        '
        Me.btnRestorPUFs.Enabled = False
        Me.btnRestorPUFs.Location = New System.Drawing.Point(539, 162)
        Me.btnRestorPUFs.Name = "btnRestorPUFs"
        Me.btnRestorPUFs.Size = New System.Drawing.Size(95, 42)
        Me.btnRestorPUFs.TabIndex = 31
        Me.btnRestorPUFs.Text = "Restore default PUFs"
        Me.btnRestorPUFs.UseVisualStyleBackColor = True
        Me.btnRestorPUFs.Visible = False
        '
        'btnEditPUF
        '
        Me.btnEditPUF.Location = New System.Drawing.Point(539, 162)
        Me.btnEditPUF.Name = "btnEditPUF"
        Me.btnEditPUF.Size = New System.Drawing.Size(95, 42)
        Me.btnEditPUF.TabIndex = 30
        Me.btnEditPUF.Text = "Edit PUFs"
        Me.btnEditPUF.UseVisualStyleBackColor = True
        '
        'lblMonth12
        '
        Me.lblMonth12.AutoSize = True
        Me.lblMonth12.Location = New System.Drawing.Point(69, 357)
        Me.lblMonth12.Name = "lblMonth12"
        Me.lblMonth12.Size = New System.Drawing.Size(56, 13)
        Me.lblMonth12.TabIndex = 29
        Me.lblMonth12.Text = "December"
        '
        'lblMonth11
        '
        Me.lblMonth11.AutoSize = True
        Me.lblMonth11.Location = New System.Drawing.Point(69, 331)
        Me.lblMonth11.Name = "lblMonth11"
        Me.lblMonth11.Size = New System.Drawing.Size(56, 13)
        Me.lblMonth11.TabIndex = 28
        Me.lblMonth11.Text = "November"
        '
        'txtPUF12
        '
        Me.txtPUF12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF12.Location = New System.Drawing.Point(142, 350)
        Me.txtPUF12.Name = "txtPUF12"
        Me.txtPUF12.ReadOnly = True
        Me.txtPUF12.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF12.TabIndex = 13
        '
        'txtPUF11
        '
        Me.txtPUF11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF11.Location = New System.Drawing.Point(142, 324)
        Me.txtPUF11.Name = "txtPUF11"
        Me.txtPUF11.ReadOnly = True
        Me.txtPUF11.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF11.TabIndex = 12
        '
        'lblMonth10
        '
        Me.lblMonth10.AutoSize = True
        Me.lblMonth10.Location = New System.Drawing.Point(69, 305)
        Me.lblMonth10.Name = "lblMonth10"
        Me.lblMonth10.Size = New System.Drawing.Size(45, 13)
        Me.lblMonth10.TabIndex = 25
        Me.lblMonth10.Text = "October"
        '
        'lblMonth8
        '
        Me.lblMonth8.AutoSize = True
        Me.lblMonth8.Location = New System.Drawing.Point(69, 253)
        Me.lblMonth8.Name = "lblMonth8"
        Me.lblMonth8.Size = New System.Drawing.Size(40, 13)
        Me.lblMonth8.TabIndex = 24
        Me.lblMonth8.Text = "August"
        '
        'lblMonth9
        '
        Me.lblMonth9.AutoSize = True
        Me.lblMonth9.Location = New System.Drawing.Point(69, 279)
        Me.lblMonth9.Name = "lblMonth9"
        Me.lblMonth9.Size = New System.Drawing.Size(58, 13)
        Me.lblMonth9.TabIndex = 23
        Me.lblMonth9.Text = "September"
        '
        'txtPUF9
        '
        Me.txtPUF9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF9.Location = New System.Drawing.Point(142, 272)
        Me.txtPUF9.Name = "txtPUF9"
        Me.txtPUF9.ReadOnly = True
        Me.txtPUF9.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF9.TabIndex = 10
        '
        'txtPUF8
        '
        Me.txtPUF8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF8.Location = New System.Drawing.Point(142, 246)
        Me.txtPUF8.Name = "txtPUF8"
        Me.txtPUF8.ReadOnly = True
        Me.txtPUF8.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF8.TabIndex = 9
        '
        'txtPUF10
        '
        Me.txtPUF10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF10.Location = New System.Drawing.Point(142, 298)
        Me.txtPUF10.Name = "txtPUF10"
        Me.txtPUF10.ReadOnly = True
        Me.txtPUF10.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF10.TabIndex = 11
        '
        'txtPUF7
        '
        Me.txtPUF7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF7.Location = New System.Drawing.Point(142, 220)
        Me.txtPUF7.Name = "txtPUF7"
        Me.txtPUF7.ReadOnly = True
        Me.txtPUF7.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF7.TabIndex = 8
        '
        'txtPUF6
        '
        Me.txtPUF6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF6.Location = New System.Drawing.Point(142, 194)
        Me.txtPUF6.Name = "txtPUF6"
        Me.txtPUF6.ReadOnly = True
        Me.txtPUF6.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF6.TabIndex = 7
        '
        'lblMonth7
        '
        Me.lblMonth7.AutoSize = True
        Me.lblMonth7.Location = New System.Drawing.Point(69, 227)
        Me.lblMonth7.Name = "lblMonth7"
        Me.lblMonth7.Size = New System.Drawing.Size(25, 13)
        Me.lblMonth7.TabIndex = 17
        Me.lblMonth7.Text = "July"
        '
        'lblMonth6
        '
        Me.lblMonth6.AutoSize = True
        Me.lblMonth6.Location = New System.Drawing.Point(69, 201)
        Me.lblMonth6.Name = "lblMonth6"
        Me.lblMonth6.Size = New System.Drawing.Size(30, 13)
        Me.lblMonth6.TabIndex = 16
        Me.lblMonth6.Text = "June"
        '
        'lblMonth5
        '
        Me.lblMonth5.AutoSize = True
        Me.lblMonth5.Location = New System.Drawing.Point(69, 175)
        Me.lblMonth5.Name = "lblMonth5"
        Me.lblMonth5.Size = New System.Drawing.Size(27, 13)
        Me.lblMonth5.TabIndex = 15
        Me.lblMonth5.Text = "May"
        '
        'lblMonth4
        '
        Me.lblMonth4.AutoSize = True
        Me.lblMonth4.Location = New System.Drawing.Point(69, 149)
        Me.lblMonth4.Name = "lblMonth4"
        Me.lblMonth4.Size = New System.Drawing.Size(27, 13)
        Me.lblMonth4.TabIndex = 14
        Me.lblMonth4.Text = "April"
        '
        'lblMonth3
        '
        Me.lblMonth3.AutoSize = True
        Me.lblMonth3.Location = New System.Drawing.Point(69, 123)
        Me.lblMonth3.Name = "lblMonth3"
        Me.lblMonth3.Size = New System.Drawing.Size(37, 13)
        Me.lblMonth3.TabIndex = 13
        Me.lblMonth3.Text = "March"
        '
        'lblMonth2
        '
        Me.lblMonth2.AutoSize = True
        Me.lblMonth2.Location = New System.Drawing.Point(69, 97)
        Me.lblMonth2.Name = "lblMonth2"
        Me.lblMonth2.Size = New System.Drawing.Size(48, 13)
        Me.lblMonth2.TabIndex = 12
        Me.lblMonth2.Text = "February"
        '
        'txtPUF5
        '
        Me.txtPUF5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF5.Location = New System.Drawing.Point(142, 168)
        Me.txtPUF5.Name = "txtPUF5"
        Me.txtPUF5.ReadOnly = True
        Me.txtPUF5.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF5.TabIndex = 6
        '
        'txtPUF4
        '
        Me.txtPUF4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF4.Location = New System.Drawing.Point(142, 142)
        Me.txtPUF4.Name = "txtPUF4"
        Me.txtPUF4.ReadOnly = True
        Me.txtPUF4.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF4.TabIndex = 5
        '
        'txtPUF3
        '
        Me.txtPUF3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF3.Location = New System.Drawing.Point(142, 116)
        Me.txtPUF3.Name = "txtPUF3"
        Me.txtPUF3.ReadOnly = True
        Me.txtPUF3.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF3.TabIndex = 4
        '
        'txtPUF2
        '
        Me.txtPUF2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF2.Location = New System.Drawing.Point(142, 90)
        Me.txtPUF2.Name = "txtPUF2"
        Me.txtPUF2.ReadOnly = True
        Me.txtPUF2.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF2.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(69, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Month"
        '
        'lblMonth1
        '
        Me.lblMonth1.AutoSize = True
        Me.lblMonth1.Location = New System.Drawing.Point(69, 71)
        Me.lblMonth1.Name = "lblMonth1"
        Me.lblMonth1.Size = New System.Drawing.Size(44, 13)
        Me.lblMonth1.TabIndex = 3
        Me.lblMonth1.Text = "January"
        '
        'txtPUF1
        '
        Me.txtPUF1.BackColor = System.Drawing.SystemColors.Control
        Me.txtPUF1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblWaterUseBindingSource, "PeakUsageFactor", True))
        Me.txtPUF1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPUF1.Location = New System.Drawing.Point(142, 64)
        Me.txtPUF1.Name = "txtPUF1"
        Me.txtPUF1.ReadOnly = True
        Me.txtPUF1.Size = New System.Drawing.Size(62, 20)
        Me.txtPUF1.TabIndex = 2
        '
        'tabSuppolierInfo
        '
        Me.tabSuppolierInfo.Controls.Add(Me.Label16)
        Me.tabSuppolierInfo.Controls.Add(SupplierIDLabel)
        Me.tabSuppolierInfo.Controls.Add(Me.txtSupplierID)
        Me.tabSuppolierInfo.Controls.Add(ZipCodeLabel)
        Me.tabSuppolierInfo.Controls.Add(Me.ZipCodeTextBox)
        Me.tabSuppolierInfo.Controls.Add(StateLabel)
        Me.tabSuppolierInfo.Controls.Add(Me.StateTextBox)
        Me.tabSuppolierInfo.Controls.Add(TownLabel)
        Me.tabSuppolierInfo.Controls.Add(Me.TownTextBox)
        Me.tabSuppolierInfo.Controls.Add(Address2Label)
        Me.tabSuppolierInfo.Controls.Add(Me.Address2TextBox)
        Me.tabSuppolierInfo.Controls.Add(Address1Label)
        Me.tabSuppolierInfo.Controls.Add(Me.Address1TextBox)
        Me.tabSuppolierInfo.Controls.Add(PublicWaterSupplierNameLabel)
        Me.tabSuppolierInfo.Controls.Add(Me.PublicWaterSupplierNameTextBox)
        Me.tabSuppolierInfo.Location = New System.Drawing.Point(4, 22)
        Me.tabSuppolierInfo.Name = "tabSuppolierInfo"
        Me.tabSuppolierInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSuppolierInfo.Size = New System.Drawing.Size(730, 397)
        Me.tabSuppolierInfo.TabIndex = 2
        Me.tabSuppolierInfo.Text = "Supplier Information"
        Me.tabSuppolierInfo.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(201, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(278, 20)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Public Water Supplier Information"
        '
        'txtSupplierID
        '
        Me.txtSupplierID.BackColor = System.Drawing.SystemColors.Control
        Me.txtSupplierID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "SupplierID", True))
        Me.txtSupplierID.Location = New System.Drawing.Point(205, 141)
        Me.txtSupplierID.Name = "txtSupplierID"
        Me.txtSupplierID.ReadOnly = True
        Me.txtSupplierID.Size = New System.Drawing.Size(277, 20)
        Me.txtSupplierID.TabIndex = 30
        '
        'ZipCodeTextBox
        '
        Me.ZipCodeTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ZipCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPublicWaterSuppliersBindingSource, "ZipCode", True))
        Me.ZipCodeTextBox.Location = New System.Drawing.Point(205, 272)
        Me.ZipCodeTextBox.Name = "ZipCodeTextBox"
        Me.ZipCodeTextBox.ReadOnly = True
        Me.ZipCodeTextBox.Size = New System.Drawing.Size(73, 20)
        Me.ZipCodeTextBox.TabIndex = 29
        '
        'TblPublicWaterSuppliersBindingSource
        '
        Me.TblPublicWaterSuppliersBindingSource.DataMember = "tblPublicWaterSuppliers"
        Me.TblPublicWaterSuppliersBindingSource.DataSource = Me.FY3DataDataSet
        '
        'StateTextBox
        '
        Me.StateTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPublicWaterSuppliersBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(436, 233)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.ReadOnly = True
        Me.StateTextBox.Size = New System.Drawing.Size(46, 20)
        Me.StateTextBox.TabIndex = 28
        '
        'TownTextBox
        '
        Me.TownTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.TownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPublicWaterSuppliersBindingSource, "Town", True))
        Me.TownTextBox.Location = New System.Drawing.Point(205, 233)
        Me.TownTextBox.Name = "TownTextBox"
        Me.TownTextBox.ReadOnly = True
        Me.TownTextBox.Size = New System.Drawing.Size(157, 20)
        Me.TownTextBox.TabIndex = 26
        '
        'Address2TextBox
        '
        Me.Address2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPublicWaterSuppliersBindingSource, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(205, 203)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.ReadOnly = True
        Me.Address2TextBox.Size = New System.Drawing.Size(277, 20)
        Me.Address2TextBox.TabIndex = 24
        '
        'Address1TextBox
        '
        Me.Address1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPublicWaterSuppliersBindingSource, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(205, 175)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.ReadOnly = True
        Me.Address1TextBox.Size = New System.Drawing.Size(277, 20)
        Me.Address1TextBox.TabIndex = 22
        '
        'PublicWaterSupplierNameTextBox
        '
        Me.PublicWaterSupplierNameTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.PublicWaterSupplierNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPublicWaterSuppliersBindingSource, "PublicWaterSupplierName", True))
        Me.PublicWaterSupplierNameTextBox.Location = New System.Drawing.Point(205, 106)
        Me.PublicWaterSupplierNameTextBox.Name = "PublicWaterSupplierNameTextBox"
        Me.PublicWaterSupplierNameTextBox.ReadOnly = True
        Me.PublicWaterSupplierNameTextBox.Size = New System.Drawing.Size(277, 20)
        Me.PublicWaterSupplierNameTextBox.TabIndex = 20
        '
        'tabSimOptions
        '
        Me.tabSimOptions.BackColor = System.Drawing.SystemColors.Control
        Me.tabSimOptions.Controls.Add(Me.lblReliability)
        Me.tabSimOptions.Controls.Add(Me.Label20)
        Me.tabSimOptions.Controls.Add(Me.Label19)
        Me.tabSimOptions.Controls.Add(Me.txtDemandReduction2)
        Me.tabSimOptions.Controls.Add(Me.txtDemandReduction1)
        Me.tabSimOptions.Controls.Add(Me.Label14)
        Me.tabSimOptions.Controls.Add(Me.Label13)
        Me.tabSimOptions.Controls.Add(Me.txtPctStorage2)
        Me.tabSimOptions.Controls.Add(Me.txtPctStorage1)
        Me.tabSimOptions.Controls.Add(Me.Label12)
        Me.tabSimOptions.Controls.Add(Me.txtFailMag)
        Me.tabSimOptions.Controls.Add(Me.txtFailDur)
        Me.tabSimOptions.Controls.Add(Me.txtFailPer)
        Me.tabSimOptions.Controls.Add(Me.Label11)
        Me.tabSimOptions.Controls.Add(Me.Label10)
        Me.tabSimOptions.Controls.Add(Me.Label9)
        Me.tabSimOptions.Controls.Add(Me.txtDemandReduction)
        Me.tabSimOptions.Controls.Add(Me.txtPctStorage)
        Me.tabSimOptions.Controls.Add(Me.Label8)
        Me.tabSimOptions.Controls.Add(Me.Label7)
        Me.tabSimOptions.Controls.Add(Me.Panel1)
        Me.tabSimOptions.Controls.Add(Me.Label6)
        Me.tabSimOptions.Controls.Add(Me.Label5)
        Me.tabSimOptions.Controls.Add(Me.Label4)
        Me.tabSimOptions.Controls.Add(Me.Label3)
        Me.tabSimOptions.Controls.Add(Me.txtFailureDays)
        Me.tabSimOptions.Location = New System.Drawing.Point(4, 22)
        Me.tabSimOptions.Name = "tabSimOptions"
        Me.tabSimOptions.Size = New System.Drawing.Size(730, 397)
        Me.tabSimOptions.TabIndex = 3
        Me.tabSimOptions.Text = "Simulation Options"
        '
        'lblReliability
        '
        Me.lblReliability.AutoSize = True
        Me.lblReliability.Location = New System.Drawing.Point(187, 222)
        Me.lblReliability.Name = "lblReliability"
        Me.lblReliability.Size = New System.Drawing.Size(45, 13)
        Me.lblReliability.TabIndex = 25
        Me.lblReliability.Text = "Label21"
        Me.lblReliability.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(106, 222)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(54, 13)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Reliability:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(181, 209)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 13)
        Me.Label19.TabIndex = 23
        '
        'txtDemandReduction2
        '
        Me.txtDemandReduction2.Location = New System.Drawing.Point(584, 300)
        Me.txtDemandReduction2.Name = "txtDemandReduction2"
        Me.txtDemandReduction2.Size = New System.Drawing.Size(74, 20)
        Me.txtDemandReduction2.TabIndex = 22
        Me.txtDemandReduction2.Text = "0"
        '
        'txtDemandReduction1
        '
        Me.txtDemandReduction1.Location = New System.Drawing.Point(584, 267)
        Me.txtDemandReduction1.Name = "txtDemandReduction1"
        Me.txtDemandReduction1.Size = New System.Drawing.Size(74, 20)
        Me.txtDemandReduction1.TabIndex = 21
        Me.txtDemandReduction1.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(345, 303)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 26)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Level 3 demand" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " reduction"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(345, 267)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 26)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Level 2 demand " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "reduction"
        '
        'txtPctStorage2
        '
        Me.txtPctStorage2.Location = New System.Drawing.Point(440, 300)
        Me.txtPctStorage2.Name = "txtPctStorage2"
        Me.txtPctStorage2.Size = New System.Drawing.Size(74, 20)
        Me.txtPctStorage2.TabIndex = 18
        Me.txtPctStorage2.Text = "0"
        '
        'txtPctStorage1
        '
        Me.txtPctStorage1.Location = New System.Drawing.Point(440, 267)
        Me.txtPctStorage1.Name = "txtPctStorage1"
        Me.txtPctStorage1.Size = New System.Drawing.Size(74, 20)
        Me.txtPctStorage1.TabIndex = 17
        Me.txtPctStorage1.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(345, 230)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 26)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Level 1 demand " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "reduction"
        '
        'txtFailMag
        '
        Me.txtFailMag.Location = New System.Drawing.Point(184, 355)
        Me.txtFailMag.Name = "txtFailMag"
        Me.txtFailMag.ReadOnly = True
        Me.txtFailMag.Size = New System.Drawing.Size(72, 20)
        Me.txtFailMag.TabIndex = 15
        '
        'txtFailDur
        '
        Me.txtFailDur.Location = New System.Drawing.Point(184, 318)
        Me.txtFailDur.Name = "txtFailDur"
        Me.txtFailDur.ReadOnly = True
        Me.txtFailDur.Size = New System.Drawing.Size(72, 20)
        Me.txtFailDur.TabIndex = 14
        '
        'txtFailPer
        '
        Me.txtFailPer.Location = New System.Drawing.Point(184, 282)
        Me.txtFailPer.Name = "txtFailPer"
        Me.txtFailPer.ReadOnly = True
        Me.txtFailPer.Size = New System.Drawing.Size(72, 20)
        Me.txtFailPer.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(39, 355)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 26)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Average failure magnitude" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in million gallons per day"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(50, 318)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(119, 26)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Average failure duration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in days"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(45, 289)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Number of failure periods"
        '
        'txtDemandReduction
        '
        Me.txtDemandReduction.Location = New System.Drawing.Point(584, 235)
        Me.txtDemandReduction.Name = "txtDemandReduction"
        Me.txtDemandReduction.Size = New System.Drawing.Size(74, 20)
        Me.txtDemandReduction.TabIndex = 9
        Me.txtDemandReduction.Text = "0"
        '
        'txtPctStorage
        '
        Me.txtPctStorage.Location = New System.Drawing.Point(440, 235)
        Me.txtPctStorage.Name = "txtPctStorage"
        Me.txtPctStorage.Size = New System.Drawing.Size(74, 20)
        Me.txtPctStorage.TabIndex = 8
        Me.txtPctStorage.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(337, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(390, 65)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(266, 65)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(326, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 320)
        Me.Panel1.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(581, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 39)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Percentage by which " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "demand can be reduced " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with water conservatio" & _
            "n:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(437, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 52)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Percentage (0 - 100%) of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "storage below which water " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "conservation will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "implemented. "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(105, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(477, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Reservoir failure criteria and demand management options"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 39)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Enter the allowable number of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "days of failure during the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "44-yr simulation p" & _
            "eriod. "
        '
        'txtFailureDays
        '
        Me.txtFailureDays.Location = New System.Drawing.Point(184, 165)
        Me.txtFailureDays.Name = "txtFailureDays"
        Me.txtFailureDays.Size = New System.Drawing.Size(72, 20)
        Me.txtFailureDays.TabIndex = 0
        Me.txtFailureDays.Text = "0"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Location = New System.Drawing.Point(524, 69)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 34)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "Exit Program"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(650, 69)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(91, 34)
        Me.Button6.TabIndex = 21
        Me.Button6.Text = "Return to previous screen"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'txtResID
        '
        Me.txtResID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "Reservoir_ID", True))
        Me.txtResID.Location = New System.Drawing.Point(333, 69)
        Me.txtResID.Name = "txtResID"
        Me.txtResID.ReadOnly = True
        Me.txtResID.Size = New System.Drawing.Size(40, 20)
        Me.txtResID.TabIndex = 4
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.Progressbar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 691)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(866, 22)
        Me.StatusStrip1.TabIndex = 24
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel1.Text = "Ready"
        '
        'Progressbar1
        '
        Me.Progressbar1.Name = "Progressbar1"
        Me.Progressbar1.Size = New System.Drawing.Size(100, 16)
        Me.Progressbar1.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(64, 119)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 13)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "Water Supplier:"
        '
        'txtSupplierName
        '
        Me.txtSupplierName.BackColor = System.Drawing.SystemColors.Control
        Me.txtSupplierName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPublicWaterSuppliersBindingSource, "PublicWaterSupplierName", True))
        Me.txtSupplierName.Location = New System.Drawing.Point(156, 116)
        Me.txtSupplierName.Name = "txtSupplierName"
        Me.txtSupplierName.ReadOnly = True
        Me.txtSupplierName.Size = New System.Drawing.Size(310, 20)
        Me.txtSupplierName.TabIndex = 26
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(183, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(461, 24)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "Review reservoir information or add simulation options"
        '
        'pnlLine1
        '
        Me.pnlLine1.BackColor = System.Drawing.Color.Black
        Me.pnlLine1.Location = New System.Drawing.Point(71, 142)
        Me.pnlLine1.Name = "pnlLine1"
        Me.pnlLine1.Size = New System.Drawing.Size(730, 1)
        Me.pnlLine1.TabIndex = 28
        Me.pnlLine1.Tag = "4"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(65, 237)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(730, 1)
        Me.Panel3.TabIndex = 29
        Me.Panel3.Tag = "4"
        '
        'chkExport
        '
        Me.chkExport.AutoSize = True
        Me.chkExport.Location = New System.Drawing.Point(186, 201)
        Me.chkExport.Name = "chkExport"
        Me.chkExport.Size = New System.Drawing.Size(214, 30)
        Me.chkExport.TabIndex = 30
        Me.chkExport.Text = "Export simulated daily reservoir storage, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "yield, release, and spil" & _
            "lage "
        Me.chkExport.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Location = New System.Drawing.Point(71, 174)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(91, 34)
        Me.Button5.TabIndex = 18
        Me.Button5.Text = "Calculate Firm Yield"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'txtFirmYield
        '
        Me.txtFirmYield.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirmYield.Location = New System.Drawing.Point(683, 184)
        Me.txtFirmYield.Name = "txtFirmYield"
        Me.txtFirmYield.ReadOnly = True
        Me.txtFirmYield.Size = New System.Drawing.Size(87, 23)
        Me.txtFirmYield.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(483, 177)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(183, 34)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Estimated Firm Yield in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(million gallons per day)"
        '
        'chkSummary
        '
        Me.chkSummary.AutoSize = True
        Me.chkSummary.Location = New System.Drawing.Point(187, 173)
        Me.chkSummary.Name = "chkSummary"
        Me.chkSummary.Size = New System.Drawing.Size(188, 30)
        Me.chkSummary.TabIndex = 31
        Me.chkSummary.Text = "Export a summary of the simulation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data and scenarios"
        Me.chkSummary.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(184, 157)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(164, 13)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "Simulation reporting options"
        '
        'TblSYEBasinCharacteristicsBindingSource
        '
        Me.TblSYEBasinCharacteristicsBindingSource.DataMember = "tblSYEBasinCharacteristics"
        Me.TblSYEBasinCharacteristicsBindingSource.DataSource = Me.FY3DataDataSet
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
        Me.TableAdapterManager.tblDillaStQTableAdapter = Me.TblDillaStQTableAdapter
        Me.TableAdapterManager.tblMainReservoirTableTableAdapter = Me.TblMainReservoirTableTableAdapter
        Me.TableAdapterManager.tblPublicWaterSuppliersTableAdapter = Me.TblPublicWaterSuppliersTableAdapter
        Me.TableAdapterManager.tblSYEBasinCharacteristicsTableAdapter = Me.TblSYEBasinCharacteristicsTableAdapter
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
        'TblDillaStQTableAdapter
        '
        Me.TblDillaStQTableAdapter.ClearBeforeFill = True
        '
        'TblPublicWaterSuppliersTableAdapter
        '
        Me.TblPublicWaterSuppliersTableAdapter.ClearBeforeFill = True
        '
        'TblSYEBasinCharacteristicsTableAdapter
        '
        Me.TblSYEBasinCharacteristicsTableAdapter.ClearBeforeFill = True
        '
        'TblWaterUseTableAdapter
        '
        Me.TblWaterUseTableAdapter.ClearBeforeFill = True
        '
        'TblDailyStreamflowBindingSource
        '
        Me.TblDailyStreamflowBindingSource.DataMember = "tblDailyStreamflow"
        Me.TblDailyStreamflowBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblDailyClimateBindingSource
        '
        Me.TblDailyClimateBindingSource.DataMember = "tblDailyClimate"
        Me.TblDailyClimateBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblBathyHpsoInterpBindingSource
        '
        Me.TblBathyHpsoInterpBindingSource.DataMember = "tblBathyHpsoInterp"
        Me.TblBathyHpsoInterpBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblDillaStQBindingSource
        '
        Me.TblDillaStQBindingSource.DataMember = "tblDillaStQ"
        Me.TblDillaStQBindingSource.DataSource = Me.FY3DataDataSet
        '
        'frmReservoirInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(866, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.chkSummary)
        Me.Controls.Add(Me.chkExport)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.pnlLine1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtSupplierName)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFirmYield)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(FullPWSIDLabel)
        Me.Controls.Add(Me.FullPWSIDTextBox)
        Me.Controls.Add(PalisCodeLabel)
        Me.Controls.Add(Me.PalisCodeTextBox)
        Me.Controls.Add(ReservoirNameLabel)
        Me.Controls.Add(Me.txtResName)
        Me.Controls.Add(Me.txtResID)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReservoirInfo"
        Me.ShowIcon = False
        Me.Text = "Single-reservoir system"
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabResInfo.ResumeLayout(False)
        Me.tabResInfo.PerformLayout()
        Me.tabWaterUse.ResumeLayout(False)
        Me.tabWaterUse.PerformLayout()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSuppolierInfo.ResumeLayout(False)
        Me.tabSuppolierInfo.PerformLayout()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSimOptions.ResumeLayout(False)
        Me.tabSimOptions.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.TblSYEBasinCharacteristicsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDillaStQBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
