<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddNewResPUF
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
        Me.TblWaterUseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FY3DataDataSet = New FirmYield3.FY3DataDataSet()
        Me.txtPUF1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPUF2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPUF3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPUF4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPUF5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPUF6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPUF7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPUF8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPUF9 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPUF10 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPUF11 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPUF12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtWD1 = New System.Windows.Forms.TextBox()
        Me.txtWD2 = New System.Windows.Forms.TextBox()
        Me.txtWD3 = New System.Windows.Forms.TextBox()
        Me.txtWD4 = New System.Windows.Forms.TextBox()
        Me.txtWD5 = New System.Windows.Forms.TextBox()
        Me.txtWD6 = New System.Windows.Forms.TextBox()
        Me.txtWD7 = New System.Windows.Forms.TextBox()
        Me.txtWD8 = New System.Windows.Forms.TextBox()
        Me.txtWD9 = New System.Windows.Forms.TextBox()
        Me.txtWD10 = New System.Windows.Forms.TextBox()
        Me.txtWD11 = New System.Windows.Forms.TextBox()
        Me.txtWD12 = New System.Windows.Forms.TextBox()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.txtResID = New System.Windows.Forms.TextBox()
        Me.TblWaterUseTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter()
        Me.TableAdapterManager = New FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager()
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblWaterUseBindingSource
        '
        Me.TblWaterUseBindingSource.DataMember = "tblWaterUse"
        Me.TblWaterUseBindingSource.DataSource = Me.FY3DataDataSet
        '
        'FY3DataDataSet
        '
        Me.FY3DataDataSet.DataSetName = "FY3DataDataSet"
        Me.FY3DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtPUF1
        '
        Me.txtPUF1.Location = New System.Drawing.Point(97, 165)
        Me.txtPUF1.Name = "txtPUF1"
        Me.txtPUF1.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF1.TabIndex = 1
        Me.txtPUF1.Text = "1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "January"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 191)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "February"
        '
        'txtPUF2
        '
        Me.txtPUF2.Location = New System.Drawing.Point(97, 191)
        Me.txtPUF2.Name = "txtPUF2"
        Me.txtPUF2.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF2.TabIndex = 3
        Me.txtPUF2.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "March"
        '
        'txtPUF3
        '
        Me.txtPUF3.Location = New System.Drawing.Point(97, 217)
        Me.txtPUF3.Name = "txtPUF3"
        Me.txtPUF3.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF3.TabIndex = 5
        Me.txtPUF3.Text = "1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 243)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "April"
        '
        'txtPUF4
        '
        Me.txtPUF4.Location = New System.Drawing.Point(97, 243)
        Me.txtPUF4.Name = "txtPUF4"
        Me.txtPUF4.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF4.TabIndex = 7
        Me.txtPUF4.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 269)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "May"
        '
        'txtPUF5
        '
        Me.txtPUF5.Location = New System.Drawing.Point(97, 269)
        Me.txtPUF5.Name = "txtPUF5"
        Me.txtPUF5.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF5.TabIndex = 9
        Me.txtPUF5.Text = "1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(26, 295)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "June"
        '
        'txtPUF6
        '
        Me.txtPUF6.Location = New System.Drawing.Point(97, 295)
        Me.txtPUF6.Name = "txtPUF6"
        Me.txtPUF6.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF6.TabIndex = 11
        Me.txtPUF6.Text = "1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(26, 321)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "July"
        '
        'txtPUF7
        '
        Me.txtPUF7.Location = New System.Drawing.Point(97, 321)
        Me.txtPUF7.Name = "txtPUF7"
        Me.txtPUF7.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF7.TabIndex = 13
        Me.txtPUF7.Text = "1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(26, 347)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "August"
        '
        'txtPUF8
        '
        Me.txtPUF8.Location = New System.Drawing.Point(97, 347)
        Me.txtPUF8.Name = "txtPUF8"
        Me.txtPUF8.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF8.TabIndex = 15
        Me.txtPUF8.Text = "1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(26, 374)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "September"
        '
        'txtPUF9
        '
        Me.txtPUF9.Location = New System.Drawing.Point(97, 374)
        Me.txtPUF9.Name = "txtPUF9"
        Me.txtPUF9.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF9.TabIndex = 17
        Me.txtPUF9.Text = "1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(26, 400)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "October"
        '
        'txtPUF10
        '
        Me.txtPUF10.Location = New System.Drawing.Point(97, 400)
        Me.txtPUF10.Name = "txtPUF10"
        Me.txtPUF10.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF10.TabIndex = 19
        Me.txtPUF10.Text = "1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(26, 429)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "November"
        '
        'txtPUF11
        '
        Me.txtPUF11.Location = New System.Drawing.Point(97, 426)
        Me.txtPUF11.Name = "txtPUF11"
        Me.txtPUF11.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF11.TabIndex = 21
        Me.txtPUF11.Text = "1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(28, 458)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "December"
        '
        'txtPUF12
        '
        Me.txtPUF12.Location = New System.Drawing.Point(97, 454)
        Me.txtPUF12.Name = "txtPUF12"
        Me.txtPUF12.Size = New System.Drawing.Size(76, 20)
        Me.txtPUF12.TabIndex = 23
        Me.txtPUF12.Text = "1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(30, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(321, 26)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Enter default peak usage factors and withdrawals from other users." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These values may be a" & _
            "ltered during reservoir simulation."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(103, 107)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 39)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Peak Usage " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Factors (must" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "add up to 12)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(204, 107)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 39)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Withdrawals by other " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "users in million gallons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "per day"
        '
        'txtWD1
        '
        Me.txtWD1.Location = New System.Drawing.Point(207, 165)
        Me.txtWD1.Name = "txtWD1"
        Me.txtWD1.Size = New System.Drawing.Size(76, 20)
        Me.txtWD1.TabIndex = 28
        Me.txtWD1.Text = "0"
        '
        'txtWD2
        '
        Me.txtWD2.Location = New System.Drawing.Point(207, 191)
        Me.txtWD2.Name = "txtWD2"
        Me.txtWD2.Size = New System.Drawing.Size(76, 20)
        Me.txtWD2.TabIndex = 30
        Me.txtWD2.Text = "0"
        '
        'txtWD3
        '
        Me.txtWD3.Location = New System.Drawing.Point(207, 217)
        Me.txtWD3.Name = "txtWD3"
        Me.txtWD3.Size = New System.Drawing.Size(76, 20)
        Me.txtWD3.TabIndex = 31
        Me.txtWD3.Text = "0"
        '
        'txtWD4
        '
        Me.txtWD4.Location = New System.Drawing.Point(207, 243)
        Me.txtWD4.Name = "txtWD4"
        Me.txtWD4.Size = New System.Drawing.Size(76, 20)
        Me.txtWD4.TabIndex = 32
        Me.txtWD4.Text = "0"
        '
        'txtWD5
        '
        Me.txtWD5.Location = New System.Drawing.Point(207, 269)
        Me.txtWD5.Name = "txtWD5"
        Me.txtWD5.Size = New System.Drawing.Size(76, 20)
        Me.txtWD5.TabIndex = 33
        Me.txtWD5.Text = "0"
        '
        'txtWD6
        '
        Me.txtWD6.Location = New System.Drawing.Point(207, 295)
        Me.txtWD6.Name = "txtWD6"
        Me.txtWD6.Size = New System.Drawing.Size(76, 20)
        Me.txtWD6.TabIndex = 34
        Me.txtWD6.Text = "0"
        '
        'txtWD7
        '
        Me.txtWD7.Location = New System.Drawing.Point(207, 322)
        Me.txtWD7.Name = "txtWD7"
        Me.txtWD7.Size = New System.Drawing.Size(76, 20)
        Me.txtWD7.TabIndex = 35
        Me.txtWD7.Text = "0"
        '
        'txtWD8
        '
        Me.txtWD8.Location = New System.Drawing.Point(207, 348)
        Me.txtWD8.Name = "txtWD8"
        Me.txtWD8.Size = New System.Drawing.Size(76, 20)
        Me.txtWD8.TabIndex = 36
        Me.txtWD8.Text = "0"
        '
        'txtWD9
        '
        Me.txtWD9.Location = New System.Drawing.Point(207, 374)
        Me.txtWD9.Name = "txtWD9"
        Me.txtWD9.Size = New System.Drawing.Size(76, 20)
        Me.txtWD9.TabIndex = 37
        Me.txtWD9.Text = "0"
        '
        'txtWD10
        '
        Me.txtWD10.Location = New System.Drawing.Point(207, 400)
        Me.txtWD10.Name = "txtWD10"
        Me.txtWD10.Size = New System.Drawing.Size(76, 20)
        Me.txtWD10.TabIndex = 38
        Me.txtWD10.Text = "0"
        '
        'txtWD11
        '
        Me.txtWD11.Location = New System.Drawing.Point(206, 426)
        Me.txtWD11.Name = "txtWD11"
        Me.txtWD11.Size = New System.Drawing.Size(76, 20)
        Me.txtWD11.TabIndex = 39
        Me.txtWD11.Text = "0"
        '
        'txtWD12
        '
        Me.txtWD12.Location = New System.Drawing.Point(206, 455)
        Me.txtWD12.Name = "txtWD12"
        Me.txtWD12.Size = New System.Drawing.Size(76, 20)
        Me.txtWD12.TabIndex = 40
        Me.txtWD12.Text = "0"
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(249, 499)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(92, 33)
        Me.btnContinue.TabIndex = 41
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'txtResID
        '
        Me.txtResID.Location = New System.Drawing.Point(147, 512)
        Me.txtResID.Name = "txtResID"
        Me.txtResID.Size = New System.Drawing.Size(67, 20)
        Me.txtResID.TabIndex = 44
        Me.txtResID.Visible = False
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
        Me.TableAdapterManager.tblMainReservoirTableTableAdapter = Nothing
        Me.TableAdapterManager.tblPublicWaterSuppliersTableAdapter = Nothing
        Me.TableAdapterManager.tblSYEBasinCharacteristicsTableAdapter = Nothing
        Me.TableAdapterManager.tblTempConfigurationTableTableAdapter = Nothing
        Me.TableAdapterManager.tblTempResInfoTableAdapter = Nothing
        Me.TableAdapterManager.tblTempSimOptionsTableAdapter = Nothing
        Me.TableAdapterManager.tblTempWUTableAdapter = Nothing
        Me.TableAdapterManager.tblWaterUseTableAdapter = Me.TblWaterUseTableAdapter
        Me.TableAdapterManager.UpdateOrder = FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmAddNewResPUF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(362, 544)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtResID)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.txtWD12)
        Me.Controls.Add(Me.txtWD11)
        Me.Controls.Add(Me.txtWD10)
        Me.Controls.Add(Me.txtWD9)
        Me.Controls.Add(Me.txtWD8)
        Me.Controls.Add(Me.txtWD7)
        Me.Controls.Add(Me.txtWD6)
        Me.Controls.Add(Me.txtWD5)
        Me.Controls.Add(Me.txtWD4)
        Me.Controls.Add(Me.txtWD3)
        Me.Controls.Add(Me.txtWD2)
        Me.Controls.Add(Me.txtWD1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtPUF12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtPUF11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtPUF10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPUF9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPUF8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtPUF7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPUF6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPUF5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPUF4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPUF3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPUF2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPUF1)
        Me.Name = "frmAddNewResPUF"
        Me.Text = "Default Peak Usage Factors"
        CType(Me.TblWaterUseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblWaterUseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblWaterUseTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblWaterUseTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents txtPUF1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPUF2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPUF3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPUF4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPUF5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPUF6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPUF7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPUF8 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPUF9 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPUF10 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPUF11 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPUF12 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtWD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD3 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD4 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD5 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD6 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD7 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD8 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD9 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD10 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD11 As System.Windows.Forms.TextBox
    Friend WithEvents txtWD12 As System.Windows.Forms.TextBox
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents txtResID As System.Windows.Forms.TextBox
End Class
