' Event handlers on the main form that keep each setting's display text box in step with its
' scroll bar or option-button pair. Scroll-bar Scroll events pass only the final EndScroll value
' to a matching _Change method, which formats the integer as whole units, tenths, or a value
' scaled by NumFlowDP or NumPresDP. Several TextChanged handlers then chain: the decimal-count
' boxes set NumFlowDP, NumPresDP and the maximum readings; the flow zero, flow factor and
' temperature factor boxes recompute the comparator maxima; and the comparator and gross/leak
' limit handlers pull scroll values back inside those bounds. Because formatting reads NumFlowDP
' and NumPresDP, the decimal counts must be set before the scaled values are shown. Timer1 serves
' as a one-shot no-response timeout for serial uploads.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The scroll value is read as whole seconds only when the time base text is exactly "1 SEC".
	''' Otherwise it counts tenths, so a value of 25 shows "2.5" and 30 shows "3", because / is
	''' floating-point division.
	''' </summary>
	Private Sub scrInitTime_Change(ByVal newScrollValue As Integer)
		
        If txtTimeBase.Text = "1 SEC" Then
            txtInitTime.Text = CStr(newScrollValue)
        Else
            txtInitTime.Text = CStr(newScrollValue / 10)
        End If
    End Sub
	
	''' <summary>
	''' The scroll value is an integer count of the smallest flow step. With NumFlowDP = 2, a value
	''' of 125 shows "1.25"; with NumFlowDP = 0 it shows "125".
	''' </summary>
	Private Sub scrInitLimit_Change(ByVal newScrollValue As Integer)
		
        txtInitLimit.Text = CStr(CSng(newScrollValue) / (10 ^ NumFlowDP))
    End Sub
	
	''' <summary>
	''' Uses the same time-base rule as scrInitTime_Change: whole seconds under "1 SEC", tenths
	''' otherwise.
	''' </summary>
	Private Sub scrReadTime_Change(ByVal newScrollValue As Integer)
		
        If txtTimeBase.Text = "1 SEC" Then
            txtReadTime.Text = CStr(newScrollValue)
        Else
            txtReadTime.Text = CStr(newScrollValue / 10)
        End If
    End Sub
	
	''' <summary>
	''' Uses the same time-base rule as scrInitTime_Change: whole seconds under "1 SEC", tenths
	''' otherwise.
	''' </summary>
	Private Sub scrStabTime_Change(ByVal newScrollValue As Integer)
		
        If txtTimeBase.Text = "1 SEC" Then
            txtStabTime.Text = CStr(newScrollValue)
        Else
            txtStabTime.Text = CStr(newScrollValue / 10)
        End If
    End Sub
	
	''' <summary>
	''' Uses the same time-base rule as scrInitTime_Change: whole seconds under "1 SEC", tenths
	''' otherwise.
	''' </summary>
	Private Sub scrBlkTime_Change(ByVal newScrollValue As Integer)
		
        If txtTimeBase.Text = "1 SEC" Then
            txtBlkTime.Text = CStr(newScrollValue)
        Else
            txtBlkTime.Text = CStr(newScrollValue / 10)
        End If
    End Sub
	
	''' <summary>
	''' Uses the same time-base rule as scrInitTime_Change: whole seconds under "1 SEC", tenths
	''' otherwise.
	''' </summary>
	Private Sub scrCCTime_Change(ByVal newScrollValue As Integer)
		
        If txtTimeBase.Text = "1 SEC" Then
            txtCCTime.Text = CStr(newScrollValue)
        Else
            txtCCTime.Text = CStr(newScrollValue / 10)
        End If
    End Sub
	
	''' <summary>
	''' Shown scaled by the flow decimal count. The new text raises txtCompNeg_TextChanged, which
	''' pulls the scroll bar back to MaxCompNeg when the value exceeds it.
	''' </summary>
	Private Sub scrCompNeg_Change(ByVal newScrollValue As Integer)
		
        txtCompNeg.Text = CStr(CSng(newScrollValue) / (10 ^ NumFlowDP))
    End Sub
	
	''' <summary>
	''' Shown scaled by the flow decimal count. The new text raises txtCompPos_TextChanged, which
	''' enforces the MaxCompPos ceiling.
	''' </summary>
	Private Sub scrCompPos_Change(ByVal newScrollValue As Integer)
		
        txtCompPos.Text = CStr(CSng(newScrollValue) / (10 ^ NumFlowDP))
    End Sub
	
	Private Sub scrCalLeak_Change(ByVal newScrollValue As Integer)
		
        txtCalLeak.Text = CStr(CSng(newScrollValue) / (10 ^ NumFlowDP))
    End Sub
	
	''' <summary>
	''' The new leak limit text raises txtLeakLimit_TextChanged, which raises the gross limit when
	''' it falls below the leak limit.
	''' </summary>
	Private Sub scrLeakLimit_Change(ByVal newScrollValue As Integer)
		
        txtLeakLimit.Text = CStr(CSng(newScrollValue) / (10 ^ NumFlowDP))
    End Sub
	
	Private Sub scrNegLimit_Change(ByVal newScrollValue As Integer)
		
        txtNeglimit.Text = CStr(CSng(newScrollValue) / (10 ^ NumFlowDP))
    End Sub
	
	Private Sub scrSlopeLimit_Change(ByVal newScrollValue As Integer)
		
        txtSlopeLimit.Text = CStr(CSng(newScrollValue) / (10 ^ NumFlowDP))
    End Sub
	
	''' <summary>
	''' The flow factor is kept in tenths, so 15 shows "1.5". The text change recomputes the flow
	''' and comparator maxima through txtFlowZero_TextChanged.
	''' </summary>
	Private Sub scrFlowFactor_Change(ByVal newScrollValue As Integer)
		
        txtFlowFactor.Text = CStr(newScrollValue / 10)
    End Sub
	
	''' <summary>
	''' Shown as the raw integer. txtFlowZero_TextChanged reads this text back with CShort to
	''' recompute the maxima.
	''' </summary>
	Private Sub scrFlowZero_Change(ByVal newScrollValue As Integer)
		
        txtFlowZero.Text = CStr(newScrollValue)
    End Sub
	
	''' <summary>
	''' Pressure values scale by NumPresDP instead of NumFlowDP. For example, 350 with NumPresDP = 1
	''' shows "35".
	''' </summary>
	Private Sub scrPresHiLim_Change(ByVal newScrollValue As Integer)
		
        txtPresHiLim.Text = CStr(CSng(newScrollValue) / (10 ^ NumPresDP))
    End Sub
	
	Private Sub scrPresLowLim_Change(ByVal newScrollValue As Integer)
		
        txtPresLowLim.Text = CStr(CSng(newScrollValue) / (10 ^ NumPresDP))
    End Sub
	
	Private Sub scrBlkPres_Change(ByVal newScrollValue As Integer)
		
        txtBlkPres.Text = CStr(CSng(newScrollValue) / (10 ^ NumPresDP))
    End Sub
	
	Private Sub scrCCPres_Change(ByVal newScrollValue As Integer)
		
        txtCCPres.Text = CStr(CSng(newScrollValue) / (10 ^ NumPresDP))
    End Sub
	
	Private Sub scrFFPres_Change(ByVal newScrollValue As Integer)
		
        txtFFPres.Text = CStr(CSng(newScrollValue) / (10 ^ NumPresDP))
    End Sub
	
	''' <summary>
	''' The temperature factor is kept in tenths. Its text is the divisor for the comparator maxima
	''' in txtFlowZero_TextChanged.
	''' </summary>
	Private Sub scrTempFactor_Change(ByVal newScrollValue As Integer)
		
        txtTempFactor.Text = CStr(newScrollValue / 10)
    End Sub
	
	''' <summary>
	''' txtGrossLimit_TextChanged then keeps the gross limit no lower than the leak limit.
	''' </summary>
	Private Sub scrGrossLimit_Change(ByVal newScrollValue As Integer)
		
        txtGrossLimit.Text = CStr(CSng(newScrollValue) / (10 ^ NumFlowDP))
    End Sub
	
	Private Sub scrPresDecay_Change(ByVal newScrollValue As Integer)
		
        txtPresDecay.Text = CStr(newScrollValue)
    End Sub
	
	Private Sub scrCalOffset_Change(ByVal newScrollValue As Integer)
		
        txtCalOffset.Text = CStr(newScrollValue)
    End Sub
	
	''' <summary>
	''' A value of 0 shows the word "OFF" instead of a number. Any other value is in tenths, so 5
	''' shows "0.5".
	''' </summary>
	Private Sub scrGPRDelay_Change(ByVal newScrollValue As Integer)
		
        If newScrollValue = 0 Then
            txtGPRDelay.Text = "OFF"
        Else
            txtGPRDelay.Text = CStr(newScrollValue / 10)
        End If
    End Sub
	
	''' <summary>
	''' Uses the same rule as scrGPRDelay_Change: 0 shows "OFF", other values are tenths.
	''' </summary>
	Private Sub scrDrnVlvDelay_Change(ByVal newScrollValue As Integer)
		
        If newScrollValue = 0 Then
            txtDrnVlvDelay.Text = "OFF"
        Else
            txtDrnVlvDelay.Text = CStr(newScrollValue / 10)
        End If
    End Sub
	
	''' <summary>
	''' Uses the same rule as scrGPRDelay_Change: 0 shows "OFF", other values are tenths.
	''' </summary>
	Private Sub scrLCDDelay_Change(ByVal newScrollValue As Integer)
		
        If newScrollValue = 0 Then
            txtLCDDelay.Text = "OFF"
        Else
            txtLCDDelay.Text = CStr(newScrollValue / 10)
        End If
    End Sub
	
	Private Sub scrRS232_Change(ByVal newScrollValue As Integer)
		
        ' \ is integer division and drops the remainder, so 90 through 99 all show "9". Only each
        ' step of ten changes the text.
        txtRS232.Text = CStr(newScrollValue \ 10)
    End Sub
	
	Private Sub scrSysZero_Change(ByVal newScrollValue As Integer)
		
        txtSysZero.Text = CStr(newScrollValue)
    End Sub
	
	Private Sub scrFlowNumDecimals_Change(ByVal newScrollValue As Integer)
		
        ' Integer division maps 20 through 29 to "2". That text raises
        ' txtFlowNumDecimals_TextChanged, which sets NumFlowDP and MaxFlowRdg.
        txtFlowNumDecimals.Text = CStr(newScrollValue \ 10)
        ' Every change of the decimal count disables the second tab page. Nothing in these
        ' handlers enables it again.
        SSTab1.TabPages(1).Enabled = False
    End Sub
	
	Private Sub scrPresNumDecimals_Change(ByVal newScrollValue As Integer)
		
        ' Same tens-to-units mapping as the flow count. It feeds NumPresDP through
        ' txtPresNumDecimals_TextChanged and also disables the second tab page.
        txtPresNumDecimals.Text = CStr(newScrollValue \ 10)
        SSTab1.TabPages(1).Enabled = False
    End Sub
	
	Private Sub scrSerial_Change(ByVal newScrollValue As Integer)
		
        txtSerial.Text = CStr(newScrollValue)
    End Sub
	
	Private Sub scrNumLeakRdgs_Change(ByVal newScrollValue As Integer)
		
        txtNumLeakRdgs.Text = CStr(newScrollValue)
    End Sub
	
	Private Sub optAOOff_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAOOff.CheckedChanged
		
        ' CheckedChanged fires on both buttons of a pair: the one being cleared and the one being
        ' set. Writing only when the sender is checked stops the cleared button from overwriting
        ' the new state. The late-bound .Checked read relies on Option Strict Off.
        If eventSender.Checked Then
            txtAbortOP.Text = "OFF"
        End If
	End Sub
	
	Private Sub optAOOn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAOOn.CheckedChanged
		
        If eventSender.Checked Then
            txtAbortOP.Text = "ON"
        End If
	End Sub
	
	Private Sub optCPOff_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCPOff.CheckedChanged
		
        If eventSender.Checked Then
            txtCalProtect.Text = "OFF"
        End If
	End Sub
	
	Private Sub optCPOn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCPOn.CheckedChanged
		
        If eventSender.Checked Then
            txtCalProtect.Text = "ON"
        End If
	End Sub
	
	Private Sub optDVNClosed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDVNClosed.CheckedChanged
		
        If eventSender.Checked Then
            ' Only the checked button of the pair writes its text, as with the other option pairs.
            txtDrnVlv.Text = "N CLOSED"
        End If
	End Sub
	
	
	Private Sub optDVNOpen_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDVNOpen.CheckedChanged
		
        If eventSender.Checked Then
            txtDrnVlv.Text = "N OPEN"
        End If
	End Sub
	
	
	Private Sub optEPSOff_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optEPSOff.CheckedChanged
		
        If eventSender.Checked Then
            txtEPS.Text = "OFF"
        End If
	End Sub
	
	Private Sub optEPSOn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optEPSOn.CheckedChanged
		
        If eventSender.Checked Then
            txtEPS.Text = "ON"
        End If
	End Sub
	
	Private Sub optFVClosed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFVClosed.CheckedChanged
		
        If eventSender.Checked Then
            txtHFFillVlv.Text = "CLOSED"
        End If
	End Sub
	
	Private Sub optFVOpen_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFVOpen.CheckedChanged
		
        If eventSender.Checked Then
            txtHFFillVlv.Text = "OPEN"
        End If
	End Sub
	
	Private Sub optODNo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optODNo.CheckedChanged
		
        If eventSender.Checked Then
            txtOpenDrn.Text = "NO"
        End If
	End Sub
	
	Private Sub optODYes_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optODYes.CheckedChanged
		
        If eventSender.Checked Then
            txtOpenDrn.Text = "YES"
        End If
	End Sub
	
	Private Sub optPresKPA_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPresKPA.CheckedChanged
		
        If eventSender.Checked Then
            ' The pressure unit text follows whichever of the kPa and PSI buttons becomes checked.
            txtPresEngUnits.Text = "kPa"
        End If
	End Sub
	
	Private Sub optPresPSI_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPresPSI.CheckedChanged
		
		If eventSender.Checked Then
			 txtPresEngUnits.Text = "PSI"
        End If
	End Sub
	
	Private Sub optFlowCCM_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFlowCCM.CheckedChanged
		
        If eventSender.Checked Then
            ' The flow unit text follows whichever of the CCM and LPM buttons becomes checked.
            txtFlowEngUnits.Text = "CCM"
        End If
	End Sub
	
	Private Sub optFlowLPM_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFlowLPM.CheckedChanged
		
		If eventSender.Checked Then
			 txtFlowEngUnits.Text = "LPM"
        End If
	End Sub
	
	Private Sub optFCOff_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFCOff.CheckedChanged
		
        If eventSender.Checked Then
            txtFCDelayStat.Text = "OFF"
        End If
	End Sub
	
	Private Sub optFCOn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFCOn.CheckedChanged
		
        If eventSender.Checked Then
            txtFCDelayStat.Text = "ON"
        End If
	End Sub
	
	Private Sub optErrFlashOff_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optErrFlashOff.CheckedChanged
		
        If eventSender.Checked Then
            txtErrFlash.Text = "OFF"
        End If
	End Sub
	
	Private Sub optErrFlashOn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optErrFlashOn.CheckedChanged
		
		If eventSender.Checked Then
			 txtErrFlash.Text = "ON"
        End If
	End Sub
	
	Private Sub optRTCPromptOFF_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRTCPromptOFF.CheckedChanged
		
        If eventSender.Checked Then
            txtRTCPrompt.Text = "OFF"
        End If
	End Sub
	
	Private Sub optRTCPromptON_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRTCPromptON.CheckedChanged
		
		If eventSender.Checked Then
			 txtRTCPrompt.Text = "ON"
        End If
	End Sub
	
	Private Sub optIFCOn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIFCOn.CheckedChanged
		
        If eventSender.Checked Then
            ' Only the checked button of the pair writes its text, as with the other option pairs.
            txtInitFlowChk.Text = "ON"
        End If
	End Sub
	
	Private Sub optIFCOff_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIFCOff.CheckedChanged
		
		If eventSender.Checked Then
			 txtInitFlowChk.Text = "OFF"
        End If
	End Sub
	
	Private Sub cmdTime_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTime.Click

        ' The date and time are joined into one string, and VB6.Format re-parses that string as a
        ' date. In VB6 format rules, MM directly after HH means minutes rather than month.
        txtTime.Text = VB6.Format(Today & " " & TimeOfDay, "MMM DD,YYYY HH:MM")
    End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        ' A tick is taken to mean the instrument has not answered.
        StatusBar1.Items(0).Text = "Error - No response from CT1000"
        ' The timer is disabled first, so the timeout fires only once per arming.
        Timer1.Enabled = False

        ' The port is closed only if it is open, so a tick after the port has already closed does
        ' not fail here.
        If MSComm1.PortOpen Then MSComm1.PortOpen = False

        ' The upload buttons are enabled again, so the user can retry after the timeout.
        If Not cmdSDUpload.Enabled Then cmdSDUpload.Enabled = True
        If Not cmdPartUpload.Enabled Then cmdPartUpload.Enabled = True

    End Sub
	
	Private Sub txtCompNeg_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCompNeg.TextChanged
		
		Dim FValue As Single
		
		' The limit is read from the scroll value, not the text, and scaled by the flow decimal
		' count the same way the text was formatted.
		FValue = CSng(scrCompNeg.Value) / (10 ^ NumFlowDP)
		If FValue > MaxCompNeg Then
			FValue = MaxCompNeg
            ' The clamp writes the scaled maximum back to the scroll bar. For example, MaxCompNeg
            ' = 4.5 with NumFlowDP = 1 sets Value to 45. The result must lie within the scroll
            ' bar's Minimum and Maximum, or the assignment throws.
            scrCompNeg.Value = CInt(FValue * (10 ^ NumFlowDP))
		End If
	End Sub
	
	Private Sub txtCompPos_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCompPos.TextChanged
		
		Dim FValue As Single
		
		' Same clamp as txtCompNeg_TextChanged, applied against MaxCompPos.
		FValue = CSng(scrCompPos.Value) / (10 ^ NumFlowDP)
		If FValue > MaxCompPos Then
			FValue = MaxCompPos
            scrCompPos.Value = CInt(FValue * (10 ^ NumFlowDP))
		End If
	End Sub
	
	Private Sub txtCustCode_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCustCode.TextChanged
		
        ' Keeps only numeric text shorter than 7 characters: "123456" stays, while "1234567" and
        ' "12a" are cleared.
        If IsNumeric(txtCustCode.Text) And VB.Len(txtCustCode.Text) < 7 Then
            'Do nothing
        Else
            ' Clearing raises TextChanged again. IsNumeric("") is false, so the text is set to the
            ' same empty value, which raises no further event.
            txtCustCode.Text = ""
        End If
    End Sub
	
	Private Sub txtTempFactor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTempFactor.TextChanged

        ' Reuses the flow-zero handler, so a change to any of the three inputs recomputes the
        ' maxima the same way.
        txtFlowZero_TextChanged(txtFlowZero, New System.EventArgs())
    End Sub
	
	Private Sub txtFlowFactor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFlowFactor.TextChanged
		
        txtFlowZero_TextChanged(txtFlowZero, New System.EventArgs())
    End Sub
	
	'Update flow limits and comparator limits whenever
	'flow factor, flow zero or temperature factor changes
	Private Sub txtFlowZero_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFlowZero.TextChanged
		
		' The routine returns while any of the three inputs is empty, because the CShort, CDbl and
		' CSng conversions below would fail on empty text.
		If txtFlowZero.Text = "" Or txtTempFactor.Text = "" Or txtFlowFactor.Text = "" Then Exit Sub
		
		'Use a maximum range of -50mV to 2005mV
		'Max positive reading
		MaxPosRdg = (ADMAXRDG - CShort(txtFlowZero.Text)) * FLOWCONSTANT / CDbl(txtFlowFactor.Text)
		' The positive span is capped at what the display can hold. With NumFlowDP = 1, a computed
		' 150 becomes 99.9.
		If MaxPosRdg > MaxFlowRdg Then MaxPosRdg = MaxFlowRdg 
		
		'Max negative reading
		MaxNegRdg = (CShort(txtFlowZero.Text) - ADMINRDG) * FLOWCONSTANT / CDbl(txtFlowFactor.Text) 'Changed from -50
		' The negative span is measured from the flow zero down to ADMINRDG and capped the same
		' way.
		If MaxNegRdg > MaxFlowRdg Then MaxNegRdg = MaxFlowRdg 
		
		' The division happens only for a positive temperature factor, which avoids dividing by
		' zero. For example, MaxPosRdg = 60 with a factor of 1.5 gives MaxCompPos = 40. A zero or
		' negative factor uses the raw maxima.
		If CSng(txtTempFactor.Text) > 0 Then
			MaxCompPos = MaxPosRdg / CSng(txtTempFactor.Text)
			MaxCompNeg = MaxNegRdg / CSng(txtTempFactor.Text)
		Else
			MaxCompPos = MaxPosRdg
			MaxCompNeg = MaxNegRdg
		End If
		
		' The comparator clamps run after the new maxima are set, so a setting above a lowered
		' maximum is pulled down at once.
		txtCompPos_TextChanged(txtCompPos, New System.EventArgs())
		txtCompNeg_TextChanged(txtCompNeg, New System.EventArgs())
    End Sub
	
	Private Sub txtLeakLimit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLeakLimit.TextChanged
		
        ' The check keeps gross ≥ leak. When the gross value is lower, the leak text is copied
        ' over and the scroll bar moves to match. For example, "2.5" with NumFlowDP = 1 gives
        ' scroll value 25. On Error Resume Next covers text that CSng cannot convert.
        On Error Resume Next
        If CSng(txtGrossLimit.Text) < CSng(txtLeakLimit.Text) Then
            ' This assignment raises txtGrossLimit_TextChanged. There the two values are equal, so
            ' nothing further changes.
            txtGrossLimit.Text = txtLeakLimit.Text
            scrGrossLimit.Value = CShort(CSng(txtGrossLimit.Text) * (10 ^ NumFlowDP))
        End If
    End Sub
	
	Private Sub txtGrossLimit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGrossLimit.TextChanged
		
        On Error Resume Next
        ' The check mirrors txtLeakLimit_TextChanged. Assigning its own text re-enters this
        ' handler once, and the equal values then end the chain.
        If CSng(txtGrossLimit.Text) < CSng(txtLeakLimit.Text) Then
            txtGrossLimit.Text = txtLeakLimit.Text
            scrGrossLimit.Value = CShort(CSng(txtGrossLimit.Text) * (10 ^ NumFlowDP))
        End If
    End Sub
	
	Private Sub txtFlowNumDecimals_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFlowNumDecimals.TextChanged
		
        ' An empty box counts as zero decimals. Non-numeric text would make CShort fail.
        If txtFlowNumDecimals.Text = "" Then
            NumFlowDP = 0
        Else
            NumFlowDP = CShort(txtFlowNumDecimals.Text)
        End If

        ' The maximum keeps three displayed digits: 0 decimals allows 999, 1 allows 99.9, and 2
        ' allows 9.99. Any other count leaves MaxFlowRdg unchanged.
        If NumFlowDP = 0 Then
            MaxFlowRdg = 999
        ElseIf NumFlowDP = 1 Then 
            MaxFlowRdg = 99.9!
        ElseIf NumFlowDP = 2 Then 
            MaxFlowRdg = 9.99!
        End If
    End Sub
	
	Private Sub txtPresNumDecimals_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPresNumDecimals.TextChanged
		
        ' An empty box counts as zero decimals, as in txtFlowNumDecimals_TextChanged.
        If txtPresNumDecimals.Text = "" Then
            NumPresDP = 0
        Else
            NumPresDP = CShort(txtPresNumDecimals.Text)
        End If

        ' Follows the same three-digit rule as the flow maximum, applied to MaxPresRdg.
        If NumPresDP = 0 Then
            MaxPresRdg = 999
        ElseIf NumPresDP = 1 Then 
            MaxPresRdg = 99.9!
        ElseIf NumPresDP = 2 Then 
            MaxPresRdg = 9.99!
        End If
	End Sub
	
	Private Sub scrFCDelay_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrFCDelay.Scroll
		' Only EndScroll passes the value on, so the text updates once when a scroll action
		' finishes, not at each step of a thumb drag.
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				scrFCDelay_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrCompTime_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrCompTime.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				' Only the final EndScroll value is passed on to the change handler.
				scrCompTime_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrFillTime_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrFillTime.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				' Only the final EndScroll value is passed on to the change handler.
				scrFillTime_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrInitTime_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrInitTime.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				' The value is then formatted under the time-base rule in scrInitTime_Change.
				scrInitTime_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrInitLimit_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrInitLimit.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				' The value is then formatted with the flow decimal scaling in
				' scrInitLimit_Change.
				scrInitLimit_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrReadTime_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrReadTime.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				scrReadTime_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrStabTime_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrStabTime.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				scrStabTime_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrBlkTime_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrBlkTime.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				scrBlkTime_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrCCTime_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrCCTime.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				scrCCTime_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrCompNeg_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrCompNeg.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				' The resulting text change runs the MaxCompNeg clamp.
				scrCompNeg_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrCompPos_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrCompPos.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				' The resulting text change runs the MaxCompPos clamp.
				scrCompPos_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrCalLeak_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrCalLeak.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				scrCalLeak_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrLeakLimit_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrLeakLimit.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				' The resulting text change runs the gross-versus-leak check.
				scrLeakLimit_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub scrNegLimit_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrNegLimit.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				' The final value is formatted with the flow decimal scaling.
				scrNegLimit_Change(eventArgs.NewValue)
		End Select
	End Sub
	
End Class
