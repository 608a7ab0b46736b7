<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeriesAnalysis
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblMainReservoirTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMainReservoirTableTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents lstHowConnected1 As System.Windows.Forms.ListBox
    Friend WithEvents lblPumpCap1 As System.Windows.Forms.Label
    Friend WithEvents txtPumpCap1 As System.Windows.Forms.TextBox
    Friend WithEvents cboFeeder11 As System.Windows.Forms.ComboBox
    Friend WithEvents cboFeeder21 As System.Windows.Forms.ComboBox
    Friend WithEvents pnlLine1 As System.Windows.Forms.Panel
    Friend WithEvents btnAddRes As System.Windows.Forms.Button
    Friend WithEvents txtResCount As System.Windows.Forms.TextBox
    Friend WithEvents btnEditPUF As System.Windows.Forms.Button
    Friend WithEvents TblBathyHpsoInterpTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
    Friend WithEvents TblBathyHpsoInterpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyClimateTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
    Friend WithEvents TblDailyClimateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyStreamflowTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter
    Friend WithEvents TblDailyStreamflowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPublicWaterSuppliersTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter
    Friend WithEvents TblPublicWaterSuppliersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSYEBasinCharacteristicsTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblSYEBasinCharacteristicsTableAdapter
    Friend WithEvents TblSYEBasinCharacteristicsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblWaterUseTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter
    Friend WithEvents TblWaterUseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cboFeeder31 As System.Windows.Forms.ComboBox
    Friend WithEvents btnReleases As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFailDays As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPctReduction As System.Windows.Forms.TextBox
    Friend WithEvents txtPctStorage As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPctReduction2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPctReduction1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPctStorage2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPctStorage1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtFailPer As System.Windows.Forms.TextBox
    Friend WithEvents txtFailMag As System.Windows.Forms.TextBox
    Friend WithEvents txtFailDur As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents TblTempConfigurationTableTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblTempConfigurationTableTableAdapter
    Friend WithEvents TblTempConfigurationTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTempWUTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblTempWUTableAdapter
    Friend WithEvents TblTempWUBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTempSimOptionsTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblTempSimOptionsTableAdapter
    Friend WithEvents TblTempSimOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTempResInfoTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblTempResInfoTableAdapter
    Friend WithEvents TblTempResInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtSupplierID As System.Windows.Forms.TextBox
    Friend WithEvents lblreliability As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents chkSummary As System.Windows.Forms.CheckBox
    Friend WithEvents txtSysFY As System.Windows.Forms.TextBox
    Friend WithEvents chkExport As System.Windows.Forms.CheckBox
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnSeriesFYE As System.Windows.Forms.Button
    Friend WithEvents lblSysFY As System.Windows.Forms.Label
    Friend WithEvents txtPUFchanged As System.Windows.Forms.TextBox
    Friend WithEvents txtReleasesChanged As System.Windows.Forms.TextBox
    Public WithEvents cboResName1 As System.Windows.Forms.ComboBox
    Public WithEvents TabControl1 As System.Windows.Forms.TabControl
End Class
