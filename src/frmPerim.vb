''' <summary>
''' Loads the interpolated bathymetry rows for the reservoir id in txtResID and lists each elevation
''' as a label and each wetted perimeter length as a read-only text box. It copies the layout of the
''' designer's lblContour0 and txtPerim0 at 25-pixel steps. Button1 unlocks the boxes for editing
''' and clears chkDefault. Button3 reloads the stored perimeters, locks the boxes again and sets
''' chkDefault. Button2 reads chkDefault to choose between showing frmReservoirInfo and closing this
''' form. Every handler finds the boxes by the name "txtPerim" plus a row index, so each relies on
''' Load having built them for the same row count.
''' </summary>
Public Class frmPerim

    Private Sub frmPerim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblBathyHpsoInterpTableAdapter.Fill(Me.FY3DataDataSet.tblBathyHpsoInterp)

        Dim iretrieve, rowCount As Integer
        Dim theResId As Integer
        Dim conelev() As Double
        Dim perimlen() As Double

        'id of reservoir being analyzed:
        theResId = txtResID.Text

        'total number of elevation-storage pts between the deadpool elevation
        '   and the top of conservation pool:
        rowCount = TblBathyHpsoInterpTableAdapter.CountRowsbyResID(theResId)

        'redimension conelev and perimlen:
        ReDim conelev(1000)
        ' Both arrays hold indices 0 to 1000, so a reservoir may have at most 1001 rows.
        ReDim perimlen(1000)

        'number of rows retrieved (to ensure correct # retrieved):
        iretrieve = TblBathyHpsoInterpTableAdapter.FillByResID(Me.FY3DataDataSet.tblBathyHpsoInterp, theResId)

        'variables needed to retrieve elev/storage/perim data:
        Dim bthypt As DataTable
        ' Rows are read by position, so the on-screen order is the order the query returns.
        bthypt = Me.FY3DataDataSet.tblBathyHpsoInterp

        'retrieve elevation/storage pts:
        For irow = 0 To rowCount - 1
            conelev(irow) = bthypt.Rows(irow).Item("elevation_ft")         '(ft)
            perimlen(irow) = bthypt.Rows(irow).Item("LInContact_ft")         '(ft)
            perimlen(irow) = Math.Round(perimlen(irow), 6)
        Next

        ' The form grows 25 pixels for each row after the first; for example, 4 rows add 75
        ' pixels.
        Me.Height = Me.Size.Height + 25 * (rowCount - 1)

        ' The loop starts at 1 because the controls for row 0 already exist in the designer.
        For i = 1 To rowCount - 1
            Dim NewLabel As New Label
            Dim xLoc As Integer = lblContour0.Location.X
            Dim yLoc As Integer = lblContour0.Location.Y

            ' For example, i = 2 places the new label 50 pixels below lblContour0.
            NewLabel.Location = New Point(xLoc, yLoc + (i * 25))
            ' The buttons later look up the controls by this name.
            NewLabel.Name = "lblContour" & i
            NewLabel.Size = lblContour0.Size
            Me.Controls.Add(NewLabel)

            Dim newtxt As New TextBox
            Dim xLocTxt As Integer = txtPerim0.Location.X
            Dim yLocTxt As Integer = txtPerim0.Location.Y

            newtxt.Location = New Point(xLocTxt, yLocTxt + (i * 25))
            newtxt.Name = "txtPerim" & i
            newtxt.Size = txtPerim0.Size
            newtxt.ReadOnly = True
            Me.Controls.Add(newtxt)

        Next
        For j = 0 To rowCount - 1
            Me.Controls.Item("lblContour" & j).Text = conelev(j)
            Me.Controls.Item("txtPerim" & j).Text = perimlen(j)

        Next
    End Sub

    Private Sub TblBathyHpsoInterpBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblBathyHpsoInterpBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing the box marks the perimeters as user-edited, which sends Button2 on to
        ' frmReservoirInfo.
        chkDefault.Checked = False

        'local variables:
        Dim rowCount, i As Integer
        Dim theResId As Integer

        theResId = txtResID.Text

        ' The count is taken again, so it must match the count used at load for every name lookup
        ' to find a box.
        rowCount = TblBathyHpsoInterpTableAdapter.CountRowsbyResID(theResId)

        Dim NewTxt As TextBox
        For i = 0 To rowCount - 1
            NewTxt = Me.Controls("txtPerim" & i)
            NewTxt.ReadOnly = False
            NewTxt.BackColor = Color.White

        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        chkDefault.Checked = True
        Dim rowCount, iretrieve, i As Integer
        Dim theResId As Integer
        Dim perimlen() As Double
        theResId = txtResID.Text
        rowCount = TblBathyHpsoInterpTableAdapter.CountRowsbyResID(theResId)
        ReDim perimlen(1000)
        'number of rows retrieved (to ensure correct # retrieved):
        iretrieve = TblBathyHpsoInterpTableAdapter.FillByResID(Me.FY3DataDataSet.tblBathyHpsoInterp, theResId)

        'variables needed to retrieve elev/storage/perim data:
        Dim bthypt As DataTable
        bthypt = Me.FY3DataDataSet.tblBathyHpsoInterp

        'retrieve elevation/storage pts:
        For irow = 0 To rowCount - 1
            ' Values come from the table again, which overwrites any edits typed into the boxes.
            perimlen(irow) = bthypt.Rows(irow).Item("LInContact_ft")         '(ft)
            perimlen(irow) = Math.Round(perimlen(irow), 6)
        Next

        For i = 0 To rowCount - 1
            Dim NewTxt As TextBox
            NewTxt = Me.Controls("txtPerim" & i)
            NewTxt.ReadOnly = True
            ' This restores the default gray of a locked box.
            NewTxt.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
            NewTxt.Text = perimlen(i)

        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' When the box is unchecked, the reservoir info form is shown and this one is only hidden;
        ' when checked, this form closes.
        If chkDefault.Checked = False Then

            frmReservoirInfo.Show()
            Me.Hide()
        Else
            Me.Close()
        End If
    End Sub
End Class
