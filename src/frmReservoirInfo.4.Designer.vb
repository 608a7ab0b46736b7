Partial Class frmReservoirInfo
    Inherits System.Windows.Forms.Form

End Class
