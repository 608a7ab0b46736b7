<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemPUFs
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.FY3DataDataSet = New FirmYield3.FY3DataDataSet
        Me.TblWaterUseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblWaterUseTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter
        Me.TableAdapterManager = New FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
        Me.TblMainReservoirTableTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
        Me.txtPUF1_1 = New System.Windows.Forms.TextBox
        Me.txtPUF2_1 = New System.Windows.Forms.TextBox
        Me.txtPUF3_1 = New System.Windows.Forms.TextBox
        Me.txtPUF4_1 = New System.Windows.Forms.TextBox
        Me.txtPUF5_1 = New System.Windows.Forms.TextBox
        Me.txtPUF6_1 = New System.Windows.Forms.TextBox
        Me.txtPUF7_1 = New System.Windows.Forms.TextBox
        Me.txtPUF8_1 = New System.Windows.Forms.TextBox
        Me.txtPUF9_1 = New System.Windows.Forms.TextBox
        Me.txtPUF10_1 = New System.Windows.Forms.TextBox
        Me.txtPUF11_1 = New System.Windows.Forms.TextBox
        Me.txtPUF12_1 = New System.Windows.Forms.TextBox
        Me.lblRes1 = New System.Windows.Forms.Label
        Me.TblMainReservoirTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblFormInfo = New System.Windows.Forms.Label
        Me.btnContinue = New System.Windows.Forms.Button
        Me.txtResCount = New System.Windows.Forms.TextBox
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(71, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "January"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(71, 212)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "February"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(71, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "March"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(71, 285)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "April"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(71, 314)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "May"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(71, 351)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "June"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(71, 383)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "July"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(71, 417)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "August"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(71, 449)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "September"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(71, 481)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "October"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(71, 518)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "November"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(71, 554)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "December"
        '
        'FY3DataDataSet
        '
        Me.FY3DataDataSet.DataSetName = "FY3DataDataSet"
        Me.FY3DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblWaterUseBindingSource
        '
        Me.TblWaterUseBindingSource.DataMember = "tblWaterUse"
        Me.TblWaterUseBindingSource.DataSource = Me.FY3DataDataSet
        '
        'TblWaterUseTableAdapter
        '
        Me.TblWaterUseTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblBathyHpsoInterpTableAdapter = Nothing
        Me.TableAdapterManager.tblDailyClimateTableAdapter = Nothing
        Me.TableAdapterManager.tblDailyStreamflowTableAdapter = Nothing
        Me.TableAdapterManager.tblDillaStQTableAdapter = Nothing
        Me.TableAdapterManager.tblMainReservoirTableTableAdapter = Me.TblMainReservoirTableTableAdapter
        Me.TableAdapterManager.tblPublicWaterSuppliersTableAdapter = Nothing
        Me.TableAdapterManager.tblSYEBasinCharacteristicsTableAdapter = Nothing
        Me.TableAdapterManager.tblTempConfigurationTableTableAdapter = Nothing
        Me.TableAdapterManager.tblTempResInfoTableAdapter = Nothing
        Me.TableAdapterManager.tblTempSimOptionsTableAdapter = Nothing
        Me.TableAdapterManager.tblTempWUTableAdapter = Nothing
        Me.TableAdapterManager.tblWaterUseTableAdapter = Me.TblWaterUseTableAdapter
        Me.TableAdapterManager.UpdateOrder = FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblMainReservoirTableTableAdapter
        '
        Me.TblMainReservoirTableTableAdapter.ClearBeforeFill = True
        '
        'txtPUF1_1
        '
        Me.txtPUF1_1.Location = New System.Drawing.Point(154, 178)
        Me.txtPUF1_1.Name = "txtPUF1_1"
        Me.txtPUF1_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF1_1.TabIndex = 13
        '
        'txtPUF2_1
        '
        Me.txtPUF2_1.Location = New System.Drawing.Point(154, 209)
        Me.txtPUF2_1.Name = "txtPUF2_1"
        Me.txtPUF2_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF2_1.TabIndex = 14
        '
        'txtPUF3_1
        '
        Me.txtPUF3_1.Location = New System.Drawing.Point(154, 248)
        Me.txtPUF3_1.Name = "txtPUF3_1"
        Me.txtPUF3_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF3_1.TabIndex = 15
        '
        'txtPUF4_1
        '
        Me.txtPUF4_1.Location = New System.Drawing.Point(154, 285)
        Me.txtPUF4_1.Name = "txtPUF4_1"
        Me.txtPUF4_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF4_1.TabIndex = 16
        '
        'txtPUF5_1
        '
        Me.txtPUF5_1.Location = New System.Drawing.Point(154, 314)
        Me.txtPUF5_1.Name = "txtPUF5_1"
        Me.txtPUF5_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF5_1.TabIndex = 17
        '
        'txtPUF6_1
        '
        Me.txtPUF6_1.Location = New System.Drawing.Point(154, 344)
        Me.txtPUF6_1.Name = "txtPUF6_1"
        Me.txtPUF6_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF6_1.TabIndex = 18
        '
        'txtPUF7_1
        '
        Me.txtPUF7_1.Location = New System.Drawing.Point(154, 383)
        Me.txtPUF7_1.Name = "txtPUF7_1"
        Me.txtPUF7_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF7_1.TabIndex = 19
        '
        'txtPUF8_1
        '
        Me.txtPUF8_1.Location = New System.Drawing.Point(154, 417)
        Me.txtPUF8_1.Name = "txtPUF8_1"
        Me.txtPUF8_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF8_1.TabIndex = 20
        '
        'txtPUF9_1
        '
        Me.txtPUF9_1.Location = New System.Drawing.Point(154, 449)
        Me.txtPUF9_1.Name = "txtPUF9_1"
        Me.txtPUF9_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF9_1.TabIndex = 21
        '
        'txtPUF10_1
        '
        Me.txtPUF10_1.Location = New System.Drawing.Point(154, 481)
        Me.txtPUF10_1.Name = "txtPUF10_1"
        Me.txtPUF10_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF10_1.TabIndex = 22
        '
        'txtPUF11_1
        '
        Me.txtPUF11_1.Location = New System.Drawing.Point(154, 515)
        Me.txtPUF11_1.Name = "txtPUF11_1"
        Me.txtPUF11_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF11_1.TabIndex = 23
        '
        'txtPUF12_1
        '
        Me.txtPUF12_1.Location = New System.Drawing.Point(154, 551)
        Me.txtPUF12_1.Name = "txtPUF12_1"
        Me.txtPUF12_1.Size = New System.Drawing.Size(56, 20)
        Me.txtPUF12_1.TabIndex = 24
        '
        'lblRes1
        '
        Me.lblRes1.AutoSize = True
        Me.lblRes1.Location = New System.Drawing.Point(151, 135)
        Me.lblRes1.Name = "lblRes1"
        Me.lblRes1.Size = New System.Drawing.Size(45, 13)
        Me.lblRes1.TabIndex = 26
        Me.lblRes1.Text = "Label14"
        '
        'TblMainReservoirTableBindingSource
        '
        Me.TblMainReservoirTableBindingSource.DataMember = "tblMainReservoirTable"
        Me.TblMainReservoirTableBindingSource.DataSource = Me.FY3DataDataSet
        '
        'lblFormInfo
        '
        Me.lblFormInfo.AutoSize = True
        Me.lblFormInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormInfo.Location = New System.Drawing.Point(12, 58)
        Me.lblFormInfo.Name = "lblFormInfo"
        Me.lblFormInfo.Size = New System.Drawing.Size(310, 51)
        Me.lblFormInfo.TabIndex = 27
        Me.lblFormInfo.Text = "Peak usage factors for reservoirs in the current " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "system.  Peak usage factors for each reservoir " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "must add" & _
            " up to 12."
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(150, 591)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(70, 28)
        Me.btnContinue.TabIndex = 28
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'txtResCount
        '
        Me.txtResCount.Location = New System.Drawing.Point(26, 609)
        Me.txtResCount.Name = "txtResCount"
        Me.txtResCount.Size = New System.Drawing.Size(58, 20)
        Me.txtResCount.TabIndex = 29
        Me.txtResCount.Visible = False
        '
        'frmSystemPUFs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(350, 633)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtResCount)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.lblFormInfo)
        Me.Controls.Add(Me.lblRes1)
        Me.Controls.Add(Me.txtPUF12_1)
        Me.Controls.Add(Me.txtPUF11_1)
        Me.Controls.Add(Me.txtPUF10_1)
        Me.Controls.Add(Me.txtPUF9_1)
        Me.Controls.Add(Me.txtPUF8_1)
        Me.Controls.Add(Me.txtPUF7_1)
        Me.Controls.Add(Me.txtPUF6_1)
        Me.Controls.Add(Me.txtPUF5_1)
        Me.Controls.Add(Me.txtPUF4_1)
        Me.Controls.Add(Me.txtPUF3_1)
        Me.Controls.Add(Me.txtPUF2_1)
        Me.Controls.Add(Me.txtPUF1_1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmSystemPUFs"
        Me.Text = "Review Peak Usage Factors"
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMainReservoirTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblWaterUseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblWaterUseTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents txtPUF1_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF2_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF3_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF4_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF5_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF6_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF7_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF8_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF9_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF10_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF11_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPUF12_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblRes1 As System.Windows.Forms.Label
    Friend WithEvents TblMainReservoirTableTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblMainReservoirTableTableAdapter
    Friend WithEvents TblMainReservoirTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblFormInfo As System.Windows.Forms.Label
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents txtResCount As System.Windows.Forms.TextBox
End Class
