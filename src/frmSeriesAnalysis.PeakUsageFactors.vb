' Handles the reservoir-system screen's peak usage factors, reservoir-row removal, reliability
' display and combo box filling, with every per-reservoir control found by a name made of a prefix
' plus its row number. The edit handler reads the reservoir names from the cboResName controls.
' For each one it looks up the reservoir ID and twelve water-use rows through the table adapters,
' then builds one column of factor textboxes per reservoir on frmSystemPUFs. txtPUFchanged holds
' "Yes" or "No" between clicks to record whether that form has been built. txtResCount holds the
' number of reservoir rows, which both the edit and remove handlers rely on.
Partial Public Class frmSeriesAnalysis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the factor form on the first click, or after a reset. On later clicks it only checks
    ''' that the form's reservoir labels still match the current reservoir names. On a mismatch it
    ''' resets the state and calls itself once, so the build path runs again with the current
    ''' reservoirs.
    ''' </summary>
    Public Sub btnEditPUF_Click(sender As System.Object, e As System.EventArgs) Handles btnEditPUF.Click
        ' Convert.ToInt32 throws on text that is not a whole number, so txtResCount must always
        ' hold the row count.
        Dim NumRes As Integer = Convert.ToInt32(txtResCount.Text)
        Dim PUFDone As Boolean
        ' Text that is neither "No" nor "Yes" leaves PUFDone at its default False, so the build
        ' path runs.
        If txtPUFchanged.Text = "No" Then
            PUFDone = False
        ElseIf txtPUFchanged.Text = "Yes" Then
            PUFDone = True
        End If
        If PUFDone = False Then 'checks to see if PUF's have ever been set
            ' Only the last row's connection choice is checked, and the build goes ahead only when
            ' that row reads "Terminal Reservoir". The terminal reservoir therefore has to be the
            ' final row.
            Dim lstHowConnected As ListBox = CType(Me.Controls("lstHowConnected" & CStr(NumRes)), ListBox)
            Dim HowConnected As String = lstHowConnected.SelectedItem
            If HowConnected = "Terminal Reservoir" Then
                GoTo Start
            Else : MessageBox.Show("Please enter all reservoirs in the system before specifying peak usage factors.  The terminal reservoir should be entered last", "", MessageBoxButtons.OK)
                Exit Sub
            End If
Start:
            ' Names are stored from index 1 and index 0 is never used, so indexes 1 through 50 are
            ' the usable slots for reservoir names.
            Dim CurrentResList(50) As String

            'put the list of all current reservoir names into a temporary array
            For CurrentIndex As Integer = 1 To NumRes
                Dim cboCurrentRes As ComboBox = CType(Me.Controls("cboResName" & CurrentIndex), ComboBox)
                CurrentResList(CurrentIndex) = cboCurrentRes.SelectedItem
            Next
            'add first reservoir name and water use data to form prompting for puf edits
            frmSystemPUFs.lblRes1.Text = CurrentResList(1)
            ' Row 0 of the filled reservoir table is taken as the match, so the selected name must
            ' exist in the table or Rows(0) fails.
            TblMainReservoirTableTableAdapter.FillByResName(Me.FY3DataDataSet.tblMainReservoirTable, CurrentResList(1))
            Dim MainResTable As DataTable = Me.FY3DataDataSet.tblMainReservoirTable
            Dim ResID As Integer = MainResTable.Rows(0)("Reservoir_ID")
            TblWaterUseTableAdapter.FillByResID(Me.FY3DataDataSet.tblWaterUse, ResID)
            Dim CWaterUseTable As DataTable = Me.FY3DataDataSet.tblWaterUse
            ' Water-use rows 0 to 11 go in order to txtPUF1_1 through txtPUF12_1, so the reservoir
            ' needs at least twelve water-use rows. The row order returned by FillByResID decides
            ' which textbox gets which value.
            frmSystemPUFs.txtPUF1_1.Text = CWaterUseTable.Rows(0)("PeakUsageFactor")
            frmSystemPUFs.txtPUF2_1.Text = CWaterUseTable.Rows(1)("PeakUsageFactor")
            frmSystemPUFs.txtPUF3_1.Text = CWaterUseTable.Rows(2)("PeakUsageFactor")
            frmSystemPUFs.txtPUF4_1.Text = CWaterUseTable.Rows(3)("PeakUsageFactor")
            frmSystemPUFs.txtPUF5_1.Text = CWaterUseTable.Rows(4)("PeakUsageFactor")
            frmSystemPUFs.txtPUF6_1.Text = CWaterUseTable.Rows(5)("PeakUsageFactor")
            frmSystemPUFs.txtPUF7_1.Text = CWaterUseTable.Rows(6)("PeakUsageFactor")
            frmSystemPUFs.txtPUF8_1.Text = CWaterUseTable.Rows(7)("PeakUsageFactor")
            frmSystemPUFs.txtPUF9_1.Text = CWaterUseTable.Rows(8)("PeakUsageFactor")
            frmSystemPUFs.txtPUF10_1.Text = CWaterUseTable.Rows(9)("PeakUsageFactor")
            frmSystemPUFs.txtPUF11_1.Text = CWaterUseTable.Rows(10)("PeakUsageFactor")
            frmSystemPUFs.txtPUF12_1.Text = CWaterUseTable.Rows(11)("PeakUsageFactor")
            ' Each later reservoir gets its own column. The form widens by 150 and the info label
            ' shifts right by 75. Every new control sits at its column-1 counterpart's X plus
            ' (index - 1) * 150. For example, reservoir 3 with lblRes1 at X = 100 gets its label
            ' at X = 400.
            For CurrentIndex As Integer = 2 To NumRes 'runs through each of the reservoirs beginning with the second
                Dim FormWidth As Integer = frmSystemPUFs.Size.Width
                frmSystemPUFs.Width = FormWidth + 150
                Dim lblFormInfo As Label = frmSystemPUFs.lblFormInfo
                Dim lblFIX As Integer = frmSystemPUFs.lblFormInfo.Location.X
                Dim lblFIY As Integer = frmSystemPUFs.lblFormInfo.Location.Y
                lblFormInfo.Location = New Point(lblFIX + 75, lblFIY)
                'add resname label
                Dim lblNewResLabel As New Label
                Dim lblResX As Integer = frmSystemPUFs.lblRes1.Location.X
                Dim lblResY As Integer = frmSystemPUFs.lblRes1.Location.Y
                lblNewResLabel.Location = New Point(lblResX + (CurrentIndex - 1) * 150, lblResY)
                ' The "lblRes" & index name is what the else branch looks up to compare against
                ' the current reservoir names.
                lblNewResLabel.Name = "lblRes" & CurrentIndex
                lblNewResLabel.Size = frmSystemPUFs.lblRes1.Size
                lblNewResLabel.Text = CurrentResList(CurrentIndex)
                frmSystemPUFs.Controls.Add(lblNewResLabel)
                'add peak puf textboxes
                Dim txtNewPumpPUF1 As New TextBox
                Dim txtNP1X As Integer = frmSystemPUFs.txtPUF1_1.Location.X
                Dim txtNP1Y As Integer = frmSystemPUFs.txtPUF1_1.Location.Y
                txtNewPumpPUF1.Location = New Point(txtNP1X + (CurrentIndex - 1) * 150, txtNP1Y)
                ' Textbox names follow row_column, so txtPUF5_3 holds row 5 of reservoir 3,
                ' matching the designer's txtPUF5_1 for reservoir 1.
                txtNewPumpPUF1.Name = "txtPUF1_" & CurrentIndex
                txtNewPumpPUF1.Size = frmSystemPUFs.txtPUF1_1.Size
                Dim txtNewPumpPUF2 As New TextBox
                Dim txtNP2X As Integer = frmSystemPUFs.txtPUF2_1.Location.X
                Dim txtNP2Y As Integer = frmSystemPUFs.txtPUF2_1.Location.Y
                txtNewPumpPUF2.Location = New Point(txtNP2X + (CurrentIndex - 1) * 150, txtNP2Y)
                txtNewPumpPUF2.Name = "txtPUF2_" & CurrentIndex
                txtNewPumpPUF2.Size = frmSystemPUFs.txtPUF2_1.Size
                Dim txtNewPumpPUF3 As New TextBox
                Dim txtNP3X As Integer = frmSystemPUFs.txtPUF3_1.Location.X
                Dim txtNP3Y As Integer = frmSystemPUFs.txtPUF3_1.Location.Y
                txtNewPumpPUF3.Location = New Point(txtNP3X + (CurrentIndex - 1) * 150, txtNP3Y)
                txtNewPumpPUF3.Name = "txtPUF3_" & CurrentIndex
                txtNewPumpPUF3.Size = frmSystemPUFs.txtPUF3_1.Size
                Dim txtNewPumpPUF4 As New TextBox
                Dim txtNP4X As Integer = frmSystemPUFs.txtPUF4_1.Location.X
                Dim txtNP4Y As Integer = frmSystemPUFs.txtPUF4_1.Location.Y
                txtNewPumpPUF4.Location = New Point(txtNP4X + (CurrentIndex - 1) * 150, txtNP4Y)
                txtNewPumpPUF4.Name = "txtPUF4_" & CurrentIndex
                txtNewPumpPUF4.Size = frmSystemPUFs.txtPUF4_1.Size
                Dim txtNewPumpPUF5 As New TextBox
                Dim txtNP5X As Integer = frmSystemPUFs.txtPUF5_1.Location.X
                Dim txtNP5Y As Integer = frmSystemPUFs.txtPUF5_1.Location.Y
                txtNewPumpPUF5.Location = New Point(txtNP5X + (CurrentIndex - 1) * 150, txtNP5Y)
                txtNewPumpPUF5.Name = "txtPUF5_" & CurrentIndex
                txtNewPumpPUF5.Size = frmSystemPUFs.txtPUF5_1.Size
                Dim txtNewPumpPUF6 As New TextBox
                Dim txtNP6X As Integer = frmSystemPUFs.txtPUF6_1.Location.X
                Dim txtNP6Y As Integer = frmSystemPUFs.txtPUF6_1.Location.Y
                txtNewPumpPUF6.Location = New Point(txtNP6X + (CurrentIndex - 1) * 150, txtNP6Y)
                txtNewPumpPUF6.Name = "txtPUF6_" & CurrentIndex
                txtNewPumpPUF6.Size = frmSystemPUFs.txtPUF6_1.Size
                Dim txtNewPumpPUF7 As New TextBox
                Dim txtNP7X As Integer = frmSystemPUFs.txtPUF7_1.Location.X
                Dim txtNP7Y As Integer = frmSystemPUFs.txtPUF7_1.Location.Y
                txtNewPumpPUF7.Location = New Point(txtNP7X + (CurrentIndex - 1) * 150, txtNP7Y)
                txtNewPumpPUF7.Name = "txtPUF7_" & CurrentIndex
                txtNewPumpPUF7.Size = frmSystemPUFs.txtPUF7_1.Size
                Dim txtNewPumpPUF8 As New TextBox
                Dim txtNP8X As Integer = frmSystemPUFs.txtPUF8_1.Location.X
                Dim txtNP8Y As Integer = frmSystemPUFs.txtPUF8_1.Location.Y
                txtNewPumpPUF8.Location = New Point(txtNP8X + (CurrentIndex - 1) * 150, txtNP8Y)
                txtNewPumpPUF8.Name = "txtPUF8_" & CurrentIndex
                txtNewPumpPUF8.Size = frmSystemPUFs.txtPUF8_1.Size
                Dim txtNewPumpPUF9 As New TextBox
                Dim txtNP9X As Integer = frmSystemPUFs.txtPUF9_1.Location.X
                Dim txtNP9Y As Integer = frmSystemPUFs.txtPUF9_1.Location.Y
                txtNewPumpPUF9.Location = New Point(txtNP9X + (CurrentIndex - 1) * 150, txtNP9Y)
                txtNewPumpPUF9.Name = "txtPUF9_" & CurrentIndex
                txtNewPumpPUF9.Size = frmSystemPUFs.txtPUF9_1.Size
                Dim txtNewPumpPUF10 As New TextBox
                Dim txtNP10X As Integer = frmSystemPUFs.txtPUF10_1.Location.X
                Dim txtNP10Y As Integer = frmSystemPUFs.txtPUF10_1.Location.Y
                txtNewPumpPUF10.Location = New Point(txtNP10X + (CurrentIndex - 1) * 150, txtNP10Y)
                txtNewPumpPUF10.Name = "txtPUF10_" & CurrentIndex
                txtNewPumpPUF10.Size = frmSystemPUFs.txtPUF10_1.Size
                Dim txtNewPumpPUF11 As New TextBox
                Dim txtNP11X As Integer = frmSystemPUFs.txtPUF11_1.Location.X
                Dim txtNP11Y As Integer = frmSystemPUFs.txtPUF11_1.Location.Y
                txtNewPumpPUF11.Location = New Point(txtNP11X + (CurrentIndex - 1) * 150, txtNP11Y)
                txtNewPumpPUF11.Name = "txtPUF11_" & CurrentIndex
                txtNewPumpPUF11.Size = frmSystemPUFs.txtPUF11_1.Size
                Dim txtNewPumpPUF12 As New TextBox
                Dim txtNP12X As Integer = frmSystemPUFs.txtPUF12_1.Location.X
                Dim txtNP12Y As Integer = frmSystemPUFs.txtPUF12_1.Location.Y
                txtNewPumpPUF12.Location = New Point(txtNP12X + (CurrentIndex - 1) * 150, txtNP12Y)
                txtNewPumpPUF12.Name = "txtPUF12_" & CurrentIndex
                txtNewPumpPUF12.Size = frmSystemPUFs.txtPUF12_1.Size

                ' The same two table adapters refill the same dataset tables on every pass, so
                ' MainResTable and CWaterUseTable are reassigned to read the current reservoir's
                ' rows.
                TblMainReservoirTableTableAdapter.FillByResName(Me.FY3DataDataSet.tblMainReservoirTable, CurrentResList(CurrentIndex))
                MainResTable = Me.FY3DataDataSet.tblMainReservoirTable
                ResID = MainResTable.Rows(0)("Reservoir_ID")
                TblWaterUseTableAdapter.FillByResID(Me.FY3DataDataSet.tblWaterUse, ResID)
                CWaterUseTable = Me.FY3DataDataSet.tblWaterUse
                ' As for reservoir 1, rows 0 to 11 of the refilled water-use table feed the twelve
                ' new textboxes in order.
                txtNewPumpPUF1.Text = CWaterUseTable.Rows(0)("PeakUsageFactor")
                txtNewPumpPUF2.Text = CWaterUseTable.Rows(1)("PeakUsageFactor")
                txtNewPumpPUF3.Text = CWaterUseTable.Rows(2)("PeakUsageFactor")
                txtNewPumpPUF4.Text = CWaterUseTable.Rows(3)("PeakUsageFactor")
                txtNewPumpPUF5.Text = CWaterUseTable.Rows(4)("PeakUsageFactor")
                txtNewPumpPUF6.Text = CWaterUseTable.Rows(5)("PeakUsageFactor")
                txtNewPumpPUF7.Text = CWaterUseTable.Rows(6)("PeakUsageFactor")
                txtNewPumpPUF8.Text = CWaterUseTable.Rows(7)("PeakUsageFactor")
                txtNewPumpPUF9.Text = CWaterUseTable.Rows(8)("PeakUsageFactor")
                txtNewPumpPUF10.Text = CWaterUseTable.Rows(9)("PeakUsageFactor")
                txtNewPumpPUF11.Text = CWaterUseTable.Rows(10)("PeakUsageFactor")
                txtNewPumpPUF12.Text = CWaterUseTable.Rows(11)("PeakUsageFactor")

                'ADD CONTROLS
                frmSystemPUFs.Controls.Add(txtNewPumpPUF1)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF2)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF3)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF4)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF5)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF6)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF7)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF8)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF9)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF10)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF11)
                frmSystemPUFs.Controls.Add(txtNewPumpPUF12)

            Next
            ' txtPUFchanged is set to "Yes" before ShowDialog, so the next click takes the
            ' comparison branch instead of adding duplicate columns.
            frmSystemPUFs.txtResCount.Text = NumRes
            txtPUFchanged.Text = "Yes"
            frmSystemPUFs.ShowDialog()
        Else 'if PUF's have been set first check to see if reservoirs have been changed
            ' Compares each current reservoir name with the label of the same column on the factor
            ' form built earlier.
            Dim cboCurrentRes As ComboBox
            Dim CurrentResName As String
            Dim lblSystemPUFsRes As Label
            Dim SystemResName As String
            For CurrentIndex As Integer = 1 To NumRes
                ' The lowercase key still finds the cboResName controls because lookup by key in a
                ' ControlCollection ignores case.
                cboCurrentRes = CType(Me.Controls("cboresname" & CurrentIndex), ComboBox)
                CurrentResName = cboCurrentRes.SelectedItem
                ' A reservoir added since the factors were loaded has no lblRes label on
                ' frmSystemPUFs, and CType yields Nothing.
                lblSystemPUFsRes = CType(frmSystemPUFs.Controls("lblRes" & CurrentIndex), Label)
                ' When the label is missing, SystemResName keeps its earlier value, but the OrElse
                ' below already decides on the missing label first.
                If lblSystemPUFsRes IsNot Nothing Then SystemResName = lblSystemPUFsRes.Text
                ' Any reservoir added, renamed or reordered since the factors were loaded clears
                ' PUFDone and closes the old factors form, which is then built again.
                If lblSystemPUFsRes Is Nothing OrElse SystemResName <> CurrentResName Then
                    PUFDone = False
                    frmSystemPUFs.Close()
                    Exit For
                End If
            Next
            ' When every name matches, the existing form is shown again with whatever values it
            ' already holds.
            If PUFDone = True Then frmSystemPUFs.ShowDialog()
            If PUFDone = False Then
                txtPUFchanged.Text = "No"
                ' Setting "No" before the recursive call makes that call take the build path. That
                ' path again requires the terminal reservoir to be the last row.
                btnEditPUF_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the reservoirs of the supplier in txtSupplierID and appends their names to the combo
    ''' passed in, skipping "None" and two named reservoirs. "None" is then appended once at the
    ''' end, so it is always the last item this adds. The same combo object is returned. Existing
    ''' items are kept, so calling this twice on one combo repeats the names.
    ''' </summary>
    Function PopulateComboBox1(cbo)
        ' Assigning the text to an Integer converts it implicitly, which throws
        ' InvalidCastException when the text is not numeric.
        Dim SupplierID As Integer = txtSupplierID.Text
        TblMainReservoirTableTableAdapter.FillBySupplierID(FY3DataDataSet.tblMainReservoirTable, SupplierID) 'populates main reservoir table with reservoirs associated with public water supplier
        Dim MainResTable As DataTable
        MainResTable = FY3DataDataSet.tblMainReservoirTable
        For Each row As DataRow In MainResTable.Rows
            Dim ResName As String = row("ReservoirName")
            ' The empty branches are what skip these three names, since only the Else adds an
            ' item.
            If ResName = "None" Then
            ElseIf ResName = "Holden Reservoir No. 1" Then
            ElseIf ResName = "Holden Reservoir No. 2" Then
            Else
                cbo.items.add(ResName)
            End If
        Next
        Dim ResName2 As String = "None"
        cbo.items.add(ResName2)
        Return cbo
    End Function

    ''' <summary>
    ''' Fills the suppliers table and appends every supplier name, in table row order, to the combo
    ''' passed in, then returns that combo. Names are not checked for duplicates, and existing items
    ''' are kept.
    ''' </summary>
    Function PopulateComboBox2(cbo)
        'add items to combobox for public water suppliers
        TblPublicWaterSuppliersTableAdapter.Fill(FY3DataDataSet.tblPublicWaterSuppliers)
        Dim SupplierTable As DataTable
        SupplierTable = FY3DataDataSet.tblPublicWaterSuppliers
        For Each row As Object In SupplierTable.Rows
            Dim SuppName As String
            ' row is declared as Object, so Item is resolved late-bound at run time.
            SuppName = (row.Item("PublicWaterSupplierName"))
            cbo.items.add(SuppName)
        Next
        Return cbo
    End Function

    Private Sub Label17_Click(sender As System.Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Recomputes the reliability label on each edit; text that is not numeric leaves the label
    ''' unchanged. The fail-day ratio is rounded to four decimals before being subtracted from 1.
    ''' For example, 100 gives 100 / 16071 = 0.00622, which rounds to 0.0062, leaving 0.9938 and the
    ''' label "99.38%".
    ''' </summary>
    Private Sub txtFailDays_TextChanged(sender As Object, e As System.EventArgs) Handles txtFailDays.TextChanged
        Dim FailDays As Double
        If IsNumeric(txtFailDays.Text) Then
            FailDays = CDbl(txtFailDays.Text)
        Else
            Exit Sub
        End If
        Dim ReliabilityResult As Double
        ReliabilityResult = FailDays / 16071
        ReliabilityResult = (1 - Math.Round(ReliabilityResult, 4))
        lblreliability.Text = FormatPercent(ReliabilityResult)
        lblreliability.Visible = True
    End Sub

    ''' <summary>
    ''' Removes the controls of the last reservoir row and moves the buttons below it up by 122. The
    ''' form itself shrinks only when more than two rows existed before the removal, while the
    ''' buttons move every time.
    ''' </summary>
    Private Sub btnRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnRemove.Click
        Dim CurrentResCount As Integer = Convert.ToInt32(txtResCount.Text)
        Dim FormHeight As Integer = Me.Size.Height
        If CurrentResCount > 2 Then
            Me.Height = FormHeight - 122
        End If
        Dim ButtonX As Integer
        Dim ButtonY As Integer
        ButtonX = btnAddRes.Location.X
        ButtonY = btnAddRes.Location.Y
        btnAddRes.Location = New Point(ButtonX, ButtonY - 122)
        ButtonX = btnRemove.Location.X
        ButtonY = btnRemove.Location.Y
        btnRemove.Location = New Point(ButtonX, ButtonY - 122)
        ' Each row's controls are removed by the name made from its prefix and row number.
        ' RemoveByKey does nothing when no control has that name, so a missing control is skipped
        ' silently.
        Me.Controls.RemoveByKey("cboResName" & CurrentResCount)
        Me.Controls.RemoveByKey("lstHowConnected" & CurrentResCount)
        Me.Controls.RemoveByKey("lblPumpCap" & CurrentResCount)
        Me.Controls.RemoveByKey("txtPumpCap" & CurrentResCount)
        Me.Controls.RemoveByKey("cboFeeder1" & CurrentResCount)
        Me.Controls.RemoveByKey("cboFeeder2" & CurrentResCount)
        Me.Controls.RemoveByKey("cboFeeder3" & CurrentResCount)
        Me.Controls.RemoveByKey("chkHasWU" & CurrentResCount)
        Me.Controls.RemoveByKey("txtFYRes" & CurrentResCount)
        Me.Controls.RemoveByKey("pnlLine" & CurrentResCount)
        'move other locations up
        ButtonX = btnReturn.Location.X
        ButtonY = btnReturn.Location.Y
        btnReturn.Location = New Point(ButtonX, ButtonY - 122)
        ButtonX = btnClear.Location.X
        ButtonY = btnClear.Location.Y
        btnClear.Location = New Point(ButtonX, ButtonY - 122)
        ButtonX = btnExit.Location.X
        ButtonY = btnExit.Location.Y
        btnExit.Location = New Point(ButtonX, ButtonY - 122)
        ButtonX = btnEditPUF.Location.X
        ButtonY = btnEditPUF.Location.Y
        btnEditPUF.Location = New Point(ButtonX, ButtonY - 122)
        ButtonX = btnReleases.Location.X
        ButtonY = btnReleases.Location.Y
        btnReleases.Location = New Point(ButtonX, ButtonY - 122)

        ' Worked example from 3 rows: the form shrinks, row 3 is removed and the count becomes 2,
        ' and the button stays enabled. The next click starts from 2: the form keeps its height,
        ' row 2 is removed and the count becomes 1, and the button is disabled so row 1 cannot be
        ' removed.
        txtResCount.Text = CurrentResCount - 1
        If CurrentResCount = 2 Then
            btnRemove.Enabled = False
        End If
    End Sub
End Class
