' Holds Form1's scroll, password, baud, relay and option-display handlers. Each settings scroll
' bar forwards its final position to its matching _Change routine. A password change runs in a
' fixed order: the click handler clears buffer, records CMD11 in CmdCh, enables Timer1, opens
' MSComm1 and disables the upload button. It then calls SendPass, which pads both password fields
' to four digits, sets passflag and writes one framed string to the port. The remaining handlers
' only update text boxes or visibility on the form.
Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	Private Sub scrSlopeLimit_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrSlopeLimit.Scroll
		' Acting only on EndScroll means the change routine runs once, with the final thumb
		' position, when the user finishes a scroll, rather than on every intermediate step of a
		' drag.
		If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
			Call scrSlopeLimit_Change(eventArgs.NewValue)
		End If
	End Sub

    ''' <summary>
    ''' Every settings scroll handler from here on repeats the EndScroll filter above and passes
    ''' NewValue to the _Change routine for the same bar.
    ''' </summary>
    Private Sub scrFlowFactor_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrFlowFactor.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrFlowFactor_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrFlowZero_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrFlowZero.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrFlowZero_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrPresHiLim_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrPresHiLim.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrPresHiLim_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrPresLowLim_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrPresLowLim.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrPresLowLim_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrBlkPres_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrBlkPres.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrBlkPres_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrCCPres_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrCCPres.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrCCPres_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrFFPres_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrFFPres.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrFFPres_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrTempFactor_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrTempFactor.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrTempFactor_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrGrossLimit_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrGrossLimit.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrGrossLimit_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrPresDecay_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrPresDecay.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrPresDecay_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrCalOffset_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrCalOffset.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrCalOffset_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrGPRDelay_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrGPRDelay.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrGPRDelay_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrDrnVlvDelay_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrDrnVlvDelay.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrDrnVlvDelay_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrLCDDelay_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrLCDDelay.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrLCDDelay_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrRS232_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrRS232.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrRS232_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrSysZero_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrSysZero.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrSysZero_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrFlowNumDecimals_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrFlowNumDecimals.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrFlowNumDecimals_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrPresNumDecimals_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrPresNumDecimals.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrPresNumDecimals_Change(eventArgs.NewValue)
        End If
    End Sub

    Private Sub scrSerial_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrSerial.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrSerial_Change(eventArgs.NewValue)
        End If
    End Sub

    ''' <summary>
    ''' This is the last bar to use the EndScroll pattern; scrBaud further down uses it too, but
    ''' GPRelayOnHSB reacts to every scroll event.
    ''' </summary>
    Private Sub scrNumLeakRdgs_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrNumLeakRdgs.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrNumLeakRdgs_Change(eventArgs.NewValue)
        End If
    End Sub
	
	Private Sub changepass_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles changepass_cmd.Click
        System.Diagnostics.Debug.Print("Changing Password!")
        ' From this point, any error jumps to ErrHandler, including a failure while opening the
        ' port and an Integer.Parse failure raised inside SendPass.
        On Error GoTo ErrHandler
        buffer = ""
        StatusBar1.Items(0).Text = "Changing Password " & defpass_txt.Text & " to " & newpass_txt.Text & "."
        ' CmdCh records CMD11, the same code SendPass places in the frame. It is set before the
        ' timer starts and before the port opens.
        CmdCh = CMD11
        Timer1.Enabled = True
        MSComm1.PortOpen = True
        cmdSDUpload.Enabled = False
        Call SendPass()
        ' Return leaves the Sub, so a successful send never falls through into the error message
        ' below.
        Return
ErrHandler:
        MsgBox("Can't open comm port! Please Try Again")
        ' The port is closed only if it actually opened, because the error may have happened
        ' before PortOpen was set to True.
        If MSComm1.PortOpen = True Then
            MSComm1.PortOpen = False
        End If
    End Sub
	
    ''' <summary>
    ''' Requires MSComm1 to be open already, which changepass_cmd_Click does just before calling it.
    ''' Both text boxes must hold integers, or Integer.Parse throws back to the caller's ErrHandler.
    ''' </summary>
    Private Sub SendPass()
		Dim newPassValue As Integer
		Dim defPassValue As Integer
		
		'create variables as integers
		newPassValue = Integer.Parse(newpass_txt.Text)
		defPassValue = Integer.Parse(defpass_txt.Text)
		
		
		' if the value is < zero then set it to zero
		If newPassValue < 0 Then
			newpass_txt.Text = "0000"
			' otherwise check to see it the length is 1 character (ie. between 1 and 9). *if so, add 3 zeros.
		ElseIf newPassValue < 10 Then 
			newpass_txt.Text = "000" & Integer.Parse(newpass_txt.Text).ToString()
			' otherwise check to see it the length is 2 characters (ie. between 10 and 99). *if so, add 2 zeros.
		ElseIf newPassValue < 100 Then 
			newpass_txt.Text = "00" & Integer.Parse(newpass_txt.Text).ToString()
			' otherwise check to see it the length is 3 characters (ie. 100 - 999). *if so, add 1 zero.
		ElseIf newPassValue < 1000 Then 
			newpass_txt.Text = "0" & Integer.Parse(newpass_txt.Text).ToString()
			' if the value is > 9999 then set to 9999
		ElseIf newPassValue > 9999 Then 
			newpass_txt.Text = "9999"
		End If
		
		' The old password follows the same four-digit rules as the new one. For example, 7
		' becomes "0007".
		If defPassValue < 0 Then
			defpass_txt.Text = "0000"
			' otherwise check to see it the length is 1 character (ie. between 1 and 9). *if so, add 3 zeros.
		ElseIf defPassValue < 10 Then 
			defpass_txt.Text = "000" & Integer.Parse(defpass_txt.Text).ToString()
			' otherwise check to see it the length is 2 characters (ie. between 10 and 99). *if so, add 2 zeros.
		ElseIf defPassValue < 100 Then 
			defpass_txt.Text = "00" & Integer.Parse(defpass_txt.Text).ToString()
			' otherwise check to see it the length is 3 characters (ie. 100 - 999). *if so, add 1 zero.
		ElseIf defPassValue < 1000 Then 
			defpass_txt.Text = "0" & Integer.Parse(defpass_txt.Text).ToString()
			' if the value is > 9999 then set to 9999
		ElseIf defPassValue > 9999 Then 
			defpass_txt.Text = "9999"
		End If

        Dim pass_string As String
        ' The comparison uses the padded text, so typing "99" also selects this branch. That frame
        ' holds only STX, "Z", "1" and ETX, and carries neither password.
        If defpass_txt.Text = "0099" Then
            pass_string = Chr(2) & "Z" & "1" & Chr(3)
        Else
		    ' The frame is STX, then CMD11, then the new password, then the old one, then ETX. For
		    ' example, new 42 and old 7 give Chr(2) & CMD11 & "0042" & "0007" & Chr(3).
		    pass_string = Chr(2) & CMD11 & newpass_txt.Text & defpass_txt.Text & Chr(3)
        End If

 	    ' passflag is set to True before every write, whichever frame was built.
 	    passflag = True

        MSComm1.Output = pass_string
	End Sub
	
    Private Sub scrBaud_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles scrBaud.Scroll
        If eventArgs.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
            Call scrBaud_Change(eventArgs.NewValue)
        End If
    End Sub

    ''' <summary>
    ''' Only positions 1 to 4 map to a rate, for example 3 gives "57600". Any other position shows
    ''' "???". This routine changes the text box only, not the port.
    ''' </summary>
    Private Sub scrBaud_Change(ByVal newScrollValue As Integer)
        If newScrollValue = 1 Then
            txtBaud.Text = "9600"
        ElseIf newScrollValue = 2 Then
            txtBaud.Text = "19200"
        ElseIf newScrollValue = 3 Then
            txtBaud.Text = "57600"
        ElseIf newScrollValue = 4 Then
            txtBaud.Text = "115200"
        Else
            txtBaud.Text = "???"
        End If
    End Sub

    ''' <summary>
    ''' Runs on every scroll event, not just EndScroll, so the text follows the thumb while it is
    ''' dragged.
    ''' </summary>
    Private Sub GPRelayOnHSB_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles GPRelayOnHSB.Scroll
        If txtTimeBase.Text = "1 SEC" Then
            GPRelayOnTxt.Text = GPRelayOnHSB.Value
        Else
            ' For any time base other than "1 SEC", the value is shown in tenths. For example,
            ' Value 25 gives 25 / 10 = 2.5, which Option Strict Off lets VB convert to the text
            ' "2.5".
            GPRelayOnTxt.Text = GPRelayOnHSB.Value / 10
        End If
    End Sub

    ''' <summary>
    ''' Both exhaust radios write the same text box, each from its own Checked state. When one radio
    ''' turns off as the other turns on, both handlers run and write the same value.
    ''' </summary>
    Private Sub ExhaustOnFailOffRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExhaustOnFailOffRadio.CheckedChanged
        If ExhaustOnFailOffRadio.Checked = True Then
            ExhaustOnFailTxt.Text = "OFF"
        Else
            ExhaustOnFailTxt.Text = "ON"
        End If
    End Sub

    Private Sub ExhaustOnFailOnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExhaustOnFailOnRadio.CheckedChanged
        If ExhaustOnFailOnRadio.Checked = True Then
            ExhaustOnFailTxt.Text = "ON"
        Else
            ExhaustOnFailTxt.Text = "OFF"
        End If
    End Sub

    ''' <summary>
    ''' The two debug text boxes are always shown or hidden together, following the check box.
    ''' </summary>
    Private Sub debugChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles debugChk.CheckedChanged
        If debugChk.Checked = True Then
            debugTxt.Visible = True
            debug2Txt.Visible = True
        Else
            debugTxt.Visible = False
            debug2Txt.Visible = False
        End If
    End Sub
End Class
