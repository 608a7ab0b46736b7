Option Strict On
Imports System.Data.OleDb

Partial Public Class frmSeriesAnalysis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This sub gets the required release from each reservoir. It then determines if changes have been made to the reservoirs, and prompts the user to respecify the required releases if this is the case
    ''' </summary>
    Private Sub btnReleases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReleases.Click
        ' This stays False unless txtReleasesChanged reads exactly "Yes", so any other text builds
        ' the grid again.
        Dim changed As Boolean
        'first check to see if the releases have already been set up
        Dim numberReservoirs As Integer = Convert.ToInt32(txtResCount.Text) '//get the number of reservors input by the user.
        Dim cboResName As ComboBox 'This is the combo box where the reservoir names are listed
        Dim tempName As String 'this is the actual name of the reservoir
        Dim lstHowConnected As ListBox 'This is the list box telling how the current reservoir is connected to the rest of the system
        'See if the releases have already been set up.
        If txtReleasesChanged.Text = "No" Then
            changed = False
        ElseIf txtReleasesChanged.Text = "Yes" Then
            changed = True
        End If
        If changed = False Then
            'Check that the terminal reservoir was entered last
            lstHowConnected = DirectCast(Me.Controls("lstHowConnected" & numberReservoirs), ListBox)
            tempName = CStr(lstHowConnected.SelectedItem)
            If tempName = "Terminal Reservoir" Then

            Else
                MessageBox.Show("Please enter all reservoirs in the system before specifying required releases.  The terminal reservoir should be entered last", "", MessageBoxButtons.OK)
                Exit Sub
            End If

            ' Indices run from 1 to numberReservoirs and slot 0 is never used. More than 50
            ' reservoirs would index past the end of the array.
            Dim resNames(50) As String 'This is an array of the reservoir names
            For i As Integer = 1 To numberReservoirs
                cboResName = DirectCast(Me.Controls("cboResName" & i), ComboBox)
                resNames(i) = CStr(cboResName.SelectedItem)

            Next

            'Next set the label in the data entry form
            Dim lastSize As System.Drawing.Size
            Dim l As System.Windows.Forms.Label

            frmSystemReleases.lblRes1.Text = resNames(1)


            ' Column 1 already exists on the form, so only reservoirs 2 and up get new controls.
            ' With one reservoir this loop never runs.
            For i As Integer = 2 To numberReservoirs

                ' Each new column widens the form by 150, and lblFormInfo moves 75 so it stays
                ' centred.
                lastSize = frmSystemReleases.Size
                frmSystemReleases.Width = lastSize.Width + 150
                l = frmSystemReleases.lblFormInfo
                l.Location = New System.Drawing.Point(frmSystemReleases.lblFormInfo.Location.X + 75, frmSystemReleases.lblFormInfo.Location.Y)
                Dim lbl As New Label
                ' Columns are 150 apart. Reservoir 3 sits at lblRes1's X plus 300, on the same
                ' row.
                lbl.Location = New Point(frmSystemReleases.lblRes1.Location.X + ((i - 1) * 150), frmSystemReleases.lblRes1.Location.Y)
                lbl.Name = "lblRes" & CStr(i)
                lbl.Size = frmSystemReleases.lblRes1.Size
                lbl.Text = resNames(i)
                frmSystemReleases.Controls.Add(lbl)

                'set the boxes
                Dim txt1_1, txt2_1, txt3_1, txt4_1, txt5_1, txt6_1, txt7_1, txt8_1, txt9_1, txt10_1, txt11_1, txt12_1 As New TextBox
                txt1_1.Location = New Point(frmSystemReleases.txtRR1_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR1_1.Location.Y)
                ' Names follow the txtRR{month}_{reservoir} pattern of the column 1 boxes, so each
                ' month stays in its row. Reservoir 3 in month 1 is txtRR1_3.
                txt1_1.Name = "txtRR1_" & CStr(i)
                txt1_1.Size = frmSystemReleases.txtRR1_1.Size
                ' New boxes start at a release of zero.
                txt1_1.Text = "0"

                txt2_1.Location = New Point(frmSystemReleases.txtRR2_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR2_1.Location.Y)
                txt2_1.Name = "txtRR2_" & CStr(i)
                txt2_1.Size = frmSystemReleases.txtRR2_1.Size
                txt2_1.Text = "0"

                txt3_1.Location = New Point(frmSystemReleases.txtRR3_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR3_1.Location.Y)
                txt3_1.Name = "txtRR3_" & CStr(i)
                txt3_1.Size = frmSystemReleases.txtRR3_1.Size
                txt3_1.Text = "0"

                txt4_1.Location = New Point(frmSystemReleases.txtRR4_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR4_1.Location.Y)
                txt4_1.Name = "txtRR4_" & CStr(i)
                txt4_1.Size = frmSystemReleases.txtRR4_1.Size
                txt4_1.Text = "0"

                txt5_1.Location = New Point(frmSystemReleases.txtRR5_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR5_1.Location.Y)
                txt5_1.Name = "txtRR5_" & CStr(i)
                txt5_1.Size = frmSystemReleases.txtRR5_1.Size
                txt5_1.Text = "0"

                txt6_1.Location = New Point(frmSystemReleases.txtRR6_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR6_1.Location.Y)
                txt6_1.Name = "txtRR6_" & CStr(i)
                txt6_1.Size = frmSystemReleases.txtRR6_1.Size
                txt6_1.Text = "0"

                txt7_1.Location = New Point(frmSystemReleases.txtRR7_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR7_1.Location.Y)
                txt7_1.Name = "txtRR7_" & CStr(i)
                txt7_1.Size = frmSystemReleases.txtRR7_1.Size
                txt7_1.Text = "0"

                txt8_1.Location = New Point(frmSystemReleases.txtRR8_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR8_1.Location.Y)
                txt8_1.Name = "txtRR8_" & CStr(i)
                txt8_1.Size = frmSystemReleases.txtRR8_1.Size
                txt8_1.Text = "0"

                txt9_1.Location = New Point(frmSystemReleases.txtRR9_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR9_1.Location.Y)
                txt9_1.Name = "txtRR9_" & CStr(i)
                txt9_1.Size = frmSystemReleases.txtRR9_1.Size
                txt9_1.Text = "0"

                txt10_1.Location = New Point(frmSystemReleases.txtRR10_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR10_1.Location.Y)
                txt10_1.Name = "txtRR10_" & CStr(i)
                txt10_1.Size = frmSystemReleases.txtRR10_1.Size
                txt10_1.Text = "0"

                txt11_1.Location = New Point(frmSystemReleases.txtRR11_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR11_1.Location.Y)
                txt11_1.Name = "txtRR11_" & CStr(i)
                txt11_1.Size = frmSystemReleases.txtRR11_1.Size
                txt11_1.Text = "0"

                txt12_1.Location = New Point(frmSystemReleases.txtRR12_1.Location.X + ((i - 1) * 150), frmSystemReleases.txtRR12_1.Location.Y)
                txt12_1.Name = "txtRR12_" & CStr(i)
                txt12_1.Size = frmSystemReleases.txtRR12_1.Size
                txt12_1.Text = "0"
                frmSystemReleases.Controls.Add(txt1_1)

                frmSystemReleases.Controls.Add(txt2_1)
                frmSystemReleases.Controls.Add(txt3_1)
                frmSystemReleases.Controls.Add(txt4_1)
                frmSystemReleases.Controls.Add(txt5_1)
                frmSystemReleases.Controls.Add(txt6_1)
                frmSystemReleases.Controls.Add(txt7_1)
                frmSystemReleases.Controls.Add(txt8_1)
                frmSystemReleases.Controls.Add(txt9_1)
                frmSystemReleases.Controls.Add(txt10_1)
                frmSystemReleases.Controls.Add(txt11_1)
                frmSystemReleases.Controls.Add(txt12_1)

            Next
            'Next set the resCount field in the data entry form as the number of reservoirs so that I don't have to make any changes to other code to check how many reservoirs exist
            frmSystemReleases.txtResCount.Text = CStr(numberReservoirs)

            ' This is set before the dialog opens so that the next click takes the compare branch.
            ' Building again would add a second set of controls with the same names.
            txtReleasesChanged.Text = "Yes"
            frmSystemReleases.ShowDialog()
        Else
            Dim SelectedLabel As Label ' This is the label on the data entry form
            Dim tempSelectedName As String 'This is the actual name of the resevoir from the main form
            Dim labelName As String

            ' The lookups by name ignore case, so "cboresname" finds the cboResName controls.
            For resCoeffIndex As Integer = 1 To numberReservoirs
                '//this loop checks if the name of the reservoir at the current index is the same on both the frmMain and the frmSystemReleases form
                '//The use of different cases further up the form to adjust comboBox size etc. may mess with the strings of the comboBox
                'Get the reservoir name from the main form
                cboResName = DirectCast(Me.Controls("cboresname" & resCoeffIndex), ComboBox)
                tempSelectedName = CStr(cboResName.SelectedItem)

                'Get the reservoir name from the data entry form; a reservoir added since the grid
                'was built has no label there
                SelectedLabel = DirectCast(frmSystemReleases.Controls("lblRes" & resCoeffIndex), Label)
                If SelectedLabel IsNot Nothing Then labelName = SelectedLabel.Text
                'Compare the two names
                If SelectedLabel Is Nothing OrElse labelName <> tempSelectedName Then
                    changed = False
                    frmSystemReleases.Close()
                    Exit For
                End If
            Next
            If changed Then
                frmSystemReleases.ShowDialog()
            Else
                'The closed grid is built again for the reservoirs now entered
                txtReleasesChanged.Text = "No"
                btnReleases_Click(sender, e)
            End If
        End If
    End Sub
End Class
