''' <summary>
''' Lets the user choose a public water supplier and then one of its reservoirs, and opens
''' frmReservoirInfo for that reservoir. Load fills cboSupplier with supplier names. Choosing a
''' supplier looks up its ID, refills the reservoir table with only that supplier's reservoirs and
''' enables cboReservoir. Button3 checks both choices before passing the reservoir ID on.
''' </summary>
Public Class frmSingleAnalysis

    Private Sub frmSingleAnalysis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Names go into the list as plain strings, so the supplier ID is looked up again from the
        ' name when the selection changes.
        Me.TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)
        Dim tblPWS As Data.DataTable = Me.FY3DataDataSet.tblPublicWaterSuppliers
        Dim rowPWS As Data.DataRow
        Dim strSup As String

        For Each rowPWS In tblPWS.Rows
            strSup = CType(rowPWS.Item("PublicWaterSupplierName"), String)
            cboSupplier.Items.Add(strSup)
        Next

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmSelectAnalysis.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Only the exact placeholder text is rejected; any other text gets through this check.
        If cboSupplier.Text = "Select a public water supplier" Then
            MessageBox.Show("Please choose a public water supplier")
        ElseIf cboReservoir.SelectedValue Is Nothing Then
            MessageBox.Show("Please choose a reservoir")
        Else
            ' SelectedValue holds the reservoir ID; it is written to txtResID before Show so the
            ' info form has it when it opens.
            Dim selectedResID As Integer = CType(cboReservoir.SelectedValue, Integer)
            frmReservoirInfo.txtResID.Text = CStr(selectedResID)
            frmReservoirInfo.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub

    Public Function PopulateComboBox1(ByVal cbo As Object) As Object
        Me.TblMainReservoirTableTableAdapter.Fill(Me.FY3DataDataSet.tblMainReservoirTable)

        Dim tblMRT As Data.DataTable = Me.FY3DataDataSet.tblMainReservoirTable
        Dim rowMRT As Data.DataRow
        Dim strRes As String

        For Each rowMRT In tblMRT.Rows
            strRes = CType(rowMRT.Item("ReservoirName"), String)
            ' The empty branches skip "None" and "Holden Reservoirs No. 1 and 2"; every other name
            ' is added through late binding on cbo.
            If strRes = "None" Then
            ElseIf strRes = "Holden Reservoirs No. 1 and 2" Then
            Else
                cbo.items.add(strRes)
            End If
        Next
        Return cbo
    End Function

    Private Sub cboSupplier_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSupplier.SelectedIndexChanged
        Dim strSupplier As String = cboSupplier.Text
        Dim SupID As Integer = Me.TblPublicWaterSuppliersTableAdapter.ScalarQuerySupplierID(strSupplier)
        Me.TblMainReservoirTableTableAdapter.FillBySupplierID(Me.FY3DataDataSet.tblMainReservoirTable, SupID)
        ' Under Mono the refilled list shows its first reservoir without selecting it, so the list
        ' is set to the binding's current row, as Windows does.
        cboReservoir.SelectedIndex = TblMainReservoirTableBindingSource.Position
        ' The reservoir list becomes usable only after a supplier has been chosen.
        cboReservoir.Enabled = True
    End Sub

End Class
