<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClimate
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
        Me.TblDailyClimateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FY3DataDataSet = New FirmYield3.FY3DataDataSet
        Me.TblDailyClimateDataGridView = New System.Windows.Forms.DataGridView
        Me.TblDailyClimateTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
        Me.TableAdapterManager = New FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyClimateDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblDailyClimateBindingSource
        '
        Me.TblDailyClimateBindingSource.DataMember = "tblDailyClimate"
        Me.TblDailyClimateBindingSource.DataSource = Me.FY3DataDataSet
        '
        'FY3DataDataSet
        '
        Me.FY3DataDataSet.DataSetName = "FY3DataDataSet"
        Me.FY3DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblDailyClimateDataGridView
        '
        Me.TblDailyClimateDataGridView.AllowUserToAddRows = False
        Me.TblDailyClimateDataGridView.AllowUserToDeleteRows = False
        Me.TblDailyClimateDataGridView.AutoGenerateColumns = False
        Me.TblDailyClimateDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblDailyClimateDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.TblDailyClimateDataGridView.DataSource = Me.TblDailyClimateBindingSource
        Me.TblDailyClimateDataGridView.Location = New System.Drawing.Point(41, 75)
        Me.TblDailyClimateDataGridView.Name = "TblDailyClimateDataGridView"
        Me.TblDailyClimateDataGridView.ReadOnly = True
        Me.TblDailyClimateDataGridView.Size = New System.Drawing.Size(365, 220)
        Me.TblDailyClimateDataGridView.TabIndex = 1
        '
        'TblDailyClimateTableAdapter
        '
        Me.TblDailyClimateTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblBathyHpsoInterpTableAdapter = Nothing
        Me.TableAdapterManager.tblDailyClimateTableAdapter = Me.TblDailyClimateTableAdapter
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(56, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(304, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Daily precipitation and evaporation are in hundredths of inches."
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Date"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Precip"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Precipitation (in hundredths of inches)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Evap"
        Me.DataGridViewTextBoxColumn5.HeaderText = "evaporation (in hundredths of inches)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'frmClimate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 395)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TblDailyClimateDataGridView)
        Me.Name = "frmClimate"
        Me.Text = "Daily precipitation and evaporation"
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyClimateDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblDailyClimateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyClimateTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblDailyClimateDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
