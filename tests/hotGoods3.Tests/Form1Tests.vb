''' <summary>
''' Drives a shown Form1 through its named controls, clicks OK and checks the sum label's text;
''' xUnit builds a fresh instance, so a fresh form, for each test and disposes it afterwards.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' Searches nested containers too; Single throws if the name matches no control or several.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Private Function PressOK() As String
        Find(Of Button)("btnOK").PerformClick()
        Return Find(Of Label)("lblSum").Text
    End Function

    <Fact>
    Public Sub PricesDeviceAndAccessoriesInTheCart()
        Find(Of RadioButton)("rdbDesire").Checked = True
        Find(Of CheckBox)("chkHtcBat").Checked = True
        Find(Of CheckBox)("chkAplUSB").Checked = True
        Assert.Equal("合計金額 :  16980元", PressOK())

        Find(Of CheckBox)("chkHtcGlv").Checked = True
        Find(Of CheckBox)("chkAplBat").Checked = True
        ' Adding the glove (690, per the next test) and the Apple battery raises 16980 to 18760,
        ' so the battery adds 1090.
        Assert.Equal("合計金額 :  18760元", PressOK())
    End Sub

    <Fact>
    Public Sub PricesEachDeviceAndNoDeviceAsNothing()
        Find(Of CheckBox)("chkHtcGlv").Checked = True
        ' With no device chosen, only the accessory is priced.
        Assert.Equal("合計金額 :  690元", PressOK())
        Find(Of CheckBox)("chkHtcGlv").Checked = False
        For Each device In {("rdbFlyer", 27000), ("rdbDesire", 15000), ("rdbIPhone4", 22000), ("rdbIpad2", 16000)}
            Find(Of RadioButton)(device.Item1).Checked = True
            Assert.Equal("合計金額 :  " & device.Item2 & "元", PressOK())
        Next
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        ' Runs the built assembly under mono, quoting its path in case it holds spaces.
        Dim program = Diagnostics.Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        Try
            Assert.False(program.WaitForExit(5000), "hotGoods3.exe exited at start")
        Finally
            ' Stops the still-running program so it doesn't outlive the test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
