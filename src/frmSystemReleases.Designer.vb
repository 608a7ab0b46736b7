<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemReleases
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblFormInfo = New System.Windows.Forms.Label()
        Me.txtRR1_1 = New System.Windows.Forms.TextBox()
        Me.txtRR2_1 = New System.Windows.Forms.TextBox()
        Me.txtRR3_1 = New System.Windows.Forms.TextBox()
        Me.txtRR4_1 = New System.Windows.Forms.TextBox()
        Me.txtRR5_1 = New System.Windows.Forms.TextBox()
        Me.txtRR6_1 = New System.Windows.Forms.TextBox()
        Me.txtRR7_1 = New System.Windows.Forms.TextBox()
        Me.txtRR8_1 = New System.Windows.Forms.TextBox()
        Me.txtRR9_1 = New System.Windows.Forms.TextBox()
        Me.txtRR10_1 = New System.Windows.Forms.TextBox()
        Me.txtRR11_1 = New System.Windows.Forms.TextBox()
        Me.txtRR12_1 = New System.Windows.Forms.TextBox()
        Me.lblRes1 = New System.Windows.Forms.Label()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.txtResCount = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(78, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "January"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(78, 149)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Fabruary"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(78, 174)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "March"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(78, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "April"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(78, 227)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "May"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(78, 255)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "June"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(78, 281)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "July"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(78, 305)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "August"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(78, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "September"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(78, 362)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "October"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(78, 384)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "November"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(78, 410)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "December"
        '
        'lblFormInfo
        '
        Me.lblFormInfo.AutoSize = True
        Me.lblFormInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormInfo.Location = New System.Drawing.Point(78, 27)
        Me.lblFormInfo.Name = "lblFormInfo"
        Me.lblFormInfo.Size = New System.Drawing.Size(179, 34)
        Me.lblFormInfo.TabIndex = 12
        Me.lblFormInfo.Text = "System Required Releases" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Mgal / day"
        '
        'txtRR1_1
        '
        Me.txtRR1_1.Location = New System.Drawing.Point(180, 124)
        Me.txtRR1_1.Name = "txtRR1_1"
        Me.txtRR1_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR1_1.TabIndex = 13
        Me.txtRR1_1.Text = "0"
        '
        'txtRR2_1
        '
        Me.txtRR2_1.Location = New System.Drawing.Point(180, 149)
        Me.txtRR2_1.Name = "txtRR2_1"
        Me.txtRR2_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR2_1.TabIndex = 14
        Me.txtRR2_1.Text = "0"
        '
        'txtRR3_1
        '
        Me.txtRR3_1.Location = New System.Drawing.Point(180, 172)
        Me.txtRR3_1.Name = "txtRR3_1"
        Me.txtRR3_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR3_1.TabIndex = 15
        Me.txtRR3_1.Text = "0"
        '
        'txtRR4_1
        '
        Me.txtRR4_1.Location = New System.Drawing.Point(180, 197)
        Me.txtRR4_1.Name = "txtRR4_1"
        Me.txtRR4_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR4_1.TabIndex = 16
        Me.txtRR4_1.Text = "0"
        '
        'txtRR5_1
        '
        Me.txtRR5_1.Location = New System.Drawing.Point(180, 223)
        Me.txtRR5_1.Name = "txtRR5_1"
        Me.txtRR5_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR5_1.TabIndex = 17
        Me.txtRR5_1.Text = "0"
        '
        'txtRR6_1
        '
        Me.txtRR6_1.Location = New System.Drawing.Point(180, 249)
        Me.txtRR6_1.Name = "txtRR6_1"
        Me.txtRR6_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR6_1.TabIndex = 18
        Me.txtRR6_1.Text = "0"
        '
        'txtRR7_1
        '
        Me.txtRR7_1.Location = New System.Drawing.Point(180, 274)
        Me.txtRR7_1.Name = "txtRR7_1"
        Me.txtRR7_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR7_1.TabIndex = 19
        Me.txtRR7_1.Text = "0"
        '
        'txtRR8_1
        '
        Me.txtRR8_1.Location = New System.Drawing.Point(180, 298)
        Me.txtRR8_1.Name = "txtRR8_1"
        Me.txtRR8_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR8_1.TabIndex = 20
        Me.txtRR8_1.Text = "0"
        '
        'txtRR9_1
        '
        Me.txtRR9_1.Location = New System.Drawing.Point(180, 323)
        Me.txtRR9_1.Name = "txtRR9_1"
        Me.txtRR9_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR9_1.TabIndex = 21
        Me.txtRR9_1.Text = "0"
        '
        'txtRR10_1
        '
        Me.txtRR10_1.Location = New System.Drawing.Point(180, 348)
        Me.txtRR10_1.Name = "txtRR10_1"
        Me.txtRR10_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR10_1.TabIndex = 22
        Me.txtRR10_1.Text = "0"
        '
        'txtRR11_1
        '
        Me.txtRR11_1.Location = New System.Drawing.Point(180, 374)
        Me.txtRR11_1.Name = "txtRR11_1"
        Me.txtRR11_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR11_1.TabIndex = 23
        Me.txtRR11_1.Text = "0"
        '
        'txtRR12_1
        '
        Me.txtRR12_1.Location = New System.Drawing.Point(180, 400)
        Me.txtRR12_1.Name = "txtRR12_1"
        Me.txtRR12_1.Size = New System.Drawing.Size(74, 20)
        Me.txtRR12_1.TabIndex = 24
        Me.txtRR12_1.Text = "0"
        '
        'lblRes1
        '
        Me.lblRes1.AutoSize = True
        Me.lblRes1.Location = New System.Drawing.Point(177, 87)
        Me.lblRes1.Name = "lblRes1"
        Me.lblRes1.Size = New System.Drawing.Size(45, 13)
        Me.lblRes1.TabIndex = 25
        Me.lblRes1.Text = "Label14"
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(116, 455)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(96, 32)
        Me.btnContinue.TabIndex = 26
        Me.btnContinue.Text = "continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'txtResCount
        '
        Me.txtResCount.Location = New System.Drawing.Point(21, 470)
        Me.txtResCount.Name = "txtResCount"
        Me.txtResCount.Size = New System.Drawing.Size(60, 20)
        Me.txtResCount.TabIndex = 27
        Me.txtResCount.Visible = False
        '
        'frmSystemReleases
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(353, 503)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtResCount)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.lblRes1)
        Me.Controls.Add(Me.txtRR12_1)
        Me.Controls.Add(Me.txtRR11_1)
        Me.Controls.Add(Me.txtRR10_1)
        Me.Controls.Add(Me.txtRR9_1)
        Me.Controls.Add(Me.txtRR8_1)
        Me.Controls.Add(Me.txtRR7_1)
        Me.Controls.Add(Me.txtRR6_1)
        Me.Controls.Add(Me.txtRR5_1)
        Me.Controls.Add(Me.txtRR4_1)
        Me.Controls.Add(Me.txtRR3_1)
        Me.Controls.Add(Me.txtRR2_1)
        Me.Controls.Add(Me.txtRR1_1)
        Me.Controls.Add(Me.lblFormInfo)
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
        Me.Name = "frmSystemReleases"
        Me.Text = "Review required releases"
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
    Friend WithEvents lblFormInfo As System.Windows.Forms.Label
    Friend WithEvents txtRR1_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR2_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR3_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR4_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR5_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR6_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR7_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR8_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR9_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR10_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR11_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRR12_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblRes1 As System.Windows.Forms.Label
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents txtResCount As System.Windows.Forms.TextBox
End Class
