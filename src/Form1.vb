''' <summary>
''' Computes a price total on OK: the first checked device radio button sets the base price, each
''' checked accessory adds its fixed price, and lblSum shows the result.
''' </summary>
Public Class Form1

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sum As Integer = 0
        ' No device chosen adds nothing.
        If rdbFlyer.Checked Then sum = 27000 Else If rdbDesire.Checked Then sum = 15000 Else If rdbIPhone4.Checked Then sum = 22000 Else If rdbIpad2.Checked Then sum = 16000 Else sum = 0
        If chkHtcGlv.Checked Then sum += 690
        If chkHtcBat.Checked Then sum += 1290
        sum += IIf(chkAplUSB.Checked, 690, 0)
        sum += IIf(chkAplBat.Checked, 1090, 0)
        ' Str adds a leading space for non-negative values, so 27690 appears as " 27690" after the
        ' colon.
        lblSum.Text = "合計金額 : " & Str(sum) & "元"
    End Sub
End Class
