''' <summary>
''' Removes suppliers and reservoirs that are not linked to each other when the form loads, then
''' acts as a menu that leads to other forms. The load handler walks the supplier table and deletes
''' each supplier that no reservoir row references. It then walks the reservoir table and deletes
''' each reservoir whose supplier ID is missing from the supplier table. Both checks refill the
''' shared dataset table they search before looking. The buttons open the analysis, supplier,
''' new-reservoir and delete-reservoir forms and hide this one, or exit.
''' </summary>
Public Class frmSelectAnalysis


    Private Sub frmSelectAnalysis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)

        Dim tbl As DataTable = Me.FY3DataDataSet.tblPublicWaterSuppliers

        For Each nRow As DataRow In tbl.Rows
            Dim nwsid As Double = nRow("PublicWaterSupplierID")
            ' Example: a supplier with ID 12 that has no reservoir rows makes checkPWSID return
            ' False, so DeleteQuery(12) removes it from the database.
            Dim flag As Boolean = checkPWSID(nwsid)
            If flag = False Then
                Me.TblPublicWaterSuppliersTableAdapter.DeleteQuery(CInt(nwsid))

                Me.TblPublicWaterSuppliersTableAdapter.Update(Me.FY3DataDataSet.tblPublicWaterSuppliers)
                'update the changes to the DataBase A to the DataSet.
            End If
        Next

        Me.TblMainReservoirTableTableAdapter.Fill(Me.FY3DataDataSet.tblMainReservoirTable)

        Dim tbl2 As DataTable = Me.FY3DataDataSet.tblMainReservoirTable

        For Each nRow As DataRow In tbl2.Rows
            Dim nwsid2 As Double = nRow("SupplierID")
            Dim nResid As Double = nRow("Reservoir_ID")
            ' A reservoir is kept only if its SupplierID matches a supplier row; it is deleted by
            ' its own Reservoir_ID, not by the supplier ID.
            Dim flag2 As Boolean = checkResPWS(nwsid2)
            If flag2 = False Then

                Me.TblMainReservoirTableTableAdapter.DeleteQuery(CInt(nResid))

                Me.TblMainReservoirTableTableAdapter.Update(Me.FY3DataDataSet.tblMainReservoirTable)
                'update the changes to the DataBase A to the DataSet.
            End If
        Next


    End Sub
    Public Function checkResPWS(ByVal pwsid) As Object
        ' Reloads supplier rows from the database before searching them.
        Me.TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)
        Dim flag = False
        Dim tbl As DataTable = Me.FY3DataDataSet.tblPublicWaterSuppliers
        For Each nRow As DataRow In tbl.Rows
            Dim nwsid As Double = nRow("PublicWaterSupplierID")
            ' pwsid is untyped, so this comparison is late-bound; the loop stops at the first
            ' match, and an empty table leaves flag False.
            If nwsid = pwsid Then
                flag = True
                Exit For
            End If
        Next
        checkResPWS = flag
    End Function
    Public Function checkPWSID(ByVal PWSID) As Object
        Me.TblMainReservoirTableTableAdapter.Fill(Me.FY3DataDataSet.tblMainReservoirTable)
        Dim flag As Boolean = False
        Dim tbl As DataTable = Me.FY3DataDataSet.tblMainReservoirTable
        For Each nRow As DataRow In tbl.Rows
            ' A match means at least one reservoir row names this supplier, so the supplier is
            ' kept.
            Dim nwsid As Double = nRow("supplierID")
            If nwsid = PWSID Then
                flag = True
                Exit For
            End If
        Next
        checkPWSID = flag
    End Function
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Application.Exit()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frmS As New frmSingleAnalysis()
        frmS.Show()

        Me.Hide()
    End Sub
    Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim frmSS As New frmSelectSupplier()
        frmSS.Show()
        Me.Hide()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Uses the form's default instance rather than a new one, so the same frmNewRes is shown
        ' each time.
        frmNewRes.Show()
        Me.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim frmDeleteRes As New frmDeleteReservoir()
        frmDeleteRes.Show()
        Me.Hide()
    End Sub

    Private Sub TblPublicWaterSuppliersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the focused control's pending edit before EndEdit and UpdateAll write
        ' the dataset's changed tables back.
        Me.Validate()
        Me.TblPublicWaterSuppliersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub
End Class
