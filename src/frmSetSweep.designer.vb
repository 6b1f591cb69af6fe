Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSetSweep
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
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdApply As System.Windows.Forms.Button
	Public WithEvents _optSweep_3 As System.Windows.Forms.RadioButton
	Public WithEvents _optSweep_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optSweep_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optSweep_0 As System.Windows.Forms.RadioButton
	Public WithEvents txtHz_max As System.Windows.Forms.TextBox
	Public WithEvents txtHz_min As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents optSweep As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.cmdApply = New System.Windows.Forms.Button
		Me._optSweep_3 = New System.Windows.Forms.RadioButton
		Me._optSweep_2 = New System.Windows.Forms.RadioButton
		Me._optSweep_1 = New System.Windows.Forms.RadioButton
		Me._optSweep_0 = New System.Windows.Forms.RadioButton
		Me.txtHz_max = New System.Windows.Forms.TextBox
		Me.txtHz_min = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.optSweep = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		CType(Me.optSweep, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Location = New System.Drawing.Point(72, 200)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(77, 21)
		Me.cmdCancel.TabIndex = 9
		Me.cmdCancel.Text = "Cancel"
		Me.cmdCancel.UseVisualStyleBackColor = False
		Me.cmdApply.BackColor = System.Drawing.SystemColors.Control
		Me.cmdApply.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdApply.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdApply.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdApply.Location = New System.Drawing.Point(164, 200)
		Me.cmdApply.Name = "cmdApply"
		Me.cmdApply.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdApply.Size = New System.Drawing.Size(81, 21)
		Me.cmdApply.TabIndex = 8
		Me.cmdApply.Text = "Apply"
		Me.cmdApply.UseVisualStyleBackColor = False
		Me._optSweep_3.BackColor = System.Drawing.SystemColors.Control
		Me._optSweep_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSweep_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSweep_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSweep.SetIndex(Me._optSweep_3, CType(3, Short))
		Me._optSweep_3.Location = New System.Drawing.Point(84, 168)
		Me._optSweep_3.Name = "_optSweep_3"
		Me._optSweep_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSweep_3.Size = New System.Drawing.Size(173, 17)
		Me._optSweep_3.TabIndex = 7
		Me._optSweep_3.TabStop = True
		Me._optSweep_3.Text = "Sweep  2300-6000 Hz"
		Me._optSweep_3.UseVisualStyleBackColor = False
		Me._optSweep_2.BackColor = System.Drawing.SystemColors.Control
		Me._optSweep_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSweep_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSweep_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSweep.SetIndex(Me._optSweep_2, CType(2, Short))
		Me._optSweep_2.Location = New System.Drawing.Point(84, 142)
		Me._optSweep_2.Name = "_optSweep_2"
		Me._optSweep_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSweep_2.Size = New System.Drawing.Size(173, 17)
		Me._optSweep_2.TabIndex = 6
		Me._optSweep_2.TabStop = True
		Me._optSweep_2.Text = "Sweep: 1700-3500 Hz"
		Me._optSweep_2.UseVisualStyleBackColor = False
		Me._optSweep_1.BackColor = System.Drawing.SystemColors.Control
		Me._optSweep_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSweep_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSweep_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSweep.SetIndex(Me._optSweep_1, CType(1, Short))
		Me._optSweep_1.Location = New System.Drawing.Point(84, 115)
		Me._optSweep_1.Name = "_optSweep_1"
		Me._optSweep_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSweep_1.Size = New System.Drawing.Size(173, 17)
		Me._optSweep_1.TabIndex = 5
		Me._optSweep_1.TabStop = True
		Me._optSweep_1.Text = "Sweep 2: 800-2000 Hz"
		Me._optSweep_1.UseVisualStyleBackColor = False
		Me._optSweep_0.BackColor = System.Drawing.SystemColors.Control
		Me._optSweep_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSweep_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSweep_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSweep.SetIndex(Me._optSweep_0, CType(0, Short))
		Me._optSweep_0.Location = New System.Drawing.Point(84, 88)
		Me._optSweep_0.Name = "_optSweep_0"
		Me._optSweep_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSweep_0.Size = New System.Drawing.Size(173, 17)
		Me._optSweep_0.TabIndex = 4
		Me._optSweep_0.TabStop = True
		Me._optSweep_0.Text = "Sweep 1: 450-1125 Hz"
		Me._optSweep_0.UseVisualStyleBackColor = False
		Me.txtHz_max.AcceptsReturn = True
		Me.txtHz_max.BackColor = System.Drawing.SystemColors.Window
		Me.txtHz_max.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHz_max.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHz_max.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHz_max.Location = New System.Drawing.Point(151, 56)
		Me.txtHz_max.MaxLength = 0
		Me.txtHz_max.Name = "txtHz_max"
		Me.txtHz_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHz_max.Size = New System.Drawing.Size(137, 21)
		Me.txtHz_max.TabIndex = 3
		Me.txtHz_min.AcceptsReturn = True
		Me.txtHz_min.BackColor = System.Drawing.SystemColors.Window
		Me.txtHz_min.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHz_min.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHz_min.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHz_min.Location = New System.Drawing.Point(151, 20)
		Me.txtHz_min.MaxLength = 0
		Me.txtHz_min.Name = "txtHz_min"
		Me.txtHz_min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHz_min.Size = New System.Drawing.Size(137, 21)
		Me.txtHz_min.TabIndex = 1
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(7, 60)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(138, 17)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "End Frequency (Hz):"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(12, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(133, 17)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Start Frequency (Hz):"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(316, 231)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdApply)
		Me.Controls.Add(Me._optSweep_3)
		Me.Controls.Add(Me._optSweep_2)
		Me.Controls.Add(Me._optSweep_1)
		Me.Controls.Add(Me._optSweep_0)
		Me.Controls.Add(Me.txtHz_max)
		Me.Controls.Add(Me.txtHz_min)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(3, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSetSweep"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "Set Sweep Range"
		CType(Me.optSweep, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
