' Shows one reservoir's data on a tabbed form, keyed by the reservoir ID already in txtResID when
' the form loads. Load fills the dataset tables by reservoir and supplier ID, lays out the tab
' pages, enables or disables the groundwater boxes from the check box, and reads twelve months
' each of peak usage factors, releases and other withdrawals into text boxes. The save handler
' writes bound edits back through the table adapter manager. Closing is never blocked, three
' buttons open related forms, and the last button ends the application.
Partial Public Class frmReservoirInfo
    Inherits System.Windows.Forms.Form

    Private Sub TblMainReservoirTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The order matters: Validate commits the focused box to its binding, and EndEdit moves
        ' the pending row edit into the dataset. Without both, UpdateAll would not see the last
        ' change.
        Me.Validate()
        Me.TblMainReservoirTableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub frmReservoirInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fill takes the whole table, unlike the fills below, which are filtered by ID.
        Me.TblDillaStQTableAdapter.Fill(Me.FY3DataDataSet.tblDillaStQ)

        'Progressbar
        Progressbar1.Maximum = 100
        Progressbar1.Minimum = 0
        Progressbar1.Value = 0

        'Fill bindingsources
        Dim resid As Integer = txtResID.Text
        ' The ID conversion just above is outside any Try. An empty or non-numeric txtResID
        ' therefore stops Load before any table is filtered.
        Me.TblSYEBasinCharacteristicsTableAdapter.FillByResID(Me.FY3DataDataSet.tblSYEBasinCharacteristics, resid)
        Me.TblMainReservoirTableTableAdapter.FillByResID(Me.FY3DataDataSet.tblMainReservoirTable, resid)

        'Bring the tabpage forward
        TabControl1.TabPages(1).Show()
        ' Pages are shown in the order 1, 2, 0, 3. The form needs at least four pages, or
        ' TabPages(3) throws.
        TabControl1.TabPages(2).Show()
        TabControl1.TabPages(0).Show()
        TabControl1.TabPages(3).Show()
        ' This follows the Show calls so that only the selected page is left visible.
        HideOtherTabPages()

        'Enable Groundwater textboxes
        With chkHasGroundwater
            ' This runs only once, at load. The disabled branch leaves BackColor as it was, while
            ' the enabled branch forces white.
            If .Checked = False Then
                txtAquiferWidth.Enabled = False
                txtTransmissivity.Enabled = False
                txtStorageCoef.Enabled = False
            Else
                txtAquiferWidth.Enabled = True
                txtAquiferWidth.BackColor = Color.White
                txtTransmissivity.Enabled = True
                txtTransmissivity.BackColor = Color.White
                txtStorageCoef.Enabled = True
                txtStorageCoef.BackColor = Color.White
            End If
        End With

        Try
            ' The supplier ID is converted inside the Try. An empty or non-numeric ID, or a failed
            ' query, leaves tblPublicWaterSuppliers unfilled, and no message is shown.
            Dim supplierID As Integer = txtSupplierID.Text
            Me.TblPublicWaterSuppliersTableAdapter.FillBySupplierID(Me.FY3DataDataSet.tblPublicWaterSuppliers, supplierID)
        Catch
        End Try

        ''''Water use tab load
        Try
            ' One Try covers all 36 monthly queries. If one query or conversion fails, the boxes
            ' after it keep their earlier text while those before it keep the new values, and a
            ' message says so. Peak usage factors show four decimals, e.g. 1.23456 becomes "1.2346".
            txtPUF1.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 1), "0.0000")
            txtPUF2.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 2), "0.0000")
            txtPUF3.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 3), "0.0000")
            txtPUF4.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 4), "0.0000")
            txtPUF5.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 5), "0.0000")
            txtPUF6.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 6), "0.0000")
            txtPUF7.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 7), "0.0000")
            txtPUF8.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 8), "0.0000")
            txtPUF9.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 9), "0.0000")
            txtPUF10.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 10), "0.0000")
            txtPUF11.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 11), "0.0000")
            txtPUF12.Text = Format(TblWaterUseTableAdapter.PeakUsageFactorQuery(resid, 12), "0.0000")

            ' Releases and withdrawals are assigned without a format, so they show as many
            ' decimals as the query returns.
            txtRelease1.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 1)
            txtRelease2.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 2)
            txtRelease3.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 3)
            txtRelease4.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 4)
            txtRelease5.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 5)
            txtRelease6.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 6)
            txtRelease7.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 7)
            txtRelease8.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 8)
            txtRelease9.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 9)
            txtRelease10.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 10)
            txtRelease11.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 11)
            txtRelease12.Text = TblWaterUseTableAdapter.ReleaseQuery(resid, 12)

            txtOtherwd1.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 1)
            txtOtherwd2.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 2)
            txtOtherwd3.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 3)
            txtOtherwd4.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 4)
            txtOtherwd5.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 5)
            txtOtherwd6.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 6)
            txtOtherwd7.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 7)
            txtOtherwd8.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 8)
            txtOtherwd9.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 9)
            txtOtherwd10.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 10)
            txtOtherwd11.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 11)
            txtOtherwd12.Text = TblWaterUseTableAdapter.OtherWdQuery(resid, 12)
        Catch
            ' Reaching here does not stop Load; the rounding below still runs.
            MessageBox.Show("Error reading the monthly water use data of this reservoir.  Please check the peak usage factors, releases and withdrawals shown.")
        End Try
        'Round text boxes

        Dim number As Double = txtCapacity.Text
        ' This is outside any Try, so an empty or non-numeric box throws out of Load. Format
        ' follows the current culture, e.g. 1234.567 becomes "1234.57".
        txtCapacity.Text = Format(number, "0.00")

        number = txtDA.Text
        ' Same rounding as capacity, e.g. 12.5 becomes "12.50".
        txtDA.Text = Format(number, "0.00")

    End Sub

    ''' <summary>
    ''' Under Mono a tab page made visible with Show stays drawn over the page selected later, so
    ''' every page but the selected one is hidden again.
    ''' </summary>
    Private Sub HideOtherTabPages()
        For Each page As TabPage In TabControl1.TabPages
            ' Pages are compared by reference with SelectedTab. If no tab is selected, SelectedTab
            ' is Nothing and every page is hidden.
            If page IsNot TabControl1.SelectedTab Then page.Hide()
        Next
    End Sub

    ''' <summary>
    ''' Mono validates every bound box before a form closes and cannot read an empty box, such as a
    ''' missing PALIS code, back as a null number, so that check would keep this screen open.
    ''' </summary>
    Private Sub frmReservoirInfo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing Cancel lets the close go ahead even when a validation step earlier in the close
        ' has set it.
        e.Cancel = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' These buttons show the default instance of each form without a dialog, so this form
        ' stays usable. A second click on the same button shows the existing instance again.
        frmBathymetry.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmClimate.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmStreamflow.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' This closes every open form, and nothing here saves first. Only the save handler calls
        ' UpdateAll, so edits not yet saved are lost.
        Application.Exit()
    End Sub


End Class
