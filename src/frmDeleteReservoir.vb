Public Class frmDeleteReservoir

    Private Sub TblMainReservoirTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblMainReservoirTableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub frmDeleteReservoir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fill feeds both the combo box and the supplier ID binding.
        Me.TblMainReservoirTableTableAdapter.Fill(Me.FY3DataDataSet.tblMainReservoirTable)
        ' Under Mono the filled list shows its first reservoir without selecting it, so the list
        ' is set to the binding's current row, whose supplier ID the text box shows.
        Me.cboResName.SelectedIndex = Me.TblMainReservoirTableBindingSource.Position

    End Sub

    Private Sub cboResName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboResName.SelectedIndexChanged


    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' SelectedValue is the Reservoir_ID; with no selection it converts to 0.
        Dim selectedResID As Integer = Me.cboResName.SelectedValue
        ' txtSupplierID is bound to the SupplierID of the reservoir selected in the combo box. It is
        ' empty when no reservoir is left to delete, and then there is nothing to do.
        If String.IsNullOrEmpty(Me.txtSupplierID.Text) Then Exit Sub
        Dim SupID As Integer = Me.txtSupplierID.Text
        Dim NRes As Integer

        ' The count is taken before the main record is deleted, so it still includes the selected
        ' reservoir. A result below 2 means this is the supplier's only reservoir.
        NRes = TblMainReservoirTableTableAdapter.ScalarQueryCountResByPWSID(SupID)
        If NRes < 2 Then
            'If the supplier is no longer needed in the analysis, delete the water supplier info
            'from the table.
            TblPublicWaterSuppliersTableAdapter.DeleteQuery(SupID)
            TblPublicWaterSuppliersTableAdapter.Update(Me.FY3DataDataSet.tblPublicWaterSuppliers)

        End If

        'The only reason to delete reservoir info. is to change the data that had originally be put in, so all 
        'Reservoir data should be deleted regardless of how many reservoirs the supplier has.
        TblMainReservoirTableTableAdapter.DeleteQuery(selectedResID)
        TblMainReservoirTableTableAdapter.Update(Me.FY3DataDataSet.tblMainReservoirTable)
        TblWaterUseTableAdapter.DeleteQuery(selectedResID)
        TblWaterUseTableAdapter.Update(Me.FY3DataDataSet.tblWaterUse)
        TblBathyHpsoInterpTableAdapter.DeleteQuery(selectedResID)
        TblBathyHpsoInterpTableAdapter.Update(Me.FY3DataDataSet.tblBathyHpsoInterp)
        TblDailyClimateTableAdapter.DeleteQuery(selectedResID)
        TblDailyClimateTableAdapter.Update(Me.FY3DataDataSet.tblDailyClimate)
        TblDailyStreamflowTableAdapter.DeleteQuery(selectedResID)
        TblDailyStreamflowTableAdapter.Update(Me.FY3DataDataSet.tblDailyStreamflow)

        My.Forms.frmSelectAnalysis.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Go back to analysis selection interface.
        My.Forms.frmSelectAnalysis.Show()
        Me.Close()

    End Sub
End Class
