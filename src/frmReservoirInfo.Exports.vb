' Exports a reservoir's daily climate and interpolated bathymetry rows to comma-delimited text
' files, shows a reliability percentage computed from a count of failed days, and opens the
' perimeter form. Each export converts the reservoir ID text box to an integer, fills the matching
' typed-dataset table through its table adapter, copies the columns into arrays, and then writes
' them to a file chosen in a save dialog. Both exports and the perimeter button rely on txtResID
' holding a numeric reservoir ID.
Imports System.IO
Partial Public Class frmReservoirInfo
    Inherits System.Windows.Forms.Form

    Private Sub btnExportClimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportClimate.Click
        Dim resID As Integer
        ' The implicit conversion from text to Integer throws an InvalidCastException if the box
        ' is empty or non-numeric.
        resID = txtResID.Text
        TblDailyClimateTableAdapter.FillByResID(FY3DataDataSet.tblDailyClimate, resID)
        Dim Precip(FY3DataDataSet.tblDailyClimate.Rows.Count) As Double
        Dim Dt(FY3DataDataSet.tblDailyClimate.Rows.Count) As Date
        Dim Evap(FY3DataDataSet.tblDailyClimate.Rows.Count) As Double

        Dim pTblClimate As DataTable
        pTblClimate = FY3DataDataSet.tblDailyClimate

        ' Every row of the reservoir's daily record is read and exported.
        For i As Integer = 0 To pTblClimate.Rows.Count - 1
            ' Each value converts implicitly from the row's Object item, so a DBNull in any of
            ' these columns throws.
            Dt(i) = pTblClimate.Rows(i).Item("Date")
            Precip(i) = pTblClimate.Rows(i).Item("precip")
            Evap(i) = pTblClimate.Rows(i).Item("evap")
        Next

        Dim strFileName As String
        Dim str As String

        Dim dlgSave As New SaveFileDialog
        dlgSave.Filter = "Text (comma delimited)|*.txt"
        dlgSave.DefaultExt = "txt"

        Using (dlgSave)
            Dim result = dlgSave.ShowDialog()
            strFileName = dlgSave.FileName
        End Using

        ' A cancelled dialog leaves FileName empty, so nothing is written.
        If strFileName = "" Then Exit Sub

        Dim ResName As String
        ResName = txtResName.Text

        ' Write the out file line by line
        Using sw As StreamWriter = File.CreateText(strFileName)
            sw.WriteLine("date,precipitation(hundredths of inches), evaporation (hundredths of inches)")
            For iRecord As Integer = 0 To pTblClimate.Rows.Count - 1
                ' create a string containing a comma delimited line of output values, numbers with a decimal point
                str = Dt(iRecord) & "," & Precip(iRecord).ToString(Globalization.CultureInfo.InvariantCulture) & "," & Evap(iRecord).ToString(Globalization.CultureInfo.InvariantCulture)
                sw.WriteLine(str)
            Next iRecord
        End Using

    End Sub

    Private Sub btnExportBathy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportBathy.Click
        Dim resID As Integer
        Dim i As Integer
        Dim lastRow As Integer

        resID = txtResID.Text

        TblBathyHpsoInterpTableAdapter.FillByResID(FY3DataDataSet.tblBathyHpsoInterp, resID)

        ' The loop bounds below come from this separate count query rather than from the filled
        ' table's Rows.Count.
        lastRow = TblBathyHpsoInterpTableAdapter.CountRowsbyResID(resID)
        Dim pTblBathy As DataTable


        TblBathyHpsoInterpTableAdapter.FillByResID(FY3DataDataSet.tblBathyHpsoInterp, resID)
        Dim Elev(1000) As Double
        Dim Vol(1000) As Double
        Dim area(1000) As Double
        Dim lInCon(1000) As Double
        pTblBathy = FY3DataDataSet.tblBathyHpsoInterp
        For i = 0 To lastRow - 1
            Elev(i) = pTblBathy.Rows(i).Item("Elevation_ft")
            Vol(i) = pTblBathy.Rows(i).Item("Volume_Mgal")
            area(i) = pTblBathy.Rows(i).Item("area_sqmi")
            lInCon(i) = pTblBathy.Rows(i).Item("LInContact_ft")
        Next i

        Dim strFileName As String
        Dim str As String

        Dim dlgSave As New SaveFileDialog
        dlgSave.Filter = "Text (comma delimited)|*.txt"
        dlgSave.DefaultExt = "txt"

        Using (dlgSave)
            Dim result = dlgSave.ShowDialog()
            strFileName = dlgSave.FileName
        End Using

        If strFileName = "" Then Exit Sub

        Dim ResName As String
        ResName = txtResName.Text

        ' Write the out file line by line
        Using sw As StreamWriter = File.CreateText(strFileName)
            sw.WriteLine("elevation(ft), lake volume(Mgal), surface area (sq mi), perimeter in contact with sand and gravel (ft)")
            ' Each line has four invariant-culture numbers in the header's order.
            For i = 0 To lastRow - 1
                ' create a string containing a comma delimited line of output values, numbers with a decimal point
                str = Elev(i).ToString(Globalization.CultureInfo.InvariantCulture) & "," & Vol(i).ToString(Globalization.CultureInfo.InvariantCulture) & "," & _
                    area(i).ToString(Globalization.CultureInfo.InvariantCulture) & "," & lInCon(i).ToString(Globalization.CultureInfo.InvariantCulture) & ","
                sw.WriteLine(str)
            Next i
        End Using

    End Sub


    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub tabSimOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabSimOptions.Click

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click

    End Sub

    Private Sub txtFailureDays_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFailureDays.TextChanged
        Dim failedDays As Double
        ' The record length is a fixed number of days. With the denominator 16071, an entry of 161
        ' gives 161/16071 = 0.010018, which rounds to 0.0100. The reliability is therefore 0.99,
        ' shown as 99.00%.
        Const lengthRecord As Integer = 16070
        Dim reliability As Double
        ' Non-numeric text, including an empty box, leaves the label's previous value and
        ' visibility unchanged.
        If IsNumeric(txtFailureDays.Text) Then
            failedDays = txtFailureDays.Text
            reliability = failedDays / (lengthRecord + 1)
            ' The failure fraction is rounded to four places before it is subtracted, so the shown
            ' percentage is exact to two decimals.
            reliability = 1 - Math.Round(reliability, 4)
            lblReliability.Text = FormatPercent(reliability)
            lblReliability.Visible = True
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkSummary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSummary.CheckedChanged

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim resID As Integer
        ' Round-tripping through Integer normalises the ID; text such as 12.6 becomes 13 before it
        ' is copied to the perimeter form.
        resID = txtResID.Text
        frmPerim.txtResID.Text = resID
        ' The perimeter form is the default instance, so repeated clicks reuse the same form
        ' rather than opening new ones.
        frmPerim.Show()
    End Sub

End Class
