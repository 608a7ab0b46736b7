Partial Class frmSeriesAnalysis
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeriesAnalysis))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cboResName1 = New System.Windows.Forms.ComboBox()
        Me.lstHowConnected1 = New System.Windows.Forms.ListBox()
        Me.lblPumpCap1 = New System.Windows.Forms.Label()
        Me.txtPumpCap1 = New System.Windows.Forms.TextBox()
        Me.cboFeeder11 = New System.Windows.Forms.ComboBox()
        Me.cboFeeder21 = New System.Windows.Forms.ComboBox()
        Me.pnlLine1 = New System.Windows.Forms.Panel()
        Me.btnAddRes = New System.Windows.Forms.Button()
        Me.txtResCount = New System.Windows.Forms.TextBox()
        Me.btnEditPUF = New System.Windows.Forms.Button()
        Me.cboFeeder31 = New System.Windows.Forms.ComboBox()
        Me.btnReleases = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblreliability = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtFailMag = New System.Windows.Forms.TextBox()
        Me.txtFailDur = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtFailPer = New System.Windows.Forms.TextBox()
        Me.txtFailDays = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtPctReduction2 = New System.Windows.Forms.TextBox()
        Me.txtPctReduction1 = New System.Windows.Forms.TextBox()
        Me.txtPctStorage2 = New System.Windows.Forms.TextBox()
        Me.txtPctStorage1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPctReduction = New System.Windows.Forms.TextBox()
        Me.txtPctStorage = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.txtSupplierID = New System.Windows.Forms.TextBox()
        Me.chkSummary = New System.Windows.Forms.CheckBox()
        Me.txtSysFY = New System.Windows.Forms.TextBox()
        Me.chkExport = New System.Windows.Forms.CheckBox()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnSeriesFYE = New System.Windows.Forms.Button()
        Me.lblSysFY = New System.Windows.Forms.Label()
        Me.txtPUFchanged = New System.Windows.Forms.TextBox()
        Me.txtReleasesChanged = New System.Windows.Forms.TextBox()
        Me.FY3DataDataSet = New FY3DataDataSet()
        Me.TblMainReservoirTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMainReservoirTableTableAdapter = New FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter()
        Me.TableAdapterManager = New FY3DataDataSetTableAdapters.TableAdapterManager()
        Me.TblBathyHpsoInterpTableAdapter = New FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter()
        Me.TblDailyClimateTableAdapter = New FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter()
        Me.TblDailyStreamflowTableAdapter = New FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter()
        Me.TblPublicWaterSuppliersTableAdapter = New FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter()
        Me.TblSYEBasinCharacteristicsTableAdapter = New FY3DataDataSetTableAdapters.tblSYEBasinCharacteristicsTableAdapter()
        Me.TblTempConfigurationTableTableAdapter = New FY3DataDataSetTableAdapters.tblTempConfigurationTableTableAdapter()
        Me.TblTempResInfoTableAdapter = New FY3DataDataSetTableAdapters.tblTempResInfoTableAdapter()
        Me.TblTempSimOptionsTableAdapter = New FY3DataDataSetTableAdapters.tblTempSimOptionsTableAdapter()
        Me.TblTempWUTableAdapter = New FY3DataDataSetTableAdapters.tblTempWUTableAdapter()
        Me.TblWaterUseTableAdapter = New FY3DataDataSetTableAdapters.tblWaterUseTableAdapter()
        Me.TblBathyHpsoInterpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDailyClimateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDailyStreamflowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPublicWaterSuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSYEBasinCharacteristicsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblWaterUseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblTempConfigurationTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblTempWUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblTempSimOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblTempResInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSYEBasinCharacteristicsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTempConfigurationTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTempWUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTempSimOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTempResInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(148, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(471, 48)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter reservoir system information starting with topmost " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "reservoir and ending with the terminal re" & _
            "servoir"
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(36, 339)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(87, 35)
        Me.btnReturn.TabIndex = 1
        Me.btnReturn.Tag = "4"
        Me.btnReturn.Text = "Previous Screen"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(152, 338)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(87, 36)
        Me.btnClear.TabIndex = 2
        Me.btnClear.Tag = "4"
        Me.btnClear.Text = "Clear Screen"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(268, 338)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(87, 36)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Tag = "4"
        Me.btnExit.Text = "Quit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(149, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Reservoir name"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(79, 159)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(650, 1)
        Me.Panel2.TabIndex = 8
        Me.Panel2.Tag = "4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(314, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 39)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Select water transport method.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If water is transported by pump, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "enter the" & _
            " pump capacity. "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(500, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 26)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Enter the name of any reservoir which" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "contributes water to this reservoir. "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(79, 105)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1100, 1)
        Me.Panel1.TabIndex = 11
        Me.Panel1.Tag = "4"
        '
        'cboResName1
        '
        Me.cboResName1.FormattingEnabled = True
        Me.cboResName1.Location = New System.Drawing.Point(116, 181)
        Me.cboResName1.Name = "cboResName1"
        Me.cboResName1.Size = New System.Drawing.Size(178, 21)
        Me.cboResName1.TabIndex = 13
        '
        'lstHowConnected1
        '
        Me.lstHowConnected1.FormattingEnabled = True
        Me.lstHowConnected1.Items.AddRange(New Object() {"By Gravity", "By Pump", "Terminal Reservoir"})
        Me.lstHowConnected1.Location = New System.Drawing.Point(317, 181)
        Me.lstHowConnected1.Name = "lstHowConnected1"
        Me.lstHowConnected1.Size = New System.Drawing.Size(154, 56)
        Me.lstHowConnected1.TabIndex = 14
        '
        'lblPumpCap1
        '
        Me.lblPumpCap1.AutoSize = True
        Me.lblPumpCap1.Location = New System.Drawing.Point(314, 246)
        Me.lblPumpCap1.Name = "lblPumpCap1"
        Me.lblPumpCap1.Size = New System.Drawing.Size(81, 26)
        Me.lblPumpCap1.TabIndex = 15
        Me.lblPumpCap1.Text = "Pump Capcaity," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in gal/min"
        '
        'txtPumpCap1
        '
        Me.txtPumpCap1.Location = New System.Drawing.Point(414, 246)
        Me.txtPumpCap1.Name = "txtPumpCap1"
        Me.txtPumpCap1.Size = New System.Drawing.Size(57, 20)
        Me.txtPumpCap1.TabIndex = 16
        '
        'cboFeeder11
        '
        Me.cboFeeder11.FormattingEnabled = True
        Me.cboFeeder11.Location = New System.Drawing.Point(503, 181)
        Me.cboFeeder11.Name = "cboFeeder11"
        Me.cboFeeder11.Size = New System.Drawing.Size(182, 21)
        Me.cboFeeder11.TabIndex = 17
        '
        'cboFeeder21
        '
        Me.cboFeeder21.FormattingEnabled = True
        Me.cboFeeder21.Location = New System.Drawing.Point(503, 208)
        Me.cboFeeder21.Name = "cboFeeder21"
        Me.cboFeeder21.Size = New System.Drawing.Size(182, 21)
        Me.cboFeeder21.TabIndex = 18
        '
        'pnlLine1
        '
        Me.pnlLine1.BackColor = System.Drawing.Color.Black
        Me.pnlLine1.Location = New System.Drawing.Point(79, 278)
        Me.pnlLine1.Name = "pnlLine1"
        Me.pnlLine1.Size = New System.Drawing.Size(650, 1)
        Me.pnlLine1.TabIndex = 19
        Me.pnlLine1.Tag = "4"
        '
        'btnAddRes
        '
        Me.btnAddRes.Location = New System.Drawing.Point(12, 172)
        Me.btnAddRes.Name = "btnAddRes"
        Me.btnAddRes.Size = New System.Drawing.Size(87, 36)
        Me.btnAddRes.TabIndex = 21
        Me.btnAddRes.Text = "Add another reservoir"
        Me.btnAddRes.UseVisualStyleBackColor = True
        '
        'txtResCount
        '
        Me.txtResCount.Enabled = False
        Me.txtResCount.Location = New System.Drawing.Point(828, 516)
        Me.txtResCount.Name = "txtResCount"
        Me.txtResCount.ReadOnly = True
        Me.txtResCount.Size = New System.Drawing.Size(36, 20)
        Me.txtResCount.TabIndex = 27
        Me.txtResCount.Visible = False
        '
        'btnEditPUF
        '
        Me.btnEditPUF.Location = New System.Drawing.Point(384, 338)
        Me.btnEditPUF.Name = "btnEditPUF"
        Me.btnEditPUF.Size = New System.Drawing.Size(87, 36)
        Me.btnEditPUF.TabIndex = 29
        Me.btnEditPUF.Text = "Edit Peak Usage Factors"
        Me.btnEditPUF.UseVisualStyleBackColor = True
        '
        'cboFeeder31
        '
        Me.cboFeeder31.FormattingEnabled = True
        Me.cboFeeder31.Location = New System.Drawing.Point(503, 235)
        Me.cboFeeder31.Name = "cboFeeder31"
        Me.cboFeeder31.Size = New System.Drawing.Size(182, 21)
        Me.cboFeeder31.TabIndex = 32
        '
        'btnReleases
        '
        Me.btnReleases.Location = New System.Drawing.Point(503, 338)
        Me.btnReleases.Name = "btnReleases"
        Me.btnReleases.Size = New System.Drawing.Size(87, 36)
        Me.btnReleases.TabIndex = 33
        Me.btnReleases.Text = "Edit Required Releases"
        Me.btnReleases.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(752, 228)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(434, 315)
        Me.TabControl1.TabIndex = 34
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.lblreliability)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.txtFailMag)
        Me.TabPage1.Controls.Add(Me.txtFailDur)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.txtFailPer)
        Me.TabPage1.Controls.Add(Me.txtFailDays)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(426, 289)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Failure Criteria"
        '
        'lblreliability
        '
        Me.lblreliability.AutoSize = True
        Me.lblreliability.Location = New System.Drawing.Point(340, 99)
        Me.lblreliability.Name = "lblreliability"
        Me.lblreliability.Size = New System.Drawing.Size(45, 13)
        Me.lblreliability.TabIndex = 10
        Me.lblreliability.Text = "Label18"
        Me.lblreliability.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(248, 99)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 13)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "System reliability:"
        '
        'txtFailMag
        '
        Me.txtFailMag.Location = New System.Drawing.Point(186, 223)
        Me.txtFailMag.Name = "txtFailMag"
        Me.txtFailMag.ReadOnly = True
        Me.txtFailMag.Size = New System.Drawing.Size(100, 20)
        Me.txtFailMag.TabIndex = 8
        '
        'txtFailDur
        '
        Me.txtFailDur.Location = New System.Drawing.Point(186, 197)
        Me.txtFailDur.Name = "txtFailDur"
        Me.txtFailDur.ReadOnly = True
        Me.txtFailDur.Size = New System.Drawing.Size(100, 20)
        Me.txtFailDur.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(28, 197)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(155, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Average failure duration in days"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(28, 217)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 26)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Average failure magnitude, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in million gallons per day"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(28, 174)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(124, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Number of failure periods"
        '
        'txtFailPer
        '
        Me.txtFailPer.Location = New System.Drawing.Point(186, 171)
        Me.txtFailPer.Name = "txtFailPer"
        Me.txtFailPer.ReadOnly = True
        Me.txtFailPer.Size = New System.Drawing.Size(100, 20)
        Me.txtFailPer.TabIndex = 3
        '
        'txtFailDays
        '
        Me.txtFailDays.Location = New System.Drawing.Point(186, 96)
        Me.txtFailDays.Name = "txtFailDays"
        Me.txtFailDays.Size = New System.Drawing.Size(46, 20)
        Me.txtFailDays.TabIndex = 2
        Me.txtFailDays.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 39)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Enter the allowable number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of days that the reservoir may" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fa" & _
            "il during the 44-yr simulation"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(405, 39)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtPctReduction2)
        Me.TabPage2.Controls.Add(Me.txtPctReduction1)
        Me.TabPage2.Controls.Add(Me.txtPctStorage2)
        Me.TabPage2.Controls.Add(Me.txtPctStorage1)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtPctReduction)
        Me.TabPage2.Controls.Add(Me.txtPctStorage)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(426, 289)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Demand Management"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtPctReduction2
        '
        Me.txtPctReduction2.Location = New System.Drawing.Point(331, 250)
        Me.txtPctReduction2.Name = "txtPctReduction2"
        Me.txtPctReduction2.Size = New System.Drawing.Size(63, 20)
        Me.txtPctReduction2.TabIndex = 11
        Me.txtPctReduction2.Text = "0"
        '
        'txtPctReduction1
        '
        Me.txtPctReduction1.Location = New System.Drawing.Point(331, 218)
        Me.txtPctReduction1.Name = "txtPctReduction1"
        Me.txtPctReduction1.Size = New System.Drawing.Size(63, 20)
        Me.txtPctReduction1.TabIndex = 10
        Me.txtPctReduction1.Text = "0"
        '
        'txtPctStorage2
        '
        Me.txtPctStorage2.Location = New System.Drawing.Point(180, 247)
        Me.txtPctStorage2.Name = "txtPctStorage2"
        Me.txtPctStorage2.Size = New System.Drawing.Size(63, 20)
        Me.txtPctStorage2.TabIndex = 9
        Me.txtPctStorage2.Text = "0"
        '
        'txtPctStorage1
        '
        Me.txtPctStorage1.Location = New System.Drawing.Point(180, 215)
        Me.txtPctStorage1.Name = "txtPctStorage1"
        Me.txtPctStorage1.Size = New System.Drawing.Size(63, 20)
        Me.txtPctStorage1.TabIndex = 8
        Me.txtPctStorage1.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(25, 250)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Level 3 water reduction"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 218)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Level 2 water reduction"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 185)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Level 1 water reduction"
        '
        'txtPctReduction
        '
        Me.txtPctReduction.Location = New System.Drawing.Point(331, 182)
        Me.txtPctReduction.Name = "txtPctReduction"
        Me.txtPctReduction.Size = New System.Drawing.Size(63, 20)
        Me.txtPctReduction.TabIndex = 4
        Me.txtPctReduction.Text = "0"
        '
        'txtPctStorage
        '
        Me.txtPctStorage.Location = New System.Drawing.Point(180, 180)
        Me.txtPctStorage.Name = "txtPctStorage"
        Me.txtPctStorage.Size = New System.Drawing.Size(63, 20)
        Me.txtPctStorage.TabIndex = 3
        Me.txtPctStorage.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(300, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 39)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Percentage by which " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "demand can be reduced " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with water co" & _
            "nservation"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(165, 115)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 52)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Percent (0 - 100%) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "storage below which" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "water conservation " & _
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be implemented. "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(362, 65)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1209, 22)
        Me.StatusStrip1.TabIndex = 36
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
        'txtSupplierID
        '
        Me.txtSupplierID.Enabled = False
        Me.txtSupplierID.Location = New System.Drawing.Point(1030, 148)
        Me.txtSupplierID.Name = "txtSupplierID"
        Me.txtSupplierID.Size = New System.Drawing.Size(36, 20)
        Me.txtSupplierID.TabIndex = 37
        Me.txtSupplierID.Visible = False
        '
        'chkSummary
        '
        Me.chkSummary.AutoSize = True
        Me.chkSummary.Location = New System.Drawing.Point(954, 172)
        Me.chkSummary.Name = "chkSummary"
        Me.chkSummary.Size = New System.Drawing.Size(188, 30)
        Me.chkSummary.TabIndex = 38
        Me.chkSummary.Text = "Export a summary of the simulation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "data and scenarios"
        Me.chkSummary.UseVisualStyleBackColor = True
        '
        'txtSysFY
        '
        Me.txtSysFY.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSysFY.Location = New System.Drawing.Point(1005, 44)
        Me.txtSysFY.Name = "txtSysFY"
        Me.txtSysFY.ReadOnly = True
        Me.txtSysFY.Size = New System.Drawing.Size(61, 23)
        Me.txtSysFY.TabIndex = 31
        '
        'chkExport
        '
        Me.chkExport.AutoSize = True
        Me.chkExport.Location = New System.Drawing.Point(954, 143)
        Me.chkExport.Name = "chkExport"
        Me.chkExport.Size = New System.Drawing.Size(214, 30)
        Me.chkExport.TabIndex = 39
        Me.chkExport.Text = "Export simulated daily reservoir storage, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "yield, release, and spill" & _
            "age "
        Me.chkExport.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.Enabled = False
        Me.btnRemove.Location = New System.Drawing.Point(12, 214)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(87, 36)
        Me.btnRemove.TabIndex = 40
        Me.btnRemove.Text = "Remove last reservoir"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(970, 131)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(164, 13)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Simulation reporting options"
        '
        'btnSeriesFYE
        '
        Me.btnSeriesFYE.BackColor = System.Drawing.SystemColors.Control
        Me.btnSeriesFYE.Location = New System.Drawing.Point(861, 153)
        Me.btnSeriesFYE.Name = "btnSeriesFYE"
        Me.btnSeriesFYE.Size = New System.Drawing.Size(87, 36)
        Me.btnSeriesFYE.TabIndex = 5
        Me.btnSeriesFYE.Tag = "4"
        Me.btnSeriesFYE.Text = "Estimate Firm Yield"
        Me.btnSeriesFYE.UseVisualStyleBackColor = False
        '
        'lblSysFY
        '
        Me.lblSysFY.AutoSize = True
        Me.lblSysFY.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSysFY.Location = New System.Drawing.Point(863, 30)
        Me.lblSysFY.Name = "lblSysFY"
        Me.lblSysFY.Size = New System.Drawing.Size(136, 51)
        Me.lblSysFY.TabIndex = 30
        Me.lblSysFY.Text = "System firm yield " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in million gallons " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "per day" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblSysFY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPUFchanged
        '
        Me.txtPUFchanged.Location = New System.Drawing.Point(503, 38)
        Me.txtPUFchanged.Name = "txtPUFchanged"
        Me.txtPUFchanged.Size = New System.Drawing.Size(42, 20)
        Me.txtPUFchanged.TabIndex = 42
        Me.txtPUFchanged.Text = "No"
        '
        'txtReleasesChanged
        '
        Me.txtReleasesChanged.Location = New System.Drawing.Point(384, 38)
        Me.txtReleasesChanged.Name = "txtReleasesChanged"
        Me.txtReleasesChanged.Size = New System.Drawing.Size(46, 20)
        Me.txtReleasesChanged.TabIndex = 43
        Me.txtReleasesChanged.Text = "No"
        '
        'FY3DataDataSet
        '
        Me.FY3DataDataSet.DataSetName = "FY3DataDataSet"
        Me.FY3DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblMainReservoirTableBindingSource
        '
        Me.TblMainReservoirTableBindingSource.DataMember = "tblMainReservoirTable"
        Me.TblMainReservoirTableBindingSource.DataSource = Me.FY3DataDataSet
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
        Me.TableAdapterManager.tblSYEBasinCharacteristicsTableAdapter = Me.TblSYEBasinCharacteristicsTableAdapter
        Me.TableAdapterManager.tblTempConfigurationTableTableAdapter = Me.TblTempConfigurationTableTableAdapter
        Me.TableAdapterManager.tblTempResInfoTableAdapter = Me.TblTempResInfoTableAdapter
        Me.TableAdapterManager.tblTempSimOptionsTableAdapter = Me.TblTempSimOptionsTableAdapter
        Me.TableAdapterManager.tblTempWUTableAdapter = Me.TblTempWUTableAdapter
        Me.TableAdapterManager.tblWaterUseTableAdapter = Me.TblWaterUseTableAdapter
        Me.TableAdapterManager.UpdateOrder = FY3DataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'TblSYEBasinCharacteristicsTableAdapter
        '
        Me.TblSYEBasinCharacteristicsTableAdapter.ClearBeforeFill = True
        '
        'TblTempConfigurationTableTableAdapter
        '
        Me.TblTempConfigurationTableTableAdapter.ClearBeforeFill = True
        '
        'TblTempResInfoTableAdapter
        '
        Me.TblTempResInfoTableAdapter.ClearBeforeFill = True
        '
        'TblTempSimOptionsTableAdapter
        '
        Me.TblTempSimOptionsTableAdapter.ClearBeforeFill = True
        '
        'TblTempWUTableAdapter
        '
        Me.TblTempWUTableAdapter.ClearBeforeFill = True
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
        'TblSYEBasinCharacteristicsBindingSource
        '
        Me.TblSYEBasinCharacteristicsBindingSource.DataMember = "tblSYEBasinCharacteristics"
        Me.TblSYEBasinCharacteristicsBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblWaterUseBindingSource
        '
        Me.TblWaterUseBindingSource.DataMember = "tblWaterUse"
        Me.TblWaterUseBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblTempConfigurationTableBindingSource
        '
        Me.TblTempConfigurationTableBindingSource.DataMember = "tblTempConfigurationTable"
        Me.TblTempConfigurationTableBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblTempWUBindingSource
        '
        Me.TblTempWUBindingSource.DataMember = "tblTempWU"
        Me.TblTempWUBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblTempSimOptionsBindingSource
        '
        Me.TblTempSimOptionsBindingSource.DataMember = "tblTempSimOptions"
        Me.TblTempSimOptionsBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblTempResInfoBindingSource
        '
        Me.TblTempResInfoBindingSource.DataMember = "tblTempResInfo"
        Me.TblTempResInfoBindingSource.DataSource = Me.FY3DataDataSet
        '
        'frmSeriesAnalysis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1209, 583)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSeriesFYE)
        Me.Controls.Add(Me.lblSysFY)
        Me.Controls.Add(Me.txtSysFY)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.chkExport)
        Me.Controls.Add(Me.chkSummary)
        Me.Controls.Add(Me.txtSupplierID)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnReleases)
        Me.Controls.Add(Me.cboFeeder31)
        Me.Controls.Add(Me.btnEditPUF)
        Me.Controls.Add(Me.txtResCount)
        Me.Controls.Add(Me.btnAddRes)
        Me.Controls.Add(Me.pnlLine1)
        Me.Controls.Add(Me.cboFeeder21)
        Me.Controls.Add(Me.cboFeeder11)
        Me.Controls.Add(Me.txtPumpCap1)
        Me.Controls.Add(Me.lblPumpCap1)
        Me.Controls.Add(Me.lstHowConnected1)
        Me.Controls.Add(Me.cboResName1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPUFchanged)
        Me.Controls.Add(Me.txtReleasesChanged)
        Me.Name = "frmSeriesAnalysis"
        Me.Text = "Multi - reservoir system"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSYEBasinCharacteristicsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTempConfigurationTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTempWUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTempSimOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTempResInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
