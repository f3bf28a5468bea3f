Partial Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._SSTab1_TabPage1.Controls.Add(Frame26)
		Me._SSTab1_TabPage1.Controls.Add(Frame12)
		Me._SSTab1_TabPage1.Controls.Add(Frame32)
		Me._SSTab1_TabPage1.Controls.Add(Frame27)
		Me._SSTab1_TabPage1.Controls.Add(Frame16)
		Me._SSTab1_TabPage1.Controls.Add(Frame15)
		Me._SSTab1_TabPage1.Controls.Add(Frame14)
		Me._SSTab1_TabPage1.Controls.Add(Frame36)
		Me._SSTab1_TabPage1.Controls.Add(Frame35)
		Me._SSTab1_TabPage1.Controls.Add(Frame33)
		Me._SSTab1_TabPage1.Controls.Add(Frame31)
		Me._SSTab1_TabPage1.Controls.Add(Frame29)
		Me._SSTab1_TabPage1.Controls.Add(Frame28)
		Me._SSTab1_TabPage1.Controls.Add(cmdPartUpload)
		Me._SSTab1_TabPage1.Controls.Add(cmdPartDnload)
		Me._SSTab1_TabPage1.Controls.Add(Frame25)
		Me._SSTab1_TabPage1.Controls.Add(Frame24)
		Me._SSTab1_TabPage1.Controls.Add(Frame23)
		Me._SSTab1_TabPage1.Controls.Add(Frame21)
		Me._SSTab1_TabPage1.Controls.Add(Frame13)
		Me._SSTab1_TabPage1.Controls.Add(Frame10)
		Me._SSTab1_TabPage1.Controls.Add(cmbParts)
		Me._SSTab1_TabPage1.Controls.Add(Frame9)
		Me._SSTab1_TabPage1.Controls.Add(Frame41)
		Me._SSTab1_TabPage1.Controls.Add(Frame44)
		Me._SSTab1_TabPage1.Controls.Add(Frame45)
		Me._SSTab1_TabPage1.Controls.Add(Frame49)
		Me._SSTab1_TabPage1.Controls.Add(frmInitFlowLimit)
		Me._SSTab1_TabPage1.Controls.Add(frmInitFlowTime)
		Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
		Me._SSTab1_TabPage1.Size = New System.Drawing.Size(1151, 599)
		Me._SSTab1_TabPage1.TabIndex = 1
		Me._SSTab1_TabPage1.Text = "Part Parameters"
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(40, 40)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(73, 17)
		Me.Label2.TabIndex = 141
		Me.Label2.Text = "Select Part"
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(664, 344)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(153, 17)
		Me.Label10.TabIndex = 175
		Me.Label10.Text = "Calibration Parameters"
		Me.Frame30.BackColor = System.Drawing.SystemColors.Control
		Me.Frame30.Controls.Add(txtCCPres)
		Me.Frame30.Controls.Add(scrCCPres)
		Me.Frame30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame30.Location = New System.Drawing.Point(584, 264)
		Me.Frame30.Name = "Frame30"
		Me.Frame30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame30.Size = New System.Drawing.Size(273, 41)
		Me.Frame30.TabIndex = 1
		Me.Frame30.TabStop = False
		Me.Frame30.Text = "Cross CoolerTest Pressure"
		Me.txtCCPres.AcceptsReturn = True
		Me.txtCCPres.BackColor = System.Drawing.SystemColors.Window
		Me.txtCCPres.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCCPres.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCCPres.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCCPres.Location = New System.Drawing.Point(8, 16)
		Me.txtCCPres.MaxLength = 0
		Me.txtCCPres.Name = "txtCCPres"
		Me.txtCCPres.ReadOnly = True
		Me.txtCCPres.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCCPres.Size = New System.Drawing.Size(73, 20)
		Me.txtCCPres.TabIndex = 3
		Me.scrCCPres.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrCCPres.Location = New System.Drawing.Point(104, 16)
		Me.scrCCPres.Maximum = 1008
		Me.scrCCPres.Name = "scrCCPres"
		Me.scrCCPres.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrCCPres.Size = New System.Drawing.Size(161, 17)
		Me.scrCCPres.TabIndex = 2
		Me.scrCCPres.TabStop = True
		Me.Frame22.BackColor = System.Drawing.SystemColors.Control
		Me.Frame22.Controls.Add(txtCCTime)
		Me.Frame22.Controls.Add(scrCCTime)
		Me.Frame22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame22.Location = New System.Drawing.Point(584, 216)
		Me.Frame22.Name = "Frame22"
		Me.Frame22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame22.Size = New System.Drawing.Size(273, 41)
		Me.Frame22.TabIndex = 4
		Me.Frame22.TabStop = False
		Me.Frame22.Text = "Cross Cooler Test Time"
		Me.txtCCTime.AcceptsReturn = True
		Me.txtCCTime.BackColor = System.Drawing.SystemColors.Window
		Me.txtCCTime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCCTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCCTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCCTime.Location = New System.Drawing.Point(8, 16)
		Me.txtCCTime.MaxLength = 0
		Me.txtCCTime.Name = "txtCCTime"
		Me.txtCCTime.ReadOnly = True
		Me.txtCCTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCCTime.Size = New System.Drawing.Size(73, 20)
		Me.txtCCTime.TabIndex = 6
		Me.scrCCTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrCCTime.Location = New System.Drawing.Point(104, 16)
		Me.scrCCTime.Maximum = 1008
		Me.scrCCTime.Name = "scrCCTime"
		Me.scrCCTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrCCTime.Size = New System.Drawing.Size(161, 17)
		Me.scrCCTime.TabIndex = 5
		Me.scrCCTime.TabStop = True
		Me.Frame34.BackColor = System.Drawing.SystemColors.Control
		Me.Frame34.Controls.Add(txtFlowFactor)
		Me.Frame34.Controls.Add(scrFlowFactor)
		Me.Frame34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame34.Location = New System.Drawing.Point(584, 408)
		Me.Frame34.Name = "Frame34"
		Me.Frame34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame34.Size = New System.Drawing.Size(273, 41)
		Me.Frame34.TabIndex = 7
		Me.Frame34.TabStop = False
		Me.Frame34.Text = "Flow Factor"
		Me.txtFlowFactor.AcceptsReturn = True
		Me.txtFlowFactor.BackColor = System.Drawing.SystemColors.Window
		Me.txtFlowFactor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFlowFactor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFlowFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFlowFactor.Location = New System.Drawing.Point(8, 16)
		Me.txtFlowFactor.MaxLength = 0
		Me.txtFlowFactor.Name = "txtFlowFactor"
		Me.txtFlowFactor.ReadOnly = True
		Me.txtFlowFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFlowFactor.Size = New System.Drawing.Size(73, 20)
		Me.txtFlowFactor.TabIndex = 9
		Me.scrFlowFactor.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrFlowFactor.Location = New System.Drawing.Point(104, 16)
		Me.scrFlowFactor.Maximum = 10008
		Me.scrFlowFactor.Minimum = 1
		Me.scrFlowFactor.Name = "scrFlowFactor"
		Me.scrFlowFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrFlowFactor.Size = New System.Drawing.Size(161, 17)
		Me.scrFlowFactor.TabIndex = 8
		Me.scrFlowFactor.TabStop = True
		Me.scrFlowFactor.Value = 1
		Me.Frame11.BackColor = System.Drawing.SystemColors.Control
		Me.Frame11.Controls.Add(txtCalLeak)
		Me.Frame11.Controls.Add(scrCalLeak)
		Me.Frame11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame11.Location = New System.Drawing.Point(296, 312)
		Me.Frame11.Name = "Frame11"
		Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame11.Size = New System.Drawing.Size(273, 41)
		Me.Frame11.TabIndex = 10
		Me.Frame11.TabStop = False
		Me.Frame11.Text = "Calibrated Leak"
		Me.txtCalLeak.AcceptsReturn = True
		Me.txtCalLeak.BackColor = System.Drawing.SystemColors.Window
		Me.txtCalLeak.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCalLeak.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCalLeak.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCalLeak.Location = New System.Drawing.Point(8, 16)
		Me.txtCalLeak.MaxLength = 0
		Me.txtCalLeak.Name = "txtCalLeak"
		Me.txtCalLeak.ReadOnly = True
		Me.txtCalLeak.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCalLeak.Size = New System.Drawing.Size(73, 20)
		Me.txtCalLeak.TabIndex = 12
		Me.scrCalLeak.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrCalLeak.Location = New System.Drawing.Point(104, 16)
		Me.scrCalLeak.Maximum = 1008
		Me.scrCalLeak.Name = "scrCalLeak"
		Me.scrCalLeak.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrCalLeak.Size = New System.Drawing.Size(161, 17)
		Me.scrCalLeak.TabIndex = 11
		Me.scrCalLeak.TabStop = True
		Me.scrCalLeak.Value = 50
		Me.Frame26.BackColor = System.Drawing.SystemColors.Control
		Me.Frame26.Controls.Add(scrFlowZero)
		Me.Frame26.Controls.Add(txtFlowZero)
		Me.Frame26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame26.Location = New System.Drawing.Point(584, 360)
		Me.Frame26.Name = "Frame26"
		Me.Frame26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame26.Size = New System.Drawing.Size(273, 41)
		Me.Frame26.TabIndex = 13
		Me.Frame26.TabStop = False
		Me.Frame26.Text = "Flow Zero"
		Me.scrFlowZero.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrFlowZero.Location = New System.Drawing.Point(104, 16)
		Me.scrFlowZero.Maximum = 4104
		Me.scrFlowZero.Minimum = 1
		Me.scrFlowZero.Name = "scrFlowZero"
		Me.scrFlowZero.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrFlowZero.Size = New System.Drawing.Size(161, 17)
		Me.scrFlowZero.TabIndex = 15
		Me.scrFlowZero.TabStop = True
		Me.scrFlowZero.Value = 1
		Me.txtFlowZero.AcceptsReturn = True
		Me.txtFlowZero.BackColor = System.Drawing.SystemColors.Window
		Me.txtFlowZero.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFlowZero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFlowZero.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFlowZero.Location = New System.Drawing.Point(8, 16)
		Me.txtFlowZero.MaxLength = 0
		Me.txtFlowZero.Name = "txtFlowZero"
		Me.txtFlowZero.ReadOnly = True
		Me.txtFlowZero.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFlowZero.Size = New System.Drawing.Size(73, 20)
		Me.txtFlowZero.TabIndex = 14
		Me.Frame12.BackColor = System.Drawing.SystemColors.Control
		Me.Frame12.Controls.Add(optZSOffset)
		Me.Frame12.Controls.Add(optZSStab)
		Me.Frame12.Controls.Add(optZSCal)
		Me.Frame12.Controls.Add(txtZeroSel)
		Me.Frame12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame12.Location = New System.Drawing.Point(296, 360)
		Me.Frame12.Name = "Frame12"
		Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame12.Size = New System.Drawing.Size(273, 65)
		Me.Frame12.TabIndex = 16
		Me.Frame12.TabStop = False
		Me.Frame12.Text = "Zero Selection"
		Me.optZSOffset.BackColor = System.Drawing.SystemColors.Control
		Me.optZSOffset.Cursor = System.Windows.Forms.Cursors.Default
		Me.optZSOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optZSOffset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZSOffset.Location = New System.Drawing.Point(104, 40)
		Me.optZSOffset.Name = "optZSOffset"
		Me.optZSOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optZSOffset.Size = New System.Drawing.Size(73, 17)
		Me.optZSOffset.TabIndex = 188
		Me.optZSOffset.TabStop = True
		Me.optZSOffset.Text = "OFFSET"
		Me.optZSOffset.UseVisualStyleBackColor = False
		Me.optZSStab.BackColor = System.Drawing.SystemColors.Control
		Me.optZSStab.Cursor = System.Windows.Forms.Cursors.Default
		Me.optZSStab.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optZSStab.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZSStab.Location = New System.Drawing.Point(184, 16)
		Me.optZSStab.Name = "optZSStab"
		Me.optZSStab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optZSStab.Size = New System.Drawing.Size(57, 17)
		Me.optZSStab.TabIndex = 187
		Me.optZSStab.TabStop = True
		Me.optZSStab.Text = "STAB"
		Me.optZSStab.UseVisualStyleBackColor = False
		Me.optZSCal.BackColor = System.Drawing.SystemColors.Control
		Me.optZSCal.Cursor = System.Windows.Forms.Cursors.Default
		Me.optZSCal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optZSCal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZSCal.Location = New System.Drawing.Point(104, 16)
		Me.optZSCal.Name = "optZSCal"
		Me.optZSCal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optZSCal.Size = New System.Drawing.Size(73, 13)
		Me.optZSCal.TabIndex = 186
		Me.optZSCal.TabStop = True
		Me.optZSCal.Text = "CAL"
		Me.optZSCal.UseVisualStyleBackColor = False
		Me.txtZeroSel.AcceptsReturn = True
		Me.txtZeroSel.BackColor = System.Drawing.SystemColors.Window
		Me.txtZeroSel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtZeroSel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtZeroSel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtZeroSel.Location = New System.Drawing.Point(8, 16)
		Me.txtZeroSel.MaxLength = 0
		Me.txtZeroSel.Name = "txtZeroSel"
		Me.txtZeroSel.ReadOnly = True
		Me.txtZeroSel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtZeroSel.Size = New System.Drawing.Size(73, 20)
		Me.txtZeroSel.TabIndex = 17
		Me.Frame32.BackColor = System.Drawing.SystemColors.Control
		Me.Frame32.Controls.Add(txtFFPres)
		Me.Frame32.Controls.Add(scrFFPres)
		Me.Frame32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame32.Location = New System.Drawing.Point(8, 552)
		Me.Frame32.Name = "Frame32"
		Me.Frame32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame32.Size = New System.Drawing.Size(273, 41)
		Me.Frame32.TabIndex = 18
		Me.Frame32.TabStop = False
		Me.Frame32.Text = "Fast Fill Pressure"
		Me.txtFFPres.AcceptsReturn = True
		Me.txtFFPres.BackColor = System.Drawing.SystemColors.Window
		Me.txtFFPres.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFFPres.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFFPres.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFFPres.Location = New System.Drawing.Point(8, 16)
		Me.txtFFPres.MaxLength = 0
		Me.txtFFPres.Name = "txtFFPres"
		Me.txtFFPres.ReadOnly = True
		Me.txtFFPres.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFFPres.Size = New System.Drawing.Size(73, 20)
		Me.txtFFPres.TabIndex = 20
		Me.scrFFPres.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrFFPres.Location = New System.Drawing.Point(104, 16)
		Me.scrFFPres.Maximum = 1008
		Me.scrFFPres.Name = "scrFFPres"
		Me.scrFFPres.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrFFPres.Size = New System.Drawing.Size(161, 17)
		Me.scrFFPres.TabIndex = 19
		Me.scrFFPres.TabStop = True
		Me.Frame27.BackColor = System.Drawing.SystemColors.Control
		Me.Frame27.Controls.Add(txtLeakLimit)
		Me.Frame27.Controls.Add(scrLeakLimit)
		Me.Frame27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame27.Location = New System.Drawing.Point(296, 216)
		Me.Frame27.Name = "Frame27"
		Me.Frame27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame27.Size = New System.Drawing.Size(273, 41)
		Me.Frame27.TabIndex = 21
		Me.Frame27.TabStop = False
		Me.Frame27.Text = "Leak Limit"
		Me.txtLeakLimit.AcceptsReturn = True
		Me.txtLeakLimit.BackColor = System.Drawing.SystemColors.Window
		Me.txtLeakLimit.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLeakLimit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLeakLimit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLeakLimit.Location = New System.Drawing.Point(8, 16)
		Me.txtLeakLimit.MaxLength = 0
		Me.txtLeakLimit.Name = "txtLeakLimit"
		Me.txtLeakLimit.ReadOnly = True
		Me.txtLeakLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLeakLimit.Size = New System.Drawing.Size(73, 20)
		Me.txtLeakLimit.TabIndex = 23
		Me.scrLeakLimit.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrLeakLimit.Location = New System.Drawing.Point(104, 16)
		Me.scrLeakLimit.Maximum = 1008
		Me.scrLeakLimit.Name = "scrLeakLimit"
		Me.scrLeakLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrLeakLimit.Size = New System.Drawing.Size(161, 17)
		Me.scrLeakLimit.TabIndex = 22
		Me.scrLeakLimit.TabStop = True
		Me.Frame16.BackColor = System.Drawing.SystemColors.Control
		Me.Frame16.Controls.Add(txtFillTime)
		Me.Frame16.Controls.Add(scrFillTime)
		Me.Frame16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame16.Location = New System.Drawing.Point(8, 408)
		Me.Frame16.Name = "Frame16"
		Me.Frame16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame16.Size = New System.Drawing.Size(273, 41)
		Me.Frame16.TabIndex = 24
		Me.Frame16.TabStop = False
		Me.Frame16.Text = "Fill Time"
		Me.txtFillTime.AcceptsReturn = True
		Me.txtFillTime.BackColor = System.Drawing.SystemColors.Window
		Me.txtFillTime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFillTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFillTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFillTime.Location = New System.Drawing.Point(8, 16)
		Me.txtFillTime.MaxLength = 0
		Me.txtFillTime.Name = "txtFillTime"
		Me.txtFillTime.ReadOnly = True
		Me.txtFillTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFillTime.Size = New System.Drawing.Size(73, 20)
		Me.txtFillTime.TabIndex = 26
		Me.scrFillTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrFillTime.Location = New System.Drawing.Point(104, 16)
		Me.scrFillTime.Maximum = 1008
		Me.scrFillTime.Name = "scrFillTime"
		Me.scrFillTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrFillTime.Size = New System.Drawing.Size(161, 17)
		Me.scrFillTime.TabIndex = 25
		Me.scrFillTime.TabStop = True
		Me.Frame15.BackColor = System.Drawing.SystemColors.Control
		Me.Frame15.Controls.Add(txtStabTime)
		Me.Frame15.Controls.Add(scrStabTime)
		Me.Frame15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame15.Location = New System.Drawing.Point(296, 72)
		Me.Frame15.Name = "Frame15"
		Me.Frame15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame15.Size = New System.Drawing.Size(273, 41)
		Me.Frame15.TabIndex = 27
		Me.Frame15.TabStop = False
		Me.Frame15.Text = "Stab Time"
		Me.txtStabTime.AcceptsReturn = True
		Me.txtStabTime.BackColor = System.Drawing.SystemColors.Window
		Me.txtStabTime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStabTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtStabTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStabTime.Location = New System.Drawing.Point(8, 16)
		Me.txtStabTime.MaxLength = 0
		Me.txtStabTime.Name = "txtStabTime"
		Me.txtStabTime.ReadOnly = True
		Me.txtStabTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStabTime.Size = New System.Drawing.Size(73, 20)
		Me.txtStabTime.TabIndex = 29
		Me.scrStabTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrStabTime.Location = New System.Drawing.Point(104, 16)
		Me.scrStabTime.Maximum = 1008
		Me.scrStabTime.Minimum = 5
		Me.scrStabTime.Name = "scrStabTime"
		Me.scrStabTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrStabTime.Size = New System.Drawing.Size(161, 17)
		Me.scrStabTime.TabIndex = 28
		Me.scrStabTime.TabStop = True
		Me.scrStabTime.Value = 50
		Me.Frame14.BackColor = System.Drawing.SystemColors.Control
		Me.Frame14.Controls.Add(txtReadTime)
		Me.Frame14.Controls.Add(scrReadTime)
		Me.Frame14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame14.Location = New System.Drawing.Point(296, 120)
		Me.Frame14.Name = "Frame14"
		Me.Frame14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame14.Size = New System.Drawing.Size(273, 41)
		Me.Frame14.TabIndex = 30
		Me.Frame14.TabStop = False
		Me.Frame14.Text = "Read Time"
		Me.txtReadTime.AcceptsReturn = True
		Me.txtReadTime.BackColor = System.Drawing.SystemColors.Window
		Me.txtReadTime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtReadTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtReadTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtReadTime.Location = New System.Drawing.Point(8, 16)
		Me.txtReadTime.MaxLength = 0
		Me.txtReadTime.Name = "txtReadTime"
		Me.txtReadTime.ReadOnly = True
		Me.txtReadTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtReadTime.Size = New System.Drawing.Size(73, 20)
		Me.txtReadTime.TabIndex = 32
		Me.scrReadTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrReadTime.Location = New System.Drawing.Point(104, 16)
		Me.scrReadTime.Maximum = 1008
		Me.scrReadTime.Minimum = 5
		Me.scrReadTime.Name = "scrReadTime"
		Me.scrReadTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrReadTime.Size = New System.Drawing.Size(161, 17)
		Me.scrReadTime.TabIndex = 31
		Me.scrReadTime.TabStop = True
		Me.scrReadTime.Value = 50
		Me.Frame36.BackColor = System.Drawing.SystemColors.Control
		Me.Frame36.Controls.Add(txtPresHiLim)
		Me.Frame36.Controls.Add(scrPresHiLim)
		Me.Frame36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame36.Location = New System.Drawing.Point(296, 552)
		Me.Frame36.Name = "Frame36"
		Me.Frame36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame36.Size = New System.Drawing.Size(273, 41)
		Me.Frame36.TabIndex = 33
		Me.Frame36.TabStop = False
		Me.Frame36.Text = "Pressure High Limit"
		Me.txtPresHiLim.AcceptsReturn = True
		Me.txtPresHiLim.BackColor = System.Drawing.SystemColors.Window
		Me.txtPresHiLim.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPresHiLim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPresHiLim.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPresHiLim.Location = New System.Drawing.Point(8, 16)
		Me.txtPresHiLim.MaxLength = 0
		Me.txtPresHiLim.Name = "txtPresHiLim"
		Me.txtPresHiLim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPresHiLim.Size = New System.Drawing.Size(73, 20)
		Me.txtPresHiLim.TabIndex = 35
		Me.scrPresHiLim.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrPresHiLim.Location = New System.Drawing.Point(104, 16)
		Me.scrPresHiLim.Maximum = 1008
		Me.scrPresHiLim.Name = "scrPresHiLim"
		Me.scrPresHiLim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrPresHiLim.Size = New System.Drawing.Size(161, 17)
		Me.scrPresHiLim.TabIndex = 34
		Me.scrPresHiLim.TabStop = True
		Me.Frame35.BackColor = System.Drawing.SystemColors.Control
		Me.Frame35.Controls.Add(txtPresLowLim)
		Me.Frame35.Controls.Add(scrPresLowLim)
		Me.Frame35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame35.Location = New System.Drawing.Point(584, 72)
		Me.Frame35.Name = "Frame35"
		Me.Frame35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame35.Size = New System.Drawing.Size(273, 41)
		Me.Frame35.TabIndex = 36
		Me.Frame35.TabStop = False
		Me.Frame35.Text = "Pressure Low Limit"
		Me.txtPresLowLim.AcceptsReturn = True
		Me.txtPresLowLim.BackColor = System.Drawing.SystemColors.Window
		Me.txtPresLowLim.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPresLowLim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPresLowLim.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPresLowLim.Location = New System.Drawing.Point(8, 16)
		Me.txtPresLowLim.MaxLength = 0
		Me.txtPresLowLim.Name = "txtPresLowLim"
		Me.txtPresLowLim.ReadOnly = True
		Me.txtPresLowLim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPresLowLim.Size = New System.Drawing.Size(73, 20)
		Me.txtPresLowLim.TabIndex = 38
		Me.scrPresLowLim.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrPresLowLim.Location = New System.Drawing.Point(104, 16)
		Me.scrPresLowLim.Maximum = 1008
		Me.scrPresLowLim.Name = "scrPresLowLim"
		Me.scrPresLowLim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrPresLowLim.Size = New System.Drawing.Size(161, 17)
		Me.scrPresLowLim.TabIndex = 37
		Me.scrPresLowLim.TabStop = True
		Me.Frame33.BackColor = System.Drawing.SystemColors.Control
		Me.Frame33.Controls.Add(txtTempFactor)
		Me.Frame33.Controls.Add(scrTempFactor)
		Me.Frame33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame33.Location = New System.Drawing.Point(8, 312)
		Me.Frame33.Name = "Frame33"
		Me.Frame33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame33.Size = New System.Drawing.Size(273, 41)
		Me.Frame33.TabIndex = 39
		Me.Frame33.TabStop = False
		Me.Frame33.Text = "Temperature Factor"
		Me.txtTempFactor.AcceptsReturn = True
		Me.txtTempFactor.BackColor = System.Drawing.SystemColors.Window
		Me.txtTempFactor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTempFactor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTempFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTempFactor.Location = New System.Drawing.Point(8, 16)
		Me.txtTempFactor.MaxLength = 0
		Me.txtTempFactor.Name = "txtTempFactor"
		Me.txtTempFactor.ReadOnly = True
		Me.txtTempFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTempFactor.Size = New System.Drawing.Size(73, 20)
		Me.txtTempFactor.TabIndex = 41
		Me.scrTempFactor.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrTempFactor.Location = New System.Drawing.Point(104, 16)
		Me.scrTempFactor.Maximum = 209
		Me.scrTempFactor.Name = "scrTempFactor"
		Me.scrTempFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrTempFactor.Size = New System.Drawing.Size(161, 17)
		Me.scrTempFactor.TabIndex = 40
		Me.scrTempFactor.TabStop = True
		Me.Frame31.BackColor = System.Drawing.SystemColors.Control
		Me.Frame31.Controls.Add(txtBlkPres)
		Me.Frame31.Controls.Add(scrBlkPres)
		Me.Frame31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame31.Location = New System.Drawing.Point(584, 168)
		Me.Frame31.Name = "Frame31"
		Me.Frame31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame31.Size = New System.Drawing.Size(273, 41)
		Me.Frame31.TabIndex = 42
		Me.Frame31.TabStop = False
		Me.Frame31.Text = "Block Test Pressure"
		Me.txtBlkPres.AcceptsReturn = True
		Me.txtBlkPres.BackColor = System.Drawing.SystemColors.Window
		Me.txtBlkPres.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBlkPres.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBlkPres.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBlkPres.Location = New System.Drawing.Point(8, 16)
		Me.txtBlkPres.MaxLength = 0
		Me.txtBlkPres.Name = "txtBlkPres"
		Me.txtBlkPres.ReadOnly = True
		Me.txtBlkPres.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBlkPres.Size = New System.Drawing.Size(73, 20)
		Me.txtBlkPres.TabIndex = 44
		Me.scrBlkPres.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrBlkPres.Location = New System.Drawing.Point(104, 16)
		Me.scrBlkPres.Maximum = 1008
		Me.scrBlkPres.Name = "scrBlkPres"
		Me.scrBlkPres.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrBlkPres.Size = New System.Drawing.Size(161, 17)
		Me.scrBlkPres.TabIndex = 43
		Me.scrBlkPres.TabStop = True
		Me.Frame29.BackColor = System.Drawing.SystemColors.Control
		Me.Frame29.Controls.Add(txtSlopeLimit)
		Me.Frame29.Controls.Add(scrSlopeLimit)
		Me.Frame29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame29.Location = New System.Drawing.Point(296, 456)
		Me.Frame29.Name = "Frame29"
		Me.Frame29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame29.Size = New System.Drawing.Size(273, 41)
		Me.Frame29.TabIndex = 45
		Me.Frame29.TabStop = False
		Me.Frame29.Text = "Max Slope Limit"
		Me.txtSlopeLimit.AcceptsReturn = True
		Me.txtSlopeLimit.BackColor = System.Drawing.SystemColors.Window
		Me.txtSlopeLimit.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSlopeLimit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSlopeLimit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSlopeLimit.Location = New System.Drawing.Point(8, 16)
		Me.txtSlopeLimit.MaxLength = 0
		Me.txtSlopeLimit.Name = "txtSlopeLimit"
		Me.txtSlopeLimit.ReadOnly = True
		Me.txtSlopeLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSlopeLimit.Size = New System.Drawing.Size(73, 20)
		Me.txtSlopeLimit.TabIndex = 47
		Me.scrSlopeLimit.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrSlopeLimit.Location = New System.Drawing.Point(104, 16)
		Me.scrSlopeLimit.Maximum = 1008
		Me.scrSlopeLimit.Minimum = 1
		Me.scrSlopeLimit.Name = "scrSlopeLimit"
		Me.scrSlopeLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrSlopeLimit.Size = New System.Drawing.Size(161, 17)
		Me.scrSlopeLimit.TabIndex = 46
		Me.scrSlopeLimit.TabStop = True
		Me.scrSlopeLimit.Value = 1
		Me.Frame28.BackColor = System.Drawing.SystemColors.Control
		Me.Frame28.Controls.Add(txtNeglimit)
		Me.Frame28.Controls.Add(scrNegLimit)
		Me.Frame28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame28.Location = New System.Drawing.Point(296, 504)
		Me.Frame28.Name = "Frame28"
		Me.Frame28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame28.Size = New System.Drawing.Size(273, 41)
		Me.Frame28.TabIndex = 48
		Me.Frame28.TabStop = False
		Me.Frame28.Text = "Minimum Flow Limit"
		Me.txtNeglimit.AcceptsReturn = True
		Me.txtNeglimit.BackColor = System.Drawing.SystemColors.Window
		Me.txtNeglimit.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNeglimit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNeglimit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNeglimit.Location = New System.Drawing.Point(8, 16)
		Me.txtNeglimit.MaxLength = 0
		Me.txtNeglimit.Name = "txtNeglimit"
		Me.txtNeglimit.ReadOnly = True
		Me.txtNeglimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNeglimit.Size = New System.Drawing.Size(73, 20)
		Me.txtNeglimit.TabIndex = 50
		Me.scrNegLimit.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrNegLimit.Location = New System.Drawing.Point(104, 16)
		Me.scrNegLimit.Maximum = 1008
		Me.scrNegLimit.Minimum = 1
		Me.scrNegLimit.Name = "scrNegLimit"
		Me.scrNegLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrNegLimit.Size = New System.Drawing.Size(161, 17)
		Me.scrNegLimit.TabIndex = 49
		Me.scrNegLimit.TabStop = True
		Me.scrNegLimit.Value = 1
		Me.cmdPartUpload.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPartUpload.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPartUpload.Enabled = False
		Me.cmdPartUpload.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.cmdPartUpload.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPartUpload.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPartUpload.Location = New System.Drawing.Point(312, 32)
		Me.cmdPartUpload.Name = "cmdPartUpload"
		Me.cmdPartUpload.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPartUpload.Size = New System.Drawing.Size(89, 33)
		Me.cmdPartUpload.TabIndex = 51
		Me.cmdPartUpload.Text = "Upload From CT 1000"
		Me.cmdPartUpload.UseVisualStyleBackColor = False
		Me.cmdPartDnload.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPartDnload.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPartDnload.Enabled = False
		Me.cmdPartDnload.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.cmdPartDnload.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPartDnload.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPartDnload.Location = New System.Drawing.Point(440, 32)
		Me.cmdPartDnload.Name = "cmdPartDnload"
		Me.cmdPartDnload.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPartDnload.Size = New System.Drawing.Size(89, 33)
		Me.cmdPartDnload.TabIndex = 52
		Me.cmdPartDnload.Text = "Download To CT 1000"
		Me.cmdPartDnload.UseVisualStyleBackColor = False
		Me.Frame25.BackColor = System.Drawing.SystemColors.Control
		Me.Frame25.Controls.Add(scrCompNeg)
		Me.Frame25.Controls.Add(txtCompNeg)
		Me.Frame25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame25.Location = New System.Drawing.Point(8, 264)
		Me.Frame25.Name = "Frame25"
		Me.Frame25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame25.Size = New System.Drawing.Size(273, 41)
		Me.Frame25.TabIndex = 53
		Me.Frame25.TabStop = False
		Me.Frame25.Text = "Comp Neg"
		Me.scrCompNeg.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrCompNeg.Location = New System.Drawing.Point(104, 16)
		Me.scrCompNeg.Maximum = 1008
		Me.scrCompNeg.Name = "scrCompNeg"
		Me.scrCompNeg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrCompNeg.Size = New System.Drawing.Size(161, 17)
		Me.scrCompNeg.TabIndex = 55
		Me.scrCompNeg.TabStop = True
		Me.txtCompNeg.AcceptsReturn = True
		Me.txtCompNeg.BackColor = System.Drawing.SystemColors.Window
		Me.txtCompNeg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCompNeg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCompNeg.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCompNeg.Location = New System.Drawing.Point(8, 16)
		Me.txtCompNeg.MaxLength = 0
		Me.txtCompNeg.Name = "txtCompNeg"
		Me.txtCompNeg.ReadOnly = True
		Me.txtCompNeg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCompNeg.Size = New System.Drawing.Size(73, 20)
		Me.txtCompNeg.TabIndex = 54
		Me.Frame24.BackColor = System.Drawing.SystemColors.Control
		Me.Frame24.Controls.Add(scrCompPos)
		Me.Frame24.Controls.Add(txtCompPos)
		Me.Frame24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame24.Location = New System.Drawing.Point(8, 216)
		Me.Frame24.Name = "Frame24"
		Me.Frame24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame24.Size = New System.Drawing.Size(273, 41)
		Me.Frame24.TabIndex = 56
		Me.Frame24.TabStop = False
		Me.Frame24.Text = "Comp Pos"
		Me.scrCompPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrCompPos.Location = New System.Drawing.Point(104, 16)
		Me.scrCompPos.Maximum = 1008
		Me.scrCompPos.Name = "scrCompPos"
		Me.scrCompPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrCompPos.Size = New System.Drawing.Size(161, 17)
		Me.scrCompPos.TabIndex = 58
		Me.scrCompPos.TabStop = True
		Me.txtCompPos.AcceptsReturn = True
		Me.txtCompPos.BackColor = System.Drawing.SystemColors.Window
		Me.txtCompPos.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCompPos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCompPos.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCompPos.Location = New System.Drawing.Point(8, 16)
		Me.txtCompPos.MaxLength = 0
		Me.txtCompPos.Name = "txtCompPos"
		Me.txtCompPos.ReadOnly = True
		Me.txtCompPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCompPos.Size = New System.Drawing.Size(73, 20)
		Me.txtCompPos.TabIndex = 57
		Me.Frame23.BackColor = System.Drawing.SystemColors.Control
		Me.Frame23.Controls.Add(txtBlkTime)
		Me.Frame23.Controls.Add(scrBlkTime)
		Me.Frame23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame23.Location = New System.Drawing.Point(584, 120)
		Me.Frame23.Name = "Frame23"
		Me.Frame23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame23.Size = New System.Drawing.Size(273, 41)
		Me.Frame23.TabIndex = 59
		Me.Frame23.TabStop = False
		Me.Frame23.Text = "Block Test Time"
		Me.txtBlkTime.AcceptsReturn = True
		Me.txtBlkTime.BackColor = System.Drawing.SystemColors.Window
		Me.txtBlkTime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBlkTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBlkTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBlkTime.Location = New System.Drawing.Point(8, 16)
		Me.txtBlkTime.MaxLength = 0
		Me.txtBlkTime.Name = "txtBlkTime"
		Me.txtBlkTime.ReadOnly = True
		Me.txtBlkTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBlkTime.Size = New System.Drawing.Size(73, 20)
		Me.txtBlkTime.TabIndex = 61
		Me.scrBlkTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrBlkTime.Location = New System.Drawing.Point(104, 16)
		Me.scrBlkTime.Maximum = 1008
		Me.scrBlkTime.Name = "scrBlkTime"
		Me.scrBlkTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrBlkTime.Size = New System.Drawing.Size(161, 17)
		Me.scrBlkTime.TabIndex = 60
		Me.scrBlkTime.TabStop = True
		Me.Frame21.BackColor = System.Drawing.SystemColors.Control
		Me.Frame21.Controls.Add(txtCompTime)
		Me.Frame21.Controls.Add(scrCompTime)
		Me.Frame21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame21.Location = New System.Drawing.Point(8, 168)
		Me.Frame21.Name = "Frame21"
		Me.Frame21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame21.Size = New System.Drawing.Size(273, 41)
		Me.Frame21.TabIndex = 62
		Me.Frame21.TabStop = False
		Me.Frame21.Text = "Comp Time"
		Me.txtCompTime.AcceptsReturn = True
		Me.txtCompTime.BackColor = System.Drawing.SystemColors.Window
		Me.txtCompTime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCompTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCompTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCompTime.Location = New System.Drawing.Point(8, 16)
		Me.txtCompTime.MaxLength = 0
		Me.txtCompTime.Name = "txtCompTime"
		Me.txtCompTime.ReadOnly = True
		Me.txtCompTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCompTime.Size = New System.Drawing.Size(73, 20)
		Me.txtCompTime.TabIndex = 64
		Me.scrCompTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.scrCompTime.Location = New System.Drawing.Point(104, 16)
		Me.scrCompTime.Maximum = 1008
		Me.scrCompTime.Name = "scrCompTime"
		Me.scrCompTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.scrCompTime.Size = New System.Drawing.Size(161, 17)
		Me.scrCompTime.TabIndex = 63
		Me.scrCompTime.TabStop = True
		Me.Frame13.BackColor = System.Drawing.SystemColors.Control
		Me.Frame13.Controls.Add(optTBFast)
		Me.Frame13.Controls.Add(optTBSlow)
		Me.Frame13.Controls.Add(txtTimeBase)
		Me.Frame13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame13.Location = New System.Drawing.Point(8, 120)
		Me.Frame13.Name = "Frame13"
		Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame13.Size = New System.Drawing.Size(273, 41)
		Me.Frame13.TabIndex = 65
		Me.Frame13.TabStop = False
		Me.Frame13.Text = "Time Base"
		Me.optTBFast.BackColor = System.Drawing.SystemColors.Control
		Me.optTBFast.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTBFast.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTBFast.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTBFast.Location = New System.Drawing.Point(104, 16)
		Me.optTBFast.Name = "optTBFast"
		Me.optTBFast.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTBFast.Size = New System.Drawing.Size(80, 17)
		Me.optTBFast.TabIndex = 68
		Me.optTBFast.TabStop = True
		Me.optTBFast.Text = "0.1 SEC"
		Me.optTBFast.UseVisualStyleBackColor = False
		Me.optTBSlow.BackColor = System.Drawing.SystemColors.Control
		Me.optTBSlow.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region 
End Class
