' Holds the shared settings and helpers that move configuration values between Form1's controls,
' the numeric setting text, and saved files. GetSysValue and GetPartValue take an item number and
' turn the matching text box into the numeric text for that setting. SaveFile writes the same
' boxes as comma-delimited records, and OpenFile reads them back in the same order into the text
' boxes, scroll bars and option buttons. SetVersion and SetOptions set module-level state
' (CT1000Version, MaxSysItems, MaxPartItems, opModel and the Op flags) that SaveFile and OpenFile
' depend on. NumFlowDP and NumPresDP must be set before part values are scaled into scroll bars,
' which OpenFile does between reading its system and part records.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Module Module1

    ''' <summary>
    ''' Seconds in a four-year cycle: 1461 days (three 365-day years and one 366-day year) times
    ''' 86400. Sec2Date removes whole cycles with this before stepping through single years.
    ''' </summary>
    Private Const NUMSEC4YEAR As Int32 = 126230400
    ''' <summary>
    ''' These are 365 and 366 days of 86400 seconds each. Sec2Date picks one for each year according
    ''' to whether the year is divisible by 4.
    ''' </summary>
    Private Const NUMSECYEAR As Int32 = 31536000
    Private Const NUMSECLPYEAR As Int32 = 31622400
    Private Const NUMSECDAY As Int32 = 86400

    Public Const ADMAXRDG As Short = 4095
    Public Const ADMINRDG As Short = 100
    Public Const FLOWCONSTANT As Short = 2
    ''' <summary>
    ''' OpenFile sets scrFCDelay to one below these minimums when the stored delay is OFF. So OFF
    ''' becomes 0 on the "1 SEC" time base and 9 on the other base.
    ''' </summary>
    Public Const MINFCDELAY_S As Short = 1
    Public Const MINFCDELAY_F As Short = 10
    Public Const MAXPARTNUM As Short = 32
    ''' <summary>
    ''' System item counts per version, copied into MaxSysItems by SetVersion: V7.0 gives 24, V7.3
    ''' gives 25, V7.6 gives 28 and V7.6.7 gives 29.
    ''' </summary>
    Public Const MAXV70SYSITEM As Short = 24
    Public Const MAXV73SYSITEM As Short = 25
    Public Const MAXV76SYSITEM As Short = 28
    Public Const MAXV767SYSITEM As Short = 29
    ''' <summary>
    ''' Part item counts: SetVersion uses 27 for V7.0 and 29 in every later branch.
    ''' </summary>
    Public Const MAXV70PARTITEM As Short = 27
    Public Const MAXV73PARTITEM As Short = 29
    ''' <summary>
    ''' Single-character codes; CMD10 and CMD11 are letters, so their values do not follow the
    ''' number in their names.
    ''' </summary>
    Public Const CMD2 As String = "2"
    Public Const CMD3 As String = "3"
    Public Const CMD4 As String = "4"
    Public Const CMD5 As String = "5"
    Public Const CMD8 As String = "8"
    Public Const CMD9 As String = "9"
    Public Const CMD10 As String = "A"
    Public Const CMD11 As String = "P"
    Public Const ABSMINBLKTIME_S As Short = 1
    Public Const ABSMINBLKTIME_F As Short = 8   'The minimum block time is 8 secs at first.
    ''' <summary>
    ''' In this module only SetVersion assigns MaxSysItems and MaxPartItems.
    ''' </summary>
    Public MaxSysItems As Short     'This value is set according to the version of CT1000.
    Public MaxPartItems As Short

    ''' <summary>
    ''' SetOptions writes opModel and the five Op flags below from the option code. opModel is
    ''' always one of STD, QTK, HFL, VAC or ???.
    ''' </summary>
    Public opModel As String
    Public OpTempComp As Boolean
    Public OpRefFailure As Boolean
    Public OpSysZero As Boolean
    Public OpCCooler As Boolean
    Public OpBlock As Boolean
    ''' <summary>
    ''' OpenFile uses these as powers of ten to turn decimal setpoint text into integer scroll-bar
    ''' positions; with 2 decimals, 1.25 becomes 125.
    ''' </summary>
    Public NumPresDP As Short           'Number of decimals of setpoints of the pressure
    Public NumFlowDP As Short           'Number of decimals of setpoints of the flow
    ''' <summary>
    ''' SaveAppParams stores this value and ReadAppParams restores it, falling back to 1 when the
    ''' file can't be read.
    ''' </summary>
    Public SelectedCommPort As Short    'for selecting the communication port each time the program runs.
    Public MaxPresRdg As Single
    Public MaxFlowRdg As Single
    Public MaxPosRdg As Single
    Public MaxNegRdg As Single
    Public MaxCompPos As Single
    Public MaxCompNeg As Single
    ''' <summary>
    ''' SetVersion sets this to V7.0, V7.3, V7.6 or V7.6.7. SaveFile writes its third,
    ''' initial-flow-check record for every value except V7.0.
    ''' </summary>
    Public CT1000Version As String     'CHECK CT1000 VERSION CT1000V70.BAS


    '========================================================================================
    Public Sub ClearParts()
        'init text to clear out old data
        Form1.txtTempComp.Text = ""
        ' Blanks the part-level text boxes. OpenFile calls this and ClearSys before loading, so if
        ' a read fails partway, the boxes not yet reached stay empty instead of showing the
        ' previous file's values.
        Form1.txtTimeBase.Text = ""
        Form1.txtZeroSel.Text = ""
        Form1.txtCompTime.Text = ""
        Form1.txtFillTime.Text = ""
        Form1.txtStabTime.Text = ""
        Form1.txtReadTime.Text = ""
        Form1.txtBlkTime.Text = ""
        Form1.txtCCTime.Text = ""
        Form1.txtFlowZero.Text = ""
        Form1.txtCompPos.Text = ""
        Form1.txtCompNeg.Text = ""
        Form1.txtLeakLimit.Text = ""
        Form1.txtCalLeak.Text = ""
        Form1.txtSlopeLimit.Text = ""
        Form1.txtNeglimit.Text = ""
        Form1.txtTempFactor.Text = ""
        Form1.txtFFPres.Text = ""
        Form1.txtBlkPres.Text = ""
        Form1.txtCCPres.Text = ""
        Form1.txtPresHiLim.Text = ""
        Form1.txtPresLowLim.Text = ""
        Form1.txtFlowFactor.Text = ""
        Form1.txtFCDelay.Text = ""
        Form1.txtGrossLimit.Text = ""
        Form1.txtPresDecay.Text = ""
        Form1.txtCustCode.Text = ""
        Form1.txtCalOffset.Text = ""
        Form1.txtInitLimit.Text = ""
        Form1.txtInitTime.Text = ""
    End Sub
    ''' <summary>
    ''' Blanks the system-level boxes. txtBaud and ExhaustOnFailTxt are not in this list, so they
    ''' keep their text until OpenFile assigns them.
    ''' </summary>
    Public Sub ClearSys()
        'init text to clear out old data
        Form1.txtSerial.Text = ""
        Form1.txtEPS.Text = ""
        Form1.txtDrnVlv.Text = ""
        Form1.txtOpenDrn.Text = ""
        Form1.txtDrnVlvDelay.Text = ""
        Form1.txtCalProtect.Text = ""
        Form1.txtAbortOP.Text = ""
        Form1.txtGPRDelay.Text = ""
        Form1.GPRelayOnTxt.Text = ""
        Form1.txtLCDDelay.Text = ""
        Form1.txtRS232.Text = ""
        Form1.txtFCDelayStat.Text = ""
        Form1.txtHFFillVlv.Text = ""
        Form1.txtPresEngUnits.Text = ""
        Form1.txtFlowEngUnits.Text = ""
        Form1.txtFlowNumDecimals.Text = ""
        Form1.txtPresNumDecimals.Text = ""
        Form1.txtSysZero.Text = ""
        Form1.txtNumLeakRdgs.Text = ""
        Form1.txtErrFlash.Text = ""
        Form1.txtRTCPrompt.Text = ""
        Form1.txtOptionCode.Text = ""
        Form1.txtOptSysZero.Text = ""
        Form1.txtOptTempComp.Text = ""
        Form1.txtModel.Text = ""
        Form1.txtDateCode.Text = ""
        Form1.txtCCooler.Text = ""
        Form1.txtBlock.Text = ""
        Form1.txtRefFailure.Text = ""
        Form1.txtTime.Text = ""
        Form1.txtInitFlowChk.Text = ""
    End Sub
    'Check sum to check error in modifying play
    Function CheckSum(ByRef check As String) As Short
        Dim chk As Object
        Dim i As Short
        chk = 1
        For i = 1 To Len(check)
            chk = chk + Asc(Mid(check, i, 1))
        Next
        CheckSum = chk
    End Function

    ''' <summary>
    ''' Left-pads s with zeros to slen characters and keeps a minus sign in front: Pad("5", 2) gives
    ''' "05" and Pad("-5", 3) gives "-05". A string already slen long or longer comes back
    ''' unchanged, because the loop count is zero or negative.
    ''' </summary>
    Function Pad(ByRef s As String, ByRef slen As Short) As String
        Dim pad_ct As Short, i As Short, signpos As Short
        Dim pads As String

        '   Check for Negative Values
        signpos = InStr(1, s, "-")
        If signpos = 0 Then
            '   Non Negative Values
            pad_ct = slen - Len(s)
            pads = s
            For i = 1 To pad_ct
                pads = "0" & pads
            Next i
        Else
            '   Negative Values
            s = Right(s, Len(s) - signpos)
            pad_ct = slen - Len(s) - 1
            pads = s
            For i = 1 To pad_ct
                pads = "0" & pads
            Next i
            pads = "-" & pads
        End If
        Pad = pads
    End Function
    'Converts Boolean variables into numeric setting equivalent
    Public Function GetSysValue(ByRef Item As Short) As String
        Dim d As String
        ' If a CSng conversion fails, Resume Next skips the assignment, so the return value stays
        ' unassigned and no error is raised.
        On Error Resume Next
        Select Case Item
            Case 0  'EPS
                ' Only the exact text OFF maps to 00000; any other text, including an empty box,
                ' gives 00001. Every two-state item below follows this rule, each with its own
                ' single text for the zero state.
                If Form1.txtEPS.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 1  'Drain Valve
                If Form1.txtDrnVlv.Text = "N OPEN" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 2  'Open Drain
                If Form1.txtOpenDrn.Text = "NO" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 3  'Cal Protect
                If Form1.txtCalProtect.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 4  'Abort Operation
                If Form1.txtAbortOP.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 5  'RS 232
                ' Passed through as typed, without padding to five digits.
                GetSysValue = Form1.txtRS232.Text
            Case 6  'Hi Flow Fill Vlv
                If Form1.txtHFFillVlv.Text = "OPEN" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 7  'Drain Vlv Delay
                If Form1.txtDrnVlvDelay.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    ' The box shows one decimal place and the value is sent in tenths, so 2.5
                    ' becomes 25. OpenFile applies the same factor of 10 when it sets the matching
                    ' scroll bar.
                    GetSysValue = CStr(CSng(Form1.txtDrnVlvDelay.Text) * 10)
                End If
            Case 8  'LCD Delay
                If Form1.txtLCDDelay.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = CStr(CSng(Form1.txtLCDDelay.Text) * 10)
                End If
            Case 9  'Green LED Delay
                If Form1.txtGPRDelay.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = CStr(CSng(Form1.txtGPRDelay.Text) * 10)
                End If
            Case 10  'Fast Fill Delay
                If Form1.txtFCDelayStat.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 11  'System zero
                GetSysValue = Form1.txtSysZero.Text
            Case 12  'Pressure engineering units
                If Form1.txtPresEngUnits.Text = "PSI" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 13  'Pressure decimal points
                GetSysValue = Form1.txtPresNumDecimals.Text
            Case 14  'Flow decimal points
                GetSysValue = Form1.txtFlowNumDecimals.Text
            Case 15  'Serial number
                GetSysValue = Form1.txtSerial.Text
            Case 16  'Number of Leak test readings
                GetSysValue = Form1.txtNumLeakRdgs.Text
            Case 17  'Flow eng units
                If Form1.txtFlowEngUnits.Text = "CCM" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 18  'Error Flash
                If Form1.txtErrFlash.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 19  'Year
                ' Reformatting to a fixed layout puts each field at a known offset: year at 1-4,
                ' month at 6-7, day at 9-10, hour at 12-13 and minute at 15-16.
                d = VB6.Format(Form1.txtTime.Text, "YYYY/MM/DD HH:MM")
                GetSysValue = Mid$(d, 1, 4)
            Case 20  'Month
                d = VB6.Format(Form1.txtTime.Text, "YYYY/MM/DD HH:MM")
                GetSysValue = Mid$(d, 6, 2)
            Case 21  'Day
                d = VB6.Format(Form1.txtTime.Text, "YYYY/MM/DD HH:MM")
                GetSysValue = Mid$(d, 9, 2)
            Case 22  'Hour
                d = VB6.Format(Form1.txtTime.Text, "YYYY/MM/DD HH:MM")
                GetSysValue = Mid$(d, 12, 2)
            Case 23  'Minutes
                d = VB6.Format(Form1.txtTime.Text, "YYYY/MM/DD HH:MM")
                GetSysValue = Mid$(d, 15, 2)
            Case 24  'Prompt For Enhanced RTC
                If Form1.txtRTCPrompt.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 25  'Initial Flow Check
                If Form1.txtInitFlowChk.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 26  'Exhaust On Failure
                If Form1.ExhaustOnFailTxt.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    GetSysValue = "00001"
                End If
            Case 27  'Baud Rate
                'VERSION CHECK only for version 7.6.7 or later
                GetSysValue = Form1.txtBaud.Text
                ' Each Case compares against a number, so the box text is converted for the
                ' comparison: 9600 gives 1, 19200 gives 2, 57600 gives 3, 115200 gives 4, and any
                ' other number gives 1.
                Select Case GetSysValue
                    Case 9600
                        GetSysValue = "1"
                    Case 19200
                        GetSysValue = "2"
                    Case 57600
                        GetSysValue = "3"
                    Case 115200
                        GetSysValue = "4"
                    Case Else
                        GetSysValue = "1" ' DEFAULT BAUD RATE = 9600
                End Select
            Case 28  'Green LED(GPR/GPI Light) Delay
                'VERSION CHECK only for version 7.3R or later
                If Form1.GPRelayOnTxt.Text = "OFF" Then
                    GetSysValue = "00000"
                Else
                    ' Uses the same tenths scaling as items 7 to 9; OpenFile reverses it when it
                    ' fills GPRelayOnHSB.
                    GetSysValue = CStr(CSng(Form1.GPRelayOnTxt.Text) * 10)
                End If
            Case Else
                GetSysValue = ""
        End Select
    End Function
    '-------------------------------------------
    'Converts Boolean variables into numeric setting equivalent
    Public Function GetPartValue(ByRef Item As Short) As String
        On Error Resume Next
        Select Case Item
            Case 0  'Temp comp
                If Form1.txtTempComp.Text = "OFF" Then
                    GetPartValue = "00000"
                Else
                    GetPartValue = "00001"
                End If
            Case 1  'Time Base
                If Form1.txtTimeBase.Text = "1 SEC" Then
                    GetPartValue = "00000"
                Else
                    GetPartValue = "00001"
                End If
            Case 2  'Zero select
                ' Three states: CAL gives 00000, STAB gives 00001 and any other text gives 00002.
                ' OpenFile uses the same split to choose optZSCal, optZSStab or optZSOffset.
                If Form1.txtZeroSel.Text = "CAL" Then
                    GetPartValue = "00000"
                Else
                    If Form1.txtZeroSel.Text = "STAB" Then
                        GetPartValue = "00001"
                    Else
                        GetPartValue = "00002"
                    End If
                End If
            Case 3  'Comp time
                If Form1.txtTimeBase.Text = "1 SEC" Then
                    GetPartValue = Form1.txtCompTime.Text
                Else
                    GetPartValue = CStr(CSng(Form1.txtCompTime.Text) * 10)
                End If
            Case 4  'Fill time
                If Form1.txtTimeBase.Text = "1 SEC" Then
                    GetPartValue = Form1.txtFillTime.Text
                Else
                    GetPartValue = CStr(CSng(Form1.txtFillTime.Text) * 10)
                End If
            Case 5  'Stab time
                If Form1.txtTimeBase.Text = "1 SEC" Then
                    GetPartValue = Form1.txtStabTime.Text
                Else
                    GetPartValue = CStr(CSng(Form1.txtStabTime.Text) * 10)
                End If
            Case 6  'Read time
                If Form1.txtTimeBase.Text = "1 SEC" Then
                    GetPartValue = Form1.txtReadTime.Text
                Else
                    GetPartValue = CStr(CSng(Form1.txtReadTime.Text) * 10)
                End If
            Case 7  'Blk time
                If Form1.txtTimeBase.Text = "1 SEC" Then
                    GetPartValue = Form1.txtBlkTime.Text
                Else
                    GetPartValue = CStr(CSng(Form1.txtBlkTime.Text) * 10)
                End If
            Case 8  'CC time
                If Form1.txtTimeBase.Text = "1 SEC" Then
                    GetPartValue = Form1.txtCCTime.Text
                Else
                    GetPartValue = CStr(CSng(Form1.txtCCTime.Text) * 10)
                End If
            Case 9  'Flow zero
                GetPartValue = Form1.txtFlowZero.Text
            Case 10  'Cal leak max
                GetPartValue = Form1.txtCompPos.Text
            Case 11  'Cal leak min
                GetPartValue = Form1.txtCompNeg.Text
            Case 12  'Leak limit
                GetPartValue = Form1.txtLeakLimit.Text
            Case 13  'Cal leak
                GetPartValue = Form1.txtCalLeak.Text
            Case 14  'Slope limit
                GetPartValue = Form1.txtSlopeLimit.Text
            Case 15  'Neg limit
                GetPartValue = Form1.txtNeglimit.Text
            Case 16  'Temp factor
                GetPartValue = Form1.txtTempFactor.Text
            Case 17  'Fast fill pressure
                GetPartValue = Form1.txtFFPres.Text
            Case 18  'BLk pressure
                GetPartValue = Form1.txtBlkPres.Text
            Case 19  'CC pressure
                GetPartValue = Form1.txtCCPres.Text
            Case 20  'High pres lmt
                GetPartValue = Form1.txtPresHiLim.Text
            Case 21  'Low pres lmt
                GetPartValue = Form1.txtPresLowLim.Text
            Case 22  'Flow factor
                GetPartValue = Form1.txtFlowFactor.Text
            Case 23  'FC delay
                ' OFF is tested before the time base, so it gives 00000 on either base.
                If Form1.txtFCDelay.Text = "OFF" Then
                    GetPartValue = "00000"
                Else
                    If Form1.txtTimeBase.Text = "1 SEC" Then
                        GetPartValue = Form1.txtFCDelay.Text
                    Else
                        GetPartValue = CStr(CSng(Form1.txtFCDelay.Text) * 10)
                    End If
                End If
            Case 24  'Gross limit
                GetPartValue = Form1.txtGrossLimit.Text
            Case 25  'Pres decay
                GetPartValue = Form1.txtPresDecay.Text
            Case 26  'Customer code
                GetPartValue = Form1.txtCustCode.Text
            Case 27  'Cal offset
                GetPartValue = Form1.txtCalOffset.Text
            Case 28  'Initial Flow Limit
                'VERSION CHECK only for version V7.6 or later
                GetPartValue = Form1.txtInitLimit.Text
            ' Uses the same time-base scaling as items 3 to 8.
            Case 29  'Initial check time
                'VERSION CHECK only for version V7.6 or later
                If Form1.txtTimeBase.Text = "1 SEC" Then
                    GetPartValue = Form1.txtInitTime.Text
                Else
                    GetPartValue = CStr(CSng(Form1.txtInitTime.Text) * 10)
                End If
            Case Else
                GetPartValue = ""
        End Select
    End Function

    ''' <summary>
    ''' Decodes an option code. Character 1 picks the model, characters 2-5 are shown as the date
    ''' code, and everything from character 6 on is read as hexadecimal and split into five flag
    ''' bits, lowest bit first. Each bit sets both a global Op flag and its ON/OFF text box.
    ''' </summary>
    Public Function SetOptions(ByRef OptionCode As String)
        Dim scriptcode As Short
        Dim scriptcodenum As Short
        Dim optcode As String

        On Error Resume Next
        'strip out p/n
        optcode = Mid(OptionCode, 1, 1)
        'Convert code to hex
        scriptcodenum = Val("&H" & Mid(OptionCode, 6, Len(OptionCode) - 5))
        'Assign values to options
        If optcode = "S" Then
            opModel = "STD"
        ElseIf optcode = "Q" Then
            opModel = "QTK"
        ElseIf optcode = "H" Then
            opModel = "HFL"
        ElseIf optcode = "V" Then
            opModel = "VAC"
            ' Only the V model changes this frame caption; the other branches leave it as it is.
            Form1.Frame36.Text = "Pressure Set Point"
        Else
            opModel = "???"
        End If
        Form1.txtModel.Text = opModel

        Form1.txtDateCode.Text = Mid(OptionCode, 2, 4)
        'Assign Temp comp
        scriptcode = CShort(scriptcodenum Mod 2)
        If scriptcode = 1 Then
            OpTempComp = True
        Else
            OpTempComp = False
        End If
        If OpTempComp = True Then
            Form1.txtOptTempComp.Text = "ON"
        Else
            Form1.txtOptTempComp.Text = "OFF"
        End If

        scriptcodenum = scriptcodenum \ 2
        'Assign Ref Failure
        scriptcode = CShort(scriptcodenum Mod 2)
        If scriptcode = 1 Then
            OpRefFailure = True
        Else
            OpRefFailure = False
        End If

        If OpRefFailure = True Then
            Form1.txtRefFailure.Text = "ON"
        Else
            Form1.txtRefFailure.Text = "OFF"
        End If

        scriptcodenum = scriptcodenum \ 2
        'Assign Sys Zero
        scriptcode = CShort(scriptcodenum Mod 2)
        If scriptcode = 1 Then
            OpSysZero = True
        Else
            OpSysZero = False
        End If

        If OpSysZero = True Then
            Form1.txtOptSysZero.Text = "ON"
        Else
            Form1.txtOptSysZero.Text = "OFF"
        End If

        scriptcodenum = scriptcodenum \ 2
        'Assign Cold Cranking
        scriptcode = CShort(scriptcodenum Mod 2)
        If scriptcode = 1 Then
            OpCCooler = True
        Else
            OpCCooler = False
        End If

        If OpCCooler = True Then
            Form1.txtCCooler.Text = "ON"
        Else
            Form1.txtCCooler.Text = "OFF"
        End If

        ' The fifth bit (value 16) drives OpBlock; higher bits are never examined.
        scriptcodenum = scriptcodenum \ 2
        scriptcode = CShort(scriptcodenum Mod 2)
        If scriptcode = 1 Then
            OpBlock = True
        Else
            OpBlock = False
        End If

        If OpBlock = True Then
            Form1.txtBlock.Text = "ON"
        Else
            Form1.txtBlock.Text = "OFF"
        End If

    End Function

    ''' <summary>
    ''' Builds the name from the selected part, the serial number and today's date. Part 03 and
    ''' serial 1234 give CT1000_03_1234_, then the DDMMMYY date, then .CT. If either box is empty,
    ''' it returns an empty string.
    ''' </summary>
    Public Function MakeFileName() As String
        If Form1.cmbParts.Text = "" Or Form1.txtSerial.Text = "" Then
            MakeFileName = ""
        Else
            MakeFileName = "CT1000_" & Form1.cmbParts.Text & "_" & Form1.txtSerial.Text & "_" & VB6.Format(Now, "DDMMMYY") & ".CT"
        End If
    End Function
    ''' <summary>
    ''' Writes three comma-delimited lines: 26 system fields, then 29 part fields, then the three
    ''' initial-flow-check fields unless CT1000Version is V7.0. OpenFile reads fields back by
    ''' position, so any change to the order or count here must be matched there.
    ''' </summary>
    Public Function SaveFile(ByRef FileName As String)
        Dim fileindex As Short

        On Error GoTo SaveError
        'Find available file index
        fileindex = FreeFile
        'Open file for write access
        FileOpen(fileindex, FileName, OpenMode.Output)
        'Write out text variables
        WriteLine(fileindex, Form1.txtSerial.Text, Form1.txtEPS.Text, Form1.txtDrnVlv.Text, _
        Form1.txtOpenDrn.Text, Form1.txtDrnVlvDelay.Text, Form1.txtCalProtect.Text, Form1.txtLCDDelay.Text, _
        Form1.txtAbortOP.Text, Form1.txtGPRDelay.Text, Form1.txtSysZero.Text, Form1.txtRS232.Text, Form1.txtFCDelayStat.Text, _
        Form1.txtHFFillVlv.Text, Form1.txtPresEngUnits.Text, Form1.txtPresNumDecimals.Text, Form1.txtFlowEngUnits.Text, _
        Form1.txtFlowNumDecimals.Text, Form1.txtNumLeakRdgs.Text, Form1.txtErrFlash.Text, _
        Form1.txtRTCPrompt.Text, Form1.txtInitFlowChk.Text, Form1.ExhaustOnFailTxt.Text, Form1.txtBaud.Text, _
        Form1.GPRelayOnTxt.Text, Form1.txtOptionCode.Text, Form1.txtTime.Text)
        'Write out parts maintenance data
        WriteLine(fileindex, Form1.cmbParts.Text, Form1.txtTimeBase.Text, Form1.txtCompTime.Text, _
        Form1.txtCompPos.Text, Form1.txtCompNeg.Text, Form1.txtTempFactor.Text, Form1.txtTempComp.Text, _
        Form1.txtFillTime.Text, Form1.txtFFPres.Text, Form1.txtStabTime.Text, Form1.txtReadTime.Text, _
        Form1.txtFCDelay.Text, Form1.txtLeakLimit.Text, Form1.txtGrossLimit.Text, Form1.txtCalLeak.Text, _
        Form1.txtZeroSel.Text, Form1.txtSlopeLimit.Text, Form1.txtNeglimit.Text, Form1.txtPresHiLim.Text, _
        Form1.txtPresLowLim.Text, Form1.txtBlkTime.Text, Form1.txtBlkPres.Text, Form1.txtCCTime.Text, _
        Form1.txtCCPres.Text, Form1.txtFlowZero.Text, Form1.txtFlowFactor.Text, Form1.txtPresDecay.Text, _
        Form1.txtCustCode.Text, Form1.txtCalOffset.Text)
        'Write out initial flow check data
        '"V7.0" have not "Initial Flow Check", "Initial Flow Limit", and "Initial Check Time".
        If (CT1000Version <> "V7.0") Then
            ' Leaving out this record is what makes a file look like V7.2 or earlier to OpenFile,
            ' which then reaches end of file when it tries to read it.
            WriteLine(fileindex, Form1.txtInitFlowChk.Text, Form1.txtInitLimit.Text, _
            Form1.txtInitTime.Text)
        End If
        FileClose(fileindex)
        Exit Function
SaveError:
        ' Records written before the failure may remain in the file; the failure is reported only
        ' through a message box and the status bar text.
        FileClose(fileindex)
        MsgBox("Error writing file")
        Form1.StatusBar1.Items(1).Text = "File Error"
        Exit Function
    End Function

    ''' <summary>
    ''' Reverses SaveFile. It clears the form, reads the system record, decodes the option code,
    ''' then reads the part record and scales each value into its scroll bar. The initial-flow-check
    ''' record is read under a separate error handler, so a file without it can be converted instead
    ''' of rejected.
    ''' </summary>
    Public Function OpenFile(ByRef FileName As String)
        Dim fileindex As Short
        ' Holds 29 slots (0 to 28), the size of the part record; the system record reuses the
        ' first 26.
        Dim FILE_DATA(28) As String
        Dim choice As String
        'UPDATE FOR V7.3: REMOVED TWO NULL STRINGS IN SYSTEM DATA
        'LINE (IFC AND BAUD)

        On Error GoTo OpenError
        'Clear all our text boxes
        ClearParts()
        ClearSys()

        'Find available file index
        fileindex = FreeFile()
        'Open file for read access
        FileOpen(fileindex, FileName, OpenMode.Input)
        'Get version 7.3 or later system text variables
        Input(fileindex, FILE_DATA(0))
        Input(fileindex, FILE_DATA(1))
        Input(fileindex, FILE_DATA(2))
        Input(fileindex, FILE_DATA(3))
        Input(fileindex, FILE_DATA(4))
        Input(fileindex, FILE_DATA(5))
        Input(fileindex, FILE_DATA(6))
        Input(fileindex, FILE_DATA(7))
        Input(fileindex, FILE_DATA(8))
        Input(fileindex, FILE_DATA(9))
        Input(fileindex, FILE_DATA(10))
        Input(fileindex, FILE_DATA(11))
        Input(fileindex, FILE_DATA(12))
        Input(fileindex, FILE_DATA(13))
        Input(fileindex, FILE_DATA(14))
        Input(fileindex, FILE_DATA(15))
        Input(fileindex, FILE_DATA(16))
        Input(fileindex, FILE_DATA(17))
        Input(fileindex, FILE_DATA(18))
        Input(fileindex, FILE_DATA(19))
        Input(fileindex, FILE_DATA(20))
        Input(fileindex, FILE_DATA(21))
        Input(fileindex, FILE_DATA(22))
        Input(fileindex, FILE_DATA(23))
        Input(fileindex, FILE_DATA(24))
        Input(fileindex, FILE_DATA(25))
        Form1.txtSerial.Text = FILE_DATA(0)
        ' The scroll bar takes the integer value of the serial; non-numeric text raises an error
        ' and sends control to OpenError.
        Form1.scrSerial.Value = CInt(FILE_DATA(0))
        Form1.txtEPS.Text = FILE_DATA(1)
        If FILE_DATA(1) = "OFF" Then
            Form1.optEPSOff.Checked = True
        Else
            Form1.optEPSOn.Checked = True
        End If
        Form1.txtDrnVlv.Text = FILE_DATA(2)
        If FILE_DATA(2) = "N OPEN" Then
            Form1.optDVNOpen.Checked = True
        Else
            Form1.optDVNClosed.Checked = True
        End If
        Form1.txtOpenDrn.Text = FILE_DATA(3)
        If FILE_DATA(3) = "NO" Then
            Form1.optODNo.Checked = True
        Else
            Form1.optODYes.Checked = True
        End If
        Form1.txtDrnVlvDelay.Text = FILE_DATA(4)
        If FILE_DATA(4) = "OFF" Then
            Form1.scrDrnVlvDelay.Value = 0
        Else
            ' The scroll bar holds the delay in tenths, so 2.5 sets it to 25, and OFF sets it to
            ' 0.
            Form1.scrDrnVlvDelay.Value = CSng(FILE_DATA(4)) * 10
        End If
        Form1.txtCalProtect.Text = FILE_DATA(5)
        If FILE_DATA(5) = "OFF" Then
            Form1.optCPOff.Checked = True
        Else
            Form1.optCPOn.Checked = True
        End If
        Form1.txtLCDDelay.Text = FILE_DATA(6)
        If FILE_DATA(6) = "OFF" Then
            Form1.scrLCDDelay.Value = 0
        Else
            Form1.scrLCDDelay.Value = CSng(FILE_DATA(6)) * 10
        End If
        Form1.txtAbortOP.Text = FILE_DATA(7)
        If FILE_DATA(7) = "OFF" Then
            Form1.optAOOff.Checked = True
        Else
            Form1.optAOOn.Checked = True
        End If
        Form1.txtGPRDelay.Text = FILE_DATA(8)
        If FILE_DATA(8) = "OFF" Then
            Form1.scrGPRDelay.Value = 0
        Else
            Form1.scrGPRDelay.Value = CSng(FILE_DATA(8)) * 10
        End If
        Form1.txtSysZero.Text = FILE_DATA(9)
        Form1.scrSysZero.Value = CInt(FILE_DATA(9))
        Form1.txtRS232.Text = FILE_DATA(10)
        ' The RS232 bar and the two decimal-count bars are also scaled by 10, so 2 decimals set
        ' the bar to 20.
        Form1.scrRS232.Value = CShort(FILE_DATA(10)) * 10
        Form1.txtFCDelayStat.Text = FILE_DATA(11)
        If FILE_DATA(11) = "OFF" Then
            Form1.optFCOff.Checked = True
        Else
            Form1.optFCOn.Checked = True
        End If
        Form1.txtHFFillVlv.Text = FILE_DATA(12)
        If FILE_DATA(12) = "OPEN" Then
            Form1.optFVOpen.Checked = True
        Else
            Form1.optFVClosed.Checked = True
        End If
        Form1.txtPresEngUnits.Text = FILE_DATA(13)
        If FILE_DATA(13) = "PSI" Then
            Form1.optPresPSI.Checked = True
        Else
            Form1.optPresKPA.Checked = True
        End If
        Form1.txtPresNumDecimals.Text = FILE_DATA(14)
        Form1.scrPresNumDecimals.Value = CShort(FILE_DATA(14)) * 10
        Form1.txtFlowEngUnits.Text = FILE_DATA(15)
        If FILE_DATA(15) = "CCM" Then
            Form1.optFlowCCM.Checked = True
        Else
            Form1.optFlowLPM.Checked = True
        End If
        Form1.txtFlowNumDecimals.Text = FILE_DATA(16)
        Form1.scrFlowNumDecimals.Value = CShort(FILE_DATA(16)) * 10
        Form1.txtNumLeakRdgs.Text = FILE_DATA(17)
        Form1.scrNumLeakRdgs.Value = CInt(FILE_DATA(17))
        Form1.txtErrFlash.Text = FILE_DATA(18)
        If FILE_DATA(18) = "OFF" Then
            Form1.optErrFlashOff.Checked = True
        Else
            Form1.optErrFlashOn.Checked = True
        End If
        Form1.txtRTCPrompt.Text = FILE_DATA(19)
        If FILE_DATA(19) = "OFF" Then
            Form1.optRTCPromptOFF.Checked = True
        Else
            Form1.optRTCPromptON.Checked = True
        End If
        Form1.txtInitFlowChk.Text = FILE_DATA(20)
        If FILE_DATA(20) = "OFF" Then
            Form1.optIFCOff.Checked = True
        Else
            Form1.optIFCOn.Checked = True
        End If
        Form1.ExhaustOnFailTxt.Text = FILE_DATA(21)
        If FILE_DATA(21) = "OFF" Then
            Form1.ExhaustOnFailOffRadio.Checked = True
        Else
            Form1.ExhaustOnFailOnRadio.Checked = True
        End If
        Form1.txtBaud.Text = FILE_DATA(22)
        ' Compared as a number; a baud value other than the four listed leaves scrBaud unchanged.
        If FILE_DATA(22) = 9600 Then
            Form1.scrBaud.Value = 1
        ElseIf FILE_DATA(22) = 19200 Then
            Form1.scrBaud.Value = 2
        ElseIf FILE_DATA(22) = 57600 Then
            Form1.scrBaud.Value = 3
        ElseIf FILE_DATA(22) = 115200 Then
            Form1.scrBaud.Value = 4
        End If
        'Get Green LED light delay value
        Form1.GPRelayOnTxt.Text = FILE_DATA(23)
        If FILE_DATA(23) = "OFF" Then
            Form1.GPRelayOnHSB.Value = 0
        Else
            Form1.GPRelayOnHSB.Value = CSng(FILE_DATA(23)) * 10
        End If

        Form1.txtOptionCode.Text = FILE_DATA(24)
        'we leave option code "as is since it's tied to PROM chip
        Form1.txtTime.Text = FILE_DATA(25)
        ' Decoding here refills opModel, the Op flags and their text boxes, which ClearSys
        ' blanked.
        SetOptions(Form1.txtOptionCode.Text)
        'Read in parts maintenance pressure data
        'Set global variables
        NumFlowDP = Form1.txtFlowNumDecimals.Text
        NumPresDP = Form1.txtPresNumDecimals.Text
        'Read in parts data
        Input(fileindex, FILE_DATA(0))
        Input(fileindex, FILE_DATA(1))
        Input(fileindex, FILE_DATA(2))
        Input(fileindex, FILE_DATA(3))
        Input(fileindex, FILE_DATA(4))
        Input(fileindex, FILE_DATA(5))
        Input(fileindex, FILE_DATA(6))
        Input(fileindex, FILE_DATA(7))
        Input(fileindex, FILE_DATA(8))
        Input(fileindex, FILE_DATA(9))
        Input(fileindex, FILE_DATA(10))
        Input(fileindex, FILE_DATA(11))
        Input(fileindex, FILE_DATA(12))
        Input(fileindex, FILE_DATA(13))
        Input(fileindex, FILE_DATA(14))
        Input(fileindex, FILE_DATA(15))
        Input(fileindex, FILE_DATA(16))
        Input(fileindex, FILE_DATA(17))
        Input(fileindex, FILE_DATA(18))
        Input(fileindex, FILE_DATA(19))
        Input(fileindex, FILE_DATA(20))
        Input(fileindex, FILE_DATA(21))
        Input(fileindex, FILE_DATA(22))
        Input(fileindex, FILE_DATA(23))
        Input(fileindex, FILE_DATA(24))
        Input(fileindex, FILE_DATA(25))
        Input(fileindex, FILE_DATA(26))
        Input(fileindex, FILE_DATA(27))
        Input(fileindex, FILE_DATA(28))
        ' Part numbers are padded to two digits, so "3" is listed and selected as "03"; Add2Combo
        ' skips it if it is already listed.
        Add2Combo(Pad(FILE_DATA(0), 2))
        Form1.cmbParts.Text = Pad(FILE_DATA(0), 2)
        Form1.txtTimeBase.Text = FILE_DATA(1)
        If FILE_DATA(1) = "1 SEC" Then
            Form1.optTBSlow.Checked = True
        Else
            Form1.optTBFast.Checked = True
        End If
        Form1.txtCompTime.Text = FILE_DATA(2)
        ' Time fields follow the time base in FILE_DATA(1): whole units on the "1 SEC" base and
        ' tenths otherwise. On the other base, 1.5 sets the bar to 15.
        If FILE_DATA(1) = "1 SEC" Then
            Form1.scrCompTime.Value = CInt(FILE_DATA(2))
        Else
            Form1.scrCompTime.Value = CSng(FILE_DATA(2)) * 10
        End If
        ' Fields are assigned in a different order from their positions in the record; the array
        ' index, not the order of these lines, ties each box to SaveFile's layout.
        Form1.txtTempFactor.Text = FILE_DATA(5)
        Form1.scrTempFactor.Value = CShort(CSng(FILE_DATA(5)) * 10)
        ' Flow zero, pressure decay and cal offset go straight to their bars through CInt, while
        ' the temp and flow factors are multiplied by 10 first.
        Form1.txtFlowZero.Text = FILE_DATA(24)
        Form1.scrFlowZero.Value = CInt(FILE_DATA(24))
        Form1.txtFlowFactor.Text = FILE_DATA(25)
        Form1.scrFlowFactor.Value = CShort(CSng(FILE_DATA(25)) * 10)
        Form1.txtCompPos.Text = FILE_DATA(3)
        Form1.scrCompPos.Value = CShort(CSng(FILE_DATA(3)) * (10 ^ NumFlowDP))
        Form1.txtCompNeg.Text = FILE_DATA(4)
        Form1.scrCompNeg.Value = CShort(CSng(FILE_DATA(4)) * (10 ^ NumFlowDP))

        Form1.txtTempComp.Text = FILE_DATA(6)
        If FILE_DATA(6) = "OFF" Then
            Form1.optTCOff.Checked = True
        Else
            Form1.optTCOn.Checked = True
        End If
        Form1.txtFillTime.Text = FILE_DATA(7)
        If FILE_DATA(1) = "1 SEC" Then
            Form1.scrFillTime.Value = CInt(FILE_DATA(7))
        Else
            Form1.scrFillTime.Value = CSng(FILE_DATA(7)) * 10
        End If
        Form1.txtFFPres.Text = FILE_DATA(8)
        Form1.scrFFPres.Value = CShort(CSng(FILE_DATA(8)) * (10 ^ NumPresDP))
        Form1.txtStabTime.Text = FILE_DATA(9)
        If FILE_DATA(1) = "1 SEC" Then
            Form1.scrStabTime.Value = CInt(FILE_DATA(9))
        Else
            Form1.scrStabTime.Value = CSng(FILE_DATA(9)) * 10
        End If
        Form1.txtReadTime.Text = FILE_DATA(10)
        If FILE_DATA(1) = "1 SEC" Then
            Form1.scrReadTime.Value = CInt(FILE_DATA(10))
        Else
            Form1.scrReadTime.Value = CSng(FILE_DATA(10)) * 10
        End If
        'Following 3 operations should be done when the version of CT1000 is V7.3R or later.
        Form1.txtFCDelay.Text = FILE_DATA(11)
        If Form1.txtTimeBase.Text = "1 SEC" Then
            If FILE_DATA(11) = "OFF" Then
                ' OFF is stored as one step below the minimum delay for the current time base,
                ' which gives 0 on the "1 SEC" base and 9 on the other base.
                Form1.scrFCDelay.Value = MINFCDELAY_S - 1
            Else
                Form1.scrFCDelay.Value = CInt(FILE_DATA(11))
            End If
        Else
            If FILE_DATA(11) = "OFF" Then
                Form1.scrFCDelay.Value = MINFCDELAY_F - 1
            Else
                Form1.scrFCDelay.Value = CSng(FILE_DATA(11)) * 10
            End If
        End If
        Form1.txtLeakLimit.Text = FILE_DATA(12)
        Form1.scrLeakLimit.Value = CShort(CSng(FILE_DATA(12)) * (10 ^ NumFlowDP))
        Form1.txtGrossLimit.Text = FILE_DATA(13)
        Form1.scrGrossLimit.Value = CShort(CSng(FILE_DATA(13)) * (10 ^ NumFlowDP))
        Form1.txtCalLeak.Text = FILE_DATA(14)
        Form1.scrCalLeak.Value = CShort(CSng(FILE_DATA(14)) * (10 ^ NumFlowDP))
        Form1.txtZeroSel.Text = FILE_DATA(15)
        If FILE_DATA(15) = "CAL" Then
            Form1.optZSCal.Checked = True
        Else
            If FILE_DATA(15) = "STAB" Then
                Form1.optZSStab.Checked = True
            Else
                Form1.optZSOffset.Checked = True
            End If
        End If
        Form1.txtSlopeLimit.Text = FILE_DATA(16)
        Form1.scrSlopeLimit.Value = CShort(CSng(FILE_DATA(16)) * (10 ^ NumFlowDP))
        Form1.txtNeglimit.Text = FILE_DATA(17)
        Form1.scrNegLimit.Value = CShort(CSng(FILE_DATA(17)) * (10 ^ NumFlowDP))
        Form1.txtPresHiLim.Text = FILE_DATA(18)
        Form1.scrPresHiLim.Value = CShort(CSng(FILE_DATA(18)) * (10 ^ NumPresDP))
        Form1.txtPresLowLim.Text = FILE_DATA(19)
        Form1.scrPresLowLim.Value = CShort(CSng(FILE_DATA(19)) * (10 ^ NumPresDP))
        Form1.txtBlkTime.Text = FILE_DATA(20)
        If FILE_DATA(1) = "1 SEC" Then
            Form1.scrBlkTime.Value = CInt(FILE_DATA(20))
        Else
            Form1.scrBlkTime.Value = CSng(FILE_DATA(20)) * 10
        End If
        Form1.txtBlkPres.Text = FILE_DATA(21)
        Form1.scrBlkPres.Value = CShort(CSng(FILE_DATA(21)) * (10 ^ NumPresDP))
        Form1.txtCCTime.Text = FILE_DATA(22)
        If FILE_DATA(1) = "1 SEC" Then
            Form1.scrCCTime.Value = CInt(FILE_DATA(22))
        Else
            Form1.scrCCTime.Value = CSng(FILE_DATA(22)) * 10
        End If
        Form1.txtCCPres.Text = FILE_DATA(23)
        Form1.scrCCPres.Value = CShort(CSng(FILE_DATA(23)) * (10 ^ NumPresDP))
        Form1.txtPresDecay.Text = FILE_DATA(26)
        Form1.scrPresDecay.Value = CInt(FILE_DATA(26))
        Form1.txtCustCode.Text = FILE_DATA(27)
        Form1.txtCalOffset.Text = FILE_DATA(28)
        Form1.scrCalOffset.Value = CInt(FILE_DATA(28))
        ' After both records load, this enables the save menus, the first two toolbar items, the
        ' download and upload commands, and the second tab page.
        Form1.mnuSave.Enabled = True
        Form1.Toolbar1.Items(1).Enabled = True
        Form1.mnuSaveAs.Enabled = True
        Form1.Toolbar1.Items(2).Enabled = True
        Form1.cmdSDDnLoad.Enabled = True
        Form1.cmdPartUpload.Enabled = True
        Form1.cmdPartDnload.Enabled = True
        Form1.SSTab1.TabPages.Item(1).Enabled = True

        'Presume the version 7.3 or later.
        On Error GoTo CONVERTDAT
        ' The version is set to V7.3 before the attempt, so a file that does contain the third
        ' record always loads as V7.3, whatever version was selected before.
        SetVersion("V7.3")
        ' If the file ends before this record, Input raises error 62 (input past end of file), and
        ' the CONVERTDAT handler supplies default values.
        Input(fileindex, FILE_DATA(0))
        Input(fileindex, FILE_DATA(1))
        Input(fileindex, FILE_DATA(2))
' Both the normal path and the CONVERTDAT resume arrive here, so the three initial-flow-check
' controls are filled the same way from real or default values.
IFCDATA:
        Form1.txtInitFlowChk.Text = FILE_DATA(0)
        If FILE_DATA(0) = "OFF" Then
            Form1.optIFCOff.Checked = True
        Else
            Form1.optIFCOn.Checked = True
        End If
        Form1.txtInitLimit.Text = FILE_DATA(1)
        ' Scaled by the flow decimal count like the other flow limits; the default of 0 sets the
        ' bar to 0.
        Form1.scrInitLimit.Value = CShort(CSng(FILE_DATA(1)) * (10 ^ NumFlowDP))
        Form1.txtInitTime.Text = FILE_DATA(2)
        If Form1.txtTimeBase.Text = "1 SEC" Then
            Form1.scrInitTime.Value = CInt(FILE_DATA(2))
        Else
            Form1.scrInitTime.Value = CSng(FILE_DATA(2)) * 10
        End If

        FileClose(fileindex)
        Exit Function

OpenError:
        FileClose(fileindex)
        MsgBox("Error reading file(" & Err.Description & ")")
        Form1.StatusBar1.Items(1).Text = "File Error"
        Exit Function

CONVERTDAT:
        ' Only end of file (error 62) is treated as an older file. Any other error in the third
        ' record closes the file and reports it without resuming.
        Select Case Err().Number
            Case 62
                choice = MsgBox("The data in this file is for CT1000 V7.2 " _
                                & "or earlier." & Chr(13) & "Do you want to convert the data format to " & _
                                "CT1000 V7.3 or later?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, _
                                "Convert Data Format?")
                ' Yes keeps the V7.3 layout, so a later save writes the third record. No selects
                ' V7.0, which disables the initial-flow-check controls and makes SaveFile leave
                ' that record out.
                If choice = CStr(MsgBoxResult.Yes) Then
                    SetVersion("V7.3")
                Else
                    SetVersion("V7.0")
                End If
                '"V7.0" data is added by the default value.
                FILE_DATA(0) = "OFF"
                FILE_DATA(1) = "0"
                FILE_DATA(2) = "0"
                ' Past the three reads, so the question is asked once.
                Resume IFCDATA
            Case Else
                FileClose(fileindex)
                MsgBox("Error reading file")
                Form1.StatusBar1.Items(1).Text = "File Error"
        End Select
    End Function
    'Add item to drop down combo on whatever tab is selected
    Public Sub Add2Combo(ByRef s As String)
        ' Returns early if an item already equals s; otherwise it adds s padded to two digits. The
        ' match uses s as passed while the added item is padded, and OpenFile passes an already
        ' padded string so the two agree.
        Dim i As Short
        For i = 0 To Form1.cmbParts.Items.Count - 1
            If VB6.GetItemString(Form1.cmbParts, i) = s Then Exit Sub
        Next
        Form1.cmbParts.Items.Add(Pad(s, 2))
    End Sub
    'Remove item form drop down combo on selected tab
    Public Sub RemFromCombo(ByRef s As String)
        ' Removes only the first item whose text equals s exactly, then stops; if no item matches,
        ' the list is unchanged.
        Dim i As Short
        For i = 0 To Form1.cmbParts.Items.Count - 1
            If VB6.GetItemString(Form1.cmbParts, i) = s Then
                Form1.cmbParts.Items.RemoveAt(i)
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Stores SelectedCommPort as the only field of LKPARAMS.DAT in the application directory,
    ''' replacing any earlier contents; ReadAppParams reads it back.
    ''' </summary>
    Public Function SaveAppParams()
        Dim fileindex As Short
        Dim filename As String
        Dim FILE_DATA(0) As String

        On Error GoTo SaveAppError
        'Find available file index
        filename = My.Application.Info.DirectoryPath & "\LKPARAMS.DAT"
        fileindex = FreeFile()

        'Open file for write access
        FileOpen(fileindex, filename, OpenMode.Output)

        ' The Short is converted to text in a string slot, so WriteLine stores it as a quoted
        ' field.
        FILE_DATA(0) = SelectedCommPort
        WriteLine(fileindex, FILE_DATA(0))

        FileClose(fileindex)
        Exit Function

SaveAppError:
        FileClose(fileindex)
        MsgBox("Error writing application file")
        Form1.StatusBar1.Items(1).Text = "File Error"
        Exit Function
    End Function
    ''' <summary>
    ''' Reads the first field of LKPARAMS.DAT into SelectedCommPort. Any failure reaches
    ''' OpenAppError, which sets port 1 without showing a message.
    ''' </summary>
    Public Function ReadAppParams()
        Dim fileindex As Short, filename As String
        Dim FILE_DATA(1) As String

        On Error GoTo OpenAppError

        'Find available file index
        filename = My.Application.Info.DirectoryPath & "\LKPARAMS.DAT"
        fileindex = FreeFile()

        'Open file for read access
        FileOpen(fileindex, filename, OpenMode.Input)
        Input(fileindex, FILE_DATA(0))
        ' The file is closed before the assignment, so a non-numeric stored value still raises an
        ' error, reaches OpenAppError and gives port 1.
        FileClose(fileindex)
        SelectedCommPort = FILE_DATA(0)
        Exit Function

OpenAppError:
        FileClose(fileindex)
        SelectedCommPort = 1
    End Function
    ''' <summary>
    ''' Converts a count of seconds from the start of the base year in iyear into "MMM DD,YYYY
    ''' HH:MM" text. It removes whole four-year cycles first, then single years, then whole months
    ''' from the day count. February gets 29 days in years divisible by 4.
    ''' </summary>
    Public Function Sec2Date(ByRef tsec As String) As String
        Dim imon As Short, iday As Short, ijunk As Short
        Dim iseconds As Integer, iminutes As Short, ihours As Short
        Dim imonths(12) As Short, iyear As Short, numsecs As Short, leap As Integer
        Dim sdate As String, stime As String, dtstr As String

        imonths(0) = 31     'January
        imonths(1) = 28     'February
        imonths(2) = 31     'March
        imonths(3) = 30     'April
        imonths(4) = 31     'May
        imonths(5) = 30     'June
        imonths(6) = 31     'July
        imonths(7) = 31     'August
        imonths(8) = 30     'September
        imonths(9) = 31     'October
        imonths(10) = 30    'November
        imonths(11) = 31    'December

        iyear = 2004        'Start year (this is the base year)
        imon = 1            'January

        'Determine number of years
        ijunk = CInt(tsec) \ NUMSEC4YEAR
        iseconds = CInt(tsec) - (ijunk * NUMSEC4YEAR)
        iyear = iyear + (ijunk * 4)
        If iyear Mod 4 = 0 Then
            'leap year. . .
            leap = NUMSECLPYEAR
            imonths(1) = 29
        Else
            leap = NUMSECYEAR
            imonths(1) = 28
        End If
        ' Steps through the remaining zero to three years. After each step it reloads the year
        ' length and February's day count, so the month table matches the final year.
        Do While iseconds >= leap
            iyear = iyear + 1
            iseconds = iseconds - leap
            If iyear Mod 4 = 0 Then
                'leap year. . .
                leap = NUMSECLPYEAR
                imonths(1) = 29
            Else
                leap = NUMSECYEAR
                imonths(1) = 28
            End If
        Loop

        'Determine number of days
        iday = iseconds \ NUMSECDAY
        For ijunk = 0 To 11
            If iday >= imonths(ijunk) Then
                iday = iday - imonths(ijunk)
                imon = imon + 1
            Else
                Exit For
            End If
        Next ijunk
        iday = iday + 1

        ' The seconds left within the day split into hours and minutes; for 3474420 seconds the
        ' remainder is 18420, which is 5 hours, 7 minutes and 0 seconds.
        iseconds = iseconds Mod NUMSECDAY

        'Determine number of hours
        ihours = iseconds \ 3600     '3600 seconds per hour

        iseconds = iseconds Mod 3600

        'Determine number of minutes
        iminutes = iseconds \ 60     '60 seconds per minute

        'get number of seconds
        numsecs = iseconds Mod 60    '60 seconds per minute

        'convert to MMM DD,YYYY format
        sdate = VB6.Format(DateSerial(iyear, imon, iday), "MMM DD,YYYY")

        ' Building H:M:S text and reformatting it with HH:MM gives two-digit hours and minutes, so
        ' "5:7:0" becomes "05:07"; the seconds are dropped.
        stime = CStr(ihours) & ":" & CStr(iminutes) & ":" & CStr(numsecs)

        stime = VB6.Format(stime, "HH:MM")

        'Build date time string
        dtstr = sdate & " " & stime

        Sec2Date = dtstr

    End Function
    ''' <summary>
    ''' Right-pads s with spaces to slen characters, so PadSp("AB", 4) gives "AB  "; strings of slen
    ''' characters or more come back unchanged.
    ''' </summary>
    Public Function PadSp(ByRef s As String, ByRef slen As Short) As String
        Dim s_ct As Short, i As Short
        Dim spads As String
        s_ct = slen - Len(s)
        spads = s
        For i = 1 To s_ct
            spads = spads & " "
        Next i
        PadSp = spads
    End Function
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   Callable from within the program as well by specifying version string
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function SetVersion(ByRef StrVersion As String)
        '' MODIFICATIONS MADE TO ACCOUNT FOR FUTURE ENHANCMENTS MADE TO CT1000
        '' ARE RESTRICTED TO BEGIN AFTER THE VERSION NUMBER CAN BE READ FROM
        '' THE CT1000 CODE. WHEN CT1000 RETURNS IT'S SW VERSION, THIS CODE WILL
        '' BE SET DEPENDING ON WHAT VRSION IT IS.
        '' TEMPORARILY THE USER WILL BE ASKED TO SELECT THE SW VERSION WHILE IT
        '' IS OFF LINE.

        ''-----VERSION CHECK------
        If StrVersion = "V7.0" Then
            '---V7.0--
            CT1000Version = "V7.0"

            'DISPLAY CT 1000 VERSION ON FORM1
            Form1.StatusBar1.Items(2).Text = "CT1000 V7.2 or earlier"

            'LIMIT NUMBER OF SYSTEM ITEM THIS VERSION SUPPORTS
            MaxSysItems = MAXV70SYSITEM

            'LIMIT NUMBER OF PART ITEMS THIS VERSION SUPPORTS
            MaxPartItems = MAXV70PARTITEM

            'DISABLE INITIAL FLOW CHECK FRAMES
            Form1.frmInitFlowCheck.Enabled = False
            ' V7.0 disables the three initial-flow-check frames along with their text boxes,
            ' option buttons and scroll bars; scrBaud is not changed in this branch.
            Form1.txtInitFlowChk.Enabled = False
            Form1.optIFCOff.Enabled = False
            Form1.optIFCOn.Enabled = False

            Form1.frmInitFlowLimit.Enabled = False
            Form1.txtInitLimit.Enabled = False
            Form1.scrInitLimit.Enabled = False

            Form1.frmInitFlowTime.Enabled = False
            Form1.txtInitTime.Enabled = False
            Form1.scrInitTime.Enabled = False

            '*********************************************************
        Else
            ' Only the exact strings V7.0, V7.6 and V7.6.7 have their own branches. Any other
            ' string, such as V7.4, falls through to the last branch and stores V7.3.
            If StrVersion = "V7.6" Then
                CT1000Version = "V7.6"

                'DISPLAY CT 1000 VERSION ON FORM1
                Form1.StatusBar1.Items(2).Text = "CT1000 V7.6"

                'LIMIT NUMBER OF SYSTEM ITEM THIS VERSION SUPPORTS
                MaxSysItems = MAXV76SYSITEM

                'LIMIT NUMBER OF PART ITEMS THIS VERSION SUPPORTS
                MaxPartItems = MAXV73PARTITEM

                'ENABLE INITAIL FLOW CHECK FRAMES
                Form1.frmInitFlowCheck.Enabled = True
                Form1.txtInitFlowChk.Enabled = True
                Form1.optIFCOff.Enabled = True
                Form1.optIFCOn.Enabled = True

                Form1.frmInitFlowLimit.Enabled = True
                Form1.txtInitLimit.Enabled = True
                Form1.scrInitLimit.Enabled = True

                Form1.frmInitFlowTime.Enabled = True
                Form1.txtInitTime.Enabled = True
                Form1.scrInitTime.Enabled = True
                ' V7.6 and V7.6.7 both enable the baud scroll bar used by GetSysValue item 27.
                ' They differ only in the status text, the stored version and MaxSysItems (28
                ' against 29).
                Form1.scrBaud.Enabled = True

            Else
                'VERSION 7.6.7 OR LATER
                If StrVersion = "V7.6.7" Then
                    CT1000Version = "V7.6.7"

                    'DISPLAY CT 1000 VERSION ON FORM1
                    Form1.StatusBar1.Items(2).Text = "CT1000 V7.6.7 or later"

                    'LIMIT NUMBER OF SYSTEM ITEM THIS VERSION SUPPORTS
                    MaxSysItems = MAXV767SYSITEM

                    'LIMIT NUMBER OF PART ITEMS THIS VERSION SUPPORTS
                    MaxPartItems = MAXV73PARTITEM

                    'ENABLE INITAIL FLOW CHECK FRAMES
                    Form1.frmInitFlowCheck.Enabled = True
                    Form1.txtInitFlowChk.Enabled = True
                    Form1.optIFCOff.Enabled = True
                    Form1.optIFCOn.Enabled = True

                    Form1.frmInitFlowLimit.Enabled = True
                    Form1.txtInitLimit.Enabled = True
                    Form1.scrInitLimit.Enabled = True

                    Form1.frmInitFlowTime.Enabled = True
                    Form1.txtInitTime.Enabled = True
                    Form1.scrInitTime.Enabled = True
                    Form1.scrBaud.Enabled = True

                    'ELSE PRESUME OTHER VERSION 7.3 OR LATER (V7.3,V7.4 or V7.5)
                Else
                    ' The default branch enables the initial-flow-check controls but disables
                    ' scrBaud, and allows 25 system items.
                    CT1000Version = "V7.3"

                    'DISPLAY CT 1000 VERSION ON FORM1
                    Form1.StatusBar1.Items(2).Text = "CT1000 V7.3 or later"

                    'LIMIT NUMBER OF SYSTEM ITEM THIS VERSION SUPPORTS
                    MaxSysItems = MAXV73SYSITEM

                    'LIMIT NUMBER OF PART ITEMS THIS VERSION SUPPORTS
                    MaxPartItems = MAXV73PARTITEM

                    'ENABLE INITAIL FLOW CHECK FRAMES
                    Form1.frmInitFlowCheck.Enabled = True
                    Form1.txtInitFlowChk.Enabled = True
                    Form1.optIFCOff.Enabled = True
                    Form1.optIFCOn.Enabled = True

                    Form1.frmInitFlowLimit.Enabled = True
                    Form1.txtInitLimit.Enabled = True
                    Form1.scrInitLimit.Enabled = True

                    Form1.frmInitFlowTime.Enabled = True
                    Form1.txtInitTime.Enabled = True
                    Form1.scrInitTime.Enabled = True
                    Form1.scrBaud.Enabled = False
                End If
            End If
        End If

    End Function

End Module
