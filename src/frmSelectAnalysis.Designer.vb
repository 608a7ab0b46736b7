<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectAnalysis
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.FY3DataDataSet = New FirmYield3.FY3DataDataSet
        Me.TblPublicWaterSuppliersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPublicWaterSuppliersTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter
        Me.TableAdapterManager = New FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
        Me.TblBathyHpsoInterpTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
        Me.TblDailyClimateTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
        Me.TblDailyStreamflowTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter
        Me.TblMainReservoirTableTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
        Me.TblMainReservoirTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblBathyHpsoInterpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDailyClimateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDailyStreamflowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(77, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 36)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Single Reservoir " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Analysis"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(232, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(98, 36)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Multi - reservoir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Analysis"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(151, 336)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(98, 34)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Quit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(77, 260)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(98, 36)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Add a new reservoir"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(232, 260)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(98, 36)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Remove reservoir"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(74, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(265, 34)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "View data or compute the firm yield  for a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "single or multiple reservoir system"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(68, 221)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(292, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Add or remove a reservoir from the database"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(41, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(335, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Massachusetts Firm Yield Estimator 2.0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(105, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(210, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Please choose an action:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1, 405)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "FYE software updated on 10/19/2011"
        '
        'FY3DataDataSet
        '
        Me.FY3DataDataSet.DataSetName = "FY3DataDataSet"
        Me.FY3DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPublicWaterSuppliersBindingSource
        '
        Me.TblPublicWaterSuppliersBindingSource.DataMember = "tblPublicWaterSuppliers"
        Me.TblPublicWaterSuppliersBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblPublicWaterSuppliersTableAdapter
        '
        Me.TblPublicWaterSuppliersTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tblWaterUseTableAdapter = Nothing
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
        'TblMainReservoirTableTableAdapter
        '
        Me.TblMainReservoirTableTableAdapter.ClearBeforeFill = True
        '
        'TblMainReservoirTableBindingSource
        '
        Me.TblMainReservoirTableBindingSource.DataMember = "tblMainReservoirTable"
        Me.TblMainReservoirTableBindingSource.DataSource = Me.FY3DataDataSet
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
        'frmSelectAnalysis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 418)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmSelectAnalysis"
        Me.Text = "Choose an action"
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPublicWaterSuppliersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyClimateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDailyStreamflowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblPublicWaterSuppliersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPublicWaterSuppliersTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblPublicWaterSuppliersTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblMainReservoirTableTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
    Friend WithEvents TblMainReservoirTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBathyHpsoInterpTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
    Friend WithEvents TblBathyHpsoInterpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyClimateTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyClimateTableAdapter
    Friend WithEvents TblDailyClimateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDailyStreamflowTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblDailyStreamflowTableAdapter
    Friend WithEvents TblDailyStreamflowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
