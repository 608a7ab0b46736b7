<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBathymetry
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
        Me.TblBathyHpsoInterpDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblBathyHpsoInterpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FY3DataDataSet = New FirmYield3.FY3DataDataSet
        Me.TblBathyHpsoInterpTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
        Me.TableAdapterManager = New FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
        CType(Me.TblBathyHpsoInterpDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblBathyHpsoInterpDataGridView
        '
        Me.TblBathyHpsoInterpDataGridView.AllowUserToAddRows = False
        Me.TblBathyHpsoInterpDataGridView.AllowUserToDeleteRows = False
        Me.TblBathyHpsoInterpDataGridView.AutoGenerateColumns = False
        Me.TblBathyHpsoInterpDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblBathyHpsoInterpDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.TblBathyHpsoInterpDataGridView.DataSource = Me.TblBathyHpsoInterpBindingSource
        Me.TblBathyHpsoInterpDataGridView.Location = New System.Drawing.Point(43, 66)
        Me.TblBathyHpsoInterpDataGridView.Name = "TblBathyHpsoInterpDataGridView"
        Me.TblBathyHpsoInterpDataGridView.ReadOnly = True
        Me.TblBathyHpsoInterpDataGridView.Size = New System.Drawing.Size(352, 289)
        Me.TblBathyHpsoInterpDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Elevation_ft"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Elevation (ft)"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Volume_Mgal"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Volume (million gal)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Area_sqmi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Area (mi2)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'TblBathyHpsoInterpBindingSource
        '
        Me.TblBathyHpsoInterpBindingSource.DataMember = "tblBathyHpsoInterp"
        Me.TblBathyHpsoInterpBindingSource.DataSource = Me.FY3DataDataSet
        '
        'FY3DataDataSet
        '
        Me.FY3DataDataSet.DataSetName = "FY3DataDataSet"
        Me.FY3DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblBathyHpsoInterpTableAdapter
        '
        Me.TblBathyHpsoInterpTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblBathyHpsoInterpTableAdapter = Me.TblBathyHpsoInterpTableAdapter
        Me.TableAdapterManager.tblDailyClimateTableAdapter = Nothing
        Me.TableAdapterManager.tblDailyStreamflowTableAdapter = Nothing
        Me.TableAdapterManager.tblDillaStQTableAdapter = Nothing
        Me.TableAdapterManager.tblMainReservoirTableTableAdapter = Nothing
        Me.TableAdapterManager.tblPublicWaterSuppliersTableAdapter = Nothing
        Me.TableAdapterManager.tblSYEBasinCharacteristicsTableAdapter = Nothing
        Me.TableAdapterManager.tblTempConfigurationTableTableAdapter = Nothing
        Me.TableAdapterManager.tblTempResInfoTableAdapter = Nothing
        Me.TableAdapterManager.tblTempSimOptionsTableAdapter = Nothing
        Me.TableAdapterManager.tblTempWUTableAdapter = Nothing
        Me.TableAdapterManager.tblWaterUseTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmBathymetry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 445)
        Me.Controls.Add(Me.TblBathyHpsoInterpDataGridView)
        Me.Name = "frmBathymetry"
        Me.Text = "Reservoir bathymetry"
        CType(Me.TblBathyHpsoInterpDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblBathyHpsoInterpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBathyHpsoInterpTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblBathyHpsoInterpDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
