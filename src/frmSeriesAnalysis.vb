' Builds a reservoir chain on screen one row at a time, where each row is a set of controls (name,
' connection type, pump capacity and three feeders) copied from the row-1 designer controls and
' shifted 122 pixels down per row. txtResCount holds the row count and is the state the handlers
' share: btnAddRes_Click increments it and names each new control with that number, while
' btnClear_Click reads it to remove those controls by name and move the buttons back up. On load,
' four temporary tables are filled and row 1 is set to "None". Return and Clear also close the
' companion forms frmSystemReleases and frmSystemPUFs.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.Odbc

Partial Public Class frmSeriesAnalysis
    Inherits System.Windows.Forms.Form

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' The releases form is closed and its reference cleared before the selection form is
        ' shown, so that form is not left open once this one closes.
        frmSystemReleases.Close()
        frmSystemReleases = Nothing
        frmSelectAnalysis.Show()
        Me.Close()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clears values on form; resets to initial conditions
        'Variables used to move buttons
        Dim resNum As Integer = Convert.ToInt32(Me.txtResCount.Text) 'number of reservoirs entered
        ' MoveX and MoveY are reused as scratch coordinates for each button in turn.
        Dim MoveX, MoveY, resNumMove, i As Integer
        Dim FormHeight As Double
        'Change PUF checking to "No"
        Me.txtPUFchanged.Text = "No"
        ' The releases flag is reset together with the PUF flag, so both read "No" after a clear,
        ' as they do after load.
        Me.txtReleasesChanged.Text = "No"
        'Remove controls, add-on from ??? reservoirs on
        For i = 2 To resNum
            ' The keys must match the names built in btnAddRes_Click ("cboResName" & row number);
            ' RemoveByKey does nothing when no control has the key.
            Me.Controls.RemoveByKey("cboResName" & i)
            Me.Controls.RemoveByKey("lstHowConnected" & i)
            Me.Controls.RemoveByKey("lblPumpCap" & i)
            Me.Controls.RemoveByKey("txtPumpCap" & i)
            Me.Controls.RemoveByKey("cboFeeder1" & i)
            Me.Controls.RemoveByKey("cboFeeder2" & i)
            Me.Controls.RemoveByKey("cboFeeder3" & i)
            Me.Controls.RemoveByKey("chkHasWU" & i)
            Me.Controls.RemoveByKey("txtFYRes" & i)
            Me.Controls.RemoveByKey("pnlLine" & i)
        Next i
        'Reset values for reservoir 1
        Me.lstHowConnected1.SelectedIndex = 0
        Me.cboResName1.Text = "None"
        Me.txtPumpCap1.Text = ""
        Me.cboFeeder11.Text = "None"
        Me.cboFeeder21.Text = "None"
        Me.cboFeeder31.Text = "None"
        'Move buttons to original place on form
        MoveX = Me.btnReturn.Location.X
        MoveY = Me.btnReturn.Location.Y
        ' Counts the rows that were added, so each button moves up by exactly the 122 pixels per
        ' add that btnAddRes_Click applied. For example, a count of 4 gives 3 rows and a 366-pixel
        ' move up.
        resNumMove = resNum - 1
        Me.btnReturn.Location = New System.Drawing.Point(MoveX, MoveY - (resNumMove * 122))
        MoveX = Me.btnClear.Location.X
        MoveY = Me.btnClear.Location.Y
        Me.btnClear.Location = New System.Drawing.Point(MoveX, MoveY - (resNumMove * 122))
        MoveX = Me.btnExit.Location.X
        MoveY = Me.btnExit.Location.Y
        Me.btnExit.Location = New System.Drawing.Point(MoveX, MoveY - (resNumMove * 122))
        MoveX = Me.btnEditPUF.Location.X
        MoveY = Me.btnEditPUF.Location.Y
        Me.btnEditPUF.Location = New System.Drawing.Point(MoveX, MoveY - (resNumMove * 122))
        MoveX = Me.btnAddRes.Location.X
        MoveY = Me.btnAddRes.Location.Y
        Me.btnAddRes.Location = New System.Drawing.Point(MoveX, MoveY - (resNumMove * 122))
        MoveX = Me.btnRemove.Location.X
        MoveY = Me.btnRemove.Location.Y
        Me.btnRemove.Location = New System.Drawing.Point(MoveX, MoveY - (resNumMove * 122))
        MoveX = Me.btnReleases.Location.X
        MoveY = Me.btnReleases.Location.Y

        Me.btnReleases.Location = New System.Drawing.Point(MoveX, MoveY - (resNumMove * 122))

        'Reduce form height 122 for every reservoir removed starting with form height max at 6 reservoirs
        FormHeight = Me.Height
        ' The height is set to a fixed 604 rather than computed from the FormHeight value read
        ' just above.
        Me.Height = 604  'Not sure how this helps but this works
        'Reset check off limits entered
        'Reset percentage values on form

        'Dispose systempufs form
        If frmSystemPUFs Is Nothing Then

        Else

            ' The PUFs form is closed here only if a reference exists, and disposed further down.
            frmSystemPUFs.Close()

        End If
        'Dispose releases form
        'Dispose releases form
        If frmSystemReleases Is Nothing Then

        Else

            frmSystemReleases.Close()

        End If

        ' Integer zeros are assigned to Text and converted to the string "0".
        txtFailDays.Text = 0
        txtPctReduction1.Text = 0
        txtPctReduction.Text = 0
        txtPctReduction2.Text = 0
        txtPctStorage.Text = 0
        txtPctStorage1.Text = 0
        txtPctStorage2.Text = 0
        ' Writing 1 back is safe at this point because resNum was read at the start; the next add
        ' will then rebuild from row 2.
        txtResCount.Text = 1

        'Reset reservoir count to 1
        'Dispose systempufs form
        If frmSystemPUFs Is Nothing Then

        Else

            ' Disposing after the earlier Close releases the form's resources once the reference
            ' is known to be set.
            frmSystemPUFs.Dispose()

        End If
        'Dispose releases form
        If frmSystemReleases Is Nothing Then

            ' Nothing is left to close when no releases form exists.
            Exit Sub

        Else

            frmSystemReleases.Close()

        End If


    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Ends the whole application, not only this form.
        Application.Exit()

    End Sub

    Private Sub frmSeriesAnalysis_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' The four temporary tables are filled before the controls are reset, so the dataset
            ' is loaded when the form first shows.
            Me.TblTempResInfoTableAdapter.Fill(Me.FY3DataDataSet.tblTempResInfo)
            Me.TblTempSimOptionsTableAdapter.Fill(Me.FY3DataDataSet.tblTempSimOptions)
            Me.TblTempWUTableAdapter.Fill(Me.FY3DataDataSet.tblTempWU)
            Me.TblTempConfigurationTableTableAdapter.Fill(Me.FY3DataDataSet.tblTempConfigurationTable)
            'Fill combo boxes on main form with previously entered reservoir names
            Me.txtResCount.Text = 1
            Me.txtPUFchanged.Text = "No"
            Me.txtReleasesChanged.Text = "No"
            ' Only the name combo is filled through PopulateComboBox1 here; the three feeder
            ' combos in row 1 only have their text set.
            PopulateComboBox1(Me.cboResName1)
            Me.cboResName1.Text = "None"
            Me.cboFeeder11.Text = "None"
            Me.cboFeeder21.Text = "None"
            Me.cboFeeder31.Text = "None"
            ' Both tab pages are shown once the data and defaults are in place.
            Me.TabControl1.TabPages(0).Show()
            Me.TabControl1.TabPages(1).Show()


    End Sub
    Private Sub TblMainReservoirTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the pending control edit, EndEdit pushes it into the dataset row, and
        ' UpdateAll then writes the dataset changes through the adapters; this order makes sure
        ' the last edit is included.
        Me.Validate()
        Me.TblMainReservoirTableBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub btnAddRes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRes.Click
        'Define cbo variables
        Dim cboResName1New As New ComboBox
        Dim cboX, cboY, resNum, MoveX, MoveY As Integer
        'Aad another reservoir to the system
        resNum = Convert.ToInt32(Me.txtResCount.Text)
        resNum = resNum + 1
        Me.txtResCount.Text = resNum
        MoveY = resNum - 1
        'Change form height
        Dim FormHeight As Integer
        FormHeight = Size.Height
        ' The form grows only from the third row on, so the second row fits in the starting
        ' height. For example, adding the third row makes the form 122 pixels taller.
        If resNum > 2 Then

            Me.Height = FormHeight + 122

        End If

        'add objects to form
        'Move buttons down on form
        MoveX = Me.btnAddRes.Location.X
        MoveY = Me.btnAddRes.Location.Y
        ' The add and remove buttons move down one row step each time, which btnClear_Click undoes
        ' with resNumMove * 122.
        Me.btnAddRes.Location = New System.Drawing.Point(MoveX, MoveY + 122)
        MoveX = Me.btnRemove.Location.X
        MoveY = Me.btnRemove.Location.Y
        Me.btnRemove.Location = New System.Drawing.Point(MoveX, MoveY + 122)
            ' The separator copies pnlLine1's size and color, and its offset from pnlLine1 is
            ' (resNum - 1) * 122, so row 3 sits 244 pixels below row 1.
            Dim pnlLine As New Panel
            Dim x, y As Integer
            x = Me.pnlLine1.Location.X
            y = Me.pnlLine1.Location.Y
            pnlLine.Location = New Point(x, y + (resNum - 1) * 122)
            pnlLine.Name = "pnlLine" & resNum
            pnlLine.Height = Me.pnlLine1.Height
            pnlLine.Size = Me.pnlLine1.Size
            pnlLine.BackColor = Me.pnlLine1.BackColor
        Me.Controls.Add(pnlLine)
        MoveX = Me.btnReturn.Location.X
        MoveY = Me.btnReturn.Location.Y
        Me.btnReturn.Location = New System.Drawing.Point(MoveX, MoveY + 122)
        MoveX = Me.btnClear.Location.X
        MoveY = Me.btnClear.Location.Y
        Me.btnClear.Location = New System.Drawing.Point(MoveX, MoveY + 122)
        MoveX = Me.btnExit.Location.X
        MoveY = Me.btnExit.Location.Y
        Me.btnExit.Location = New System.Drawing.Point(MoveX, MoveY + 122)
        MoveX = Me.btnEditPUF.Location.X
        MoveY = Me.btnEditPUF.Location.Y
        Me.btnEditPUF.Location = New System.Drawing.Point(MoveX, MoveY + 122)
        MoveX = Me.btnReleases.Location.X
            MoveY = Me.btnReleases.Location.Y
            Me.btnReleases.Location = New System.Drawing.Point(MoveX, MoveY + 122)

            'cboResName
            cboX = Me.cboResName1.Location.X
            cboY = Me.cboResName1.Location.Y
            ' Every cloned control uses the same (resNum - 1) * 122 offset from its row-1
            ' counterpart, which keeps each row aligned.
            cboResName1New.Location = New System.Drawing.Point(cboX, cboY + ((resNum - 1) * 122))
            'Populate comboboxes
            PopulateComboBox1(cboResName1New)
            'also set to None by default for modifying feeders?
            cboResName1New.Text = "None"
            ' The name suffix is the key btnClear_Click passes to RemoveByKey; changing this
            ' pattern would leave controls on the form after a clear.
            cboResName1New.Name = "cboResName" & resNum
            cboResName1New.Size = Me.cboResName1.Size
            Me.Controls.Add(cboResName1New)
            'lstHowConnected
            Dim lstHowConnectedNew As New ListBox
            Dim textX, textY As Integer
            textX = Me.lstHowConnected1.Location.X
            textY = Me.lstHowConnected1.Location.Y
            ' The three connection choices are added in code because the new list box does not
            ' share items with lstHowConnected1.
            lstHowConnectedNew.Items.AddRange(New Object() {"By Gravity", "By Pump", "Terminal Reservoir"})
            lstHowConnectedNew.Location = New Point(textX, textY + ((resNum - 1) * 122))
            lstHowConnectedNew.Name = "lstHowConnected" & resNum
            lstHowConnectedNew.Size = Me.lstHowConnected1.Size
            Me.Controls.Add(lstHowConnectedNew)

        'txtPumpCap
        Dim txtNew As New TextBox
        ' textX and textY, declared for the list box, are reused for the pump capacity box.
        textX = Me.txtPumpCap1.Location.X
        textY = Me.txtPumpCap1.Location.Y
        txtNew.Location = New Point(textX, textY + ((resNum - 1) * 122))
        txtNew.Name = "txtPumpCap" & resNum
        txtNew.Size = Me.txtPumpCap1.Size
        Me.Controls.Add(txtNew)
            'lblPumpCap
            Dim lblNew As New Label
            Dim labelX, labelY As Integer
            labelX = Me.lblPumpCap1.Location.X
            labelY = Me.lblPumpCap1.Location.Y
            lblNew.Location = New Point(labelX, labelY + ((resNum - 1) * 122))
            lblNew.Name = "lblPumpCap" & resNum
            lblNew.Size = Me.lblPumpCap1.Size
            ' The caption is set in code because a new Label starts with empty text.
            lblNew.Text = "Pump Capacity, gal/min"
            Me.Controls.Add(lblNew)
            'feeders 1-3
            'Add place for 3 different boxes
            Dim cbo1, cbo2, cbo3 As New ComboBox
            PopulateComboBox1(cbo1)
            PopulateComboBox1(cbo2)
            PopulateComboBox1(cbo3)
            cbo1.Text = "None"
            cbo2.Text = "None"
            cbo3.Text = "None"
            'Set location of boxes on form
            Dim x1, x2, x3, y1, y2, y3 As Integer
            x1 = Me.cboFeeder11.Location.X
            y1 = Me.cboFeeder11.Location.Y
            x2 = Me.cboFeeder21.Location.X
            y2 = Me.cboFeeder21.Location.Y
            x3 = Me.cboFeeder31.Location.X
            y3 = Me.cboFeeder31.Location.Y

            cbo1.Location = New Point(x1, y1 + ((resNum - 1) * 122))
            cbo2.Location = New Point(x2, y2 + ((resNum - 1) * 122))
            cbo3.Location = New Point(x3, y3 + ((resNum - 1) * 122))
            cbo1.Size = Me.cboFeeder11.Size
            cbo2.Size = Me.cboFeeder21.Size
            cbo3.Size = Me.cboFeeder31.Size
            ' The feeder names follow "cboFeeder" + feeder number + row number, so feeder 2 of row
            ' 3 is "cboFeeder23", as the clear loop expects.
            cbo1.Name = "cboFeeder1" & resNum
            cbo2.Name = "cboFeeder2" & resNum
            cbo3.Name = "cboFeeder3" & resNum
            Me.Controls.Add(cbo1)
            Me.Controls.Add(cbo2)
            Me.Controls.Add(cbo3)
            'enable btnRemove
            Me.btnRemove.Enabled = True

    End Sub

    Private Sub rdoNoWU1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

End Class
