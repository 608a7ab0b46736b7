''' <summary>
''' Lets the user pick a public water supplier by name and hands that supplier's ID to the
''' series-analysis form. On load the supplier table is filled and every supplier name is added to
''' ComboBox1. Button3 turns the chosen name back into an ID with a scalar query, writes it and two
''' change flags into frmSeriesAnalysis, then hides this form. Button2 returns to frmSelectAnalysis
''' and Button1 ends the application.
''' </summary>
Public Class frmSelectSupplier

    Private Sub TblPublicWaterSuppliersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblPublicWaterSuppliersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub frmSelectSupplier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)
        'Populate the combobox with names

        Dim cbo As ComboBox
        cbo = ComboBox1
        PopulateComboBox2(cbo)


    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Exit()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmSelectAnalysis.Show()
        Me.Hide()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        ' SelectedItem is Nothing until a name is chosen, so the guard stops before any query
        ' runs.
        Dim selectedSupplier As String = ComboBox1.SelectedItem
        If selectedSupplier Is Nothing Then
            MessageBox.Show("Please choose a water supplier")
            Exit Sub
        End If

        Me.TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)
        ' The ID is found by supplier name alone, and the query result is converted to Integer.
        Dim SupID As Integer = TblPublicWaterSuppliersTableAdapter.ScalarQuerySupplierID(selectedSupplier)

        ' These text boxes are set on the default form instance before that form is shown.
        frmSeriesAnalysis.txtSupplierID.Text = CStr(SupID)
        frmSeriesAnalysis.txtPUFchanged.Text = "No"
        frmSeriesAnalysis.txtReleasesChanged.Text = "Yes"

        frmSeriesAnalysis.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' The parameter is untyped, so Items.Add is bound late, and the same combo box is returned.
    ''' </summary>
    Public Function PopulateComboBox2(ByVal cbo) As Object

        'This function will populate the combobox with names of public water suppliers already in the database
        Me.TblPublicWaterSuppliersTableAdapter.Fill(Me.FY3DataDataSet.tblPublicWaterSuppliers)

        Dim tblPublicWaterSuppliers As DataTable
        tblPublicWaterSuppliers = Me.FY3DataDataSet.tblPublicWaterSuppliers

        Dim PublicWaterSupplierName As String

        ' Names are appended in row order without clearing first, so each call adds every name
        ' again, and an empty table adds nothing.
        For Each row In tblPublicWaterSuppliers.Rows

            PublicWaterSupplierName = row.Item("PublicWaterSupplierName")
            cbo.items.add(PublicWaterSupplierName)

        Next

        Return cbo

    End Function

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim i As Integer
        i = ComboBox1.SelectedValue
    End Sub
End Class
