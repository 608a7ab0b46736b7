''' <summary>
''' Collects twelve monthly peak usage factors and twelve monthly withdrawal amounts for the
''' reservoir whose ID is in txtResID, and stores them as twelve new rows of tblWaterUse. On load,
''' the form fills the typed dataset's tblWaterUse table and moves itself in front of frmNewRes. On
''' continue, blank boxes are set to 0 and a non-numeric box stops the save with a message. The
''' factors must also sum to 12 within 0.000001. The rows are then saved through the table adapter,
''' frmNewRes's PUF button is disabled, its continue button is enabled once the other step buttons
''' are also disabled, and the form closes.
''' </summary>
Public Class frmAddNewResPUF
    Private Sub TblWaterUseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate pushes the focused control's pending value into its binding, and EndEdit then
        ' commits the current row; UpdateAll only sees edits that these two steps have already
        ' committed.
        Me.Validate()
        Me.TblWaterUseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub AddNewResPUF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Existing rows are loaded as Unchanged, so the later Update sends only rows added in this
        ' session.
        Me.TblWaterUseTableAdapter.Fill(Me.FY3DataDataSet.tblWaterUse)

        ' frmNewRes is the form's default instance; sending it back keeps this form on top while
        ' it is used.
        frmNewRes.SendToBack()
        Me.BringToFront()

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub txtPUF1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPUF1.TextChanged

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click

    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click

        Dim newWaterUseRow As FY3DataDataSet.tblWaterUseRow
        ' Declaring (12) gives indexes 0 to 12; index 0 is never used, so index i holds month i
        ' directly.
        Dim peakFactor(12) As Double
        Dim resID As Integer
        Dim tmpPUF As Double
        Dim otherWD(12) As Double
        Dim i As Integer

        ' An empty box is replaced by the text "0", both on screen and for the sum below, so
        ' leaving a month blank means a factor of zero; text that is only spaces is not empty and
        ' goes to the IsNumeric check instead.
        If String.IsNullOrEmpty(txtPUF1.Text) Then
            txtPUF1.Text = 0
        Else
            ' Each month is checked in order, and the first bad one aborts; any earlier blank
            ' boxes already changed to "0" keep that value.
            If Not IsNumeric(txtPUF1.Text) Then
                MsgBox("please enter numeric value for January peak usage factor")
                Exit Sub
            End If

        End If
        If String.IsNullOrEmpty(txtPUF2.Text) Then
            txtPUF2.Text = 0
        Else
            If Not IsNumeric(txtPUF2.Text) Then
                MsgBox("please enter numeric value for February peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF3.Text) Then
            txtPUF3.Text = 0
        Else
            If Not IsNumeric(txtPUF3.Text) Then
                MsgBox("please enter numeric value for March peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF4.Text) Then
            txtPUF4.Text = 0
        Else
            If Not IsNumeric(txtPUF4.Text) Then
                MsgBox("please enter numeric value for April peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF5.Text) Then
            txtPUF5.Text = 0
        Else
            If Not IsNumeric(txtPUF5.Text) Then
                MsgBox("please enter numeric value for May peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF6.Text) Then
            txtPUF6.Text = 0
        Else
            If Not IsNumeric(txtPUF6.Text) Then
                MsgBox("please enter numeric value for June peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF7.Text) Then
            txtPUF7.Text = 0
        Else
            If Not IsNumeric(txtPUF7.Text) Then
                MsgBox("please enter numeric value for July peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF8.Text) Then
            txtPUF8.Text = 0
        Else
            If Not IsNumeric(txtPUF8.Text) Then
                MsgBox("please enter numeric value for August peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF9.Text) Then
            txtPUF9.Text = 0
        Else
            If Not IsNumeric(txtPUF9.Text) Then
                MsgBox("please enter numeric value for September peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF10.Text) Then
            txtPUF10.Text = 0
        Else
            If Not IsNumeric(txtPUF10.Text) Then
                MsgBox("please enter numeric value for October peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF11.Text) Then
            txtPUF11.Text = 0
        Else
            If Not IsNumeric(txtPUF11.Text) Then
                MsgBox("please enter numeric value for November peak usage factor")
                Exit Sub
            End If
        End If
        If String.IsNullOrEmpty(txtPUF12.Text) Then
            txtPUF12.Text = 0
        Else
            If Not IsNumeric(txtPUF12.Text) Then
                MsgBox("please enter numeric value for December peak usage factor")
                Exit Sub
            End If
        End If

        ' CDbl cannot fail here because each box is now either "0" or passed IsNumeric.
        peakFactor(1) = CDbl(txtPUF1.Text)
        peakFactor(2) = CDbl(txtPUF2.Text)
        peakFactor(3) = CDbl(txtPUF3.Text)
        peakFactor(4) = CDbl(txtPUF4.Text)
        peakFactor(5) = CDbl(txtPUF5.Text)
        peakFactor(6) = CDbl(txtPUF6.Text)
        peakFactor(7) = CDbl(txtPUF7.Text)
        peakFactor(8) = CDbl(txtPUF8.Text)
        peakFactor(9) = CDbl(txtPUF9.Text)
        peakFactor(10) = CDbl(txtPUF10.Text)
        peakFactor(11) = CDbl(txtPUF11.Text)
        peakFactor(12) = CDbl(txtPUF12.Text)

        tmpPUF = 0

        ' For example, six months of 1.2 plus six of 0.8 give 7.2 + 4.8 = 12, which passes; twelve
        ' factors of 1 also pass.
        For i = 1 To 12
            tmpPUF = tmpPUF + peakFactor(i)
        Next
        ' A tolerance is used because adding decimal fractions in Double rarely lands exactly on
        ' 12; a sum of 11.5 fails, shows the message and saves nothing, leaving the form open for
        ' correction.
        If Math.Abs(tmpPUF - 12) > 0.000001 Then
            MsgBox("Peak usage factors must add up to 12")
        Else
            ' Withdrawals are checked only after the factors pass, using the same rule: blank
            ' becomes "0" and the first non-numeric month aborts.
            If String.IsNullOrEmpty(txtWD1.Text) Then
                txtWD1.Text = 0
            Else
                If Not IsNumeric(txtWD1.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in January")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD2.Text) Then
                txtWD2.Text = 0
            Else
                If Not IsNumeric(txtWD2.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in February")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD3.Text) Then
                txtWD3.Text = 0
            Else
                If Not IsNumeric(txtWD3.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in March")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD4.Text) Then
                txtWD4.Text = 0
            Else
                If Not IsNumeric(txtWD4.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in April")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD5.Text) Then
                txtWD5.Text = 0
            Else
                If Not IsNumeric(txtWD5.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in May")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD6.Text) Then
                txtWD6.Text = 0
            Else
                If Not IsNumeric(txtWD6.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in June")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD7.Text) Then
                txtWD7.Text = 0
            Else
                If Not IsNumeric(txtWD7.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in July")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD8.Text) Then
                txtWD8.Text = 0
            Else
                If Not IsNumeric(txtWD8.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in August")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD9.Text) Then
                txtWD9.Text = 0
            Else
                If Not IsNumeric(txtWD9.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in September")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD10.Text) Then
                txtWD10.Text = 0
            Else
                If Not IsNumeric(txtWD10.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in October")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD11.Text) Then
                txtWD11.Text = 0
            Else
                If Not IsNumeric(txtWD11.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in November")
                    Exit Sub
                End If
            End If
            If String.IsNullOrEmpty(txtWD12.Text) Then
                txtWD12.Text = 0
            Else
                If Not IsNumeric(txtWD12.Text) Then
                    MsgBox("Please enter a numeric value for withdrawals by other users in December")
                    Exit Sub
                End If
            End If

            otherWD(1) = CDbl(txtWD1.Text)
            otherWD(2) = CDbl(txtWD2.Text)
            otherWD(3) = CDbl(txtWD3.Text)
            otherWD(4) = CDbl(txtWD4.Text)
            otherWD(5) = CDbl(txtWD5.Text)
            otherWD(6) = CDbl(txtWD6.Text)
            otherWD(7) = CDbl(txtWD7.Text)
            otherWD(8) = CDbl(txtWD8.Text)
            otherWD(9) = CDbl(txtWD9.Text)
            otherWD(10) = CDbl(txtWD10.Text)
            otherWD(11) = CDbl(txtWD11.Text)
            otherWD(12) = CDbl(txtWD12.Text)

            ' One reservoir ID is read once and stamped on all twelve rows.
            resID = CInt(txtResID.Text)

            ' Each pass builds one row per month; for resID 7 the rows are (7, 1), (7, 2) through
            ' (7, 12), each carrying that month's factor and withdrawal.
            For i = 1 To 12
                newWaterUseRow = Me.FY3DataDataSet.tblWaterUse.NewRow()

                newWaterUseRow.ResID = resID
                newWaterUseRow.Month = i
                newWaterUseRow.PeakUsageFactor = peakFactor(i)
                ' Release starts at zero for every month, since this form collects no release
                ' figures.
                newWaterUseRow.Release_Mgal = 0
                newWaterUseRow.OtherWd_Mgal = otherWD(i)

                ' Adding marks the row as Added, which is what makes the following Update insert
                ' it.
                Me.FY3DataDataSet.tblWaterUse.Rows.Add(newWaterUseRow)


            Next

            ' Only tblWaterUse is sent here, unlike the UpdateAll used by the save handler above.
            Me.TblWaterUseTableAdapter.Update(Me.FY3DataDataSet.tblWaterUse)

            ' frmNewRes becomes usable again once this step's data is stored.
            frmNewRes.Enabled = True
            ' Disabling the button marks this step as finished, so it cannot be run a second time
            ' for the same reservoir.
            frmNewRes.btnPUF.Enabled = False
            'if all the other buttons on the menu are disabled, then frmNewRes is done.  enable the last button (apply button) and inform user to click if
            If frmNewRes.btnAddRes.Enabled = False And frmNewRes.btnAddBathy.Enabled = False And frmNewRes.btnAddClimate.Enabled = False And frmNewRes.btnPUF.Enabled = False Then
                frmNewRes.btncontinue.Enabled = True
            End If

            ' The form closes only on this success path; every earlier exit leaves it open with
            ' the entered values intact.
            Me.Close()
        End If

    End Sub

End Class
