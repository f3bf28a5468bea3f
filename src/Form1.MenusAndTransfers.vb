' Runs the main window: its menus and toolbar for opening and saving parameter files, and the
' serial exchanges that read system and part parameters from the CT1000 unit or write them back.
' Uploads send one framed request and wait for a framed reply. Downloads send one item per call to
' ContinueDnLoad, and MSComm1_OnComm makes the next call each time an ACK arrives. Replies collect
' in the shared buffer until both STX and ETX are present, and the first character between them
' picks the handler. Status panel 2 holds the current file path, which Save reads and several
' handlers set or clear.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The second tab stays disabled until other code enables it.
        SSTab1.TabPages(1).Enabled = False
        CommonDialog1Open.InitialDirectory = My.Application.Info.DirectoryPath
        CommonDialog1Save.InitialDirectory = My.Application.Info.DirectoryPath
        CommonDialog1Save.OverwritePrompt = True
        Call ReadAppParams()
        Timer1.Enabled = False
        ' The port is set to 9600 baud, no parity, 8 data bits and 1 stop bit. InputLen 0 makes
        ' each read of Input return everything waiting in the receive buffer.
        MSComm1.Settings = "9600,N,8,1"
        MSComm1.InputLen = 0
        On Error GoTo MSCommErr
        StatusBar1.Items(1).Text = ""
        Exit Sub
MSCommErr:
        MsgBox("Can't open comm port!")
    End Sub

    Private Sub Form1_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
        ' The form size is fixed in twips. The first panel gets 1/6 of the width (13155 / 6 =
        ' 2192.5 twips) and the second gets 1/2.
        If Me.WindowState = FormWindowState.Normal Then
            Me.Width = VB6.TwipsToPixelsX(13155)
            Me.Height = VB6.TwipsToPixelsY(10650)
            StatusBar1.Items(1).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) / 6)
            StatusBar1.Items(2).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) / 2)
        End If
    End Sub

    Private Sub Form1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Parameters are saved before the other forms close and before the port is released, so
        ' both Close and the Exit menu write them.
        Call SaveAppParams()
        FormCT1000.Close()
        FormPort.Close()
        If MSComm1.PortOpen = True Then
            MSComm1.PortOpen = False
        End If
    End Sub

    Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
        frmAbout.ShowDialog()
    End Sub

    Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        ' Me.Close raises FormClosed, which saves parameters and closes the port, before End stops
        ' the program.
        Me.Close()
        End
    End Sub

    Public Sub mnuComm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuComm.Click
        FormPort.ShowDialog()
    End Sub

    Public Sub mnuCT1000_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCT1000.Click
        FormCT1000.ShowDialog()
    End Sub

    Public Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click
        On Error GoTo Opnerror
        If CommonDialog1Open.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' Copying the chosen name into the save dialog makes a later Save As start from the file
        ' just opened.
        CommonDialog1Save.FileName = CommonDialog1Open.FileName
        Call OpenFile(CommonDialog1Open.FileName)
        ' Panel 2 now holds the open file's path, and mnuSave uses it as the save target. If
        ' OpenFile raises an error, control jumps to the label and the panel keeps its old text.
        StatusBar1.Items(2).Text = CommonDialog1Open.FileName
Opnerror:
    End Sub

    Public Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click
        Dim strFile As String
        strFile = StatusBar1.Items(2).Text
        ' An empty panel means no file is current, so Save does nothing and the user must use Save
        ' As.
        If strFile = "" Then Exit Sub
        Call SaveFile(strFile)
        StatusBar1.Items(2).Text = strFile
    End Sub

    Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveAs.Click
        On Error GoTo SaveError
        CommonDialog1Open.FileName = MakeFileName()
        CommonDialog1Save.FileName = MakeFileName()
        If CommonDialog1Save.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        CommonDialog1Open.FileName = CommonDialog1Save.FileName
        If CommonDialog1Open.FileName = "" Then Exit Sub
        Call SaveFile(CommonDialog1Open.FileName)
        StatusBar1.Items(2).Text = CommonDialog1Open.FileName
        ' Save and toolbar item 1 are turned back on here after cmbParts_SelectedIndexChanged
        ' turned them off.
        mnuSave.Enabled = True
        Toolbar1.Items(1).Enabled = True
SaveError:
    End Sub

    Private Sub SSTab1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.SelectedIndexChanged
        ' Static keeps the value between calls, and the initializer runs only on the first call.
        ' The mode query runs when the stored tab, the one the change before selected, is 0.
        Static index As Short = SSTab1.SelectedIndex

        ' When a customer code is present the query is skipped, and the stored index is not
        ' updated either.
        If txtCustCode.Text <> "" Then Exit Sub

        Select Case index
            Case 0
                ' The call passes Nothing as sender, so FormCT1000.cmdQuery_Click must not rely on
                ' it.
                Call FormCT1000.cmdQuery_Click(Nothing, New System.EventArgs())
            Case 1
                index = SSTab1.SelectedIndex
                Exit Sub
        End Select
        index = SSTab1.SelectedIndex

    End Sub

    Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles open.Click, save.Click, mode.Click
        ' The clicked item's Name picks the menu handler, so renaming a toolbar item silently
        ' turns off its action.
        Dim button As System.Windows.Forms.ToolStripItem = CType(eventSender, System.Windows.Forms.ToolStripItem)
        Select Case button.Name
            Case "open"
                Call mnuOpen_Click(mnuOpen, New System.EventArgs())
            Case "save"
                Call mnuSave_Click(mnuSave, New System.EventArgs())
            Case "mode"
                Call mnuCT1000_Click(mnuCT1000, New System.EventArgs())
        End Select
    End Sub

    Private Sub cmbParts_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbParts.SelectedIndexChanged
        Dim i As Short

        ' An empty customer code means there are no loaded values to keep, so the change is taken
        ' without asking.
        If txtCustCode.Text = "" Then Exit Sub
        i = MsgBox("Do you want to keep the current values of all parameters?", MsgBoxStyle.YesNo, "CT1000 Parameters")
        ' The MsgBox result is compared with DialogResult.No. This works because both enumerations
        ' give No the value 7.
        If i = System.Windows.Forms.DialogResult.No Then
            Call ClearParts()
        End If
        ' Changing parts breaks the link to the open file, so Save is disabled until Save As picks
        ' a new name.
        StatusBar1.Items(2).Text = ""
        mnuSave.Enabled = False
        Toolbar1.Items(1).Enabled = False
    End Sub

    Private Sub cmdPartUpload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPartUpload.Click

        Dim strPart As String

        On Error GoTo PortOpenErr
        buffer = ""
        StatusBar1.Items(0).Text = ""
        Call ClearParts()
        strPart = cmbParts.Text
        strPart = Pad(strPart, 2)
        ' A padded value of "00" counts as no part selected, and nothing is sent.
        If strPart = "00" Then
            MsgBox("Please select a part number")
            Exit Sub
        End If

        MSComm1.CommPort = SelectedCommPort
        MSComm1.PortOpen = True
        ' The request frame is STX, the CMD3 code, the two-character part number and ETX.
        MSComm1.Output = Chr(2) & CMD3 & strPart & Chr(3)

        ' The timer runs only while a reply is awaited, because a receive event in MSComm1_OnComm
        ' turns it off again.
        Timer1.Enabled = True
        Exit Sub
PortOpenErr:
        MsgBox("Can't open comm port! Please Try Again")
        If MSComm1.PortOpen = True Then
            MSComm1.PortOpen = False
        End If
        Exit Sub
    End Sub

    Private Sub cmdSDUpload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSDUpload.Click
        On Error GoTo PortOpenErr
        buffer = ""
        StatusBar1.Items(0).Text = ""
        Call ClearSys()
        Call ClearParts()
        MSComm1.CommPort = SelectedCommPort
        MSComm1.PortOpen = True
        ' The request frame is STX, the CMD2 code and ETX, with no part number. Both system and
        ' part fields were cleared first, so the reply refills them.
        MSComm1.Output = Chr(2) & CMD2 & Chr(3)

        Timer1.Enabled = True
        Exit Sub
PortOpenErr:
        MsgBox("Can't open comm port! Please Try Again")
        If MSComm1.PortOpen = True Then
            MSComm1.PortOpen = False
        End If
        Exit Sub
    End Sub

    Private Sub cmdPartDnload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPartDnload.Click
        On Error GoTo PortOpenErr
        StatusBar1.Items(0).Text = ""
        ItemNum = 0
        If cmbParts.Text = "" Then
            MsgBox("Please select a part number")
            Exit Sub
        End If
        If txtCustCode.Text = "" Then
            MsgBox("Please enter a customer code")
            Exit Sub
        End If

        ' Part upload stays disabled until ContinueDnLoad has passed MaxPartItems.
        cmdPartUpload.Enabled = False
        ' CmdCh must be set before ContinueDnLoad, because it picks the branch there and a later
        ' ACK continues in the same mode.
        CmdCh = CMD5
        Timer1.Enabled = True
        MSComm1.PortOpen = True
        Call ContinueDnLoad()
        Exit Sub
PortOpenErr:
        MsgBox("Can't open comm port! Please Try Again")
        If MSComm1.PortOpen = True Then
            MSComm1.PortOpen = False
        End If
        Exit Sub
    End Sub

    Private Sub cmdSDDnLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSDDnLoad.Click
        On Error GoTo PortOpenErr
        StatusBar1.Items(0).Text = ""
        Call ClearParts()
        ItemNum = 0
        ' CMD4 makes each ContinueDnLoad call send the next system item.
        CmdCh = CMD4
        Timer1.Enabled = True
        MSComm1.PortOpen = True
        cmdSDUpload.Enabled = False
        Call ContinueDnLoad()
        Exit Sub
PortOpenErr:

        MsgBox("Can't open comm port! Please Try Again")
        If MSComm1.PortOpen = True Then
            MSComm1.PortOpen = False
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Sends one parameter item per call, starting from ItemNum, and then advances ItemNum. The
    ''' next call comes from MSComm1_OnComm when the unit ACKs, so items go out strictly one per
    ''' acknowledgement. The value is read before the limit check, and items 0 through the maximum
    ''' inclusive are sent. For example, a MaxSysItems of 10 sends 11 items and stops when ItemNum
    ''' reaches 11.
    ''' </summary>
    Private Sub ContinueDnLoad()
        Dim CommandStr As String
        Dim ValueStr As String
        Dim ErrStr As String


        If CmdCh = CMD4 Then
            ValueStr = GetSysValue(ItemNum)
            ValueStr = Pad(ValueStr, 6)
            ' Past the last item nothing more is sent, and only the upload button is re-enabled.
            If ItemNum > MaxSysItems Then
                cmdSDUpload.Enabled = True
                Exit Sub
            End If
        ElseIf CmdCh = CMD5 Then
            ValueStr = GetPartValue(ItemNum)
            ValueStr = Pad(ValueStr, 6)
            If ItemNum > MaxPartItems Then
                cmdPartUpload.Enabled = True
                Exit Sub
            End If
            ' A part download also appends the two-character part number after the 6-character
            ' value.
            ValueStr = ValueStr & Pad((cmbParts.Text), 2)
        Else
            Exit Sub
        End If

        ' The frame body is the command code, the value field and the two-character item number.
        ' The checksum covers only this body and is padded to 4 characters before STX and ETX are
        ' added.
        CommandStr = CmdCh & ValueStr & Pad(CStr(ItemNum), 2)
        ErrStr = Pad(CheckSum(CommandStr), 4)
        CommandStr = Chr(2) & CommandStr & ErrStr & Chr(3)
        ' The newest command is put at the top of the debug box.
        debug2Txt.Text = CommandStr & Chr(13) & Chr(10) & debug2Txt.Text
        MSComm1.Output = CommandStr

        ItemNum = ItemNum + 1
    End Sub

    Private Sub MSComm1_OnComm(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MSComm1.OnComm
        Dim start As Short
        Dim length As Short

        Select Case MSComm1.CommEvent
            Case MSCommLib.CommEventConstants.comEventBreak
                StatusBar1.Items(0).Text = "Error - break received"
            Case MSCommLib.CommEventConstants.comEventFrame
                StatusBar1.Items(0).Text = "Error - framing error"
            Case MSCommLib.CommEventConstants.comEventOverrun
                StatusBar1.Items(0).Text = "Error - data lost"
            Case MSCommLib.CommEventConstants.comEventRxOver
                StatusBar1.Items(0).Text = "Error - RX buffer overflow"
                ' Reading Input drains the overflowed receive buffer. Clearing the shared buffer
                ' then discards any partial frame so the next reply starts fresh.
                buffer = MSComm1.Input
                buffer = ""
                Exit Sub
            Case MSCommLib.CommEventConstants.comEventRxParity
                StatusBar1.Items(0).Text = "Error - Parity error"
            Case MSCommLib.CommEventConstants.comEventTxFull
                StatusBar1.Items(0).Text = "Error - TX buffer full"
            Case MSCommLib.CommEventConstants.comEventDCB
                StatusBar1.Items(0).Text = "Error - retrieving DCB"
            Case MSCommLib.OnCommConstants.comEvReceive
                buffer = buffer & MSComm1.Input
                ' Data arriving stops the reply timer.
                Timer1.Enabled = False
            Case Else
                Exit Sub
        End Select


        ' Chr(6) is ACK and Chr(21) is NAK. An ACK either confirms a password change, which ends
        ' the session, or requests the next download item.
        If InStr(buffer, Chr(6)) > 0 Then
            If passflag = True Then

                StatusBar1.Items(0).Text = "Password Changed"
                MSComm1.PortOpen = False
                cmdSDUpload.Enabled = True
                passflag = False
            Else
                Call ContinueDnLoad()
                buffer = ""
                Exit Sub
            End If
        ElseIf InStr(buffer, Chr(21)) > 0 Then
            StatusBar1.Items(0).Text = "Error - NAK received from leak unit"
            buffer = ""
            Exit Sub
        End If

        ' A frame is handled only once both STX and ETX are present. Until then the buffer keeps
        ' growing over later receive events.
        If InStr(buffer, Chr(2)) > 0 And InStr(buffer, Chr(3)) > 0 Then
            start = VB.InStr(buffer, Chr(2))
            length = VB.InStr(buffer, Chr(3))
            ' If ETX comes before STX the data is out of sync, so everything is discarded and the
            ' port closed.
            If start >= length Then
                buffer = MSComm1.Input
                buffer = ""
                MSComm1.PortOpen = False
                Exit Sub
            End If
            debugTxt.Text = debugTxt.Text & buffer

            ' Left keeps everything before ETX, and Right then drops everything up to and
            ' including STX. For "xSTXABCETX", STX is at 2 and ETX at 6, so Left gives 5
            ' characters and Right keeps 5-2=3, which is "ABC".
            buffer = VB.Left(buffer, length - 1)
            buffer = VB.Right(buffer, Len(buffer) - start)
            ' The first character of the frame body is the command code, and it picks the handler.
            If Mid(buffer, 1, 1) = CMD2 Then
                StatusBar1.Items(0).Text = "SUCCESS"
                Call ProcessSysData()
            ElseIf Mid(buffer, 1, 1) = CMD3 Then
                StatusBar1.Items(0).Text = "SUCCESS"
                Call ProcessPartData()
            ElseIf Mid(buffer, 1, 1) = CMD4 Then
                StatusBar1.Items(0).Text = "System Download successfully completed"
            ElseIf Mid(buffer, 1, 1) = CMD5 Then
                StatusBar1.Items(0).Text = "Part Download successfully completed"
            ElseIf Mid(buffer, 1, 1) = CMD8 Then
                FormCT1000.ProcessModeData(buffer)
            ElseIf Mid(buffer, 1, 1) = CMD10 Then
                FormCT1000.ProcessPartsList(buffer)
            Else
                ' An unknown code re-enables both upload buttons so the user can retry.
                StatusBar1.Items(0).Text = "Check CT1000 operating mode!"
                cmdSDUpload.Enabled = True
                cmdPartUpload.Enabled = True
            End If
            ' Each complete frame ends the exchange, so the buffer is cleared and the port closed.
            buffer = ""
            MSComm1.PortOpen = False
        End If
    End Sub

End Class
