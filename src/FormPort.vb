' Shows a modal dialog for choosing a serial port and baud rate, and shares the port number
' through SelectedCommPort. Each time the dialog is activated, the stored number is shown as one
' of five option buttons, or as text in TextBox1 if it is above 5. Clicking an option empties the
' text box, and clicking the text box unchecks every option, so OK has a single source to read. OK
' also applies the chosen rate to Form1.MSComm1 before closing with an OK result.
Option Strict Off
Option Explicit On
Friend Class FormPort
	Inherits System.Windows.Forms.Form

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' Ending the dialog by its result keeps the instance, so Activated restores the choice on
        ' the next show.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        ' Options are tested in order from 1 to 5, so the first checked one wins, and the text box
        ' is read only when none is checked.
        If (optComm1.Checked) Then
            SelectedCommPort = 1
        ElseIf (optComm2.Checked) Then
            SelectedCommPort = 2
        ElseIf (optComm3.Checked) Then
            SelectedCommPort = 3
        ElseIf (optComm4.Checked) Then
            SelectedCommPort = 4
        ElseIf (optComm5.Checked) Then
            SelectedCommPort = 5
        ElseIf Short.TryParse(TextBox1.Text, Nothing) Then
            ' No option is checked, so the typed number is used.
            SelectedCommPort = CShort(Integer.Parse(TextBox1.Text))
        Else
            ' Empty or non-numeric text, or a number past 32767, names no port; the dialog stays.
            MsgBox("Invalid comm port number")
            Exit Sub
        End If
        ' The rate becomes the MSComm settings string with no parity, 8 data bits and 1 stop bit,
        ' so picking 19200 gives "19200,n,8,1".
        Form1.MSComm1.Settings = ComboBox1.Text & ",n,8,1"
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub FormPort_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        If (SelectedCommPort = 1) Then
            optComm1.Checked = True
        ElseIf (SelectedCommPort = 2) Then
            optComm2.Checked = True
        ElseIf (SelectedCommPort = 3) Then
            optComm3.Checked = True
        ElseIf (SelectedCommPort = 4) Then
            optComm4.Checked = True
        ElseIf (SelectedCommPort = 5) Then
            optComm5.Checked = True
        ElseIf (SelectedCommPort = 0) Then
            optComm1.Checked = True
            SelectedCommPort = 1
        Else
            ' Any other number, such as 7, is shown as text in TextBox1.
            TextBox1.Text = CStr(SelectedCommPort)
        End If
    End Sub

    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        ' With every option unchecked, cmdOK_Click falls through to the typed number.
        optComm1.Checked = False
        optComm2.Checked = False
        optComm3.Checked = False
        optComm4.Checked = False
        optComm5.Checked = False
    End Sub

    Private Sub optComm1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optComm1.Click
        ' Emptying the text leaves the option as the only visible choice.
        TextBox1.Text = ""
    End Sub

    Private Sub optComm2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optComm2.Click
        TextBox1.Text = ""
    End Sub

    Private Sub optComm3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optComm3.Click
        TextBox1.Text = ""
    End Sub

    Private Sub optComm4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optComm4.Click
        TextBox1.Text = ""
    End Sub

    Private Sub optComm5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optComm5.Click
        TextBox1.Text = ""
    End Sub

    ''' <summary>
    ''' Load runs only before the first show of this instance, so the rate list is built once and
    ''' the chosen rate persists across later shows.
    ''' </summary>
    Private Sub FormPort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("9600")
        ComboBox1.Items.Add("19200")
        ComboBox1.Items.Add("57600")
        ComboBox1.Items.Add("115200")
        ' 9600, the rate Form1 starts the port with, until another is chosen.
        ComboBox1.SelectedIndex = 0
    End Sub
End Class
