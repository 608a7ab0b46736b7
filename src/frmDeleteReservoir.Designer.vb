<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeleteReservoir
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
        Dim SupplierIDLabel As System.Windows.Forms.Label
        Me.FY3DataDataSet = New FirmYield3.FY3DataDataSet()
        Me.TblMainReservoirTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMainReservoirTableTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter()
        Me.TableAdapterManager = New FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager()
        Me.TblBathyHpsoInterpTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter()
        Me.TblDailyClimateTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter()
        Me.TblDailyStreamflowTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter()
        Me.TblPublicWaterSuppliersTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter()
        Me.TblSYEBasinCharacteristicsTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblSYEBasinCharacteristicsTableAdapter()
        Me.TblWaterUseTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter()
        Me.cboResName = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.TblBathyHpsoInterpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDailyClimateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDailyStreamflowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPublicWaterSuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblWaterUseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSYEBasinCharacteristicsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtSupplierID = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        SupplierIDLabel = New System.Windows.Forms.Label()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSYEBasinCharacteristicsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SupplierIDLabel
        '
        SupplierIDLabel.AutoSize = True
        SupplierIDLabel.Location = New System.Drawing.Point(59, 136)
        SupplierIDLabel.Name = "SupplierIDLabel"
        SupplierIDLabel.Size = New System.Drawing.Size(62, 13)
        SupplierIDLabel.TabIndex = 3
        SupplierIDLabel.Text = "Supplier ID:"
        SupplierIDLabel.Visible = False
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
        'TblSYEBasinCharacteristicsTableAdapter
        '
        Me.TblSYEBasinCharacteristicsTableAdapter.ClearBeforeFill = True
        '
        'TblWaterUseTableAdapter
        '
        Me.TblWaterUseTableAdapter.ClearBeforeFill = True
        '
        'cboResName
        '
        Me.cboResName.DataSource = Me.TblMainReservoirTableBindingSource
        Me.cboResName.DisplayMember = "ReservoirName"
        Me.cboResName.FormattingEnabled = True
        Me.cboResName.Location = New System.Drawing.Point(81, 57)
        Me.cboResName.Name = "cboResName"
        Me.cboResName.Size = New System.Drawing.Size(121, 21)
        Me.cboResName.TabIndex = 1
        Me.cboResName.ValueMember = "Reservoir_ID"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(59, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Please choose a reservoir to delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from the database"
        '
        'btnDelete
        '
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDelete.Location = New System.Drawing.Point(24, 94)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 29)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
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
        'TblSYEBasinCharacteristicsBindingSource
        '
        Me.TblSYEBasinCharacteristicsBindingSource.DataMember = "tblSYEBasinCharacteristics"
        Me.TblSYEBasinCharacteristicsBindingSource.DataSource = Me.FY3DataDataSet
        '
        'txtSupplierID
        '
        Me.txtSupplierID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMainReservoirTableBindingSource, "SupplierID", True))
        Me.txtSupplierID.Location = New System.Drawing.Point(201, 103)
        Me.txtSupplierID.Name = "txtSupplierID"
        Me.txtSupplierID.Size = New System.Drawing.Size(44, 20)
        Me.txtSupplierID.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(184, 94)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(76, 29)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmDeleteReservoir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(306, 163)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(SupplierIDLabel)
        Me.Controls.Add(Me.txtSupplierID)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboResName)
        Me.Name = "frmDeleteReservoir"
        Me.Text = "Delete Reservoir from Database"
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSYEBasinCharacteristicsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblMainReservoirTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMainReservoirTableTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents cboResName As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents TblBathyHpsoInterpTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
    Friend WithEvents TblBathyHpsoInterpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyClimateTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
    Friend WithEvents TblDailyClimateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyStreamflowTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter
    Friend WithEvents TblDailyStreamflowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPublicWaterSuppliersTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter
    Friend WithEvents TblPublicWaterSuppliersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblWaterUseTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter
    Friend WithEvents TblWaterUseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSYEBasinCharacteristicsTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblSYEBasinCharacteristicsTableAdapter
    Friend WithEvents TblSYEBasinCharacteristicsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtSupplierID As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
