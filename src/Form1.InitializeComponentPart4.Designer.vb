Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.optTBSlow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTBSlow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTBSlow.Location = New System.Drawing.Point(184, 16)
        Me.optTBSlow.Name = "optTBSlow"
        Me.optTBSlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTBSlow.Size = New System.Drawing.Size(73, 17)
        Me.optTBSlow.TabIndex = 67
        Me.optTBSlow.TabStop = True
        Me.optTBSlow.Text = "1 SEC"
        Me.optTBSlow.UseVisualStyleBackColor = False
        '
        'txtTimeBase
        '
        Me.txtTimeBase.AcceptsReturn = True
        Me.txtTimeBase.BackColor = System.Drawing.SystemColors.Window
        Me.txtTimeBase.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTimeBase.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeBase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTimeBase.Location = New System.Drawing.Point(8, 16)
        Me.txtTimeBase.MaxLength = 0
        Me.txtTimeBase.Name = "txtTimeBase"
        Me.txtTimeBase.ReadOnly = True
        Me.txtTimeBase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTimeBase.Size = New System.Drawing.Size(73, 20)
        Me.txtTimeBase.TabIndex = 66
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.txtTempComp)
        Me.Frame10.Controls.Add(Me.optTCOn)
        Me.Frame10.Controls.Add(Me.optTCOff)
        Me.Frame10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(8, 360)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(273, 41)
        Me.Frame10.TabIndex = 69
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "Temperature Compensation"
        '
        'txtTempComp
        '
        Me.txtTempComp.AcceptsReturn = True
        Me.txtTempComp.BackColor = System.Drawing.SystemColors.Window
        Me.txtTempComp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTempComp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTempComp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTempComp.Location = New System.Drawing.Point(8, 16)
        Me.txtTempComp.MaxLength = 0
        Me.txtTempComp.Name = "txtTempComp"
        Me.txtTempComp.ReadOnly = True
        Me.txtTempComp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTempComp.Size = New System.Drawing.Size(73, 20)
        Me.txtTempComp.TabIndex = 72
        '
        'optTCOn
        '
        Me.optTCOn.BackColor = System.Drawing.SystemColors.Control
        Me.optTCOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTCOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTCOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTCOn.Location = New System.Drawing.Point(184, 16)
        Me.optTCOn.Name = "optTCOn"
        Me.optTCOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTCOn.Size = New System.Drawing.Size(73, 17)
        Me.optTCOn.TabIndex = 71
        Me.optTCOn.TabStop = True
        Me.optTCOn.Text = "ON"
        Me.optTCOn.UseVisualStyleBackColor = False
        '
        'optTCOff
        '
        Me.optTCOff.BackColor = System.Drawing.SystemColors.Control
        Me.optTCOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTCOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTCOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTCOff.Location = New System.Drawing.Point(104, 16)
        Me.optTCOff.Name = "optTCOff"
        Me.optTCOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTCOff.Size = New System.Drawing.Size(80, 17)
        Me.optTCOff.TabIndex = 70
        Me.optTCOff.TabStop = True
        Me.optTCOff.Text = "OFF"
        Me.optTCOff.UseVisualStyleBackColor = False
        '
        'cmbParts
        '
        Me.cmbParts.BackColor = System.Drawing.SystemColors.Window
        Me.cmbParts.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParts.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbParts.Location = New System.Drawing.Point(120, 40)
        Me.cmbParts.Name = "cmbParts"
        Me.cmbParts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbParts.Size = New System.Drawing.Size(105, 22)
        Me.cmbParts.Sorted = True
        Me.cmbParts.TabIndex = 73
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.scrFCDelay)
        Me.Frame9.Controls.Add(Me.txtFCDelay)
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(296, 168)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(273, 41)
        Me.Frame9.TabIndex = 146
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Fast Cycle Delay"
        '
        'scrFCDelay
        '
        Me.scrFCDelay.Cursor = System.Windows.Forms.Cursors.Default
        Me.scrFCDelay.Location = New System.Drawing.Point(104, 16)
        Me.scrFCDelay.Maximum = 1008
        Me.scrFCDelay.Name = "scrFCDelay"
        Me.scrFCDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrFCDelay.Size = New System.Drawing.Size(161, 17)
        Me.scrFCDelay.TabIndex = 148
        Me.scrFCDelay.TabStop = True
        '
        'txtFCDelay
        '
        Me.txtFCDelay.AcceptsReturn = True
        Me.txtFCDelay.BackColor = System.Drawing.SystemColors.Window
        Me.txtFCDelay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFCDelay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFCDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFCDelay.Location = New System.Drawing.Point(8, 16)
        Me.txtFCDelay.MaxLength = 0
        Me.txtFCDelay.Name = "txtFCDelay"
        Me.txtFCDelay.ReadOnly = True
        Me.txtFCDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFCDelay.Size = New System.Drawing.Size(73, 20)
        Me.txtFCDelay.TabIndex = 147
        '
        'Frame41
        '
        Me.Frame41.BackColor = System.Drawing.SystemColors.Control
        Me.Frame41.Controls.Add(Me.txtGrossLimit)
        Me.Frame41.Controls.Add(Me.scrGrossLimit)
        Me.Frame41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame41.Location = New System.Drawing.Point(296, 264)
        Me.Frame41.Name = "Frame41"
        Me.Frame41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame41.Size = New System.Drawing.Size(273, 41)
        Me.Frame41.TabIndex = 149
        Me.Frame41.TabStop = False
        Me.Frame41.Text = "Gross Limit"
        '
        'txtGrossLimit
        '
        Me.txtGrossLimit.AcceptsReturn = True
        Me.txtGrossLimit.BackColor = System.Drawing.SystemColors.Window
        Me.txtGrossLimit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGrossLimit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrossLimit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGrossLimit.Location = New System.Drawing.Point(8, 16)
        Me.txtGrossLimit.MaxLength = 0
        Me.txtGrossLimit.Name = "txtGrossLimit"
        Me.txtGrossLimit.ReadOnly = True
        Me.txtGrossLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGrossLimit.Size = New System.Drawing.Size(73, 20)
        Me.txtGrossLimit.TabIndex = 151
        '
        'scrGrossLimit
        '
        Me.scrGrossLimit.Cursor = System.Windows.Forms.Cursors.Default
        Me.scrGrossLimit.Location = New System.Drawing.Point(104, 16)
        Me.scrGrossLimit.Maximum = 1008
        Me.scrGrossLimit.Name = "scrGrossLimit"
        Me.scrGrossLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrGrossLimit.Size = New System.Drawing.Size(161, 17)
        Me.scrGrossLimit.TabIndex = 150
        Me.scrGrossLimit.TabStop = True
        '
        'Frame44
        '
        Me.Frame44.BackColor = System.Drawing.SystemColors.Control
        Me.Frame44.Controls.Add(Me.txtPresDecay)
        Me.Frame44.Controls.Add(Me.scrPresDecay)
        Me.Frame44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame44.Location = New System.Drawing.Point(584, 456)
        Me.Frame44.Name = "Frame44"
        Me.Frame44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame44.Size = New System.Drawing.Size(273, 41)
        Me.Frame44.TabIndex = 163
        Me.Frame44.TabStop = False
        Me.Frame44.Text = "Pressure Decay Limit"
        '
        'txtPresDecay
        '
        Me.txtPresDecay.AcceptsReturn = True
        Me.txtPresDecay.BackColor = System.Drawing.SystemColors.Window
        Me.txtPresDecay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPresDecay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPresDecay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPresDecay.Location = New System.Drawing.Point(8, 16)
        Me.txtPresDecay.MaxLength = 0
        Me.txtPresDecay.Name = "txtPresDecay"
        Me.txtPresDecay.ReadOnly = True
        Me.txtPresDecay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPresDecay.Size = New System.Drawing.Size(73, 20)
        Me.txtPresDecay.TabIndex = 165
        '
        'scrPresDecay
        '
        Me.scrPresDecay.Cursor = System.Windows.Forms.Cursors.Default
        Me.scrPresDecay.Location = New System.Drawing.Point(104, 16)
        Me.scrPresDecay.Maximum = 109
        Me.scrPresDecay.Minimum = 2
        Me.scrPresDecay.Name = "scrPresDecay"
        Me.scrPresDecay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrPresDecay.Size = New System.Drawing.Size(161, 17)
        Me.scrPresDecay.TabIndex = 164
        Me.scrPresDecay.TabStop = True
        Me.scrPresDecay.Value = 2
        '
        'Frame45
        '
        Me.Frame45.BackColor = System.Drawing.SystemColors.Control
        Me.Frame45.Controls.Add(Me.txtCustCode)
        Me.Frame45.Controls.Add(Me.Label7)
        Me.Frame45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame45.Location = New System.Drawing.Point(8, 72)
        Me.Frame45.Name = "Frame45"
        Me.Frame45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame45.Size = New System.Drawing.Size(273, 41)
        Me.Frame45.TabIndex = 168
        Me.Frame45.TabStop = False
        Me.Frame45.Text = "Customer Code"
        '
        'txtCustCode
        '
        Me.txtCustCode.AcceptsReturn = True
        Me.txtCustCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCustCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCustCode.Location = New System.Drawing.Point(8, 16)
        Me.txtCustCode.MaxLength = 0
        Me.txtCustCode.Name = "txtCustCode"
        Me.txtCustCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCustCode.Size = New System.Drawing.Size(73, 20)
        Me.txtCustCode.TabIndex = 169
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(104, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(153, 17)
        Me.Label7.TabIndex = 170
        Me.Label7.Text = "Range: 0 to 999999"
        '
        'Frame49
        '
        Me.Frame49.BackColor = System.Drawing.SystemColors.Control
        Me.Frame49.Controls.Add(Me.txtCalOffset)
        Me.Frame49.Controls.Add(Me.scrCalOffset)
        Me.Frame49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame49.Location = New System.Drawing.Point(584, 504)
        Me.Frame49.Name = "Frame49"
        Me.Frame49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame49.Size = New System.Drawing.Size(273, 41)
        Me.Frame49.TabIndex = 183
        Me.Frame49.TabStop = False
        Me.Frame49.Text = "Zero Offset"
        '
        'txtCalOffset
        '
        Me.txtCalOffset.AcceptsReturn = True
        Me.txtCalOffset.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCalOffset.Location = New System.Drawing.Point(8, 16)
        Me.txtCalOffset.MaxLength = 0
        Me.txtCalOffset.Name = "txtCalOffset"
        Me.txtCalOffset.ReadOnly = True
        Me.txtCalOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCalOffset.Size = New System.Drawing.Size(73, 20)
        Me.txtCalOffset.TabIndex = 185
        '
        'scrCalOffset
        '
        Me.scrCalOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.scrCalOffset.Location = New System.Drawing.Point(104, 16)
        Me.scrCalOffset.Maximum = 509
        Me.scrCalOffset.Minimum = -500
        Me.scrCalOffset.Name = "scrCalOffset"
        Me.scrCalOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrCalOffset.Size = New System.Drawing.Size(161, 17)
        Me.scrCalOffset.TabIndex = 184
        Me.scrCalOffset.TabStop = True
        Me.scrCalOffset.Value = 1
        '
        'frmInitFlowLimit
        '
        Me.frmInitFlowLimit.BackColor = System.Drawing.SystemColors.Control
        Me.frmInitFlowLimit.Controls.Add(Me.txtInitLimit)
        Me.frmInitFlowLimit.Controls.Add(Me.scrInitLimit)
        Me.frmInitFlowLimit.Enabled = False
        Me.frmInitFlowLimit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmInitFlowLimit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmInitFlowLimit.Location = New System.Drawing.Point(8, 456)
        Me.frmInitFlowLimit.Name = "frmInitFlowLimit"
        Me.frmInitFlowLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmInitFlowLimit.Size = New System.Drawing.Size(273, 41)
        Me.frmInitFlowLimit.TabIndex = 189
        Me.frmInitFlowLimit.TabStop = False
        Me.frmInitFlowLimit.Text = "Initial Flow Check Limit"
        '
        'txtInitLimit
        '
        Me.txtInitLimit.AcceptsReturn = True
        Me.txtInitLimit.BackColor = System.Drawing.SystemColors.Window
        Me.txtInitLimit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInitLimit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInitLimit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInitLimit.Location = New System.Drawing.Point(8, 16)
        Me.txtInitLimit.MaxLength = 0
        Me.txtInitLimit.Name = "txtInitLimit"
        Me.txtInitLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInitLimit.Size = New System.Drawing.Size(73, 20)
        Me.txtInitLimit.TabIndex = 191
        '
        'scrInitLimit
        '
        Me.scrInitLimit.Cursor = System.Windows.Forms.Cursors.Default
        Me.scrInitLimit.Location = New System.Drawing.Point(104, 16)
        Me.scrInitLimit.Maximum = 1008
        Me.scrInitLimit.Name = "scrInitLimit"
        Me.scrInitLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrInitLimit.Size = New System.Drawing.Size(161, 17)
        Me.scrInitLimit.TabIndex = 190
        Me.scrInitLimit.TabStop = True
        '
        'frmInitFlowTime
        '
        Me.frmInitFlowTime.BackColor = System.Drawing.SystemColors.Control
        Me.frmInitFlowTime.Controls.Add(Me.scrInitTime)
        Me.frmInitFlowTime.Controls.Add(Me.txtInitTime)
        Me.frmInitFlowTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmInitFlowTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmInitFlowTime.Location = New System.Drawing.Point(8, 504)
        Me.frmInitFlowTime.Name = "frmInitFlowTime"
        Me.frmInitFlowTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmInitFlowTime.Size = New System.Drawing.Size(273, 41)
        Me.frmInitFlowTime.TabIndex = 192
        Me.frmInitFlowTime.TabStop = False
        Me.frmInitFlowTime.Text = "Initial Flow Check Time"
        '
        'scrInitTime
        '
        Me.scrInitTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.scrInitTime.Location = New System.Drawing.Point(104, 16)
        Me.scrInitTime.Maximum = 1008
        Me.scrInitTime.Name = "scrInitTime"
        Me.scrInitTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrInitTime.Size = New System.Drawing.Size(161, 17)
        Me.scrInitTime.TabIndex = 194
        Me.scrInitTime.TabStop = True
        '
        'txtInitTime
        '
        Me.txtInitTime.AcceptsReturn = True
        Me.txtInitTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtInitTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInitTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInitTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInitTime.Location = New System.Drawing.Point(8, 16)
        Me.txtInitTime.MaxLength = 0
        Me.txtInitTime.Name = "txtInitTime"
        Me.txtInitTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInitTime.Size = New System.Drawing.Size(73, 20)
        Me.txtInitTime.TabIndex = 193
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        '
        'CommonDialog1Open
        '
        Me.CommonDialog1Open.Filter = "CT1000|*.CT"
        '
        'CommonDialog1Save
        '
        Me.CommonDialog1Save.Filter = "CT1000|*.CT"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Toolbar1
        '
        Me.Toolbar1.CanOverflow = False
        Me.Toolbar1.ImageList = Me.ImageList1
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.open, Me.save, Me.mode})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 24)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(1187, 32)
        Me.Toolbar1.TabIndex = 158
        '
        'open
        '
        Me.open.AutoSize = False
        Me.open.ImageIndex = 0
        Me.open.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.open.Name = "open"
        Me.open.Size = New System.Drawing.Size(31, 29)
        Me.open.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.open.ToolTipText = "Open Parameter File"
        '
        'save
        '
        Me.save.AutoSize = False
        Me.save.Enabled = False
        Me.save.ImageIndex = 1
        Me.save.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.save.Name = "save"
        Me.save.Size = New System.Drawing.Size(31, 29)
        Me.save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.save.ToolTipText = "Save Parameters"
        '
        'mode
        '
        Me.mode.AutoSize = False
        Me.mode.ImageIndex = 3
        Me.mode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mode.Name = "mode"
        Me.mode.Size = New System.Drawing.Size(31, 29)
        Me.mode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.mode.ToolTipText = "CT1000 Mode and Part Numbers"
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuSetup})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(1187, 24)
        Me.MainMenu1.TabIndex = 159
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOpen, Me.mnuSave, Me.mnuSaveAs, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "File"
        '
        'mnuOpen
        '
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.Size = New System.Drawing.Size(136, 22)
        Me.mnuOpen.Text = "Open..."
        '
        'mnuSave
        '
        Me.mnuSave.Enabled = False
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.Size = New System.Drawing.Size(136, 22)
        Me.mnuSave.Text = "Save"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Enabled = False
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(136, 22)
        Me.mnuSaveAs.Text = "Save As..."
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(136, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuSetup
        '
        Me.mnuSetup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuComm, Me.mnuCT1000, Me.mnuAbout})
        Me.mnuSetup.Name = "mnuSetup"
        Me.mnuSetup.Size = New System.Drawing.Size(48, 20)
        Me.mnuSetup.Text = "SetUp"
        '
        'mnuComm
        '
        Me.mnuComm.Name = "mnuComm"
        Me.mnuComm.Size = New System.Drawing.Size(134, 22)
        Me.mnuComm.Text = "Comm..."
        '
        'mnuCT1000
        '
        Me.mnuCT1000.Name = "mnuCT1000"
        Me.mnuCT1000.Size = New System.Drawing.Size(134, 22)
        Me.mnuCT1000.Text = "CT1000..."
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(134, 22)
        Me.mnuAbout.Text = "About..."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1187, 706)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(11, 33)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CT1000 Parameter Upload/Download V3.1.0"
        Me.StatusBar1.ResumeLayout(False)
        Me.StatusBar1.PerformLayout()
        Me.SSTab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage0.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Options.ResumeLayout(False)
        Me.Options.PerformLayout()
        Me.Frame40.ResumeLayout(False)
        Me.Frame40.PerformLayout()
        Me.Frame39.ResumeLayout(False)
        Me.Frame39.PerformLayout()
        Me.Frame38.ResumeLayout(False)
        Me.Frame38.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame37.ResumeLayout(False)
        Me.Frame37.PerformLayout()
        Me.Frame18.ResumeLayout(False)
        Me.Frame18.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame20.ResumeLayout(False)
        Me.Frame20.PerformLayout()
        Me.Frame19.ResumeLayout(False)
        Me.Frame19.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame17.ResumeLayout(False)
        Me.Frame17.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame42.ResumeLayout(False)
        Me.Frame42.PerformLayout()
        Me.Frame43.ResumeLayout(False)
        Me.Frame43.PerformLayout()
        Me.Frame46.ResumeLayout(False)
        Me.Frame46.PerformLayout()
        Me.Frame47.ResumeLayout(False)
        Me.Frame47.PerformLayout()
        Me.Frame48.ResumeLayout(False)
        Me.Frame48.PerformLayout()
        Me.frmInitFlowCheck.ResumeLayout(False)
        Me.frmInitFlowCheck.PerformLayout()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me.Frame30.ResumeLayout(False)
        Me.Frame30.PerformLayout()
        Me.Frame22.ResumeLayout(False)
        Me.Frame22.PerformLayout()
        Me.Frame34.ResumeLayout(False)
        Me.Frame34.PerformLayout()
        Me.Frame11.ResumeLayout(False)
        Me.Frame11.PerformLayout()
        Me.Frame26.ResumeLayout(False)
        Me.Frame26.PerformLayout()
        Me.Frame12.ResumeLayout(False)
        Me.Frame12.PerformLayout()
        Me.Frame32.ResumeLayout(False)
        Me.Frame32.PerformLayout()
        Me.Frame27.ResumeLayout(False)
        Me.Frame27.PerformLayout()
        Me.Frame16.ResumeLayout(False)
        Me.Frame16.PerformLayout()
        Me.Frame15.ResumeLayout(False)
        Me.Frame15.PerformLayout()
        Me.Frame14.ResumeLayout(False)
        Me.Frame14.PerformLayout()
        Me.Frame36.ResumeLayout(False)
        Me.Frame36.PerformLayout()
        Me.Frame35.ResumeLayout(False)
        Me.Frame35.PerformLayout()
        Me.Frame33.ResumeLayout(False)
        Me.Frame33.PerformLayout()
        Me.Frame31.ResumeLayout(False)
        Me.Frame31.PerformLayout()
        Me.Frame29.ResumeLayout(False)
        Me.Frame29.PerformLayout()
        Me.Frame28.ResumeLayout(False)
        Me.Frame28.PerformLayout()
        Me.Frame25.ResumeLayout(False)
        Me.Frame25.PerformLayout()
        Me.Frame24.ResumeLayout(False)
        Me.Frame24.PerformLayout()
        Me.Frame23.ResumeLayout(False)
        Me.Frame23.PerformLayout()
        Me.Frame21.ResumeLayout(False)
        Me.Frame21.PerformLayout()
        Me.Frame13.ResumeLayout(False)
        Me.Frame13.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.Frame10.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame41.ResumeLayout(False)
        Me.Frame41.PerformLayout()
        Me.Frame44.ResumeLayout(False)
        Me.Frame44.PerformLayout()
        Me.Frame45.ResumeLayout(False)
        Me.Frame45.PerformLayout()
        Me.Frame49.ResumeLayout(False)
        Me.Frame49.PerformLayout()
        Me.frmInitFlowLimit.ResumeLayout(False)
        Me.frmInitFlowLimit.PerformLayout()
        Me.frmInitFlowTime.ResumeLayout(False)
        Me.frmInitFlowTime.PerformLayout()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
