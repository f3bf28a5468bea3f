Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' WithEvents ties any Handles clause to whatever control this field holds at the time.
    ''' Assigning a new control moves those handlers to it, and setting the field to Nothing
    ''' detaches them.
    ''' </summary>
    Public WithEvents cmdSDUpload As System.Windows.Forms.Button
    ''' <summary>
    ''' RadioButtons that share one parent container clear each other automatically when one is
    ''' checked. This pair, and each option group below, stays mutually exclusive only while its
    ''' buttons sit in the same container.
    ''' </summary>
    Public WithEvents optEPSOff As System.Windows.Forms.RadioButton
    Public WithEvents optEPSOn As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Because Option Strict is Off, code can assign this box's Text directly to a numeric variable
    ''' or property. The implicit conversion compiles, then throws InvalidCastException at run time
    ''' if the text is not a number.
    ''' </summary>
    Public WithEvents txtEPS As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like every field here, this holds Nothing until a control is assigned to it. Any member
    ''' access before then throws NullReferenceException, and its WithEvents handlers start only
    ''' after the assignment.
    ''' </summary>
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents txtNumLeakRdgs As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A user dragging or paging an HScrollBar can only reach Maximum - LargeChange + 1. For
    ''' example, Maximum 100 with LargeChange 10 stops at 91, so ranges set on these bars must allow
    ''' for LargeChange.
    ''' </summary>
    Public WithEvents scrNumLeakRdgs As System.Windows.Forms.HScrollBar
    Public WithEvents Frame42 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update these controls
    ''' directly. A long-running handler also blocks the form until it returns.
    ''' </summary>
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents optFlowLPM As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A TextBox beside an option pair does not follow the checked button by itself. Its Text
    ''' changes only when code writes it.
    ''' </summary>
    Public WithEvents txtFlowEngUnits As System.Windows.Forms.TextBox
    Public WithEvents optFlowCCM As System.Windows.Forms.RadioButton
    Public WithEvents Frame43 As System.Windows.Forms.GroupBox
    Public WithEvents txtErrFlash As System.Windows.Forms.TextBox
    Public WithEvents optErrFlashOff As System.Windows.Forms.RadioButton
    Public WithEvents optErrFlashOn As System.Windows.Forms.RadioButton
    Public WithEvents Frame46 As System.Windows.Forms.GroupBox
    Public WithEvents txtTime As System.Windows.Forms.TextBox
    Public WithEvents cmdTime As System.Windows.Forms.Button
    Public WithEvents Frame47 As System.Windows.Forms.GroupBox
    Public WithEvents optRTCPromptON As System.Windows.Forms.RadioButton
    Public WithEvents optRTCPromptOFF As System.Windows.Forms.RadioButton
    Public WithEvents txtRTCPrompt As System.Windows.Forms.TextBox
    Public WithEvents Frame48 As System.Windows.Forms.GroupBox
    Public WithEvents txtInitFlowChk As System.Windows.Forms.TextBox
    Public WithEvents optIFCOff As System.Windows.Forms.RadioButton
    Public WithEvents optIFCOn As System.Windows.Forms.RadioButton
    Public WithEvents frmInitFlowCheck As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TabPage is itself a container, so radio buttons placed directly on it form their own
    ''' exclusive group. That group is separate from buttons inside any GroupBox on the page.
    ''' </summary>
    Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents txtCCPres As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Value outside the range Minimum to Maximum throws ArgumentOutOfRangeException, so a
    ''' number taken from the paired text box has to be kept within that range first. Under Option
    ''' Strict Off, a fractional number stored into the Integer Value is rounded to even, so 2.5
    ''' becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public WithEvents scrCCPres As System.Windows.Forms.HScrollBar
    Public WithEvents Frame30 As System.Windows.Forms.GroupBox
    Public WithEvents txtCCTime As System.Windows.Forms.TextBox
    Public WithEvents scrCCTime As System.Windows.Forms.HScrollBar
    Public WithEvents Frame22 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each text box and scroll bar pair holds one setting in two forms, Text as a string and Value
    ''' as an Integer. A change to one does not reach the other unless event code copies it across.
    ''' </summary>
    Public WithEvents txtFlowFactor As System.Windows.Forms.TextBox
    Public WithEvents scrFlowFactor As System.Windows.Forms.HScrollBar
    Public WithEvents Frame34 As System.Windows.Forms.GroupBox
    Public WithEvents txtCalLeak As System.Windows.Forms.TextBox
    Public WithEvents scrCalLeak As System.Windows.Forms.HScrollBar
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents scrFlowZero As System.Windows.Forms.HScrollBar
    Public WithEvents txtFlowZero As System.Windows.Forms.TextBox
    Public WithEvents Frame26 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With three buttons in one container, checking any one clears the other two. Code reading the
    ''' choice therefore finds at most one Checked after a user click.
    ''' </summary>
    Public WithEvents optZSOffset As System.Windows.Forms.RadioButton
    Public WithEvents optZSStab As System.Windows.Forms.RadioButton
    Public WithEvents optZSCal As System.Windows.Forms.RadioButton
    Public WithEvents txtZeroSel As System.Windows.Forms.TextBox
    Public WithEvents Frame12 As System.Windows.Forms.GroupBox
    Public WithEvents txtFFPres As System.Windows.Forms.TextBox
    Public WithEvents scrFFPres As System.Windows.Forms.HScrollBar
    Public WithEvents Frame32 As System.Windows.Forms.GroupBox
    Public WithEvents txtLeakLimit As System.Windows.Forms.TextBox
    Public WithEvents scrLeakLimit As System.Windows.Forms.HScrollBar
    Public WithEvents Frame27 As System.Windows.Forms.GroupBox
    Public WithEvents txtFillTime As System.Windows.Forms.TextBox
    Public WithEvents scrFillTime As System.Windows.Forms.HScrollBar
    Public WithEvents Frame16 As System.Windows.Forms.GroupBox
    Public WithEvents txtStabTime As System.Windows.Forms.TextBox
    Public WithEvents scrStabTime As System.Windows.Forms.HScrollBar
    Public WithEvents Frame15 As System.Windows.Forms.GroupBox
    Public WithEvents txtReadTime As System.Windows.Forms.TextBox
    Public WithEvents scrReadTime As System.Windows.Forms.HScrollBar
    Public WithEvents Frame14 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A scroll bar's Value can change from keyboard, mouse or code. ValueChanged fires for all
    ''' three, while Scroll fires only for user actions, so the two events suit different syncing
    ''' needs.
    ''' </summary>
    Public WithEvents txtPresHiLim As System.Windows.Forms.TextBox
    Public WithEvents scrPresHiLim As System.Windows.Forms.HScrollBar
    Public WithEvents Frame36 As System.Windows.Forms.GroupBox
    Public WithEvents txtPresLowLim As System.Windows.Forms.TextBox
    Public WithEvents scrPresLowLim As System.Windows.Forms.HScrollBar
    Public WithEvents Frame35 As System.Windows.Forms.GroupBox
End Class
