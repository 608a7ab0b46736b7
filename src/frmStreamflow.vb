''' <summary>
''' Loads daily streamflow rows for the reservoir ID shown on the reservoir info form, and saves
''' edits back through the table adapter manager.
''' </summary>
Public Class frmStreamflow


    Private Sub TblDailyStreamflowBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Committing pending edits first lets UpdateAll see the last changed row.
        Me.Validate()
        Me.TblDailyStreamflowBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub frmStreamflow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ID As Integer = frmReservoirInfo.txtResID.Text
        Me.BringToFront()
        Me.TblDailyStreamflowTableAdapter.FillByResID(Me.FY3DataDataSet.tblDailyStreamflow, ID)

    End Sub

End Class
