<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerim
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerim))
        Me.txtPerim0 = New System.Windows.Forms.TextBox()
        Me.lblContour0 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtResID = New System.Windows.Forms.TextBox()
        Me.TblBathyHpsoInterpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FY3DataDataSet = New FirmYield3.FY3DataDataSet()
        Me.TblBathyHpsoInterpTableAdapter = New FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter()
        Me.TableAdapterManager = New FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.chkDefault = New System.Windows.Forms.CheckBox()
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPerim0
        '
        Me.txtPerim0.Location = New System.Drawing.Point(124, 154)
        Me.txtPerim0.Name = "txtPerim0"
        Me.txtPerim0.ReadOnly = True
        Me.txtPerim0.Size = New System.Drawing.Size(100, 20)
        Me.txtPerim0.TabIndex = 0
        '
        'lblContour0
        '
        Me.lblContour0.AutoSize = True
        Me.lblContour0.Location = New System.Drawing.Point(57, 157)
        Me.lblContour0.Name = "lblContour0"
        Me.lblContour0.Size = New System.Drawing.Size(39, 13)
        Me.lblContour0.TabIndex = 1
        Me.lblContour0.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(334, 65)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'txtResID
        '
        Me.txtResID.Location = New System.Drawing.Point(367, -3)
        Me.txtResID.Name = "txtResID"
        Me.txtResID.Size = New System.Drawing.Size(31, 20)
        Me.txtResID.TabIndex = 3
        Me.txtResID.Visible = False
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 26)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Contour " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Elevation (ft)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(121, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 26)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Groundwater Scaling " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameter "
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(281, 145)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 36)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Edit Scaling Parameter Values"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(281, 229)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 36)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Return to Main Screen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(281, 187)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 36)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Restore Default" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Values"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'chkDefault
        '
        Me.chkDefault.AutoSize = True
        Me.chkDefault.Checked = True
        Me.chkDefault.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDefault.Location = New System.Drawing.Point(306, 466)
        Me.chkDefault.Name = "chkDefault"
        Me.chkDefault.Size = New System.Drawing.Size(81, 17)
        Me.chkDefault.TabIndex = 9
        Me.chkDefault.Text = "CheckBox1"
        Me.chkDefault.UseVisualStyleBackColor = True
        Me.chkDefault.Visible = False
        '
        'frmPerim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(399, 495)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkDefault)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtResID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblContour0)
        Me.Controls.Add(Me.txtPerim0)
        Me.Name = "frmPerim"
        Me.Text = "frmPerim"
        CType(Me.TblBathyHpsoInterpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FY3DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPerim0 As System.Windows.Forms.TextBox
    Friend WithEvents lblContour0 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtResID As System.Windows.Forms.TextBox
    Friend WithEvents FY3DataDataSet As FirmYield3.FY3DataDataSet
    Friend WithEvents TblBathyHpsoInterpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBathyHpsoInterpTableAdapter As FirmYield3.FY3DataDataSetTableAdapters.tblBathyHpsoInterpTableAdapter
    Friend WithEvents TableAdapterManager As FirmYield3.FY3DataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents chkDefault As System.Windows.Forms.CheckBox
End Class
