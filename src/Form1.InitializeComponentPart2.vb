Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart2()
		'
		'optPresKPA
		'
		optPresKPA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optPresKPA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optPresKPA.Location = New System.Drawing.Point(176, 16)
		Me.optPresKPA.Name = "optPresKPA"
		Me.optPresKPA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optPresKPA.Size = New System.Drawing.Size(73, 17)
		Me.optPresKPA.TabIndex = 92
		Me.optPresKPA.TabStop = True
		Me.optPresKPA.Text = "kPa"
		Me.optPresKPA.UseVisualStyleBackColor = False
		'
		'Frame2
		'
		Frame2.BackColor = System.Drawing.SystemColors.Control
		Frame2.Controls.Add(txtSerial)
		Frame2.Controls.Add(scrSerial)
		Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(8, 88)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(273, 41)
		Me.Frame2.TabIndex = 95
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Serial Number"
		'
		'txtSerial
		'
		txtSerial.AcceptsReturn = True
		txtSerial.BackColor = System.Drawing.SystemColors.Window
		txtSerial.Cursor = System.Windows.Forms.Cursors.IBeam
		txtSerial.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtSerial.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSerial.Location = New System.Drawing.Point(8, 16)
		Me.txtSerial.MaxLength = 0
		Me.txtSerial.Name = "txtSerial"
		Me.txtSerial.ReadOnly = True
		Me.txtSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSerial.Size = New System.Drawing.Size(73, 20)
		Me.txtSerial.TabIndex = 97
		'
		'scrSerial
		'
		scrSerial.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrSerial.LargeChange = 100
		Me.scrSerial.Location = New System.Drawing.Point(104, 16)
		Me.scrSerial.Maximum = 10099
		Me.scrSerial.Name = "scrSerial"
		Me.scrSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrSerial.Size = New System.Drawing.Size(161, 17)
		Me.scrSerial.TabIndex = 96
		Me.scrSerial.TabStop = True
		Me.scrSerial.Visible = False
		'
		'Frame37
		'
		Frame37.BackColor = System.Drawing.SystemColors.Control
		Frame37.Controls.Add(txtSysZero)
		Frame37.Controls.Add(scrSysZero)
		Frame37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame37.Location = New System.Drawing.Point(296, 88)
		Me.Frame37.Name = "Frame37"
		Me.Frame37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame37.Size = New System.Drawing.Size(273, 41)
		Me.Frame37.TabIndex = 98
		Me.Frame37.TabStop = False
		Me.Frame37.Text = "System Zero"
		'
		'txtSysZero
		'
		txtSysZero.AcceptsReturn = True
		txtSysZero.BackColor = System.Drawing.SystemColors.Window
		txtSysZero.Cursor = System.Windows.Forms.Cursors.IBeam
		txtSysZero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtSysZero.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSysZero.Location = New System.Drawing.Point(8, 16)
		Me.txtSysZero.MaxLength = 0
		Me.txtSysZero.Name = "txtSysZero"
		Me.txtSysZero.ReadOnly = True
		Me.txtSysZero.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSysZero.Size = New System.Drawing.Size(73, 20)
		Me.txtSysZero.TabIndex = 100
		'
		'scrSysZero
		'
		scrSysZero.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrSysZero.Location = New System.Drawing.Point(104, 16)
		Me.scrSysZero.Maximum = 4104
		Me.scrSysZero.Minimum = 1
		Me.scrSysZero.Name = "scrSysZero"
		Me.scrSysZero.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrSysZero.Size = New System.Drawing.Size(161, 17)
		Me.scrSysZero.TabIndex = 99
		Me.scrSysZero.TabStop = True
		Me.scrSysZero.Value = 10
		'
		'Frame18
		'
		Frame18.BackColor = System.Drawing.SystemColors.Control
		Frame18.Controls.Add(txtHFFillVlv)
		Frame18.Controls.Add(optFVOpen)
		Frame18.Controls.Add(optFVClosed)
		Frame18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame18.Location = New System.Drawing.Point(296, 255)
		Me.Frame18.Name = "Frame18"
		Me.Frame18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame18.Size = New System.Drawing.Size(273, 41)
		Me.Frame18.TabIndex = 101
		Me.Frame18.TabStop = False
		Me.Frame18.Text = "High Flow Fill Valve"
		'
		'txtHFFillVlv
		'
		txtHFFillVlv.AcceptsReturn = True
		txtHFFillVlv.BackColor = System.Drawing.SystemColors.Window
		txtHFFillVlv.Cursor = System.Windows.Forms.Cursors.IBeam
		txtHFFillVlv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtHFFillVlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHFFillVlv.Location = New System.Drawing.Point(8, 16)
		Me.txtHFFillVlv.MaxLength = 0
		Me.txtHFFillVlv.Name = "txtHFFillVlv"
		Me.txtHFFillVlv.ReadOnly = True
		Me.txtHFFillVlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHFFillVlv.Size = New System.Drawing.Size(73, 20)
		Me.txtHFFillVlv.TabIndex = 104
		'
		'optFVOpen
		'
		optFVOpen.BackColor = System.Drawing.SystemColors.Control
		optFVOpen.Cursor = System.Windows.Forms.Cursors.Default
		optFVOpen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optFVOpen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optFVOpen.Location = New System.Drawing.Point(104, 16)
		Me.optFVOpen.Name = "optFVOpen"
		Me.optFVOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optFVOpen.Size = New System.Drawing.Size(64, 17)
		Me.optFVOpen.TabIndex = 103
		Me.optFVOpen.TabStop = True
		Me.optFVOpen.Text = "OPEN"
		Me.optFVOpen.UseVisualStyleBackColor = False
		'
		'optFVClosed
		'
		optFVClosed.BackColor = System.Drawing.SystemColors.Control
		optFVClosed.Cursor = System.Windows.Forms.Cursors.Default
		optFVClosed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optFVClosed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optFVClosed.Location = New System.Drawing.Point(176, 16)
		Me.optFVClosed.Name = "optFVClosed"
		Me.optFVClosed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optFVClosed.Size = New System.Drawing.Size(73, 17)
		Me.optFVClosed.TabIndex = 102
		Me.optFVClosed.TabStop = True
		Me.optFVClosed.Text = "CLOSED"
		Me.optFVClosed.UseVisualStyleBackColor = False
		'
		'Frame6
		'
		Frame6.BackColor = System.Drawing.SystemColors.Control
		Frame6.Controls.Add(scrDrnVlvDelay)
		Frame6.Controls.Add(txtDrnVlvDelay)
		Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(8, 304)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(273, 41)
		Me.Frame6.TabIndex = 105
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "Drain Valve Delay"
		'
		'scrDrnVlvDelay
		'
		scrDrnVlvDelay.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrDrnVlvDelay.Location = New System.Drawing.Point(104, 16)
		Me.scrDrnVlvDelay.Maximum = 1008
		Me.scrDrnVlvDelay.Name = "scrDrnVlvDelay"
		Me.scrDrnVlvDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrDrnVlvDelay.Size = New System.Drawing.Size(161, 17)
		Me.scrDrnVlvDelay.TabIndex = 107
		Me.scrDrnVlvDelay.TabStop = True
		'
		'txtDrnVlvDelay
		'
		txtDrnVlvDelay.AcceptsReturn = True
		txtDrnVlvDelay.BackColor = System.Drawing.SystemColors.Window
		txtDrnVlvDelay.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDrnVlvDelay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtDrnVlvDelay.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDrnVlvDelay.Location = New System.Drawing.Point(8, 16)
		Me.txtDrnVlvDelay.MaxLength = 0
		Me.txtDrnVlvDelay.Name = "txtDrnVlvDelay"
		Me.txtDrnVlvDelay.ReadOnly = True
		Me.txtDrnVlvDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDrnVlvDelay.Size = New System.Drawing.Size(73, 20)
		Me.txtDrnVlvDelay.TabIndex = 106
		'
		'Frame20
		'
		Frame20.BackColor = System.Drawing.SystemColors.Control
		Frame20.Controls.Add(optAOOn)
		Frame20.Controls.Add(txtAbortOP)
		Frame20.Controls.Add(optAOOff)
		Frame20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame20.Location = New System.Drawing.Point(8, 448)
		Me.Frame20.Name = "Frame20"
		Me.Frame20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame20.Size = New System.Drawing.Size(273, 41)
		Me.Frame20.TabIndex = 108
		Me.Frame20.TabStop = False
		Me.Frame20.Text = "Abort Outputs"
		'
		'optAOOn
		'
		optAOOn.BackColor = System.Drawing.SystemColors.Control
		optAOOn.Cursor = System.Windows.Forms.Cursors.Default
		optAOOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optAOOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optAOOn.Location = New System.Drawing.Point(176, 16)
		Me.optAOOn.Name = "optAOOn"
		Me.optAOOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optAOOn.Size = New System.Drawing.Size(73, 17)
		Me.optAOOn.TabIndex = 111
		Me.optAOOn.TabStop = True
		Me.optAOOn.Text = "ON"
		Me.optAOOn.UseVisualStyleBackColor = False
		'
		'txtAbortOP
		'
		txtAbortOP.AcceptsReturn = True
		txtAbortOP.BackColor = System.Drawing.SystemColors.Window
		txtAbortOP.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAbortOP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAbortOP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAbortOP.Location = New System.Drawing.Point(8, 16)
		Me.txtAbortOP.MaxLength = 0
		Me.txtAbortOP.Name = "txtAbortOP"
		Me.txtAbortOP.ReadOnly = True
		Me.txtAbortOP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAbortOP.Size = New System.Drawing.Size(73, 20)
		Me.txtAbortOP.TabIndex = 110
		'
		'optAOOff
		'
		optAOOff.BackColor = System.Drawing.SystemColors.Control
		optAOOff.Cursor = System.Windows.Forms.Cursors.Default
		optAOOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optAOOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optAOOff.Location = New System.Drawing.Point(104, 16)
		Me.optAOOff.Name = "optAOOff"
		Me.optAOOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optAOOff.Size = New System.Drawing.Size(64, 17)
		Me.optAOOff.TabIndex = 109
		Me.optAOOff.TabStop = True
		Me.optAOOff.Text = "OFF"
		Me.optAOOff.UseVisualStyleBackColor = False
		'
		'Frame19
		'
		Frame19.BackColor = System.Drawing.SystemColors.Control
		Frame19.Controls.Add(scrGPRDelay)
		Frame19.Controls.Add(txtGPRDelay)
		Frame19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame19.Location = New System.Drawing.Point(8, 496)
		Me.Frame19.Name = "Frame19"
		Me.Frame19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame19.Size = New System.Drawing.Size(273, 41)
		Me.Frame19.TabIndex = 112
		Me.Frame19.TabStop = False
		Me.Frame19.Text = "GP Relay Delay"
		'
		'scrGPRDelay
		'
		scrGPRDelay.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrGPRDelay.Location = New System.Drawing.Point(104, 16)
		Me.scrGPRDelay.Maximum = 1008
		Me.scrGPRDelay.Name = "scrGPRDelay"
		Me.scrGPRDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrGPRDelay.Size = New System.Drawing.Size(161, 17)
		Me.scrGPRDelay.TabIndex = 114
		Me.scrGPRDelay.TabStop = True
		'
		'txtGPRDelay
		'
		txtGPRDelay.AcceptsReturn = True
		txtGPRDelay.BackColor = System.Drawing.SystemColors.Window
		txtGPRDelay.Cursor = System.Windows.Forms.Cursors.IBeam
		txtGPRDelay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtGPRDelay.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGPRDelay.Location = New System.Drawing.Point(8, 16)
		Me.txtGPRDelay.MaxLength = 0
		Me.txtGPRDelay.Name = "txtGPRDelay"
		Me.txtGPRDelay.ReadOnly = True
		Me.txtGPRDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGPRDelay.Size = New System.Drawing.Size(73, 20)
		Me.txtGPRDelay.TabIndex = 113
		'
		'Frame8
		'
		Frame8.BackColor = System.Drawing.SystemColors.Control
		Frame8.Controls.Add(optFCOn)
		Frame8.Controls.Add(optFCOff)
		Frame8.Controls.Add(txtFCDelayStat)
		Frame8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Location = New System.Drawing.Point(296, 207)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(273, 41)
		Me.Frame8.TabIndex = 115
		Me.Frame8.TabStop = False
		Me.Frame8.Text = "Fast Cycle"
		'
		'optFCOn
		'
		optFCOn.BackColor = System.Drawing.SystemColors.Control
		optFCOn.Cursor = System.Windows.Forms.Cursors.Default
		optFCOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optFCOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optFCOn.Location = New System.Drawing.Point(176, 16)
		Me.optFCOn.Name = "optFCOn"
		Me.optFCOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optFCOn.Size = New System.Drawing.Size(73, 17)
		Me.optFCOn.TabIndex = 153
		Me.optFCOn.TabStop = True
		Me.optFCOn.Text = "ON"
		Me.optFCOn.UseVisualStyleBackColor = False
		'
		'optFCOff
		'
		optFCOff.BackColor = System.Drawing.SystemColors.Control
		optFCOff.Cursor = System.Windows.Forms.Cursors.Default
		optFCOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optFCOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optFCOff.Location = New System.Drawing.Point(104, 16)
		Me.optFCOff.Name = "optFCOff"
		Me.optFCOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optFCOff.Size = New System.Drawing.Size(72, 17)
		Me.optFCOff.TabIndex = 152
		Me.optFCOff.TabStop = True
		Me.optFCOff.Text = "OFF"
		Me.optFCOff.UseVisualStyleBackColor = False
		'
		'txtFCDelayStat
		'
		txtFCDelayStat.AcceptsReturn = True
		txtFCDelayStat.BackColor = System.Drawing.SystemColors.Window
		txtFCDelayStat.Cursor = System.Windows.Forms.Cursors.IBeam
		txtFCDelayStat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtFCDelayStat.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFCDelayStat.Location = New System.Drawing.Point(8, 16)
		Me.txtFCDelayStat.MaxLength = 0
		Me.txtFCDelayStat.Name = "txtFCDelayStat"
		Me.txtFCDelayStat.ReadOnly = True
		Me.txtFCDelayStat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFCDelayStat.Size = New System.Drawing.Size(73, 20)
		Me.txtFCDelayStat.TabIndex = 116
		'
		'Frame17
		'
		Frame17.BackColor = System.Drawing.SystemColors.Control
		Frame17.Controls.Add(txtLCDDelay)
		Frame17.Controls.Add(scrLCDDelay)
		Frame17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame17.Location = New System.Drawing.Point(8, 400)
		Me.Frame17.Name = "Frame17"
		Me.Frame17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame17.Size = New System.Drawing.Size(273, 41)
		Me.Frame17.TabIndex = 117
		Me.Frame17.TabStop = False
		Me.Frame17.Text = "LCD Blank Delay"
		'
		'txtLCDDelay
		'
		txtLCDDelay.AcceptsReturn = True
		txtLCDDelay.BackColor = System.Drawing.SystemColors.Window
		txtLCDDelay.Cursor = System.Windows.Forms.Cursors.IBeam
		txtLCDDelay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtLCDDelay.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLCDDelay.Location = New System.Drawing.Point(8, 16)
		Me.txtLCDDelay.MaxLength = 0
		Me.txtLCDDelay.Name = "txtLCDDelay"
		Me.txtLCDDelay.ReadOnly = True
		Me.txtLCDDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLCDDelay.Size = New System.Drawing.Size(73, 20)
		Me.txtLCDDelay.TabIndex = 119
		'
		'scrLCDDelay
		'
		scrLCDDelay.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrLCDDelay.Location = New System.Drawing.Point(104, 16)
		Me.scrLCDDelay.Maximum = 1008
		Me.scrLCDDelay.Name = "scrLCDDelay"
		Me.scrLCDDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrLCDDelay.Size = New System.Drawing.Size(161, 17)
		Me.scrLCDDelay.TabIndex = 118
		Me.scrLCDDelay.TabStop = True
		'
		'Frame5
		'
		Frame5.BackColor = System.Drawing.SystemColors.Control
		Frame5.Controls.Add(optCPOn)
		Frame5.Controls.Add(optCPOff)
		Frame5.Controls.Add(txtCalProtect)
		Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(8, 352)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(273, 41)
		Me.Frame5.TabIndex = 123
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "Calibration Protect"
		'
		'optCPOn
		'
		optCPOn.BackColor = System.Drawing.SystemColors.Control
		optCPOn.Cursor = System.Windows.Forms.Cursors.Default
		optCPOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optCPOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optCPOn.Location = New System.Drawing.Point(176, 16)
		Me.optCPOn.Name = "optCPOn"
		Me.optCPOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optCPOn.Size = New System.Drawing.Size(73, 17)
		Me.optCPOn.TabIndex = 126
		Me.optCPOn.TabStop = True
		Me.optCPOn.Text = "ON"
		Me.optCPOn.UseVisualStyleBackColor = False
		'
		'optCPOff
		'
		optCPOff.BackColor = System.Drawing.SystemColors.Control
		optCPOff.Cursor = System.Windows.Forms.Cursors.Default
		optCPOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optCPOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optCPOff.Location = New System.Drawing.Point(104, 16)
		Me.optCPOff.Name = "optCPOff"
		Me.optCPOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optCPOff.Size = New System.Drawing.Size(64, 17)
		Me.optCPOff.TabIndex = 125
		Me.optCPOff.TabStop = True
		Me.optCPOff.Text = "OFF"
		Me.optCPOff.UseVisualStyleBackColor = False
		'
		'txtCalProtect
		'
		txtCalProtect.AcceptsReturn = True
		txtCalProtect.BackColor = System.Drawing.SystemColors.Window
		txtCalProtect.Cursor = System.Windows.Forms.Cursors.IBeam
		txtCalProtect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtCalProtect.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalProtect.Location = New System.Drawing.Point(8, 16)
		Me.txtCalProtect.MaxLength = 0
		Me.txtCalProtect.Name = "txtCalProtect"
		Me.txtCalProtect.ReadOnly = True
		Me.txtCalProtect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalProtect.Size = New System.Drawing.Size(73, 20)
		Me.txtCalProtect.TabIndex = 124
		'
		'Frame4
		'
		Frame4.BackColor = System.Drawing.SystemColors.Control
		Frame4.Controls.Add(optODNo)
		Frame4.Controls.Add(optODYes)
		Frame4.Controls.Add(txtOpenDrn)
		Frame4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(8, 256)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(273, 41)
		Me.Frame4.TabIndex = 127
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "Open Drain"
		'
		'optODNo
		'
		optODNo.BackColor = System.Drawing.SystemColors.Control
		optODNo.Cursor = System.Windows.Forms.Cursors.Default
		optODNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optODNo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optODNo.Location = New System.Drawing.Point(104, 16)
		Me.optODNo.Name = "optODNo"
		Me.optODNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optODNo.Size = New System.Drawing.Size(72, 17)
		Me.optODNo.TabIndex = 130
		Me.optODNo.TabStop = True
		Me.optODNo.Text = "NO"
		Me.optODNo.UseVisualStyleBackColor = False
		'
		'optODYes
		'
		optODYes.BackColor = System.Drawing.SystemColors.Control
		optODYes.Cursor = System.Windows.Forms.Cursors.Default
		optODYes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optODYes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optODYes.Location = New System.Drawing.Point(176, 16)
		Me.optODYes.Name = "optODYes"
		Me.optODYes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optODYes.Size = New System.Drawing.Size(73, 17)
		Me.optODYes.TabIndex = 129
		Me.optODYes.TabStop = True
		Me.optODYes.Text = "YES"
		Me.optODYes.UseVisualStyleBackColor = False
		'
		'txtOpenDrn
		'
		txtOpenDrn.AcceptsReturn = True
		txtOpenDrn.BackColor = System.Drawing.SystemColors.Window
		txtOpenDrn.Cursor = System.Windows.Forms.Cursors.IBeam
		txtOpenDrn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtOpenDrn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOpenDrn.Location = New System.Drawing.Point(8, 16)
		Me.txtOpenDrn.MaxLength = 0
		Me.txtOpenDrn.Name = "txtOpenDrn"
		Me.txtOpenDrn.ReadOnly = True
		Me.txtOpenDrn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOpenDrn.Size = New System.Drawing.Size(73, 20)
		Me.txtOpenDrn.TabIndex = 128
		'
		'Frame3
		'
		Frame3.BackColor = System.Drawing.SystemColors.Control
		Frame3.Controls.Add(optDVNOpen)
		Frame3.Controls.Add(optDVNClosed)
		Frame3.Controls.Add(txtDrnVlv)
		Frame3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(8, 208)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(273, 41)
		Me.Frame3.TabIndex = 131
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Drain Valve"
		'
		'optDVNOpen
		'
		optDVNOpen.BackColor = System.Drawing.SystemColors.Control
		optDVNOpen.Cursor = System.Windows.Forms.Cursors.Default
		optDVNOpen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optDVNOpen.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDVNOpen.Location = New System.Drawing.Point(104, 16)
		Me.optDVNOpen.Name = "optDVNOpen"
		Me.optDVNOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDVNOpen.Size = New System.Drawing.Size(73, 17)
		Me.optDVNOpen.TabIndex = 134
		Me.optDVNOpen.TabStop = True
		Me.optDVNOpen.Text = "N OPEN"
		Me.optDVNOpen.UseVisualStyleBackColor = False
		'
		'optDVNClosed
		'
		optDVNClosed.BackColor = System.Drawing.SystemColors.Control
		optDVNClosed.Cursor = System.Windows.Forms.Cursors.Default
		optDVNClosed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optDVNClosed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDVNClosed.Location = New System.Drawing.Point(176, 16)
		Me.optDVNClosed.Name = "optDVNClosed"
		Me.optDVNClosed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDVNClosed.Size = New System.Drawing.Size(88, 17)
		Me.optDVNClosed.TabIndex = 133
		Me.optDVNClosed.TabStop = True
		Me.optDVNClosed.Text = "N CLOSED"
		Me.optDVNClosed.UseVisualStyleBackColor = False
		'
		'txtDrnVlv
		'
		txtDrnVlv.AcceptsReturn = True
		txtDrnVlv.BackColor = System.Drawing.SystemColors.Window
		txtDrnVlv.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDrnVlv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtDrnVlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDrnVlv.Location = New System.Drawing.Point(8, 16)
		Me.txtDrnVlv.MaxLength = 0
		Me.txtDrnVlv.Name = "txtDrnVlv"
		Me.txtDrnVlv.ReadOnly = True
		Me.txtDrnVlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDrnVlv.Size = New System.Drawing.Size(73, 20)
		Me.txtDrnVlv.TabIndex = 132
		'
		'cmdSDDnLoad
		'
		cmdSDDnLoad.BackColor = System.Drawing.SystemColors.Control
		cmdSDDnLoad.Cursor = System.Windows.Forms.Cursors.Default
		cmdSDDnLoad.Enabled = False
		cmdSDDnLoad.FlatStyle = System.Windows.Forms.FlatStyle.System
		cmdSDDnLoad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdSDDnLoad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSDDnLoad.Location = New System.Drawing.Point(391, 23)
		Me.cmdSDDnLoad.Name = "cmdSDDnLoad"
		Me.cmdSDDnLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSDDnLoad.Size = New System.Drawing.Size(89, 32)
		Me.cmdSDDnLoad.TabIndex = 135
		Me.cmdSDDnLoad.Text = "Download To CT 1000"
		Me.cmdSDDnLoad.UseVisualStyleBackColor = False
		'
		'cmdSDUpload
		'
		cmdSDUpload.BackColor = System.Drawing.SystemColors.Control
		cmdSDUpload.Cursor = System.Windows.Forms.Cursors.Default
		cmdSDUpload.FlatStyle = System.Windows.Forms.FlatStyle.System
		cmdSDUpload.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdSDUpload.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSDUpload.Location = New System.Drawing.Point(296, 23)
		Me.cmdSDUpload.Name = "cmdSDUpload"
		Me.cmdSDUpload.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSDUpload.Size = New System.Drawing.Size(89, 32)
		Me.cmdSDUpload.TabIndex = 136
		Me.cmdSDUpload.Text = "Upload From CT 1000"
		Me.cmdSDUpload.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Frame1.BackColor = System.Drawing.SystemColors.Control
		Frame1.Controls.Add(optEPSOff)
		Frame1.Controls.Add(optEPSOn)
		Frame1.Controls.Add(txtEPS)
		Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 160)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(273, 41)
		Me.Frame1.TabIndex = 137
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "External Program Select"
		'
		'optEPSOff
		'
		optEPSOff.BackColor = System.Drawing.SystemColors.Control
		optEPSOff.Cursor = System.Windows.Forms.Cursors.Default
		optEPSOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optEPSOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optEPSOff.Location = New System.Drawing.Point(104, 16)
		Me.optEPSOff.Name = "optEPSOff"
		Me.optEPSOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optEPSOff.Size = New System.Drawing.Size(72, 17)
		Me.optEPSOff.TabIndex = 140
		Me.optEPSOff.TabStop = True
		Me.optEPSOff.Text = "OFF"
		Me.optEPSOff.UseVisualStyleBackColor = False
		'
		'optEPSOn
		'
		optEPSOn.BackColor = System.Drawing.SystemColors.Control
		optEPSOn.Cursor = System.Windows.Forms.Cursors.Default
		optEPSOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optEPSOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optEPSOn.Location = New System.Drawing.Point(176, 16)
		Me.optEPSOn.Name = "optEPSOn"
		Me.optEPSOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optEPSOn.Size = New System.Drawing.Size(73, 17)
		Me.optEPSOn.TabIndex = 139
		Me.optEPSOn.TabStop = True
		Me.optEPSOn.Text = "ON"
		Me.optEPSOn.UseVisualStyleBackColor = False
		'
		'txtEPS
		'
		txtEPS.AcceptsReturn = True
		txtEPS.BackColor = System.Drawing.SystemColors.Window
		txtEPS.Cursor = System.Windows.Forms.Cursors.IBeam
		txtEPS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtEPS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtEPS.Location = New System.Drawing.Point(8, 16)
		Me.txtEPS.MaxLength = 0
		Me.txtEPS.Name = "txtEPS"
		Me.txtEPS.ReadOnly = True
		Me.txtEPS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtEPS.Size = New System.Drawing.Size(73, 20)
		Me.txtEPS.TabIndex = 138
		'
		'Frame42
		'
		Frame42.BackColor = System.Drawing.SystemColors.Control
		Frame42.Controls.Add(txtNumLeakRdgs)
		Frame42.Controls.Add(scrNumLeakRdgs)
		Frame42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame42.Location = New System.Drawing.Point(296, 495)
		Me.Frame42.Name = "Frame42"
		Me.Frame42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame42.Size = New System.Drawing.Size(273, 41)
		Me.Frame42.TabIndex = 155
		Me.Frame42.TabStop = False
		Me.Frame42.Text = "Number of Leak Readings"
		'
		'txtNumLeakRdgs
		'
		txtNumLeakRdgs.AcceptsReturn = True
		txtNumLeakRdgs.BackColor = System.Drawing.SystemColors.Window
		txtNumLeakRdgs.Cursor = System.Windows.Forms.Cursors.IBeam
		txtNumLeakRdgs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtNumLeakRdgs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNumLeakRdgs.Location = New System.Drawing.Point(8, 16)
		Me.txtNumLeakRdgs.MaxLength = 0
		Me.txtNumLeakRdgs.Name = "txtNumLeakRdgs"
		Me.txtNumLeakRdgs.ReadOnly = True
		Me.txtNumLeakRdgs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNumLeakRdgs.Size = New System.Drawing.Size(73, 20)
		Me.txtNumLeakRdgs.TabIndex = 157
		'
		'scrNumLeakRdgs
		'
		scrNumLeakRdgs.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrNumLeakRdgs.Location = New System.Drawing.Point(104, 16)
		Me.scrNumLeakRdgs.Maximum = 69
		Me.scrNumLeakRdgs.Minimum = 5
		Me.scrNumLeakRdgs.Name = "scrNumLeakRdgs"
		Me.scrNumLeakRdgs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrNumLeakRdgs.Size = New System.Drawing.Size(161, 17)
		Me.scrNumLeakRdgs.TabIndex = 156
		Me.scrNumLeakRdgs.TabStop = True
		Me.scrNumLeakRdgs.Value = 5
		'
		'Frame43
		'
		Frame43.BackColor = System.Drawing.SystemColors.Control
		Frame43.Controls.Add(optFlowLPM)
		Frame43.Controls.Add(txtFlowEngUnits)
		Frame43.Controls.Add(optFlowCCM)
		Frame43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame43.Location = New System.Drawing.Point(296, 399)
		Me.Frame43.Name = "Frame43"
		Me.Frame43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame43.Size = New System.Drawing.Size(273, 41)
		Me.Frame43.TabIndex = 159
		Me.Frame43.TabStop = False
		Me.Frame43.Text = "Flow - Engineering Units"
		'
		'optFlowLPM
		'
		optFlowLPM.BackColor = System.Drawing.SystemColors.Control
		optFlowLPM.Cursor = System.Windows.Forms.Cursors.Default
		optFlowLPM.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optFlowLPM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optFlowLPM.Location = New System.Drawing.Point(176, 16)
		Me.optFlowLPM.Name = "optFlowLPM"
		Me.optFlowLPM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optFlowLPM.Size = New System.Drawing.Size(73, 17)
		Me.optFlowLPM.TabIndex = 162
		Me.optFlowLPM.TabStop = True
		Me.optFlowLPM.Text = "LPM"
		Me.optFlowLPM.UseVisualStyleBackColor = False
		'
		'txtFlowEngUnits
		'
		txtFlowEngUnits.AcceptsReturn = True
		txtFlowEngUnits.BackColor = System.Drawing.SystemColors.Window
		txtFlowEngUnits.Cursor = System.Windows.Forms.Cursors.IBeam
		txtFlowEngUnits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtFlowEngUnits.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFlowEngUnits.Location = New System.Drawing.Point(8, 16)
		Me.txtFlowEngUnits.MaxLength = 0
		Me.txtFlowEngUnits.Name = "txtFlowEngUnits"
		Me.txtFlowEngUnits.ReadOnly = True
		Me.txtFlowEngUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFlowEngUnits.Size = New System.Drawing.Size(73, 20)
		Me.txtFlowEngUnits.TabIndex = 161
		'
		'optFlowCCM
		'
		optFlowCCM.BackColor = System.Drawing.SystemColors.Control
		optFlowCCM.Cursor = System.Windows.Forms.Cursors.Default
		optFlowCCM.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optFlowCCM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optFlowCCM.Location = New System.Drawing.Point(104, 16)
		Me.optFlowCCM.Name = "optFlowCCM"
		Me.optFlowCCM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optFlowCCM.Size = New System.Drawing.Size(64, 17)
		Me.optFlowCCM.TabIndex = 160
		Me.optFlowCCM.TabStop = True
		Me.optFlowCCM.Text = "CCM"
		Me.optFlowCCM.UseVisualStyleBackColor = False
		'
		'Frame46
		'
		Frame46.BackColor = System.Drawing.SystemColors.Control
		Frame46.Controls.Add(txtErrFlash)
		Frame46.Controls.Add(optErrFlashOff)
		Frame46.Controls.Add(optErrFlashOn)
		Frame46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame46.Location = New System.Drawing.Point(296, 543)
		Me.Frame46.Name = "Frame46"
		Me.Frame46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame46.Size = New System.Drawing.Size(273, 41)
		Me.Frame46.TabIndex = 171
		Me.Frame46.TabStop = False
		Me.Frame46.Text = "Error Display Flash"
		'
		'txtErrFlash
		'
		txtErrFlash.AcceptsReturn = True
		txtErrFlash.BackColor = System.Drawing.SystemColors.Window
		txtErrFlash.Cursor = System.Windows.Forms.Cursors.IBeam
		txtErrFlash.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtErrFlash.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtErrFlash.Location = New System.Drawing.Point(8, 16)
		Me.txtErrFlash.MaxLength = 0
		Me.txtErrFlash.Name = "txtErrFlash"
		Me.txtErrFlash.ReadOnly = True
		Me.txtErrFlash.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrFlash.Size = New System.Drawing.Size(73, 20)
		Me.txtErrFlash.TabIndex = 174
		'
		'optErrFlashOff
		'
		optErrFlashOff.BackColor = System.Drawing.SystemColors.Control
		optErrFlashOff.Cursor = System.Windows.Forms.Cursors.Default
		optErrFlashOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optErrFlashOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optErrFlashOff.Location = New System.Drawing.Point(104, 16)
		Me.optErrFlashOff.Name = "optErrFlashOff"
		Me.optErrFlashOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optErrFlashOff.Size = New System.Drawing.Size(72, 17)
		Me.optErrFlashOff.TabIndex = 173
		Me.optErrFlashOff.TabStop = True
		Me.optErrFlashOff.Text = "OFF"
		Me.optErrFlashOff.UseVisualStyleBackColor = False
		'
		'optErrFlashOn
		'
		optErrFlashOn.BackColor = System.Drawing.SystemColors.Control
		optErrFlashOn.Cursor = System.Windows.Forms.Cursors.Default
		optErrFlashOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optErrFlashOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optErrFlashOn.Location = New System.Drawing.Point(176, 16)
		Me.optErrFlashOn.Name = "optErrFlashOn"
		Me.optErrFlashOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optErrFlashOn.Size = New System.Drawing.Size(73, 17)
		Me.optErrFlashOn.TabIndex = 172
		Me.optErrFlashOn.TabStop = True
		Me.optErrFlashOn.Text = "ON"
		Me.optErrFlashOn.UseVisualStyleBackColor = False
		'
		'Frame47
		'
		Frame47.BackColor = System.Drawing.SystemColors.Control
		Frame47.Controls.Add(txtTime)
		Frame47.Controls.Add(cmdTime)
		Frame47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame47.Location = New System.Drawing.Point(584, 88)
		Me.Frame47.Name = "Frame47"
		Me.Frame47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame47.Size = New System.Drawing.Size(273, 41)
		Me.Frame47.TabIndex = 176
		Me.Frame47.TabStop = False
		Me.Frame47.Text = "Time"
		'
		'txtTime
		'
		txtTime.AcceptsReturn = True
		txtTime.BackColor = System.Drawing.SystemColors.Window
		txtTime.Cursor = System.Windows.Forms.Cursors.IBeam
		txtTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTime.Location = New System.Drawing.Point(8, 16)
		Me.txtTime.MaxLength = 0
		Me.txtTime.Name = "txtTime"
		Me.txtTime.ReadOnly = True
		Me.txtTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTime.Size = New System.Drawing.Size(121, 20)
		Me.txtTime.TabIndex = 178
		'
		'cmdTime
		'
		cmdTime.BackColor = System.Drawing.SystemColors.Control
		cmdTime.Cursor = System.Windows.Forms.Cursors.Default
		cmdTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdTime.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTime.Location = New System.Drawing.Point(160, 13)
		Me.cmdTime.Name = "cmdTime"
		Me.cmdTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTime.Size = New System.Drawing.Size(81, 25)
		Me.cmdTime.TabIndex = 177
		Me.cmdTime.Text = "Set Time"
		Me.cmdTime.UseVisualStyleBackColor = False
		'
		'Frame48
		'
		Frame48.BackColor = System.Drawing.SystemColors.Control
		Frame48.Controls.Add(optRTCPromptON)
		Frame48.Controls.Add(optRTCPromptOFF)
		Frame48.Controls.Add(txtRTCPrompt)
		Frame48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Frame48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame48.Location = New System.Drawing.Point(584, 160)
		Me.Frame48.Name = "Frame48"
		Me.Frame48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame48.Size = New System.Drawing.Size(273, 41)
		Me.Frame48.TabIndex = 179
		Me.Frame48.TabStop = False
		Me.Frame48.Text = "Real Time Clock Prompt"
		'
		'optRTCPromptON
		'
		optRTCPromptON.BackColor = System.Drawing.SystemColors.Control
		optRTCPromptON.Cursor = System.Windows.Forms.Cursors.Default
		optRTCPromptON.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optRTCPromptON.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optRTCPromptON.Location = New System.Drawing.Point(176, 16)
		Me.optRTCPromptON.Name = "optRTCPromptON"
		Me.optRTCPromptON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optRTCPromptON.Size = New System.Drawing.Size(73, 17)
		Me.optRTCPromptON.TabIndex = 182
		Me.optRTCPromptON.TabStop = True
		Me.optRTCPromptON.Text = "ON"
		Me.optRTCPromptON.UseVisualStyleBackColor = False
		'
		'optRTCPromptOFF
		'
		optRTCPromptOFF.BackColor = System.Drawing.SystemColors.Control
		optRTCPromptOFF.Cursor = System.Windows.Forms.Cursors.Default
		optRTCPromptOFF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optRTCPromptOFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optRTCPromptOFF.Location = New System.Drawing.Point(104, 16)
		Me.optRTCPromptOFF.Name = "optRTCPromptOFF"
		Me.optRTCPromptOFF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optRTCPromptOFF.Size = New System.Drawing.Size(72, 17)
		Me.optRTCPromptOFF.TabIndex = 181
		Me.optRTCPromptOFF.TabStop = True
		Me.optRTCPromptOFF.Text = "OFF"
		Me.optRTCPromptOFF.UseVisualStyleBackColor = False
		'
		'txtRTCPrompt
		'
		txtRTCPrompt.AcceptsReturn = True
		txtRTCPrompt.BackColor = System.Drawing.SystemColors.Window
		txtRTCPrompt.Cursor = System.Windows.Forms.Cursors.IBeam
		txtRTCPrompt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtRTCPrompt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRTCPrompt.Location = New System.Drawing.Point(8, 16)
		Me.txtRTCPrompt.MaxLength = 0
		Me.txtRTCPrompt.Name = "txtRTCPrompt"
		Me.txtRTCPrompt.ReadOnly = True
		Me.txtRTCPrompt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRTCPrompt.Size = New System.Drawing.Size(73, 20)
		Me.txtRTCPrompt.TabIndex = 180
		'
		'frmInitFlowCheck
		'
		frmInitFlowCheck.BackColor = System.Drawing.SystemColors.Control
		frmInitFlowCheck.Controls.Add(txtInitFlowChk)
		frmInitFlowCheck.Controls.Add(optIFCOff)
		frmInitFlowCheck.Controls.Add(optIFCOn)
		frmInitFlowCheck.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		frmInitFlowCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmInitFlowCheck.Location = New System.Drawing.Point(584, 256)
		Me.frmInitFlowCheck.Name = "frmInitFlowCheck"
		Me.frmInitFlowCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmInitFlowCheck.Size = New System.Drawing.Size(273, 41)
		Me.frmInitFlowCheck.TabIndex = 195
		Me.frmInitFlowCheck.TabStop = False
		Me.frmInitFlowCheck.Text = "Initial Flow Check"
		'
		'txtInitFlowChk
		'
		txtInitFlowChk.AcceptsReturn = True
		txtInitFlowChk.BackColor = System.Drawing.SystemColors.Window
		txtInitFlowChk.Cursor = System.Windows.Forms.Cursors.IBeam
		txtInitFlowChk.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtInitFlowChk.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInitFlowChk.Location = New System.Drawing.Point(8, 16)
		Me.txtInitFlowChk.MaxLength = 0
		Me.txtInitFlowChk.Name = "txtInitFlowChk"
		Me.txtInitFlowChk.ReadOnly = True
		Me.txtInitFlowChk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtInitFlowChk.Size = New System.Drawing.Size(73, 20)
		Me.txtInitFlowChk.TabIndex = 198
		'
		'optIFCOff
		'
		optIFCOff.BackColor = System.Drawing.SystemColors.Control
		optIFCOff.Cursor = System.Windows.Forms.Cursors.Default
		optIFCOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optIFCOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optIFCOff.Location = New System.Drawing.Point(104, 16)
		Me.optIFCOff.Name = "optIFCOff"
		Me.optIFCOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optIFCOff.Size = New System.Drawing.Size(72, 17)
		Me.optIFCOff.TabIndex = 197
		Me.optIFCOff.TabStop = True
		Me.optIFCOff.Text = "OFF"
		Me.optIFCOff.UseVisualStyleBackColor = False
		'
		'optIFCOn
		'
		optIFCOn.BackColor = System.Drawing.SystemColors.Control
		optIFCOn.Cursor = System.Windows.Forms.Cursors.Default
		optIFCOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		optIFCOn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optIFCOn.Location = New System.Drawing.Point(176, 16)
		Me.optIFCOn.Name = "optIFCOn"
		Me.optIFCOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optIFCOn.Size = New System.Drawing.Size(73, 17)
		Me.optIFCOn.TabIndex = 196
		Me.optIFCOn.TabStop = True
		Me.optIFCOn.Text = "ON"
		Me.optIFCOn.UseVisualStyleBackColor = False
		'
		'_SSTab1_TabPage1
		'
		_SSTab1_TabPage1.Controls.Add(Label2)
		_SSTab1_TabPage1.Controls.Add(Label10)
		_SSTab1_TabPage1.Controls.Add(Frame30)
		_SSTab1_TabPage1.Controls.Add(Frame22)
		_SSTab1_TabPage1.Controls.Add(Frame34)
		_SSTab1_TabPage1.Controls.Add(Frame11)
	End Sub
End Class
