''' <summary>
''' Loads the bathymetry rows for the reservoir whose ID is shown on the reservoir info form into a
''' grid, and can write edits back through the table adapter manager.
''' </summary>
Public Class frmBathymetry

    Private Sub TblBathyHpsoInterpBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblBathyHpsoInterpBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub frmBathymetry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ID text is converted to Integer implicitly, so it must be numeric when this form
        ' loads.
        Dim theResID As Integer = frmReservoirInfo.txtResID.Text
        Me.BringToFront()
        Me.TblBathyHpsoInterpTableAdapter.FillByResID(Me.FY3DataDataSet.tblBathyHpsoInterp, theResID)

        TblBathyHpsoInterpDataGridView.Columns(0).DefaultCellStyle.Format = "#####0.00"
        TblBathyHpsoInterpDataGridView.Columns(1).DefaultCellStyle.Format = "#####0.0000"
        TblBathyHpsoInterpDataGridView.Columns(2).DefaultCellStyle.Format = "#####0.0000"

    End Sub


End Class
