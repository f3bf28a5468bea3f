<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPort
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
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents optComm5 As System.Windows.Forms.RadioButton
	Public WithEvents optComm4 As System.Windows.Forms.RadioButton
	Public WithEvents optComm3 As System.Windows.Forms.RadioButton
	Public WithEvents optComm2 As System.Windows.Forms.RadioButton
	Public WithEvents optComm1 As System.Windows.Forms.RadioButton
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOK As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.optComm5 = New System.Windows.Forms.RadioButton
        Me.optComm4 = New System.Windows.Forms.RadioButton
        Me.optComm3 = New System.Windows.Forms.RadioButton
        Me.optComm2 = New System.Windows.Forms.RadioButton
        Me.optComm1 = New System.Windows.Forms.RadioButton
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'optComm5
        '
        Me.optComm5.BackColor = System.Drawing.SystemColors.Control
        Me.optComm5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optComm5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optComm5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optComm5.Location = New System.Drawing.Point(135, 47)
        Me.optComm5.Name = "optComm5"
        Me.optComm5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optComm5.Size = New System.Drawing.Size(81, 33)
        Me.optComm5.TabIndex = 6
        Me.optComm5.TabStop = True
        Me.optComm5.Text = "COMM 5"
        Me.optComm5.UseVisualStyleBackColor = False
        '
        'optComm4
        '
        Me.optComm4.BackColor = System.Drawing.SystemColors.Control
        Me.optComm4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optComm4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optComm4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optComm4.Location = New System.Drawing.Point(40, 51)
        Me.optComm4.Name = "optComm4"
        Me.optComm4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optComm4.Size = New System.Drawing.Size(89, 25)
        Me.optComm4.TabIndex = 5
        Me.optComm4.TabStop = True
        Me.optComm4.Text = "COMM 4"
        Me.optComm4.UseVisualStyleBackColor = False
        '
        'optComm3
        '
        Me.optComm3.BackColor = System.Drawing.SystemColors.Control
        Me.optComm3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optComm3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optComm3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optComm3.Location = New System.Drawing.Point(230, 24)
        Me.optComm3.Name = "optComm3"
        Me.optComm3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optComm3.Size = New System.Drawing.Size(89, 17)
        Me.optComm3.TabIndex = 4
        Me.optComm3.TabStop = True
        Me.optComm3.Text = "COMM 3"
        Me.optComm3.UseVisualStyleBackColor = False
        '
        'optComm2
        '
        Me.optComm2.BackColor = System.Drawing.SystemColors.Control
        Me.optComm2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optComm2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optComm2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optComm2.Location = New System.Drawing.Point(135, 20)
        Me.optComm2.Name = "optComm2"
        Me.optComm2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optComm2.Size = New System.Drawing.Size(89, 25)
        Me.optComm2.TabIndex = 3
        Me.optComm2.TabStop = True
        Me.optComm2.Text = "COMM 2"
        Me.optComm2.UseVisualStyleBackColor = False
        '
        'optComm1
        '
        Me.optComm1.BackColor = System.Drawing.SystemColors.Control
        Me.optComm1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optComm1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optComm1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optComm1.Location = New System.Drawing.Point(40, 24)
        Me.optComm1.Name = "optComm1"
        Me.optComm1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optComm1.Size = New System.Drawing.Size(89, 17)
        Me.optComm1.TabIndex = 2
        Me.optComm1.TabStop = True
        Me.optComm1.Text = "COMM 1"
        Me.optComm1.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(178, 121)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(81, 25)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(81, 121)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(81, 25)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(265, 53)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(30, 20)
        Me.TextBox1.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(225, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 14)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Other"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(135, 86)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 22)
        Me.ComboBox1.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(72, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 14)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Baud Rate"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FormPort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(344, 158)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.optComm5)
        Me.Controls.Add(Me.optComm4)
        Me.Controls.Add(Me.optComm3)
        Me.Controls.Add(Me.optComm2)
        Me.Controls.Add(Me.optComm1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPort"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Comm Port"
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
#End Region
End Class
