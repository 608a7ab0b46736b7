' Lets the reservoir form switch three sets of twelve monthly text boxes (peak usage factors,
' releases and other withdrawals) between editing and viewing, and reload their stored values.
' Each Edit handler unlocks its boxes and shows its Restore button. Each Restore handler reloads
' every box from a table adapter query, keyed by the reservoir ID and a month index from 1 to 12,
' locks the boxes again and shows the Edit button. The handlers share only the form's controls,
' and they read the reservoir ID from txtResID each time they run. The file also toggles the
' groundwater fields, closes the related forms and returns to the analysis form, and exports the
' reservoir's daily streamflow to a comma-delimited text file.
Imports System.IO

Partial Public Class frmReservoirInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only unlocks the twelve boxes and gives them a white background. Their text is left as it
    ''' is, so the shown values are where editing starts, and nothing here writes them back to the
    ''' data.
    ''' </summary>
    Private Sub btnEditPUF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditPUF.Click

        txtPUF1.ReadOnly = False
        txtPUF1.BackColor = Color.White
        txtPUF2.ReadOnly = False
        txtPUF2.BackColor = Color.White
        txtPUF3.ReadOnly = False
        txtPUF3.BackColor = Color.White
        txtPUF4.ReadOnly = False
        txtPUF4.BackColor = Color.White
        txtPUF5.ReadOnly = False
        txtPUF5.BackColor = Color.White
        txtPUF6.ReadOnly = False
        txtPUF6.BackColor = Color.White
        txtPUF7.ReadOnly = False
        txtPUF7.BackColor = Color.White
        txtPUF8.ReadOnly = False
        txtPUF8.BackColor = Color.White
        txtPUF9.ReadOnly = False
        txtPUF9.BackColor = Color.White
        txtPUF10.ReadOnly = False
        txtPUF10.BackColor = Color.White
        txtPUF11.ReadOnly = False
        txtPUF11.BackColor = Color.White
        txtPUF12.ReadOnly = False
        txtPUF12.BackColor = Color.White
        ' Swapping the pair means the visible button is now Restore, so the user must restore
        ' before Edit can run again.
        btnRestorPUFs.Enabled = True
        btnRestorPUFs.Visible = True
        btnEditPUF.Enabled = False
        btnEditPUF.Visible = False

    End Sub

    ''' <summary>
    ''' Throws away any edits by asking the table adapter again for each month's stored value and
    ''' putting it in the matching box.
    ''' </summary>
    Private Sub btnRestorPUFs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestorPUFs.Click
        Dim ResID As Integer
        ' The text is converted implicitly to Integer, so a box that does not hold a number makes
        ' this line throw before any box changes.
        ResID = txtResID.Text
        ' The second argument is the month index and matches the box number, so box 1 gets month 1
        ' and so on through 12.
        txtPUF1.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 1)
        txtPUF1.ReadOnly = True
        ' The Control system color marks a box as read-only, and the other restore handlers use
        ' the same convention.
        txtPUF1.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF2.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 2)
        txtPUF2.ReadOnly = True
        txtPUF2.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF3.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 3)
        txtPUF3.ReadOnly = True
        txtPUF3.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF4.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 4)
        txtPUF4.ReadOnly = True
        txtPUF4.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF5.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 5)
        txtPUF5.ReadOnly = True
        txtPUF5.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF6.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 6)
        txtPUF6.ReadOnly = True
        txtPUF6.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF7.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 7)
        txtPUF7.ReadOnly = True
        txtPUF7.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF8.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 8)
        txtPUF8.ReadOnly = True
        txtPUF8.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF9.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 9)
        txtPUF9.ReadOnly = True
        txtPUF9.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF10.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 10)
        txtPUF10.ReadOnly = True
        txtPUF10.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF11.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 11)
        txtPUF11.ReadOnly = True
        txtPUF11.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtPUF12.Text = TblWaterUseTableAdapter.PeakUsageFactorQuery(ResID, 12)
        txtPUF12.ReadOnly = True
        txtPUF12.BackColor = Color.FromKnownColor(KnownColor.Control)
        ' Hides Restore and shows Edit again, which returns the pair to its viewing state.
        btnRestorPUFs.Enabled = False
        btnRestorPUFs.Visible = False
        btnEditPUF.Enabled = True
        btnEditPUF.Visible = True

    End Sub

    ''' <summary>
    ''' Same unlock pattern as the peak usage factor group, applied to the twelve release boxes.
    ''' </summary>
    Private Sub btnEditRelease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditRelease.Click
        txtRelease1.ReadOnly = False
        txtRelease1.BackColor = Color.White
        txtRelease2.ReadOnly = False
        txtRelease2.BackColor = Color.White
        txtRelease3.ReadOnly = False
        txtRelease3.BackColor = Color.White
        txtRelease4.ReadOnly = False
        txtRelease4.BackColor = Color.White
        txtRelease5.ReadOnly = False
        txtRelease5.BackColor = Color.White
        txtRelease6.ReadOnly = False
        txtRelease6.BackColor = Color.White
        txtRelease7.ReadOnly = False
        txtRelease7.BackColor = Color.White
        txtRelease8.ReadOnly = False
        txtRelease8.BackColor = Color.White
        txtRelease9.ReadOnly = False
        txtRelease9.BackColor = Color.White
        txtRelease10.ReadOnly = False
        txtRelease10.BackColor = Color.White
        txtRelease11.ReadOnly = False
        txtRelease11.BackColor = Color.White
        txtRelease12.ReadOnly = False
        txtRelease12.BackColor = Color.White
        ' Hiding Edit and showing Restore keeps exactly one button of this pair on screen after
        ' the click.
        btnEditRelease.Visible = False
        btnEditRelease.Enabled = False
        btnRestoreRelease.Visible = True
        btnRestoreRelease.Enabled = True
    End Sub

    ''' <summary>
    ''' Reloads each release box from ReleaseQuery with the same reservoir ID and month index scheme
    ''' as the peak usage factor restore.
    ''' </summary>
    Private Sub btnRestoreRelease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreRelease.Click
        Dim ResID As Integer
        ResID = txtResID.Text
        txtRelease1.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 1)
        txtRelease1.ReadOnly = True
        txtRelease1.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease2.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 2)
        txtRelease2.ReadOnly = True
        txtRelease2.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease3.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 3)
        txtRelease3.ReadOnly = True
        txtRelease3.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease4.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 4)
        txtRelease4.ReadOnly = True
        txtRelease4.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease5.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 5)
        txtRelease5.ReadOnly = True
        txtRelease5.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease6.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 6)
        txtRelease6.ReadOnly = True
        txtRelease6.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease7.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 7)
        txtRelease7.ReadOnly = True
        txtRelease7.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease8.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 8)
        txtRelease8.ReadOnly = True
        txtRelease8.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease9.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 9)
        txtRelease9.ReadOnly = True
        txtRelease9.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease10.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 10)
        txtRelease10.ReadOnly = True
        txtRelease10.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease11.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 11)
        txtRelease11.ReadOnly = True
        txtRelease11.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtRelease12.Text = TblWaterUseTableAdapter.ReleaseQuery(ResID, 12)
        txtRelease12.ReadOnly = True
        txtRelease12.BackColor = Color.FromKnownColor(KnownColor.Control)
        btnRestoreRelease.Visible = False
        btnRestoreRelease.Enabled = False
        btnEditRelease.Visible = True
        btnEditRelease.Enabled = True
    End Sub

    ''' <summary>
    ''' Unlocks the twelve other-withdrawal boxes with the same white-background convention.
    ''' </summary>
    Private Sub btnEditWd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditWd.Click
        txtOtherwd1.ReadOnly = False
        txtOtherwd1.BackColor = Color.White
        txtOtherwd2.ReadOnly = False
        txtOtherwd2.BackColor = Color.White
        txtOtherwd3.ReadOnly = False
        txtOtherwd3.BackColor = Color.White
        txtOtherwd4.ReadOnly = False
        txtOtherwd4.BackColor = Color.White
        txtOtherwd5.ReadOnly = False
        txtOtherwd5.BackColor = Color.White
        txtOtherwd6.ReadOnly = False
        txtOtherwd6.BackColor = Color.White
        txtOtherwd7.ReadOnly = False
        txtOtherwd7.BackColor = Color.White
        txtOtherwd8.ReadOnly = False
        txtOtherwd8.BackColor = Color.White
        txtOtherwd9.ReadOnly = False
        txtOtherwd9.BackColor = Color.White
        txtOtherwd10.ReadOnly = False
        txtOtherwd10.BackColor = Color.White
        txtOtherwd11.ReadOnly = False
        txtOtherwd11.BackColor = Color.White
        txtOtherwd12.ReadOnly = False
        txtOtherwd12.BackColor = Color.White

        btnEditWd.Visible = False
        btnEditWd.Enabled = False
        btnRestoreWD.Visible = True
        btnRestoreWD.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets the back color before ReadOnly here, unlike the other restore handlers, but both
    ''' properties end with the same values.
    ''' </summary>
    Private Sub btnRestoreWD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreWD.Click
        Dim ResID As Integer
        ResID = txtResID.Text
        ' OtherWdQuery takes the same reservoir ID and month index arguments as the other two
        ' queries.
        txtOtherwd1.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 1)
        txtOtherwd1.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd1.ReadOnly = True
        txtOtherwd2.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 2)
        txtOtherwd2.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd2.ReadOnly = True
        txtOtherwd3.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 3)
        txtOtherwd3.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd3.ReadOnly = True
        txtOtherwd4.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 4)
        txtOtherwd4.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd4.ReadOnly = True
        txtOtherwd5.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 5)
        txtOtherwd5.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd5.ReadOnly = True
        txtOtherwd6.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 6)
        txtOtherwd6.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd6.ReadOnly = True
        txtOtherwd7.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 7)
        txtOtherwd7.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd7.ReadOnly = True
        txtOtherwd8.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 8)
        txtOtherwd8.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd8.ReadOnly = True
        txtOtherwd9.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 9)
        txtOtherwd9.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd9.ReadOnly = True
        txtOtherwd10.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 10)
        txtOtherwd10.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd10.ReadOnly = True
        txtOtherwd11.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 11)
        txtOtherwd11.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd11.ReadOnly = True
        txtOtherwd12.Text = TblWaterUseTableAdapter.OtherWdQuery(ResID, 12)
        txtOtherwd12.BackColor = Color.FromKnownColor(KnownColor.Control)
        txtOtherwd12.ReadOnly = True

        btnRestoreWD.Visible = False
        btnRestoreWD.Enabled = False
        btnEditWd.Visible = True
        btnEditWd.Enabled = True
    End Sub

    ''' <summary>
    ''' Closes each of the four related forms that is not Nothing, shows the single-analysis form
    ''' and then closes this form.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' The Then branch is empty on purpose, so Close is called only when the reference is not
        ' Nothing.
        If frmClimate Is Nothing Then
        Else : frmClimate.Close()
        End If

        If frmBathymetry Is Nothing Then
        Else : frmBathymetry.Close()
        End If

        If frmStreamflow Is Nothing Then
        Else : frmStreamflow.Close()
        End If

        If frmPerim Is Nothing Then
        Else : frmPerim.Close()
        End If

        ' Showing the analysis form before Me.Close means it is already open when this form
        ' closes.
        frmSingleAnalysis.Show()

        Me.Close()
    End Sub

    Private Sub Reservoir_IDLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Switches the three groundwater boxes between disabled and enabled. The new state is the
    ''' opposite of txtTransmissivity's current Enabled value. The checkbox's Checked value is never
    ''' read.
    ''' </summary>
    Private Sub chkHasGroundwater_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHasGroundwater.CheckedChanged

        Dim tempbackcolor As Color
        Dim ResID As Integer
        Dim gback As Boolean

        ' The reservoir ID is converted on every toggle, even when the boxes are being disabled
        ' and the ID is not needed.
        ResID = txtResID.Text
        ' Borrows txtCapacity's back color as the disabled look, so disabled groundwater boxes
        ' match that box whatever its color is.
        tempbackcolor = txtCapacity.BackColor


        ' For example, if the boxes are enabled, gback becomes False and the branch below writes
        ' "0" into all three. If they are disabled, gback becomes True and the stored values are
        ' reloaded.
        If txtTransmissivity.Enabled = True Then
            gback = False
        Else
            gback = True
        End If
        txtTransmissivity.Enabled = gback
        txtAquiferWidth.Enabled = gback
        txtStorageCoef.Enabled = gback
        ' The Enabled value has just been set, so this test is true exactly when gback is False.
        If txtTransmissivity.Enabled = False Then
            txtTransmissivity.BackColor = tempbackcolor
            txtAquiferWidth.BackColor = tempbackcolor
            txtStorageCoef.BackColor = tempbackcolor
            ' Disabling overwrites any typed values with "0" instead of keeping them.
            txtTransmissivity.Text = "0"
            txtAquiferWidth.Text = "0"
            txtStorageCoef.Text = "0"
        Else
            txtTransmissivity.BackColor = Color.White
            txtAquiferWidth.BackColor = Color.White
            txtStorageCoef.BackColor = Color.White
            ' Enabling reloads the stored transmissivity, storage coefficient and aquifer width
            ' for this reservoir, which replaces whatever the boxes held.
            txtTransmissivity.Text = TblMainReservoirTableTableAdapter.ScalarQueryT(ResID)
            txtStorageCoef.Text = TblMainReservoirTableTableAdapter.ScalarQueryS(ResID)
            txtAquiferWidth.Text = TblMainReservoirTableTableAdapter.ScalarQueryA(ResID)
        End If

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Loads the reservoir's daily streamflow rows, copies the Date and Streamflow columns into two
    ''' arrays, asks for a file path and writes a header followed by one line per row.
    ''' </summary>
    Private Sub btnExportQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportQ.Click
        Dim resid, i As Integer

        'set up temporary tables and datasets
        Dim table As DataTable
        Dim time As DateTime()
        Dim streamflow As Double()
        resid = txtResID.Text
        ' Fills the dataset's daily streamflow table for this reservoir. The arrays and both loops
        ' read that table.
        TblDailyStreamflowTableAdapter.FillByResID(Me.FY3DataDataSet.tblDailyStreamflow, resid)
        ' ReDim takes an upper bound, so each array gets Count + 1 elements. With 365 rows the
        ' indices run from 0 to 365, the loops use 0 to 364, and the last element keeps its
        ' default value.
        ReDim streamflow(Me.FY3DataDataSet.tblDailyStreamflow.Rows.Count)
        ReDim time(Me.FY3DataDataSet.tblDailyStreamflow.Rows.Count)
        table = Me.FY3DataDataSet.tblDailyStreamflow

        ' Reads every row of the reservoir's daily record, in table order.
        For x = 0 To table.Rows.Count - 1 Step 1
            ' Both cells are converted implicitly, so a null Date or Streamflow cell makes the
            ' export throw before the dialog opens.
            time(x) = table.Rows(x)("Date")
            streamflow(x) = table.Rows(x)("Streamflow")
        Next

        'save to dialog box
        Dim m_dialog As New SaveFileDialog()
        ' The filter shows only .txt files, and DefaultExt adds ".txt" when the user types a name
        ' with no extension.
        m_dialog.Filter = "Text (comma delimited)|*.txt"
        m_dialog.DefaultExt = "txt"
        Dim result As DialogResult
        Dim filePath As String
        ' The result and file name are copied to locals inside the Using block, so they are still
        ' available after the dialog is disposed.
        Using m_dialog
            result = m_dialog.ShowDialog()
            filePath = m_dialog.FileName
        End Using

        ' Cancelling ends the handler before any file is created. The rows already loaded stay in
        ' the dataset.
        If result <> DialogResult.OK Then
            Exit Sub
        End If

        'save to file
        Dim resName As String = txtResName.Text

        ' CreateText replaces any existing file at the path, and the Using block closes and
        ' flushes the writer even if a write throws.
        Using outputFile As StreamWriter = System.IO.File.CreateText(filePath)
            Dim line As String
            ' The header names two columns, and every data line below writes exactly one comma.
            outputFile.WriteLine("date,Streamflow (cfs)")
            ' Writes the same entries that were read above, one date and one flow per line.
            For i = 0 To table.Rows.Count - 1
                ' The date text follows the user's regional settings. The flow is written with a
                ' decimal point, so a culture with a decimal comma adds no column.
                line = CStr(time(i)) + "," + streamflow(i).ToString(Globalization.CultureInfo.InvariantCulture)
                outputFile.WriteLine(line)
            Next
        End Using

    End Sub
End Class
