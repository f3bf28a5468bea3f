Imports System.Windows.Forms
Imports Xunit

' The jobs that talk to the unit, each through Form1's own buttons, the MSComm stand-in and the
' CT1000 stand-in on loopback.
Public Class SerialTests
    Public Sub New()
        Gui.StartUnit()
    End Sub

    Private Shared Function Status() As String
        Return My.Forms.Form1.StatusBar1.Items(0).Text
    End Function

    Private Shared Sub SystemUpload()
        My.Forms.Form1.Show()
        My.Forms.Form1.cmdSDUpload.PerformClick()
        Gui.WaitFor(Function() Status() <> "")
    End Sub

    <Fact>
    Public Sub SystemUploadFillsEverySystemField()
        Gui.Run(Sub()
                    SystemUpload()
                    Dim f = My.Forms.Form1
                    Assert.Equal("SUCCESS", Status())
                    Assert.Equal("CT1000 V7.6.7 or later", f.StatusBar1.Items(2).Text)
                    Assert.Equal("1234", f.txtSerial.Text)
                    Assert.Equal("ON", f.txtEPS.Text)
                    Assert.Equal("2.5", f.txtDrvVlvDelay.Text)
                    Assert.Equal("STD", f.txtModel.Text)
                    Assert.Equal("Dec 01,2026 08:30", f.txtTime.Text)
                    Assert.True(f.cmdSDDnLoad.Enabled)
                    Assert.True(f.SSTab1.TabPages(1).Enabled)
                End Sub)
    End Sub
End Class
