Partial Class frmSeriesAnalysis
    Inherits System.Windows.Forms.Form

    Public WithEvents cboResName1 As System.Windows.Forms.ComboBox
    Public WithEvents TabControl1 As System.Windows.Forms.TabControl
End Class
