<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVWbrick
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
	Public WithEvents cmdSendCFG As System.Windows.Forms.Button
	Public WithEvents cmdGo As System.Windows.Forms.Button
	Public WithEvents txtNum_Retry As System.Windows.Forms.TextBox
	Public WithEvents txtTimer_End As System.Windows.Forms.TextBox
	Public WithEvents txtTimer_Start As System.Windows.Forms.TextBox
	Public WithEvents txtReading_Interval As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents _cmdMoreAdv_1 As System.Windows.Forms.Button
	Public WithEvents _txtHz_min_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHz_max_1 As System.Windows.Forms.TextBox
	Public WithEvents _cmbExVolt_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cmdMore_1 As System.Windows.Forms.Button
	Public WithEvents _Label7_1 As System.Windows.Forms.Label
	Public WithEvents _Label8_1 As System.Windows.Forms.Label
	Public WithEvents _Label9_1 As System.Windows.Forms.Label
	Public WithEvents _Label10_1 As System.Windows.Forms.Label
	Public WithEvents _Frame4_1 As System.Windows.Forms.GroupBox
	Public WithEvents _cmdMoreAdv_0 As System.Windows.Forms.Button
	Public WithEvents _cmdMore_0 As System.Windows.Forms.Button
	Public WithEvents _cmbExVolt_0 As System.Windows.Forms.ComboBox
	Public WithEvents _txtHz_max_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHz_min_0 As System.Windows.Forms.TextBox
	Public WithEvents _Label10_0 As System.Windows.Forms.Label
	Public WithEvents _Label9_0 As System.Windows.Forms.Label
	Public WithEvents _Label8_0 As System.Windows.Forms.Label
	Public WithEvents _Label7_0 As System.Windows.Forms.Label
	Public WithEvents _Frame4_0 As System.Windows.Forms.GroupBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents cmdSyncTime As System.Windows.Forms.Button
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents txtTime As System.Windows.Forms.TextBox
	Public WithEvents txtPCtime As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents Frame4 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents cmbExVolt As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cmdMore As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents cmdMoreAdv As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents txtHz_max As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtHz_min As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVWbrick))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdSendCFG = New System.Windows.Forms.Button
		Me.cmdGo = New System.Windows.Forms.Button
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.txtNum_Retry = New System.Windows.Forms.TextBox
		Me.txtTimer_End = New System.Windows.Forms.TextBox
		Me.txtTimer_Start = New System.Windows.Forms.TextBox
		Me.txtReading_Interval = New System.Windows.Forms.TextBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._Frame4_1 = New System.Windows.Forms.GroupBox
		Me._cmdMoreAdv_1 = New System.Windows.Forms.Button
		Me._txtHz_min_1 = New System.Windows.Forms.TextBox
		Me._txtHz_max_1 = New System.Windows.Forms.TextBox
		Me._cmbExVolt_1 = New System.Windows.Forms.ComboBox
		Me._cmdMore_1 = New System.Windows.Forms.Button
		Me._Label7_1 = New System.Windows.Forms.Label
		Me._Label8_1 = New System.Windows.Forms.Label
		Me._Label9_1 = New System.Windows.Forms.Label
		Me._Label10_1 = New System.Windows.Forms.Label
		Me._Frame4_0 = New System.Windows.Forms.GroupBox
		Me._cmdMoreAdv_0 = New System.Windows.Forms.Button
		Me._cmdMore_0 = New System.Windows.Forms.Button
		Me._cmbExVolt_0 = New System.Windows.Forms.ComboBox
		Me._txtHz_max_0 = New System.Windows.Forms.TextBox
		Me._txtHz_min_0 = New System.Windows.Forms.TextBox
		Me._Label10_0 = New System.Windows.Forms.Label
		Me._Label9_0 = New System.Windows.Forms.Label
		Me._Label8_0 = New System.Windows.Forms.Label
		Me._Label7_0 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.cmdSyncTime = New System.Windows.Forms.Button
		Me.txtTime = New System.Windows.Forms.TextBox
		Me.txtPCtime = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me.Frame4 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.cmbExVolt = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cmdMore = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.cmdMoreAdv = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.txtHz_max = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHz_min = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me._Frame4_1.SuspendLayout()
		Me._Frame4_0.SuspendLayout()
		Me.Frame1.SuspendLayout()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Frame4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbExVolt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdMore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdMoreAdv, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHz_max, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHz_min, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdSendCFG
		'
		Me.cmdSendCFG.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSendCFG.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSendCFG.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSendCFG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSendCFG.Location = New System.Drawing.Point(260, 372)
		Me.cmdSendCFG.Name = "cmdSendCFG"
		Me.cmdSendCFG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSendCFG.Size = New System.Drawing.Size(245, 25)
		Me.cmdSendCFG.TabIndex = 34
		Me.cmdSendCFG.Text = "Send configuration to datalogger"
		Me.cmdSendCFG.UseVisualStyleBackColor = False
		'
		'cmdGo
		'
		Me.cmdGo.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGo.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGo.Location = New System.Drawing.Point(8, 372)
		Me.cmdGo.Name = "cmdGo"
		Me.cmdGo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGo.Size = New System.Drawing.Size(245, 25)
		Me.cmdGo.TabIndex = 33
		Me.cmdGo.Text = "Load configuration from datalogger"
		Me.cmdGo.UseVisualStyleBackColor = False
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.txtNum_Retry)
		Me.Frame3.Controls.Add(Me.txtTimer_End)
		Me.Frame3.Controls.Add(Me.txtTimer_Start)
		Me.Frame3.Controls.Add(Me.txtReading_Interval)
		Me.Frame3.Controls.Add(Me.Label6)
		Me.Frame3.Controls.Add(Me.Label5)
		Me.Frame3.Controls.Add(Me.Label4)
		Me.Frame3.Controls.Add(Me.Label3)
		Me.Frame3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(216, 8)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(289, 149)
		Me.Frame3.TabIndex = 6
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Logging Schedule:"
		'
		'txtNum_Retry
		'
		Me.txtNum_Retry.AcceptsReturn = True
		Me.txtNum_Retry.BackColor = System.Drawing.SystemColors.Window
		Me.txtNum_Retry.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNum_Retry.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNum_Retry.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNum_Retry.Location = New System.Drawing.Point(160, 112)
		Me.txtNum_Retry.MaxLength = 0
		Me.txtNum_Retry.Name = "txtNum_Retry"
		Me.txtNum_Retry.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNum_Retry.Size = New System.Drawing.Size(121, 20)
		Me.txtNum_Retry.TabIndex = 14
		'
		'txtTimer_End
		'
		Me.txtTimer_End.AcceptsReturn = True
		Me.txtTimer_End.BackColor = System.Drawing.SystemColors.Window
		Me.txtTimer_End.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTimer_End.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTimer_End.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTimer_End.Location = New System.Drawing.Point(160, 80)
		Me.txtTimer_End.MaxLength = 0
		Me.txtTimer_End.Name = "txtTimer_End"
		Me.txtTimer_End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTimer_End.Size = New System.Drawing.Size(121, 20)
		Me.txtTimer_End.TabIndex = 9
		'
		'txtTimer_Start
		'
		Me.txtTimer_Start.AcceptsReturn = True
		Me.txtTimer_Start.BackColor = System.Drawing.SystemColors.Window
		Me.txtTimer_Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTimer_Start.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTimer_Start.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTimer_Start.Location = New System.Drawing.Point(160, 48)
		Me.txtTimer_Start.MaxLength = 0
		Me.txtTimer_Start.Name = "txtTimer_Start"
		Me.txtTimer_Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTimer_Start.Size = New System.Drawing.Size(121, 20)
		Me.txtTimer_Start.TabIndex = 8
		'
		'txtReading_Interval
		'
		Me.txtReading_Interval.AcceptsReturn = True
		Me.txtReading_Interval.BackColor = System.Drawing.SystemColors.Window
		Me.txtReading_Interval.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtReading_Interval.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtReading_Interval.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtReading_Interval.Location = New System.Drawing.Point(160, 16)
		Me.txtReading_Interval.MaxLength = 0
		Me.txtReading_Interval.Name = "txtReading_Interval"
		Me.txtReading_Interval.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtReading_Interval.Size = New System.Drawing.Size(121, 20)
		Me.txtReading_Interval.TabIndex = 7
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(44, 116)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(105, 17)
		Me.Label6.TabIndex = 13
		Me.Label6.Text = "Number of retries: "
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(28, 84)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(121, 17)
		Me.Label5.TabIndex = 12
		Me.Label5.Text = "Timer ends at (hh:mm):"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(28, 52)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(121, 17)
		Me.Label4.TabIndex = 11
		Me.Label4.Text = "Timer starts at (hh:mm):"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(16, 20)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(138, 17)
		Me.Label3.TabIndex = 10
		Me.Label3.Text = "Reading Interval (seconds):"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me._Frame4_1)
		Me.Frame2.Controls.Add(Me._Frame4_0)
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(8, 160)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(497, 205)
		Me.Frame2.TabIndex = 5
		Me.Frame2.TabStop = False
		'
		'_Frame4_1
		'
		Me._Frame4_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame4_1.Controls.Add(Me._cmdMoreAdv_1)
		Me._Frame4_1.Controls.Add(Me._txtHz_min_1)
		Me._Frame4_1.Controls.Add(Me._txtHz_max_1)
		Me._Frame4_1.Controls.Add(Me._cmbExVolt_1)
		Me._Frame4_1.Controls.Add(Me._cmdMore_1)
		Me._Frame4_1.Controls.Add(Me._Label7_1)
		Me._Frame4_1.Controls.Add(Me._Label8_1)
		Me._Frame4_1.Controls.Add(Me._Label9_1)
		Me._Frame4_1.Controls.Add(Me._Label10_1)
		Me._Frame4_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.SetIndex(Me._Frame4_1, CType(1, Short))
		Me._Frame4_1.Location = New System.Drawing.Point(252, 16)
		Me._Frame4_1.Name = "_Frame4_1"
		Me._Frame4_1.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame4_1.Size = New System.Drawing.Size(237, 177)
		Me._Frame4_1.TabIndex = 24
		Me._Frame4_1.TabStop = False
		Me._Frame4_1.Text = "Channel 2"
		'
		'_cmdMoreAdv_1
		'
		Me._cmdMoreAdv_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdMoreAdv_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMoreAdv_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdMoreAdv_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMoreAdv.SetIndex(Me._cmdMoreAdv_1, CType(1, Short))
		Me._cmdMoreAdv_1.Location = New System.Drawing.Point(16, 148)
		Me._cmdMoreAdv_1.Name = "_cmdMoreAdv_1"
		Me._cmdMoreAdv_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMoreAdv_1.Size = New System.Drawing.Size(45, 17)
		Me._cmdMoreAdv_1.TabIndex = 37
		Me._cmdMoreAdv_1.Text = "More"
		Me._cmdMoreAdv_1.UseVisualStyleBackColor = False
		'
		'_txtHz_min_1
		'
		Me._txtHz_min_1.AcceptsReturn = True
		Me._txtHz_min_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHz_min_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHz_min_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtHz_min_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHz_min.SetIndex(Me._txtHz_min_1, CType(1, Short))
		Me._txtHz_min_1.Location = New System.Drawing.Point(76, 40)
		Me._txtHz_min_1.MaxLength = 0
		Me._txtHz_min_1.Name = "_txtHz_min_1"
		Me._txtHz_min_1.ReadOnly = True
		Me._txtHz_min_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHz_min_1.Size = New System.Drawing.Size(101, 20)
		Me._txtHz_min_1.TabIndex = 28
		'
		'_txtHz_max_1
		'
		Me._txtHz_max_1.AcceptsReturn = True
		Me._txtHz_max_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHz_max_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHz_max_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtHz_max_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHz_max.SetIndex(Me._txtHz_max_1, CType(1, Short))
		Me._txtHz_max_1.Location = New System.Drawing.Point(76, 68)
		Me._txtHz_max_1.MaxLength = 0
		Me._txtHz_max_1.Name = "_txtHz_max_1"
		Me._txtHz_max_1.ReadOnly = True
		Me._txtHz_max_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHz_max_1.Size = New System.Drawing.Size(101, 20)
		Me._txtHz_max_1.TabIndex = 27
		'
		'_cmbExVolt_1
		'
		Me._cmbExVolt_1.BackColor = System.Drawing.SystemColors.Window
		Me._cmbExVolt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbExVolt_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbExVolt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbExVolt.SetIndex(Me._cmbExVolt_1, CType(1, Short))
		Me._cmbExVolt_1.Items.AddRange(New Object() {"5", "15"})
		Me._cmbExVolt_1.Location = New System.Drawing.Point(76, 116)
		Me._cmbExVolt_1.Name = "_cmbExVolt_1"
		Me._cmbExVolt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbExVolt_1.Size = New System.Drawing.Size(101, 22)
		Me._cmbExVolt_1.TabIndex = 26
		'
		'_cmdMore_1
		'
		Me._cmdMore_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdMore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMore_1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdMore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMore.SetIndex(Me._cmdMore_1, CType(1, Short))
		Me._cmdMore_1.Location = New System.Drawing.Point(192, 68)
		Me._cmdMore_1.Name = "_cmdMore_1"
		Me._cmdMore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMore_1.Size = New System.Drawing.Size(25, 21)
		Me._cmdMore_1.TabIndex = 25
		Me._cmdMore_1.Text = "...."
		Me._cmdMore_1.UseVisualStyleBackColor = False
		'
		'_Label7_1
		'
		Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
		Me._Label7_1.Location = New System.Drawing.Point(16, 20)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(201, 21)
		Me._Label7_1.TabIndex = 32
		Me._Label7_1.Text = "Sweep frequency range:"
		'
		'_Label8_1
		'
		Me._Label8_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
		Me._Label8_1.Location = New System.Drawing.Point(3, 44)
		Me._Label8_1.Name = "_Label8_1"
		Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_1.Size = New System.Drawing.Size(70, 17)
		Me._Label8_1.TabIndex = 31
		Me._Label8_1.Text = "Start (Hz):"
		Me._Label8_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label9_1
		'
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(6, 68)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(67, 17)
		Me._Label9_1.TabIndex = 30
		Me._Label9_1.Text = "End (Hz):"
		Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label10_1
		'
		Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
		Me._Label10_1.Location = New System.Drawing.Point(12, 96)
		Me._Label10_1.Name = "_Label10_1"
		Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_1.Size = New System.Drawing.Size(165, 17)
		Me._Label10_1.TabIndex = 29
		Me._Label10_1.Text = "Excitation voltage (V):"
		'
		'_Frame4_0
		'
		Me._Frame4_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame4_0.Controls.Add(Me._cmdMoreAdv_0)
		Me._Frame4_0.Controls.Add(Me._cmdMore_0)
		Me._Frame4_0.Controls.Add(Me._cmbExVolt_0)
		Me._Frame4_0.Controls.Add(Me._txtHz_max_0)
		Me._Frame4_0.Controls.Add(Me._txtHz_min_0)
		Me._Frame4_0.Controls.Add(Me._Label10_0)
		Me._Frame4_0.Controls.Add(Me._Label9_0)
		Me._Frame4_0.Controls.Add(Me._Label8_0)
		Me._Frame4_0.Controls.Add(Me._Label7_0)
		Me._Frame4_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.SetIndex(Me._Frame4_0, CType(0, Short))
		Me._Frame4_0.Location = New System.Drawing.Point(8, 16)
		Me._Frame4_0.Name = "_Frame4_0"
		Me._Frame4_0.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame4_0.Size = New System.Drawing.Size(237, 177)
		Me._Frame4_0.TabIndex = 15
		Me._Frame4_0.TabStop = False
		Me._Frame4_0.Text = "Channel 1"
		'
		'_cmdMoreAdv_0
		'
		Me._cmdMoreAdv_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdMoreAdv_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMoreAdv_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdMoreAdv_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMoreAdv.SetIndex(Me._cmdMoreAdv_0, CType(0, Short))
		Me._cmdMoreAdv_0.Location = New System.Drawing.Point(16, 148)
		Me._cmdMoreAdv_0.Name = "_cmdMoreAdv_0"
		Me._cmdMoreAdv_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMoreAdv_0.Size = New System.Drawing.Size(45, 17)
		Me._cmdMoreAdv_0.TabIndex = 36
		Me._cmdMoreAdv_0.Text = "More"
		Me._cmdMoreAdv_0.UseVisualStyleBackColor = False
		'
		'_cmdMore_0
		'
		Me._cmdMore_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdMore_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdMore_0.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdMore_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMore.SetIndex(Me._cmdMore_0, CType(0, Short))
		Me._cmdMore_0.Location = New System.Drawing.Point(192, 68)
		Me._cmdMore_0.Name = "_cmdMore_0"
		Me._cmdMore_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdMore_0.Size = New System.Drawing.Size(25, 21)
		Me._cmdMore_0.TabIndex = 23
		Me._cmdMore_0.Text = "...."
		Me._cmdMore_0.UseVisualStyleBackColor = False
		'
		'_cmbExVolt_0
		'
		Me._cmbExVolt_0.BackColor = System.Drawing.SystemColors.Window
		Me._cmbExVolt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmbExVolt_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmbExVolt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbExVolt.SetIndex(Me._cmbExVolt_0, CType(0, Short))
		Me._cmbExVolt_0.Items.AddRange(New Object() {"5", "15"})
		Me._cmbExVolt_0.Location = New System.Drawing.Point(76, 116)
		Me._cmbExVolt_0.Name = "_cmbExVolt_0"
		Me._cmbExVolt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmbExVolt_0.Size = New System.Drawing.Size(101, 22)
		Me._cmbExVolt_0.TabIndex = 22
		'
		'_txtHz_max_0
		'
		Me._txtHz_max_0.AcceptsReturn = True
		Me._txtHz_max_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHz_max_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHz_max_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtHz_max_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHz_max.SetIndex(Me._txtHz_max_0, CType(0, Short))
		Me._txtHz_max_0.Location = New System.Drawing.Point(76, 68)
		Me._txtHz_max_0.MaxLength = 0
		Me._txtHz_max_0.Name = "_txtHz_max_0"
		Me._txtHz_max_0.ReadOnly = True
		Me._txtHz_max_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHz_max_0.Size = New System.Drawing.Size(101, 20)
		Me._txtHz_max_0.TabIndex = 20
		'
		'_txtHz_min_0
		'
		Me._txtHz_min_0.AcceptsReturn = True
		Me._txtHz_min_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHz_min_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHz_min_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtHz_min_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHz_min.SetIndex(Me._txtHz_min_0, CType(0, Short))
		Me._txtHz_min_0.Location = New System.Drawing.Point(76, 40)
		Me._txtHz_min_0.MaxLength = 0
		Me._txtHz_min_0.Name = "_txtHz_min_0"
		Me._txtHz_min_0.ReadOnly = True
		Me._txtHz_min_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHz_min_0.Size = New System.Drawing.Size(101, 20)
		Me._txtHz_min_0.TabIndex = 19
		'
		'_Label10_0
		'
		Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
		Me._Label10_0.Location = New System.Drawing.Point(12, 96)
		Me._Label10_0.Name = "_Label10_0"
		Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_0.Size = New System.Drawing.Size(165, 17)
		Me._Label10_0.TabIndex = 21
		Me._Label10_0.Text = "Excitation voltage (V):"
		'
		'_Label9_0
		'
		Me._Label9_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
		Me._Label9_0.Location = New System.Drawing.Point(4, 68)
		Me._Label9_0.Name = "_Label9_0"
		Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_0.Size = New System.Drawing.Size(69, 17)
		Me._Label9_0.TabIndex = 18
		Me._Label9_0.Text = "End (Hz):"
		Me._Label9_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label8_0
		'
		Me._Label8_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
		Me._Label8_0.Location = New System.Drawing.Point(7, 44)
		Me._Label8_0.Name = "_Label8_0"
		Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_0.Size = New System.Drawing.Size(66, 17)
		Me._Label8_0.TabIndex = 17
		Me._Label8_0.Text = "Start (Hz):"
		Me._Label8_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label7_0
		'
		Me._Label7_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
		Me._Label7_0.Location = New System.Drawing.Point(16, 20)
		Me._Label7_0.Name = "_Label7_0"
		Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_0.Size = New System.Drawing.Size(201, 21)
		Me._Label7_0.TabIndex = 16
		Me._Label7_0.Text = "Sweep frequency range:"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.cmdSyncTime)
		Me.Frame1.Controls.Add(Me.txtTime)
		Me.Frame1.Controls.Add(Me.txtPCtime)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 8)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(201, 149)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Logger time:"
		'
		'cmdSyncTime
		'
		Me.cmdSyncTime.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSyncTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSyncTime.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSyncTime.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSyncTime.Location = New System.Drawing.Point(12, 120)
		Me.cmdSyncTime.Name = "cmdSyncTime"
		Me.cmdSyncTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSyncTime.Size = New System.Drawing.Size(177, 21)
		Me.cmdSyncTime.TabIndex = 35
		Me.cmdSyncTime.Text = "Sync datalogger clock to PC time"
		Me.cmdSyncTime.UseVisualStyleBackColor = False
		'
		'txtTime
		'
		Me.txtTime.AcceptsReturn = True
		Me.txtTime.BackColor = System.Drawing.SystemColors.Window
		Me.txtTime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTime.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTime.Location = New System.Drawing.Point(8, 44)
		Me.txtTime.MaxLength = 0
		Me.txtTime.Name = "txtTime"
		Me.txtTime.ReadOnly = True
		Me.txtTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTime.Size = New System.Drawing.Size(181, 20)
		Me.txtTime.TabIndex = 2
		'
		'txtPCtime
		'
		Me.txtPCtime.AcceptsReturn = True
		Me.txtPCtime.BackColor = System.Drawing.SystemColors.Window
		Me.txtPCtime.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPCtime.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPCtime.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPCtime.Location = New System.Drawing.Point(8, 92)
		Me.txtPCtime.MaxLength = 0
		Me.txtPCtime.Name = "txtPCtime"
		Me.txtPCtime.ReadOnly = True
		Me.txtPCtime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPCtime.Size = New System.Drawing.Size(181, 20)
		Me.txtPCtime.TabIndex = 1
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(185, 17)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Logger time when connected to PC:"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 72)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(185, 17)
		Me.Label2.TabIndex = 3
		Me.Label2.Text = "PC time:"
		'
		'Timer1
		'
		Me.Timer1.Enabled = True
		Me.Timer1.Interval = 1
		'
		'Image1
		'
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
		Me.Image1.Location = New System.Drawing.Point(40, 76)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(512, 460)
		Me.Image1.TabIndex = 35
		Me.Image1.TabStop = False
		Me.Image1.Visible = False
		'
		'frmVWbrick
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(512, 406)
		Me.Controls.Add(Me.cmdSendCFG)
		Me.Controls.Add(Me.cmdGo)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Image1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmVWbrick"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "MelriTra"
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me._Frame4_1.ResumeLayout(False)
		Me._Frame4_1.PerformLayout()
		Me._Frame4_0.ResumeLayout(False)
		Me._Frame4_0.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cmbExVolt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cmdMore, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cmdMoreAdv, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHz_max, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHz_min, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
