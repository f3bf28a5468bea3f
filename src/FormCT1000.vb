Option Strict Off
Option Explicit On
Friend Class FormCT1000
    Inherits System.Windows.Forms.Form

    Public Sub cmdQuery_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQuery.Click
        Call SendRequest(CMD8)
    End Sub

    Private Sub cmdPartNums_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPartNums.Click
        Call SendRequest(CMD10)
    End Sub

    ' Opens the port and sends the request as cmdSDUpload_Click does; the reply reaches
    ' Form1.MSComm1_OnComm, which hands it to ProcessModeData or ProcessPartsList.
    Private Sub SendRequest(ByVal Cmd As String)
        On Error GoTo PortOpenErr
        Form1.buffer = ""
        Form1.StatusBar1.Items(0).Text = ""
        Form1.MSComm1.CommPort = SelectedCommPort
        Form1.MSComm1.PortOpen = True
        Form1.MSComm1.Output = Chr(2) & Cmd & Chr(3)

        Form1.Timer1.Enabled = True
        Exit Sub
PortOpenErr:
        MsgBox("Can't open comm port! Please Try Again")
        If Form1.MSComm1.PortOpen = True Then
            Form1.MSComm1.PortOpen = False
        End If
    End Sub

    ' The reply is "8" followed by the unit's operating mode.
    Public Sub ProcessModeData(ByVal Data As String)
        txtMode.Text = Mid(Data, 2)
    End Sub

    ' The reply is "A" followed by one character per part, "1" when that part holds settings.
    Public Sub ProcessPartsList(ByVal Data As String)
        Dim i As Short
        For i = 1 To MAXPARTNUM
            If Mid(Data, i + 1, 1) = "1" Then
                Add2Combo(Pad(CStr(i), 2))
            Else
                RemFromCombo(Pad(CStr(i), 2))
            End If
        Next
    End Sub
End Class
