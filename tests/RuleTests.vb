Imports Xunit

' The rules of Module1 that the uploads, downloads and files rest on.
Public Class RuleTests
    <Theory>
    <InlineData("7", 2, "07")>
    <InlineData("-5", 3, "-05")>
    <InlineData("123", 2, "123")>
    Public Sub PadFillsWithZerosAndKeepsTheSign(text As String, width As Short, padded As String)
        ' Zeros go after a leading minus sign, so "-5" at width 3 gives "-05", and text longer
        ' than the width comes back unchanged.
        Assert.Equal(padded, Pad(text, width))
    End Sub

    <Fact>
    Public Sub CheckSumIsOnePlusTheCharacterCodes()
        ' The digits 4, 0 and 7 have character codes 52, 48 and 55, so the sum is 1 + 155 = 156;
        ' an empty string gives only the starting 1.
        Assert.Equal(1S + 52S + 48S + 55S, CheckSum("407"))
        Assert.Equal(1S, CheckSum(""))
    End Sub

    <Theory>
    <InlineData("90061", "Jan 02,2004 01:01")>
    <InlineData("2592000", "Jan 31,2004 00:00")>
    <InlineData("36720000", "Mar 01,2005 00:00")>
    <InlineData("126230400", "Jan 01,2008 00:00")>
    <InlineData("723198600", "Dec 01,2026 08:30")>
    Public Sub Sec2DateCountsFrom2004WithLeapYears(seconds As String, shown As String)
        ' Seconds count from Jan 01,2004 00:00 and drop below a minute: 90061 = 86400 + 3600 + 60
        ' + 1 gives Jan 02 01:01, and 36720000 is 425 days, which passes the 366-day 2004 to land
        ' on Mar 01,2005.
        Assert.Equal(shown, Sec2Date(seconds))
    End Sub

    <Theory>
    <InlineData("S120413", "STD", "1204", "ON", "ON", "OFF", "OFF", "ON")>
    <InlineData("Q0105E", "QTK", "0105", "OFF", "ON", "ON", "ON", "OFF")>
    <InlineData("X99991F", "???", "9999", "ON", "ON", "ON", "ON", "ON")>
    Public Sub SetOptionsDecodesModelDateAndOptionBits(code As String, model As String, dateCode As String,
                                                       tempComp As String, refFailure As String, sysZero As String,
                                                       coolerTest As String, blockTest As String)
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    ' SetOptions runs on a Form1 that is never shown, and its fields are read
                    ' straight after.
                    SetOptions(code)
                    Assert.Equal({model, dateCode, tempComp, refFailure, sysZero, coolerTest, blockTest},
                                 {f.txtModel.Text, f.txtDateCode.Text, f.txtOptTempComp.Text, f.txtRefFailure.Text,
                                  f.txtOptSysZero.Text, f.txtCCooler.Text, f.txtBlock.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub VacuumModelRenamesThePressureSetPoint()
        Gui.Run(Sub()
                    SetOptions("V12040")
                    Assert.Equal("VAC", My.Forms.Form1.txtModel.Text)
                    Assert.Equal("Pressure Set Point", My.Forms.Form1.Frame36.Text)
                End Sub)
    End Sub
End Class
