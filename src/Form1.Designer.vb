Partial Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public WithEvents _StatusBar1_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents _StatusBar1_Panel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents _StatusBar1_Panel3 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents ImageList1 As System.Windows.Forms.ImageList
	Public WithEvents MSComm1 As AxMSCommLib.AxMSComm
	Public WithEvents txtDateCode As System.Windows.Forms.TextBox
	Public WithEvents txtBlock As System.Windows.Forms.TextBox
	Public WithEvents txtCCooler As System.Windows.Forms.TextBox
	Public WithEvents txtModel As System.Windows.Forms.TextBox
	Public WithEvents txtOptTempComp As System.Windows.Forms.TextBox
	Public WithEvents txtRefFailure As System.Windows.Forms.TextBox
	Public WithEvents txtOptSysZero As System.Windows.Forms.TextBox
	Public WithEvents txtOptionCode As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Options As System.Windows.Forms.GroupBox
	Public WithEvents txtFlowNumDecimals As System.Windows.Forms.TextBox
	Public WithEvents scrFlowNumDecimals As System.Windows.Forms.HScrollBar
	Public WithEvents Frame40 As System.Windows.Forms.GroupBox
	Public WithEvents scrPresNumDecimals As System.Windows.Forms.HScrollBar
	Public WithEvents txtPresNumDecimals As System.Windows.Forms.TextBox
	Public WithEvents Frame39 As System.Windows.Forms.GroupBox
	Public WithEvents optPresPSI As System.Windows.Forms.RadioButton
	Public WithEvents txtPresEngUnits As System.Windows.Forms.TextBox
	Public WithEvents optPresKPA As System.Windows.Forms.RadioButton
	Public WithEvents Frame38 As System.Windows.Forms.GroupBox
	Public WithEvents txtSerial As System.Windows.Forms.TextBox
	Public WithEvents scrSerial As System.Windows.Forms.HScrollBar
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents txtSysZero As System.Windows.Forms.TextBox
	Public WithEvents scrSysZero As System.Windows.Forms.HScrollBar
	Public WithEvents Frame37 As System.Windows.Forms.GroupBox
	Public WithEvents txtHFFillVlv As System.Windows.Forms.TextBox
	Public WithEvents optFVOpen As System.Windows.Forms.RadioButton
	Public WithEvents optFVClosed As System.Windows.Forms.RadioButton
	Public WithEvents Frame18 As System.Windows.Forms.GroupBox
	Public WithEvents scrDrnVlvDelay As System.Windows.Forms.HScrollBar
	Public WithEvents txtDrnVlvDelay As System.Windows.Forms.TextBox
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents optAOOn As System.Windows.Forms.RadioButton
	Public WithEvents txtAbortOP As System.Windows.Forms.TextBox
	Public WithEvents optAOOff As System.Windows.Forms.RadioButton
	Public WithEvents Frame20 As System.Windows.Forms.GroupBox
	Public WithEvents scrGPRDelay As System.Windows.Forms.HScrollBar
	Public WithEvents txtGPRDelay As System.Windows.Forms.TextBox
	Public WithEvents Frame19 As System.Windows.Forms.GroupBox
	Public WithEvents optFCOn As System.Windows.Forms.RadioButton
	Public WithEvents optFCOff As System.Windows.Forms.RadioButton
	Public WithEvents txtFCDelayStat As System.Windows.Forms.TextBox
	Public WithEvents Frame8 As System.Windows.Forms.GroupBox
	Public WithEvents txtLCDDelay As System.Windows.Forms.TextBox
	Public WithEvents scrLCDDelay As System.Windows.Forms.HScrollBar
	Public WithEvents Frame17 As System.Windows.Forms.GroupBox
	Public WithEvents txtRS232 As System.Windows.Forms.TextBox
	Public WithEvents scrRS232 As System.Windows.Forms.HScrollBar
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents optCPOn As System.Windows.Forms.RadioButton
	Public WithEvents optCPOff As System.Windows.Forms.RadioButton
	Public WithEvents txtCalProtect As System.Windows.Forms.TextBox
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents optODNo As System.Windows.Forms.RadioButton
	Public WithEvents optODYes As System.Windows.Forms.RadioButton
	Public WithEvents txtOpenDrn As System.Windows.Forms.TextBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents optDVNOpen As System.Windows.Forms.RadioButton
	Public WithEvents optDVNClosed As System.Windows.Forms.RadioButton
	Public WithEvents txtDrnVlv As System.Windows.Forms.TextBox
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents cmdSDDnLoad As System.Windows.Forms.Button
#End Region
End Class
