''' <summary>
''' Loads daily climate rows for the reservoir whose ID is on the reservoir info form into a grid,
''' and can save edits back through the table adapter manager.
''' </summary>
Public Class frmClimate

    Private Sub TblDailyClimateBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Commits the edit in progress so that UpdateAll also writes the current row's changes.
        Me.TblDailyClimateBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub frmClimate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BringToFront()

        Dim theResID As Integer = frmReservoirInfo.txtResID.Text
        Me.TblDailyClimateTableAdapter.FillByResID(Me.FY3DataDataSet.tblDailyClimate, theResID)

        ' The second and third grid columns show four decimal places.
        TblDailyClimateDataGridView.Columns(2).DefaultCellStyle.Format = "0.0000"
        TblDailyClimateDataGridView.Columns(1).DefaultCellStyle.Format = "0.0000"

    End Sub

    Private Sub TblDailyClimateDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblDailyClimateDataGridView.CellContentClick

    End Sub
End Class
