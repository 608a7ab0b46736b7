Imports System.Math
Imports System.Data.SqlClient
Imports System.Windows.Forms
Public Class frmSystemPUFs

#Region "Name, Modules, Functions and Enumerations"

    'FORM NAME: frmSystemPUFs
#End Region

    Private Sub TblWaterUseBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblWaterUseBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FY3DataDataSet)

    End Sub
   
    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        'check to make sure all peak usage factors add up to 12.
        Dim numberRes As Integer = txtResCount.Text
        Dim m As Integer = 1
        Dim j As Integer
        ' A count of 0 skips all checks.
        Do Until m > numberRes
            Dim pufSum As Double = 0
            Dim puf As TextBox
            Dim pufText As String
            For j = 1 To 12
                ' Boxes are found by the name txtPUF<month>_<reservoir>, so one must exist for
                ' every month and every reservoir up to the count.
                puf = Me.Controls("txtPUF" & j & "_" & m)
                pufText = puf.Text
                If String.IsNullOrEmpty(pufText) Then
                    MsgBox("please enter  a peak usage factor for every month")
                    Exit Sub
                ElseIf IsNumeric(pufText) = False Then
                    MsgBox("Non-numeric peak usage factor entered.  Please try again")
                    Exit Sub
                End If
                pufSum = pufSum + CDbl(pufText)
            Next
            ' Rounding to 2 places lets small floating-point drift still equal 12, e.g. a sum of
            ' 11.9999999 becomes 12.
            pufSum = Math.Round(pufSum, 2)
            If pufSum <> 12 Then
                MsgBox("Peak usage factors must add up to 12 for each reservoir.  Please try again.")
                Exit Sub
            End If
            m = m + 1
        Loop

        ' Setting the dialog result ends ShowDialog and keeps the form and its entered values, and
        ' under Mono it also gives back the screens that ShowDialog disabled, which Hide does not.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub frmSystemPUFs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
