Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMoreAdv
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
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents txtExc_to_Read_Delay1 As System.Windows.Forms.TextBox
	Public WithEvents lblExc_to_Read_Delay1 As System.Windows.Forms.Label
	Public WithEvents txtCycles_Measured1 As System.Windows.Forms.TextBox
	Public WithEvents lblCycles_Measured1 As System.Windows.Forms.Label
	Public WithEvents txtSeries_Length1 As System.Windows.Forms.TextBox
	Public WithEvents lblSeries_Length1 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents txtExc_to_Read_Delay2 As System.Windows.Forms.TextBox
	Public WithEvents lblExc_to_Read_Delay2 As System.Windows.Forms.Label
	Public WithEvents txtCycles_Measured2 As System.Windows.Forms.TextBox
	Public WithEvents lblCycles_Measured2 As System.Windows.Forms.Label
	Public WithEvents txtSeries_Length2 As System.Windows.Forms.TextBox
	Public WithEvents lblSeries_Length2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.cmdClose = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.txtExc_to_Read_Delay1 = New System.Windows.Forms.TextBox
		Me.lblExc_to_Read_Delay1 = New System.Windows.Forms.Label
		Me.txtCycles_Measured1 = New System.Windows.Forms.TextBox
		Me.lblCycles_Measured1 = New System.Windows.Forms.Label
		Me.txtSeries_Length1 = New System.Windows.Forms.TextBox
		Me.lblSeries_Length1 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.txtExc_to_Read_Delay2 = New System.Windows.Forms.TextBox
		Me.lblExc_to_Read_Delay2 = New System.Windows.Forms.Label
		Me.txtCycles_Measured2 = New System.Windows.Forms.TextBox
		Me.lblCycles_Measured2 = New System.Windows.Forms.Label
		Me.txtSeries_Length2 = New System.Windows.Forms.TextBox
		Me.lblSeries_Length2 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SuspendLayout()
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.txtExc_to_Read_Delay1)
		Me.Frame1.Controls.Add(Me.lblExc_to_Read_Delay1)
		Me.Frame1.Controls.Add(Me.txtCycles_Measured1)
		Me.Frame1.Controls.Add(Me.lblCycles_Measured1)
		Me.Frame1.Controls.Add(Me.txtSeries_Length1)
		Me.Frame1.Controls.Add(Me.lblSeries_Length1)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.Location = New System.Drawing.Point(8, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(237, 109)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Channel 1"
		Me.txtExc_to_Read_Delay1.BackColor = System.Drawing.SystemColors.Window
		Me.txtExc_to_Read_Delay1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtExc_to_Read_Delay1.Location = New System.Drawing.Point(168, 24)
		Me.txtExc_to_Read_Delay1.Name = "txtExc_to_Read_Delay1"
		Me.txtExc_to_Read_Delay1.ReadOnly = True
		Me.txtExc_to_Read_Delay1.Size = New System.Drawing.Size(57, 20)
		Me.txtExc_to_Read_Delay1.TabIndex = 1
		Me.lblExc_to_Read_Delay1.BackColor = System.Drawing.SystemColors.Control
		Me.lblExc_to_Read_Delay1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblExc_to_Read_Delay1.Location = New System.Drawing.Point(8, 28)
		Me.lblExc_to_Read_Delay1.Name = "lblExc_to_Read_Delay1"
		Me.lblExc_to_Read_Delay1.Size = New System.Drawing.Size(157, 17)
		Me.lblExc_to_Read_Delay1.TabIndex = 0
		Me.lblExc_to_Read_Delay1.Text = "Excitation to reading delay:"
		Me.lblExc_to_Read_Delay1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.txtCycles_Measured1.BackColor = System.Drawing.SystemColors.Window
		Me.txtCycles_Measured1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCycles_Measured1.Location = New System.Drawing.Point(168, 52)
		Me.txtCycles_Measured1.Name = "txtCycles_Measured1"
		Me.txtCycles_Measured1.ReadOnly = True
		Me.txtCycles_Measured1.Size = New System.Drawing.Size(57, 20)
		Me.txtCycles_Measured1.TabIndex = 3
		Me.lblCycles_Measured1.BackColor = System.Drawing.SystemColors.Control
		Me.lblCycles_Measured1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCycles_Measured1.Location = New System.Drawing.Point(8, 56)
		Me.lblCycles_Measured1.Name = "lblCycles_Measured1"
		Me.lblCycles_Measured1.Size = New System.Drawing.Size(157, 17)
		Me.lblCycles_Measured1.TabIndex = 2
		Me.lblCycles_Measured1.Text = "Cycles measured:"
		Me.lblCycles_Measured1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.txtSeries_Length1.BackColor = System.Drawing.SystemColors.Window
		Me.txtSeries_Length1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSeries_Length1.Location = New System.Drawing.Point(168, 80)
		Me.txtSeries_Length1.Name = "txtSeries_Length1"
		Me.txtSeries_Length1.ReadOnly = True
		Me.txtSeries_Length1.Size = New System.Drawing.Size(57, 20)
		Me.txtSeries_Length1.TabIndex = 5
		Me.lblSeries_Length1.BackColor = System.Drawing.SystemColors.Control
		Me.lblSeries_Length1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSeries_Length1.Location = New System.Drawing.Point(8, 84)
		Me.lblSeries_Length1.Name = "lblSeries_Length1"
		Me.lblSeries_Length1.Size = New System.Drawing.Size(157, 17)
		Me.lblSeries_Length1.TabIndex = 4
		Me.lblSeries_Length1.Text = "Series length:"
		Me.lblSeries_Length1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.txtExc_to_Read_Delay2)
		Me.Frame2.Controls.Add(Me.lblExc_to_Read_Delay2)
		Me.Frame2.Controls.Add(Me.txtCycles_Measured2)
		Me.Frame2.Controls.Add(Me.lblCycles_Measured2)
		Me.Frame2.Controls.Add(Me.txtSeries_Length2)
		Me.Frame2.Controls.Add(Me.lblSeries_Length2)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.Location = New System.Drawing.Point(8, 124)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(237, 109)
		Me.Frame2.TabIndex = 1
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Channel 2"
		Me.txtExc_to_Read_Delay2.BackColor = System.Drawing.SystemColors.Window
		Me.txtExc_to_Read_Delay2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtExc_to_Read_Delay2.Location = New System.Drawing.Point(168, 24)
		Me.txtExc_to_Read_Delay2.Name = "txtExc_to_Read_Delay2"
		Me.txtExc_to_Read_Delay2.ReadOnly = True
		Me.txtExc_to_Read_Delay2.Size = New System.Drawing.Size(57, 20)
		Me.txtExc_to_Read_Delay2.TabIndex = 1
		Me.lblExc_to_Read_Delay2.BackColor = System.Drawing.SystemColors.Control
		Me.lblExc_to_Read_Delay2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblExc_to_Read_Delay2.Location = New System.Drawing.Point(8, 28)
		Me.lblExc_to_Read_Delay2.Name = "lblExc_to_Read_Delay2"
		Me.lblExc_to_Read_Delay2.Size = New System.Drawing.Size(157, 17)
		Me.lblExc_to_Read_Delay2.TabIndex = 0
		Me.lblExc_to_Read_Delay2.Text = "Excitation to reading delay:"
		Me.lblExc_to_Read_Delay2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.txtCycles_Measured2.BackColor = System.Drawing.SystemColors.Window
		Me.txtCycles_Measured2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCycles_Measured2.Location = New System.Drawing.Point(168, 52)
		Me.txtCycles_Measured2.Name = "txtCycles_Measured2"
		Me.txtCycles_Measured2.ReadOnly = True
		Me.txtCycles_Measured2.Size = New System.Drawing.Size(57, 20)
		Me.txtCycles_Measured2.TabIndex = 3
		Me.lblCycles_Measured2.BackColor = System.Drawing.SystemColors.Control
		Me.lblCycles_Measured2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCycles_Measured2.Location = New System.Drawing.Point(8, 56)
		Me.lblCycles_Measured2.Name = "lblCycles_Measured2"
		Me.lblCycles_Measured2.Size = New System.Drawing.Size(157, 17)
		Me.lblCycles_Measured2.TabIndex = 2
		Me.lblCycles_Measured2.Text = "Cycles measured:"
		Me.lblCycles_Measured2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.txtSeries_Length2.BackColor = System.Drawing.SystemColors.Window
		Me.txtSeries_Length2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSeries_Length2.Location = New System.Drawing.Point(168, 80)
		Me.txtSeries_Length2.Name = "txtSeries_Length2"
		Me.txtSeries_Length2.ReadOnly = True
		Me.txtSeries_Length2.Size = New System.Drawing.Size(57, 20)
		Me.txtSeries_Length2.TabIndex = 5
		Me.lblSeries_Length2.BackColor = System.Drawing.SystemColors.Control
		Me.lblSeries_Length2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSeries_Length2.Location = New System.Drawing.Point(8, 84)
		Me.lblSeries_Length2.Name = "lblSeries_Length2"
		Me.lblSeries_Length2.Size = New System.Drawing.Size(157, 17)
		Me.lblSeries_Length2.TabIndex = 4
		Me.lblSeries_Length2.Text = "Series length:"
		Me.lblSeries_Length2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClose.Location = New System.Drawing.Point(164, 240)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.Size = New System.Drawing.Size(81, 21)
		Me.cmdClose.TabIndex = 2
		Me.cmdClose.Text = "Close"
		Me.cmdClose.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(253, 271)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(3, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmMoreAdv"
		Me.ShowInTaskbar = False
		Me.Text = "Advanced Settings"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
