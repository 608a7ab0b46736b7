Public Class frmSystemReleases

    Private Sub frmSystemReleases_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        ' The reservoir count comes from the hidden txtResCount box, and a count of 0 skips every
        ' check.
        Dim NumRes As Integer = txtResCount.Text
        Dim NumReq As String
        Dim box As TextBox
        ' Check the data for blanks and non-numeric data.

        For res = 1 To NumRes

            For i = 1 To 12

                ' Box names put the month first, then the reservoir, so March for reservoir 2 is
                ' "txtRR3_2".
                box = Controls("txtRR" & i & "_" & res)
                NumReq = box.Text

                If String.IsNullOrEmpty(NumReq) Then
                    MsgBox("please enter  a daily release for every month")
                    Exit Sub
                End If

                If Not IsNumeric(NumReq) Then
                    MsgBox("Non-numeric release entered.  Please try again")
                    Exit Sub
                End If
            Next


        Next


        ' Setting the dialog result ends ShowDialog and keeps the form and its entered values, and
        ' under Mono it also gives back the screens that ShowDialog disabled, which Hide does not.
        Me.DialogResult = DialogResult.OK

    End Sub

End Class
