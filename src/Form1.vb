' Declares the dialogs, controls and state fields of a Windows Forms window; Option Strict Off
' allows implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Public and without WithEvents, so no Handles clause can attach to their events.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
	''' <summary>
	''' WithEvents lets Handles clauses in this class bind these controls' events, so renaming a
	''' field means renaming those clauses.
	''' </summary>
	Friend WithEvents changepass_cmd As System.Windows.Forms.Button
	Friend WithEvents newpass_txt As System.Windows.Forms.TextBox
	Friend WithEvents defpass_txt As System.Windows.Forms.TextBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents txtBaud As System.Windows.Forms.TextBox
	Friend WithEvents scrBaud As System.Windows.Forms.HScrollBar
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents GPRelayOnTxt As System.Windows.Forms.TextBox
	Friend WithEvents GPRelayOnHSB As System.Windows.Forms.HScrollBar
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents ExhaustOnFailOnRadio As System.Windows.Forms.RadioButton
	Friend WithEvents ExhaustOnFailOffRadio As System.Windows.Forms.RadioButton
	Friend WithEvents ExhaustOnFailTxt As System.Windows.Forms.TextBox
	Friend WithEvents debugTxt As System.Windows.Forms.TextBox
	Friend WithEvents debug2Txt As System.Windows.Forms.TextBox
	Friend WithEvents debugChk As System.Windows.Forms.CheckBox

	''' <summary>
	''' Public, so code outside the form can read and set them; passflag starts False and buffer
	''' starts as Nothing.
	''' </summary>
	Public buffer As String
	Public passflag As Boolean
	''' <summary>
	''' ItemNum is a 16-bit Short, ranging from -32768 to 32767 and starting at 0.
	''' </summary>
	Private ItemNum As Short
	Private CmdCh As String
End Class
