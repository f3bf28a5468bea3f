Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parses the comma-separated system record in buffer. The field count picks the protocol
    ''' layout, and the checksum must match before any control is touched.
    ''' </summary>
    Private Sub ProcessSysData()
        ' With Resume Next, a field that fails to convert leaves its control as it was, and the
        ' remaining fields are still applied. The Exit Sub paths are the only early stops.
        On Error Resume Next

        Dim sysData As String
        Dim dat() As String
        Dim chkSum As Short, chkSumStr As Object
        Dim flData As Single

        'Hard code the latest version. The latest version will only be returned by the CT if the CT was
        'compiled with the latest version. If the CT is compiled with anything other than the most recent 
        'code, that information is not reported. 
        SetVersion("V7.3")

        dat = Split(buffer, ",")

        If UBound(dat) = 10 Then 'This was the protocol for V 7.0
            chkSumStr = CType(dat(10), Short)
            ' The checksum field is cut off by its length only, so the trailing comma stays in
            ' what is summed. For example, "A,B,57" becomes "A,B," before CheckSum runs.
            buffer = Microsoft.VisualBasic.Left(buffer, Len(buffer) - Len(dat(10)))
            chkSum = CheckSum(buffer)
            'Added V7.1
        ElseIf UBound(dat) = 12 Then
            ' A 13-field record is treated as V7.6, which replaces the V7.3 set above.
            SetVersion("V7.6")
            chkSumStr = CType(dat(12), Short)
            buffer = Microsoft.VisualBasic.Left(buffer, Len(buffer) - Len(dat(12)))
            chkSum = CheckSum(buffer)
            'Added V7.3
        ElseIf UBound(dat) = 13 Then
            SetVersion("V7.6.7")
            chkSumStr = CType(dat(13), Short)
            buffer = Microsoft.VisualBasic.Left(buffer, Len(buffer) - Len(dat(13)))
            chkSum = CheckSum(buffer)
        Else
            StatusBar1.Items(0).Text = "Protocol not supported (" & UBound(dat).ToString & ")"
            Exit Sub
        End If

        If chkSum <> chkSumStr Then
            StatusBar1.Items(0).Text = "Check sum error(" & buffer.IndexOf(",") & ")"
            Exit Sub
        End If


        sysData = dat(0)


        'Some new functions were added at the beginning of the status string in the Flow function
        If Len(sysData) = 15 Then
            ' This runs after the field-count version above, so a 15-character status string
            ' always ends up as V7.0. That skips the 16th character below.
            SetVersion("V7.0")
        End If

        'EPS function
        If Mid(sysData, 3, 1) = "0" Then
            optEPSOff.Checked = True
            txtEPS.Text = "OFF"
        Else
            optEPSOn.Checked = True
            txtEPS.Text = "ON"
        End If

        'Drain valve
        'setvalve function
        If Mid(sysData, 4, 1) = "0" Then
            optDVNOpen.Checked = True
            txtDrnVlv.Text = "N OPEN"
        Else
            optDVNClosed.Checked = True
            txtDrnVlv.Text = "N CLOSED"
        End If

        'setOption function
        If Mid(sysData, 5, 1) = "0" Then
            optODNo.Checked = True
            txtOpenDrn.Text = "NO"
        Else
            optODYes.Checked = True
            txtOpenDrn.Text = "YES"
        End If

        'g_NoCalLock function
        If Mid(sysData, 6, 1) = "0" Then
            optCPOff.Checked = True
            txtCalProtect.Text = "OFF"
        Else
            optCPOn.Checked = True
            txtCalProtect.Text = "ON"
        End If

        'g_LM_AbortOP = 1 in SetOption function
        If Mid(sysData, 7, 1) = "0" Then
            optAOOff.Checked = True
            txtAbortOP.Text = "OFF"
        Else
            optAOOn.Checked = True
            txtAbortOP.Text = "ON"
        End If

        'Fill valve setvalve function
        If Mid(sysData, 8, 1) = "0" Then
            optFVOpen.Checked = True
            txtHFFillVlv.Text = "OPEN"
        Else
            optFVClosed.Checked = True
            txtHFFillVlv.Text = "CLOSED"
        End If

        'Number of pressure decimals
        'First decimal in the cytaviaGlobals
        txtPresNumDecimals.Text = Mid(sysData, 9, 1)
        ' The scroll holds the digit times 10. For example, "3" gives 30.
        scrPresNumDecimals.Value = CType(Mid(sysData, 9, 1), Short) * 10

        'Number of flow decimals
        'Second decimal in the cytaviaGlobals
        txtFlowNumDecimals.Text = Mid(sysData, 10, 1)
        scrFlowNumDecimals.Value = CType(Mid(sysData, 10, 1), Short) * 10

        'Pressure engineering units
        'Calibration section setVU function
        If Mid(sysData, 11, 1) = "0" Then
            optPresPSI.Checked = True
            txtPresEngUnits.Text = "PSI"
        Else
            optPresKPA.Checked = True
            txtPresEngUnits.Text = "kPa"
        End If

        'Fill check delay status
        'Flow section SetTimeBase function
        If Mid(sysData, 12, 1) = "0" Then
            optFCOff.Checked = True
            txtFCDelayStat.Text = "OFF"
        Else
            optFCOn.Checked = True
            txtFCDelayStat.Text = "ON"
        End If

        'Flow engineering units setVU function
        If Mid(sysData, 13, 1) = "0" Then
            optFlowCCM.Checked = True
            txtFlowEngUnits.Text = "CCM"
        Else
            optFlowLPM.Checked = True
            txtFlowEngUnits.Text = "LPM"
        End If

        'Flash error message
        'Flow section setIMT function
        If Mid(sysData, 14, 1) = "0" Then
            optErrFlashOff.Checked = True
            txtErrFlash.Text = "OFF"
        Else
            optErrFlashOn.Checked = True
            txtErrFlash.Text = "ON"
        End If

        'RTC prompt
        'Flow section setRTC function
        If Mid(sysData, 15, 1) = "0" Then
            optRTCPromptOFF.Checked = True
            txtRTCPrompt.Text = "OFF"
        Else
            optRTCPromptON.Checked = True
            txtRTCPrompt.Text = "ON"
        End If

        'Initial flow check
        'Flow section setInitFlowCheck function
        If CT1000Version <> "V7.0" Then

            If Mid(sysData, 16, 1) = "0" Then
                optIFCOff.Checked = True
                txtInitFlowChk.Text = "OFF"
            Else
                optIFCOn.Checked = True
                txtInitFlowChk.Text = "ON"
            End If

        End If

        ' The scroll keeps the raw value in tenths of a second, and the text shows seconds. For
        ' example, 25 shows "2.5", and 0 shows "OFF".
        scrDrnVlvDelay.Value = CType(dat(1), Integer)
        flData = CType(dat(1), Short) / 10
        If flData = 0 Then
            txtDrnVlvDelay.Text = "OFF"
        Else
            txtDrnVlvDelay.Text = Trim(CType(flData, String))
        End If

        scrLCDDelay.Value = CType(dat(2), Integer)
        flData = CType(dat(2), Short) / 10
        If flData = 0 Then
            txtLCDDelay.Text = "OFF"
        Else
            txtLCDDelay.Text = Trim(CType(flData, String))
        End If

        scrGPRDelay.Value = CType(dat(3), Integer)
        flData = CType(dat(3), Short) / 10
        If flData = 0 Then
            txtGPRDelay.Text = "OFF"
        Else
            txtGPRDelay.Text = Trim(CType(flData, String))
        End If

        ' The RS232 scroll holds the field times 10. The text shows the field unchanged.
        scrRS232.Value = CType(dat(4), Short) * 10
        txtRS232.Text = dat(4)

        scrSysZero.Value = CType(dat(5), Integer)
        txtSysZero.Text = dat(5)

        scrNumLeakRdgs.Value = CType(dat(8), Integer)
        txtNumLeakRdgs.Text = dat(8)

        txtOptionCode.Text = dat(6)
        SetOptions((txtOptionCode.Text))

        scrSerial.Value = CType(dat(7), Integer)
        txtSerial.Text = dat(7)

        txtTime.Text = Sec2Date(dat(9))

        'Baud rate
        If dat(11) = "1" Then
            txtBaud.Text = "9600"
        ElseIf dat(11) = "2" Then
            txtBaud.Text = "19200"
        ElseIf dat(11) = "3" Then
            txtBaud.Text = "57600"
        ElseIf dat(11) = "4" Then
            txtBaud.Text = "115200"
        Else
            txtBaud.Text = "???"
        End If

        'Exhaust on fail
        If dat(10) = "1" Then
            ExhaustOnFailTxt.Text = "ON"
            ExhaustOnFailOnRadio.Checked = True
        Else
            ExhaustOnFailTxt.Text = "OFF"
            ExhaustOnFailOffRadio.Checked = True
        End If


        'New V7.6
        ' Only the 14-field record carries it; in a 13-field record field 12 is the checksum.
        If UBound(dat) = 13 Then
            GPRelayOnHSB.Value = CType(dat(12), Integer)
            flData = CType(dat(12), Short) / 10
            If flData = 0 Then
                GPRelayOnTxt.Text = "OFF"
            Else
                GPRelayOnTxt.Text = Trim(CType(flData, String))
            End If
        End If

        ' This is reached only after the protocol and checksum checks pass, so uploads and
        ' downloads stay disabled until a valid system record arrives.
        cmdSDDnLoad.Enabled = True
        cmdPartUpload.Enabled = True
        cmdPartDnload.Enabled = True
        SSTab1.TabPages(1).Enabled = True
    End Sub

    ''' <summary>
    ''' Parses one part's settings from buffer after checking the field count, checksum, command
    ''' echo and part number. Times are shown per the time-base flag carried in the same record.
    ''' </summary>
    Private Sub ProcessPartData()
        On Error Resume Next

        Dim chkSum, chkSumStr As Short
        Dim dat() As String
        Dim sysData As String
        Dim currTimeVal As Single


        'These values are read from the CT and differ depending on the version of the CT
        'software.


        dat = Split(buffer, ",")
        If UBound(dat) = 29 Then
            SetVersion("V7.3")
            chkSumStr = CType(dat(29), Short)
            ' As in the system record, the checksum covers everything up to and including the last
            ' comma. The part-number check below edits dat(0) only after this sum is taken.
            buffer = Microsoft.VisualBasic.Left(buffer, Len(buffer) - Len(dat(29)))
        ElseIf UBound(dat) = 27 Then
            SetVersion("V7.0")
            chkSumStr = CType(dat(27), Short)
            buffer = Microsoft.VisualBasic.Left(buffer, Len(buffer) - Len(dat(27)))
        Else
            StatusBar1.Items(0).Text = "Protocol not supported"
            Exit Sub
        End If

        chkSum = CheckSum(buffer)
        If chkSum <> chkSumStr Then
            StatusBar1.Items(0).Text = "Check sum error(" & buffer.IndexOf(",") & ")"
            Exit Sub
        End If

        ' The first character of the first field is the command echo and must be "3". The rest is
        ' the part number. For example, "307" gives part 7, compared numerically with the selected
        ' part.
        sysData = Mid(dat(0), 1, 1)
        If sysData <> CMD3 Then
            StatusBar1.Items(0).Text = "ERROR - Invalid command"
            Exit Sub
        End If

        dat(0) = Microsoft.VisualBasic.Right(dat(0), Len(dat(0)) - 1)
        If CType(dat(0), Short) <> CType(cmbParts.Text, Short) Then
            StatusBar1.Items(0).Text = "ERROR - Invalid part number"
            Exit Sub
        End If

        sysData = dat(1)

        'Temp compensation
        If Mid(sysData, 1, 1) = "0" Then
            optTCOff.Checked = True
            txtTempComp.Text = "OFF"
        Else
            optTCOn.Checked = True
            txtTempComp.Text = "ON"
        End If

        'The different time bases effect the  values read off the CT by this software
        'Time base
        If Mid(sysData, 2, 1) = "0" Then
            optTBSlow.Checked = True
            txtTimeBase.Text = "1 SEC"
        Else
            optTBFast.Checked = True
            txtTimeBase.Text = "0.1 SEC"
        End If

        'Zero select
        If Mid(sysData, 3, 1) = "0" Then
            optZSCal.Checked = True
            txtZeroSel.Text = "CAL"
        ElseIf Mid(sysData, 3, 1) = "1" Then
            optZSStab.Checked = True
            txtZeroSel.Text = "STAB"
        Else
            optZSOffset.Checked = True
            txtZeroSel.Text = "OFFSET"
        End If

        'Handle all time values here, since they can be in either 1 sec units or 0.1 sec units
        'The scroll bars are always in 1 sec units. The LCD display can display either.

        'I hate this on 1 sec check, it is hard to read, not clear as to what is intended
        If txtTimeBase.Text = "1 SEC" Then
            txtCompTime.Text = Trim(dat(2))
            txtFillTime.Text = Trim(dat(3))
            txtStabTime.Text = Trim(dat(4))
            txtReadTime.Text = Trim(dat(5))
            txtBlkTime.Text = Trim(dat(6))
            txtCCTime.Text = Trim(dat(7))
            'New Timebase variable's
            If CT1000Version <> "V7.0" Then
                txtInitTime.Text = Trim(dat(28))
            End If

            ' The minimum is set before scrBlkTime.Value further down, so that value is checked
            ' against this time base's minimum of 1, not the fast base's 8.
            scrBlkTime.Minimum = ABSMINBLKTIME_S

            currTimeVal = CType(dat(22), Single)
            ' In the slow base, a fill-check delay below 1 second shows OFF with the scroll at 0.
            If currTimeVal < MINFCDELAY_S Then
                scrFCDelay.Value = MINFCDELAY_S - 1
                txtFCDelay.Text = "OFF"
            Else
                scrFCDelay.Value = CType(dat(22), Integer)
                txtFCDelay.Text = Trim(dat(22))
            End If
        Else
            'Note that the values are stored in the cytaviaGlobals as 1/10 sec
            txtCompTime.Text = Trim(CType(CType(dat(2), Short) / 10, String))
            txtFillTime.Text = Trim(CType(CType(dat(3), Short) / 10, String))
            txtStabTime.Text = Trim(CType(CType(dat(4), Short) / 10, String))
            txtReadTime.Text = Trim(CType(CType(dat(5), Short) / 10, String))
            txtBlkTime.Text = Trim(CType(CType(dat(6), Short) / 10, String))
            txtCCTime.Text = Trim(CType(CType(dat(7), Short) / 10, String))
            If CT1000Version <> "V7.0" Then
                txtInitTime.Text = Trim(CType(CType(dat(28), Short) / 10, String))
            End If

            scrBlkTime.Minimum = ABSMINBLKTIME_F

            currTimeVal = CType(dat(22), Short) / 10
            If currTimeVal < 1 Then
                ' In the fast base, any raw value below 10 means under 1 second and is shown as
                ' OFF. The scroll is parked at 9, which scrFCDelay_Change also treats as OFF.
                scrFCDelay.Value = MINFCDELAY_F - 1
                txtFCDelay.Text = "OFF"
            Else
                scrFCDelay.Value = CType(dat(22), Integer)
                txtFCDelay.Text = Trim(CType(CType(dat(22), Short) / 10, String))
            End If
        End If

        ' Scroll bars take the raw received number in both time bases. Only the text is divided by
        ' 10. For example, 125 sets the scroll to 125 and shows "12.5" in the fast base.
        scrCompTime.Value = CType(dat(2), Integer)
        scrFillTime.Value = CType(dat(3), Integer)
        scrStabTime.Value = CType(dat(4), Integer)
        scrReadTime.Value = CType(dat(5), Integer)
        scrBlkTime.Value = CType(dat(6), Integer)
        scrCCTime.Value = CType(dat(7), Integer)
        If CT1000Version <> "V7.0" Then
            scrInitTime.Value = CType(dat(28), Integer)
        End If

        'Flow zero setting
        txtFlowZero.Text = Trim(dat(8))
        scrFlowZero.Value = CType(dat(8), Integer)

        'Compensation limit positive
        txtCompPos.Text = Trim(dat(9))
        ' Limits are scaled to whole scroll steps by the flow decimal count. For example, "1.25"
        ' with 2 decimals gives 125. The Short conversion rounds, and a result above 32767 fails,
        ' leaving the scroll unchanged.
        scrCompPos.Value = CType(CType(dat(9), Single) * 10 ^ NumFlowDP, Short)

        'Compensation limit negative
        txtCompNeg.Text = Trim(dat(10))
        scrCompNeg.Value = CType(CType(dat(10), Single) * 10 ^ NumFlowDP, Short)

        'Leak limit
        txtLeakLimit.Text = Trim(dat(11))
        scrLeakLimit.Value = CType(CType(dat(11), Single) * 10 ^ NumFlowDP, Short)

        'Gross limit
        txtGrossLimit.Text = Trim(dat(23))
        scrGrossLimit.Value = CType(CType(dat(23), Single) * 10 ^ NumFlowDP, Short)

        'Calibratred leak value
        txtCalLeak.Text = Trim(dat(12))
        scrCalLeak.Value = CType(CType(dat(12), Single) * 10 ^ NumFlowDP, Short)

        'Slope Limit
        txtSlopeLimit.Text = Trim(dat(13))
        scrSlopeLimit.Value = CType(CType(dat(13), Single) * 10 ^ NumFlowDP, Short)

        'Neglimit
        txtNeglimit.Text = Trim(dat(14))
        scrNegLimit.Value = CType(CType(dat(14), Single) * 10 ^ NumFlowDP, Short)

        'Temp Factor
        txtTempFactor.Text = Trim(dat(15))
        ' Temp factor and flow factor use a fixed scale of one decimal, not the configured decimal
        ' count.
        scrTempFactor.Value = CType(CType(dat(15), Single) * 10, Short)

        'Pfill
        txtFFPres.Text = Trim(dat(16))
        scrFFPres.Value = CType(CType(dat(16), Single) * 10 ^ NumPresDP, Short)

        'Pblock
        txtBlkPres.Text = Trim(dat(17))
        scrBlkPres.Value = CType(CType(dat(17), Single) * 10 ^ NumPresDP, Short)

        'Pcharge or Pcontrol
        txtCCPres.Text = Trim(dat(18))
        scrCCPres.Value = CType(CType(dat(18), Single) * 10 ^ NumPresDP, Short)

        'Pressure limit high
        txtPresHiLim.Text = Trim(dat(19))
        scrPresHiLim.Value = CType(CType(dat(19), Single) * 10 ^ NumPresDP, Short)

        'Pressure limit low
        txtPresLowLim.Text = Trim(dat(20))
        scrPresLowLim.Value = CType(CType(dat(20), Single) * 10 ^ NumPresDP, Short)

        'Flow factor
        txtFlowFactor.Text = Trim(dat(21))
        scrFlowFactor.Value = CType(CType(dat(21), Single) * 10, Short)

        'Pressure decay
        txtPresDecay.Text = Trim(dat(24))
        scrPresDecay.Value = CType(Trim(dat(24)), Integer)

        'New custom code
        'The firmware sends an unsigned short, this cannot be handled by the scroll bar
        'So read the value as a string
        txtCustCode.Text = Trim(dat(25))

        'Calibration offset
        txtCalOffset.Text = Trim(dat(26))
        scrCalOffset.Value = CType(Trim(dat(26)), Integer)

        'Initial Limit
        'Note that for V7.0, item 27 was the new custom code value
        'For V7.6, the custom code was added in position 25 and item 27 is part of the pressure decay values
        If CT1000Version <> "V7.0" Then
            ' The 30-field layout carries the initial limit at 27 and the initial time at 28. In
            ' the 28-field V7.0 layout, index 27 is the checksum.
            txtInitLimit.Text = Trim(dat(27))
            scrInitLimit.Value = CType(CType(dat(27), Single) * 10 ^ NumFlowDP, Short)
        End If

        'Turn on the menus
        mnuSaveAs.Enabled = True
        Toolbar1.Items(2).Enabled = True

    End Sub
	
	''' <summary>
	''' Switching to the 0.1 second base re-renders every time text from the unchanged scroll
	''' values. For example, a scroll value of 50 shows "5" here and "50" in the 1 second base.
	''' </summary>
	Private Sub optTBFast_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTBFast.CheckedChanged
		If eventSender.Checked Then
			
			' This is set before the Change calls because those routines choose their scaling from
			' this text.
			txtTimeBase.Text = "0.1 SEC"
			
			scrBlkTime.Minimum = ABSMINBLKTIME_F
			
			scrCompTime_Change(scrCompTime.Value)
			scrFillTime_Change(scrFillTime.Value)
			scrReadTime_Change(scrReadTime.Value)
			scrStabTime_Change(scrStabTime.Value)
			scrBlkTime_Change(scrBlkTime.Value)
			scrCCTime_Change(scrCCTime.Value)
			scrFCDelay_Change(scrFCDelay.Value)
			
			' The initial time exists only in the newer protocol, matching the fields read in
			' ProcessPartData.
			If CT1000Version <> "V7.0" Then
				scrInitTime_Change(scrInitTime.Value)
			End If
		End If
	End Sub
	
	Private Sub optTBSlow_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTBSlow.CheckedChanged
		If eventSender.Checked Then
			
			txtTimeBase.Text = "1 SEC"
			
			scrBlkTime.Minimum = ABSMINBLKTIME_S
			
			scrCompTime_Change(scrCompTime.Value)
			scrFillTime_Change(scrFillTime.Value)
			scrReadTime_Change(scrReadTime.Value)
			scrStabTime_Change(scrStabTime.Value)
			scrBlkTime_Change(scrBlkTime.Value)
			scrCCTime_Change(scrCCTime.Value)
			scrFCDelay_Change(scrFCDelay.Value)
			If CT1000Version <> "V7.0" Then
				scrInitTime_Change(scrInitTime.Value)
			End If
		End If
	End Sub
	
	Private Sub optTCOff_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTCOff.CheckedChanged
		If eventSender.Checked Then
			txtTempComp.Text = "OFF"
		End If
	End Sub
	
	Private Sub optTCOn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTCOn.CheckedChanged
		If eventSender.Checked Then
			txtTempComp.Text = "ON"
		End If
	End Sub
	
	Private Sub optZSCal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optZSCal.CheckedChanged
		If eventSender.Checked Then
			txtZeroSel.Text = "CAL"
		End If
	End Sub
	
	Private Sub optZSStab_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optZSStab.CheckedChanged
		If eventSender.Checked Then
			txtZeroSel.Text = "STAB"
		End If
	End Sub
	
	Private Sub optZSOffset_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optZSOffset.CheckedChanged
		If eventSender.Checked Then
			txtZeroSel.Text = "OFFSET"
		End If
	End Sub
	
	''' <summary>
	''' Renders the fill-check delay for the current time base. In the 1 second base, values below 1
	''' show OFF. In the 0.1 second base, values below 10 show OFF, otherwise the value is divided
	''' by 10.
	''' </summary>
	Private Sub scrFCDelay_Change(ByVal newScrollValue As Integer)
		If txtTimeBase.Text = "1 SEC" Then
			If newScrollValue < MINFCDELAY_S Then
				txtFCDelay.Text = "OFF"
			Else
				txtFCDelay.Text = CType(newScrollValue, String)
			End If
		Else
			If newScrollValue < MINFCDELAY_F Then
				txtFCDelay.Text = "OFF"
			Else
				txtFCDelay.Text = CType(newScrollValue / 10, String)
			End If
		End If
	End Sub
	
	''' <summary>
	''' The scroll value is shown as-is in the 1 second base, or divided by 10 otherwise. For
	''' example, 37 shows "3.7".
	''' </summary>
	Private Sub scrCompTime_Change(ByVal newScrollValue As Integer)
		If txtTimeBase.Text = "1 SEC" Then
			txtCompTime.Text = CType(newScrollValue, String)
		Else
			txtCompTime.Text = CType(newScrollValue / 10, String)
		End If
	End Sub
	
	Private Sub scrFillTime_Change(ByVal newScrollValue As Integer)
		If txtTimeBase.Text = "1 SEC" Then
			txtFillTime.Text = CType(newScrollValue, String)
		Else
			txtFillTime.Text = CType(newScrollValue / 10, String)
		End If
	End Sub
	
End Class
