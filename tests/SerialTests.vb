Imports System.Windows.Forms
Imports Xunit

' The jobs that talk to the unit, each through Form1's own buttons, the MSComm stand-in and the
' CT1000 stand-in on loopback.
Public Class SerialTests
    ''' <summary>
    ''' xUnit builds a new instance for every test, so the unit is started once and reset to its
    ''' starting records before each.
    ''' </summary>
    Public Sub New()
        Gui.StartUnit()
        CT1000.Unit.Reset()
    End Sub

    Private Shared Function Status() As String
        ' The first status panel is where each job reports how it ended.
        Return My.Forms.Form1.StatusBar1.Items(0).Text
    End Function

    ' Clicks a button and waits for the status bar to answer.
    Private Shared Sub Click(button As Button)
        button.PerformClick()
        ' An empty status, or one starting with "Changing", means the job is still running; any
        ' other text is taken as its result.
        Gui.WaitFor(Function() Status() <> "" AndAlso Not Status().StartsWith("Changing"))
    End Sub

    Private Shared Sub SystemUpload()
        My.Forms.Form1.Show()
        Click(My.Forms.Form1.cmdSDUpload)
    End Sub

    ' System Upload, the part list from the unit, then Part Upload of the first part.
    Friend Shared Sub PartUpload()
        SystemUpload()
        Dim f = My.Forms.Form1
        My.Forms.FormCT1000.Show()
        ' The part list comes from the unit through FormCT1000's button; the unit holds two parts,
        ' so the wait ends when both are listed.
        My.Forms.FormCT1000.cmdPartNums.PerformClick()
        Gui.WaitFor(Function() f.cmbParts.Items.Count = 2)
        ' Tab 1 is the part tab, and index 0 selects part 01 for the upload.
        f.SSTab1.SelectedIndex = 1
        f.cmbParts.SelectedIndex = 0
        Click(f.cmdPartUpload)
    End Sub

    <Fact>
    Public Sub SystemUploadFillsEverySystemField()
        Gui.Run(Sub()
                    SystemUpload()
                    Dim f = My.Forms.Form1
                    Assert.Equal("SUCCESS", Status())
                    ' A full system record marks the unit as V7.6.7 or later and enables the
                    ' download and the part tab.
                    Assert.Equal("CT1000 V7.6.7 or later", f.StatusBar1.Items(2).Text)
                    Assert.Equal("1234", f.txtSerial.Text)
                    Assert.Equal("ON", f.txtEPS.Text)
                    Assert.Equal("2.5", f.txtDrnVlvDelay.Text)
                    Assert.Equal("STD", f.txtModel.Text)
                    Assert.Equal("Dec 01,2026 08:30", f.txtTime.Text)
                    Assert.True(f.cmdSDDnLoad.Enabled)
                    Assert.True(f.SSTab1.TabPages(1).Enabled)
                    ' A V7.6 record has 13 fields: field 12 is its checksum, not the GP relay delay.
                    CT1000.Unit.SysFields = CT1000.Unit.SysFields.Take(12).ToArray()
                    Click(f.cmdSDUpload)
                    Assert.Equal("CT1000 V7.6", f.StatusBar1.Items(2).Text)
                    Assert.Equal("", f.GPRelayOnTxt.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub PartUploadFillsThePartTab()
        Gui.Run(Sub()
                    PartUpload()
                    Dim f = My.Forms.Form1
                    Assert.Equal("SUCCESS", Status())
                    Assert.Equal("1 SEC", f.txtTimeBase.Text)
                    Assert.Equal("10", f.txtFillTime.Text)
                    Assert.Equal("2.5", f.txtCompPos.Text)
                    Assert.Equal("123456", f.txtCustCode.Text)
                    ' With one flow decimal the bar holds tenths, so 2.5 reads 25.
                    Assert.Equal(25, f.scrCompPos.Value)
                End Sub)
    End Sub

    <Fact>
    Public Sub SystemDownloadSendsEveryItemAndTheUnitKeepsThem()
        Gui.Run(Sub()
                    SystemUpload()
                    Dim f = My.Forms.Form1
                    f.optEPSOff.Checked = True
                    f.txtSerial.Text = "4321"
                    ' The EPS and serial edits are sent, and a fresh upload must return them,
                    ' while the unit's clock keeps the time it started with.
                    Click(f.cmdSDDnLoad)
                    ' Click stops at the first status it sees, so this waits further for the
                    ' download's final text.
                    Gui.WaitFor(Function() Status() = "System Download successfully completed")
                    Assert.False(f.MSComm1.PortOpen)
                    Assert.True(f.cmdSDUpload.Enabled)
                    Click(f.cmdSDUpload)
                    Assert.Equal("OFF", f.txtEPS.Text)
                    Assert.Equal("4321", f.txtSerial.Text)
                    Assert.Equal("Dec 01,2026 08:30", f.txtTime.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub PartDownloadSendsEveryItemWithTheCustomerCode()
        Gui.Run(Sub()
                    PartUpload()
                    Dim f = My.Forms.Form1
                    f.txtCustCode.Text = "777"
                    Click(f.cmdPartDnload)
                    Gui.WaitFor(Function() Status() = "Part Download successfully completed")
                    Assert.True(f.cmdPartUpload.Enabled)
                    ' The unit's entry for part 1 then holds 777 as field 24 and the untouched
                    ' fill time 10 as field 2.
                    Assert.Equal("777", CT1000.Unit.Parts(1)(24))
                    Assert.Equal("10", CT1000.Unit.Parts(1)(2))
                End Sub)
    End Sub

    <Fact>
    Public Sub ChangePasswordSendsNewAndCurrentResetsOn0099AndReportsARefusal()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    CT1000.Unit.Password = "0042"
                    ' The current password is typed short; "42" matching "0042" shows it is padded
                    ' with zeros to four digits before it is sent.
                    f.defpass_txt.Text = "42"
                    f.newpass_txt.Text = "1234"
                    Click(f.changepass_cmd)
                    Assert.Equal("Password Changed", Status())
                    Assert.Equal("1234", CT1000.Unit.Password)
                    ' 99 as the current password resets the unit to 0000, whatever it held.
                    f.defpass_txt.Text = "99"
                    Click(f.changepass_cmd)
                    Assert.Equal("Password Changed", Status())
                    Assert.Equal("0000", CT1000.Unit.Password)
                    f.defpass_txt.Text = "42"
                    f.newpass_txt.Text = "5555"
                    ' A wrong current password gets a NAK and leaves the unit's password
                    ' unchanged.
                    Click(f.changepass_cmd)
                    Assert.Equal("Error - NAK received from leak unit", Status())
                    Assert.Equal("0000", CT1000.Unit.Password)
                End Sub)
    End Sub

    <Fact>
    Public Sub CT1000FormShowsTheModeAndFillsThePartList()
        Gui.Run(Sub()
                    My.Forms.Form1.Show()
                    Dim ct = My.Forms.FormCT1000
                    ct.Show()
                    ct.cmdQuery.PerformClick()
                    Gui.WaitFor(Function() ct.txtMode.Text <> "")
                    Assert.Equal("RUN", ct.txtMode.Text)
                    ' The stale entry "07" must go, since the list is replaced by the unit's two
                    ' parts.
                    My.Forms.Form1.cmbParts.Items.Add("07")
                    ct.cmdPartNums.PerformClick()
                    Gui.WaitFor(Function() Not My.Forms.Form1.cmbParts.Items.Contains("07"))
                    Assert.Equal({"01", "02"}, My.Forms.Form1.cmbParts.Items.Cast(Of String)())
                    ' Leaving the system tab queries the mode, from the second time on.
                    ct.txtMode.Text = ""
                    ' Going 1, 0, 1 leaves the system tab for the first time at the first step and
                    ' for the second time at the last, which is when the mode is queried.
                    For Each page In {1, 0, 1}
                        My.Forms.Form1.SSTab1.SelectedIndex = page
                    Next
                    Gui.WaitFor(Function() ct.txtMode.Text = "RUN")
                End Sub)
    End Sub

    ' Errors the code checks for, with a unit of the test's own on COM2.
    <Theory>
    <InlineData("", "Error - No response from CT1000")>
    <InlineData(ChrW(21), "Error - NAK received from leak unit")>
    <InlineData(ChrW(2) & "2010010011010011,25,30,10,2,100,S120413,1234,10,723198600,1,1,15,9999" & ChrW(3), "Check sum error(16)")>
    <InlineData(ChrW(2) & "2010010011010011,25,30,10,2,100,S120413,1234,10,723198600,1,1" & ChrW(3), "Protocol not supported (11)")>
    <InlineData(ChrW(2) & "9" & ChrW(3), "Check CT1000 operating mode!")>
    Public Sub SystemUploadShowsTheErrorsOfTheReply(reply As String, expected As String)
        Gui.Run(Sub()
                    ' FakeUnit points COM2 at a listener that answers the first request once; an
                    ' empty reply stays silent, ChrW(21) is a bare NAK, and ChrW(2) and ChrW(3)
                    ' frame a record.
                    Gui.FakeUnit(reply)
                    My.Forms.Form1.Show()
                    SelectedCommPort = 2
                    Click(My.Forms.Form1.cmdSDUpload)
                    Assert.Equal(expected, Status())
                    ' After every error the upload button must be enabled again.
                    Assert.True(My.Forms.Form1.cmdSDUpload.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub PartUploadRejectsARecordOfAnotherPart()
        Gui.Run(Sub()
                    PartUpload()
                    ' The reply is CT1000.Unit's record for part 2 while part 01 is selected, so
                    ' the part number is what makes it fail.
                    Gui.FakeUnit(ChrW(2) & CT1000.Unit.PartRecord(2) & ChrW(3))
                    SelectedCommPort = 2
                    Click(My.Forms.Form1.cmdPartUpload)
                    Assert.Equal("ERROR - Invalid part number", Status())
                End Sub)
    End Sub

    <Fact>
    Public Sub PortThatCannotBeOpenedIsReported()
        Gui.Run(Sub()
                    My.Forms.Form1.Show()
                    ' Gui points only COM1 and COM2 at loopback listeners, so port 9 has nowhere
                    ' to connect and the open fails with one message box.
                    SelectedCommPort = 9
                    Dim shown = Gui.Answer(Sub() My.Forms.Form1.cmdSDUpload.PerformClick(), DialogResult.OK)
                    Assert.Equal({"Can't open comm port! Please Try Again"}, shown)
                    ' A failed open leaves the port closed.
                    Assert.False(My.Forms.Form1.MSComm1.PortOpen)
                End Sub)
    End Sub
End Class
