<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCT1000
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
	Public WithEvents cmdQuery As System.Windows.Forms.Button
	Public WithEvents cmdPartNums As System.Windows.Forms.Button
	Public WithEvents txtMode As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdQuery = New System.Windows.Forms.Button
        Me.cmdPartNums = New System.Windows.Forms.Button
        Me.txtMode = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Operating Mode"
        '
        'txtMode
        '
        Me.txtMode.Location = New System.Drawing.Point(120, 24)
        Me.txtMode.Name = "txtMode"
        Me.txtMode.ReadOnly = True
        Me.txtMode.Size = New System.Drawing.Size(193, 20)
        Me.txtMode.TabIndex = 2
        '
        'cmdQuery
        '
        Me.cmdQuery.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQuery.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQuery.Location = New System.Drawing.Point(40, 64)
        Me.cmdQuery.Name = "cmdQuery"
        Me.cmdQuery.Size = New System.Drawing.Size(113, 25)
        Me.cmdQuery.TabIndex = 0
        Me.cmdQuery.Text = "Query"
        Me.cmdQuery.UseVisualStyleBackColor = False
        '
        'cmdPartNums
        '
        Me.cmdPartNums.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPartNums.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPartNums.Location = New System.Drawing.Point(176, 64)
        Me.cmdPartNums.Name = "cmdPartNums"
        Me.cmdPartNums.Size = New System.Drawing.Size(113, 25)
        Me.cmdPartNums.TabIndex = 1
        Me.cmdPartNums.Text = "Part Numbers"
        Me.cmdPartNums.UseVisualStyleBackColor = False
        '
        'FormCT1000
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 110)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtMode)
        Me.Controls.Add(Me.cmdQuery)
        Me.Controls.Add(Me.cmdPartNums)
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCT1000"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CT1000 Mode and Part Numbers"
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
#End Region
End Class
