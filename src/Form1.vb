Public Class Form1

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim i As Integer = Nothing
        Dim sum As Integer = 0
        ' No device chosen adds nothing.
        If rdbFlyer.Checked Then i = 27000 Else If rdbDesire.Checked Then i = 15000 Else If rdbIPhone4.Checked Then i = 22000 Else If rdbIpad2.Checked Then i = 16000 Else i = 0
        sum = i
        If chkHtcGlv.Checked Then sum += 690
        If chkHtcBat.Checked Then sum += 1290
        sum += IIf(chkAplUSB.Checked, 690, 0)
        sum += IIf(chkAplBat.Checked, 1090, 0)
        ' Str puts a leading space before non-negative numbers.
        lblSum.Text = "合計金額 : " & Str(sum) & "元"
    End Sub
End Class
