<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReservoirInfo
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

    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblMainReservoirTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMainReservoirTableTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents txtResName As System.Windows.Forms.TextBox
    Friend WithEvents PalisCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FullPWSIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblWaterUseTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabResInfo As System.Windows.Forms.TabPage
    Friend WithEvents tabWaterUse As System.Windows.Forms.TabPage
    Friend WithEvents TblWaterUseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPublicWaterSuppliersTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter
    Friend WithEvents TblPublicWaterSuppliersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tabSuppolierInfo As System.Windows.Forms.TabPage
    Friend WithEvents ZipCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TownTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PublicWaterSupplierNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSYEBasinCharacteristicsTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblSYEBasinCharacteristicsTableAdapter
    Friend WithEvents TblSYEBasinCharacteristicsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtCapacity As System.Windows.Forms.TextBox
    Friend WithEvents chkHasGroundwater As System.Windows.Forms.CheckBox
    Friend WithEvents LowestIntakeElevationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpillwayElevationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtStorageCoef As System.Windows.Forms.TextBox
    Friend WithEvents txtTransmissivity As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lblMonth1 As System.Windows.Forms.Label
    Friend WithEvents txtPUF1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSupplierID As System.Windows.Forms.TextBox
    Friend WithEvents lblMonth7 As System.Windows.Forms.Label
    Friend WithEvents lblMonth6 As System.Windows.Forms.Label
    Friend WithEvents lblMonth5 As System.Windows.Forms.Label
    Friend WithEvents lblMonth4 As System.Windows.Forms.Label
    Friend WithEvents lblMonth3 As System.Windows.Forms.Label
    Friend WithEvents lblMonth2 As System.Windows.Forms.Label
    Friend WithEvents txtPUF5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPUF10 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF6 As System.Windows.Forms.TextBox
    Friend WithEvents lblMonth8 As System.Windows.Forms.Label
    Friend WithEvents lblMonth9 As System.Windows.Forms.Label
    Friend WithEvents txtPUF9 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF8 As System.Windows.Forms.TextBox
    Friend WithEvents lblMonth10 As System.Windows.Forms.Label
    Friend WithEvents lblMonth12 As System.Windows.Forms.Label
    Friend WithEvents lblMonth11 As System.Windows.Forms.Label
    Friend WithEvents txtPUF12 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF11 As System.Windows.Forms.TextBox
    Friend WithEvents btnRestorPUFs As System.Windows.Forms.Button
    Friend WithEvents btnEditPUF As System.Windows.Forms.Button
    Friend WithEvents txtRelease1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease12 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease10 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease11 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease8 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease9 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease7 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease6 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease5 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease4 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease3 As System.Windows.Forms.TextBox
    Friend WithEvents txtRelease2 As System.Windows.Forms.TextBox
    Friend WithEvents btnRestoreRelease As System.Windows.Forms.Button
    Friend WithEvents btnEditRelease As System.Windows.Forms.Button
    Friend WithEvents txtOtherwd12 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd11 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd10 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd9 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd8 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd7 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd5 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd6 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd4 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd3 As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherwd1 As System.Windows.Forms.TextBox
    Friend WithEvents btnRestoreWD As System.Windows.Forms.Button
    Friend WithEvents btnEditWd As System.Windows.Forms.Button
    Friend WithEvents TblDailyStreamflowTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter
    Friend WithEvents TblDailyStreamflowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyClimateTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
    Friend WithEvents TblDailyClimateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBathyHpsoInterpTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
    Friend WithEvents TblBathyHpsoInterpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtAquiferWidth As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents txtDA As System.Windows.Forms.TextBox
    Friend WithEvents txtResID As System.Windows.Forms.TextBox
    Friend WithEvents tabSimOptions As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFailureDays As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDemandReduction As System.Windows.Forms.TextBox
    Friend WithEvents txtPctStorage As System.Windows.Forms.TextBox
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents txtFailMag As System.Windows.Forms.TextBox
    Friend WithEvents txtFailDur As System.Windows.Forms.TextBox
    Friend WithEvents txtFailPer As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TblDillaStQTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDillaStQTableAdapter
    Friend WithEvents TblDillaStQBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDemandReduction2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDemandReduction1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPctStorage2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPctStorage1 As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Progressbar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents btnExportQ As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnExportClimate As System.Windows.Forms.Button
    Friend WithEvents btnExportBathy As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblReliability As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtSupplierName As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents pnlLine1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents chkExport As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents txtFirmYield As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkSummary As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
