<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FrmAddMsg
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
	Public WithEvents CmdCancel As System.Windows.Forms.Button
	Public WithEvents CmdAdd As System.Windows.Forms.Button
	Public WithEvents _OptEffect_5 As System.Windows.Forms.RadioButton
	Public WithEvents _OptEffect_4 As System.Windows.Forms.RadioButton
	Public WithEvents _OptEffect_3 As System.Windows.Forms.RadioButton
	Public WithEvents _OptEffect_2 As System.Windows.Forms.RadioButton
	Public WithEvents _OptEffect_1 As System.Windows.Forms.RadioButton
	Public WithEvents _OptEffect_0 As System.Windows.Forms.RadioButton
	Public WithEvents FrTxtEffect As System.Windows.Forms.GroupBox
	Public WithEvents _OptColor_9 As System.Windows.Forms.RadioButton
	Public WithEvents _OptColor_8 As System.Windows.Forms.RadioButton
	Public WithEvents _OptColor_7 As System.Windows.Forms.RadioButton
	Public WithEvents _OptColor_6 As System.Windows.Forms.RadioButton
	Public WithEvents _OptColor_5 As System.Windows.Forms.RadioButton
	Public WithEvents _OptColor_4 As System.Windows.Forms.RadioButton
	Public WithEvents _OptColor_3 As System.Windows.Forms.RadioButton
	Public WithEvents _OptColor_2 As System.Windows.Forms.RadioButton
	Public WithEvents _OptColor_1 As System.Windows.Forms.RadioButton
	Public WithEvents _OptColor_0 As System.Windows.Forms.RadioButton
	Public WithEvents FrColor As System.Windows.Forms.GroupBox
	Public WithEvents TxtMsg As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents OptColor As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents OptEffect As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmAddMsg))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.CmdCancel = New System.Windows.Forms.Button
		Me.CmdAdd = New System.Windows.Forms.Button
		Me.FrTxtEffect = New System.Windows.Forms.GroupBox
		Me._OptEffect_5 = New System.Windows.Forms.RadioButton
		Me._OptEffect_4 = New System.Windows.Forms.RadioButton
		Me._OptEffect_3 = New System.Windows.Forms.RadioButton
		Me._OptEffect_2 = New System.Windows.Forms.RadioButton
		Me._OptEffect_1 = New System.Windows.Forms.RadioButton
		Me._OptEffect_0 = New System.Windows.Forms.RadioButton
		Me.FrColor = New System.Windows.Forms.GroupBox
		Me._OptColor_9 = New System.Windows.Forms.RadioButton
		Me._OptColor_8 = New System.Windows.Forms.RadioButton
		Me._OptColor_7 = New System.Windows.Forms.RadioButton
		Me._OptColor_6 = New System.Windows.Forms.RadioButton
		Me._OptColor_5 = New System.Windows.Forms.RadioButton
		Me._OptColor_4 = New System.Windows.Forms.RadioButton
		Me._OptColor_3 = New System.Windows.Forms.RadioButton
		Me._OptColor_2 = New System.Windows.Forms.RadioButton
		Me._OptColor_1 = New System.Windows.Forms.RadioButton
		Me._OptColor_0 = New System.Windows.Forms.RadioButton
		Me.TxtMsg = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.OptColor = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.OptEffect = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.FrTxtEffect.SuspendLayout()
		Me.FrColor.SuspendLayout()
		Me.SuspendLayout()
		ToolTip1.Active = True
		CType(Me.OptColor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OptEffect, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "Add Message"
		Me.ClientSize = New System.Drawing.Size(452, 158)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "FrmAddMsg"
		Me.CmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CmdCancel.Text = "Cancel"
		Me.CmdCancel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CmdCancel.Size = New System.Drawing.Size(97, 21)
		Me.CmdCancel.Location = New System.Drawing.Point(344, 124)
		Me.CmdCancel.TabIndex = 18
		Me.CmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.CmdCancel.CausesValidation = True
		Me.CmdCancel.Enabled = True
		Me.CmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmdCancel.TabStop = True
		Me.CmdCancel.Name = "CmdCancel"
		Me.CmdAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CmdAdd.Text = "Add"
		Me.CmdAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CmdAdd.Size = New System.Drawing.Size(97, 21)
		Me.CmdAdd.Location = New System.Drawing.Point(344, 96)
		Me.CmdAdd.TabIndex = 17
		Me.CmdAdd.BackColor = System.Drawing.SystemColors.Control
		Me.CmdAdd.CausesValidation = True
		Me.CmdAdd.Enabled = True
		Me.CmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdAdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmdAdd.TabStop = True
		Me.CmdAdd.Name = "CmdAdd"
		Me.FrTxtEffect.Text = "Text Effect"
		Me.FrTxtEffect.Size = New System.Drawing.Size(153, 105)
		Me.FrTxtEffect.Location = New System.Drawing.Point(184, 40)
		Me.FrTxtEffect.TabIndex = 13
		Me.FrTxtEffect.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FrTxtEffect.BackColor = System.Drawing.SystemColors.Control
		Me.FrTxtEffect.Enabled = True
		Me.FrTxtEffect.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrTxtEffect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrTxtEffect.Visible = True
		Me.FrTxtEffect.Padding = New System.Windows.Forms.Padding(0)
		Me.FrTxtEffect.Name = "FrTxtEffect"
		Me._OptEffect_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_5.Text = "Wave2"
		Me._OptEffect_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptEffect_5.Size = New System.Drawing.Size(65, 17)
		Me._OptEffect_5.Location = New System.Drawing.Point(80, 16)
		Me._OptEffect_5.TabIndex = 21
		Me._OptEffect_5.Tag = "wave2:"
		Me._OptEffect_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_5.BackColor = System.Drawing.SystemColors.Control
		Me._OptEffect_5.CausesValidation = True
		Me._OptEffect_5.Enabled = True
		Me._OptEffect_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptEffect_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptEffect_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptEffect_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptEffect_5.TabStop = True
		Me._OptEffect_5.Checked = False
		Me._OptEffect_5.Visible = True
		Me._OptEffect_5.Name = "_OptEffect_5"
		Me._OptEffect_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_4.Text = "Slide"
		Me._OptEffect_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptEffect_4.Size = New System.Drawing.Size(65, 17)
		Me._OptEffect_4.Location = New System.Drawing.Point(80, 80)
		Me._OptEffect_4.TabIndex = 20
		Me._OptEffect_4.Tag = "slide:"
		Me._OptEffect_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_4.BackColor = System.Drawing.SystemColors.Control
		Me._OptEffect_4.CausesValidation = True
		Me._OptEffect_4.Enabled = True
		Me._OptEffect_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptEffect_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptEffect_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptEffect_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptEffect_4.TabStop = True
		Me._OptEffect_4.Checked = False
		Me._OptEffect_4.Visible = True
		Me._OptEffect_4.Name = "_OptEffect_4"
		Me._OptEffect_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_3.Text = "Shake"
		Me._OptEffect_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptEffect_3.Size = New System.Drawing.Size(65, 17)
		Me._OptEffect_3.Location = New System.Drawing.Point(80, 48)
		Me._OptEffect_3.TabIndex = 19
		Me._OptEffect_3.Tag = "shake:"
		Me._OptEffect_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_3.BackColor = System.Drawing.SystemColors.Control
		Me._OptEffect_3.CausesValidation = True
		Me._OptEffect_3.Enabled = True
		Me._OptEffect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptEffect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptEffect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptEffect_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptEffect_3.TabStop = True
		Me._OptEffect_3.Checked = False
		Me._OptEffect_3.Visible = True
		Me._OptEffect_3.Name = "_OptEffect_3"
		Me._OptEffect_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_2.Text = "Wave"
		Me._OptEffect_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptEffect_2.Size = New System.Drawing.Size(65, 17)
		Me._OptEffect_2.Location = New System.Drawing.Point(8, 80)
		Me._OptEffect_2.TabIndex = 16
		Me._OptEffect_2.Tag = "wave:"
		Me._OptEffect_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_2.BackColor = System.Drawing.SystemColors.Control
		Me._OptEffect_2.CausesValidation = True
		Me._OptEffect_2.Enabled = True
		Me._OptEffect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptEffect_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptEffect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptEffect_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptEffect_2.TabStop = True
		Me._OptEffect_2.Checked = False
		Me._OptEffect_2.Visible = True
		Me._OptEffect_2.Name = "_OptEffect_2"
		Me._OptEffect_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_1.Text = "Scroll"
		Me._OptEffect_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptEffect_1.Size = New System.Drawing.Size(65, 17)
		Me._OptEffect_1.Location = New System.Drawing.Point(8, 48)
		Me._OptEffect_1.TabIndex = 15
		Me._OptEffect_1.Tag = "scroll:"
		Me._OptEffect_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_1.BackColor = System.Drawing.SystemColors.Control
		Me._OptEffect_1.CausesValidation = True
		Me._OptEffect_1.Enabled = True
		Me._OptEffect_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptEffect_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptEffect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptEffect_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptEffect_1.TabStop = True
		Me._OptEffect_1.Checked = False
		Me._OptEffect_1.Visible = True
		Me._OptEffect_1.Name = "_OptEffect_1"
		Me._OptEffect_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_0.Text = "None"
		Me._OptEffect_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptEffect_0.Size = New System.Drawing.Size(65, 17)
		Me._OptEffect_0.Location = New System.Drawing.Point(8, 16)
		Me._OptEffect_0.TabIndex = 14
		Me._OptEffect_0.Checked = True
		Me._OptEffect_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptEffect_0.BackColor = System.Drawing.SystemColors.Control
		Me._OptEffect_0.CausesValidation = True
		Me._OptEffect_0.Enabled = True
		Me._OptEffect_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptEffect_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptEffect_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptEffect_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptEffect_0.TabStop = True
		Me._OptEffect_0.Visible = True
		Me._OptEffect_0.Name = "_OptEffect_0"
		Me.FrColor.Text = "Text Colour"
		Me.FrColor.Size = New System.Drawing.Size(169, 105)
		Me.FrColor.Location = New System.Drawing.Point(8, 40)
		Me.FrColor.TabIndex = 2
		Me.FrColor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FrColor.BackColor = System.Drawing.SystemColors.Control
		Me.FrColor.Enabled = True
		Me.FrColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrColor.Visible = True
		Me.FrColor.Padding = New System.Windows.Forms.Padding(0)
		Me.FrColor.Name = "FrColor"
		Me._OptColor_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_9.Text = "Flash3"
		Me._OptColor_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_9.Size = New System.Drawing.Size(73, 17)
		Me._OptColor_9.Location = New System.Drawing.Point(88, 80)
		Me._OptColor_9.TabIndex = 12
		Me._OptColor_9.Tag = "flash3:"
		Me._OptColor_9.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_9.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_9.CausesValidation = True
		Me._OptColor_9.Enabled = True
		Me._OptColor_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_9.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_9.TabStop = True
		Me._OptColor_9.Checked = False
		Me._OptColor_9.Visible = True
		Me._OptColor_9.Name = "_OptColor_9"
		Me._OptColor_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_8.Text = "Flash2"
		Me._OptColor_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_8.Size = New System.Drawing.Size(73, 17)
		Me._OptColor_8.Location = New System.Drawing.Point(88, 64)
		Me._OptColor_8.TabIndex = 11
		Me._OptColor_8.Tag = "flash2:"
		Me._OptColor_8.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_8.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_8.CausesValidation = True
		Me._OptColor_8.Enabled = True
		Me._OptColor_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_8.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_8.TabStop = True
		Me._OptColor_8.Checked = False
		Me._OptColor_8.Visible = True
		Me._OptColor_8.Name = "_OptColor_8"
		Me._OptColor_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_7.Text = "Flash1"
		Me._OptColor_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_7.Size = New System.Drawing.Size(73, 17)
		Me._OptColor_7.Location = New System.Drawing.Point(88, 48)
		Me._OptColor_7.TabIndex = 10
		Me._OptColor_7.Tag = "flash1:"
		Me._OptColor_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_7.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_7.CausesValidation = True
		Me._OptColor_7.Enabled = True
		Me._OptColor_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_7.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_7.TabStop = True
		Me._OptColor_7.Checked = False
		Me._OptColor_7.Visible = True
		Me._OptColor_7.Name = "_OptColor_7"
		Me._OptColor_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_6.Text = "Glow3"
		Me._OptColor_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_6.Size = New System.Drawing.Size(73, 17)
		Me._OptColor_6.Location = New System.Drawing.Point(88, 32)
		Me._OptColor_6.TabIndex = 9
		Me._OptColor_6.Tag = "glow3:"
		Me._OptColor_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_6.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_6.CausesValidation = True
		Me._OptColor_6.Enabled = True
		Me._OptColor_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_6.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_6.TabStop = True
		Me._OptColor_6.Checked = False
		Me._OptColor_6.Visible = True
		Me._OptColor_6.Name = "_OptColor_6"
		Me._OptColor_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_5.Text = "Glow2"
		Me._OptColor_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_5.Size = New System.Drawing.Size(73, 17)
		Me._OptColor_5.Location = New System.Drawing.Point(88, 16)
		Me._OptColor_5.TabIndex = 8
		Me._OptColor_5.Tag = "glow2:"
		Me._OptColor_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_5.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_5.CausesValidation = True
		Me._OptColor_5.Enabled = True
		Me._OptColor_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_5.TabStop = True
		Me._OptColor_5.Checked = False
		Me._OptColor_5.Visible = True
		Me._OptColor_5.Name = "_OptColor_5"
		Me._OptColor_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_4.Text = "Glow1"
		Me._OptColor_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_4.Size = New System.Drawing.Size(73, 17)
		Me._OptColor_4.Location = New System.Drawing.Point(8, 80)
		Me._OptColor_4.TabIndex = 7
		Me._OptColor_4.Tag = "glow1:"
		Me._OptColor_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_4.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_4.CausesValidation = True
		Me._OptColor_4.Enabled = True
		Me._OptColor_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_4.TabStop = True
		Me._OptColor_4.Checked = False
		Me._OptColor_4.Visible = True
		Me._OptColor_4.Name = "_OptColor_4"
		Me._OptColor_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_3.Text = "Green"
		Me._OptColor_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_3.Size = New System.Drawing.Size(73, 17)
		Me._OptColor_3.Location = New System.Drawing.Point(8, 64)
		Me._OptColor_3.TabIndex = 6
		Me._OptColor_3.Tag = "green:"
		Me._OptColor_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_3.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_3.CausesValidation = True
		Me._OptColor_3.Enabled = True
		Me._OptColor_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_3.TabStop = True
		Me._OptColor_3.Checked = False
		Me._OptColor_3.Visible = True
		Me._OptColor_3.Name = "_OptColor_3"
		Me._OptColor_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_2.Text = "White"
		Me._OptColor_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_2.Size = New System.Drawing.Size(73, 17)
		Me._OptColor_2.Location = New System.Drawing.Point(8, 48)
		Me._OptColor_2.TabIndex = 5
		Me._OptColor_2.Tag = "white:"
		Me._OptColor_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_2.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_2.CausesValidation = True
		Me._OptColor_2.Enabled = True
		Me._OptColor_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_2.TabStop = True
		Me._OptColor_2.Checked = False
		Me._OptColor_2.Visible = True
		Me._OptColor_2.Name = "_OptColor_2"
		Me._OptColor_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_1.Text = "Red"
		Me._OptColor_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_1.Size = New System.Drawing.Size(65, 17)
		Me._OptColor_1.Location = New System.Drawing.Point(8, 32)
		Me._OptColor_1.TabIndex = 4
		Me._OptColor_1.Tag = "red:"
		Me._OptColor_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_1.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_1.CausesValidation = True
		Me._OptColor_1.Enabled = True
		Me._OptColor_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_1.TabStop = True
		Me._OptColor_1.Checked = False
		Me._OptColor_1.Visible = True
		Me._OptColor_1.Name = "_OptColor_1"
		Me._OptColor_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_0.Text = "None"
		Me._OptColor_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OptColor_0.Size = New System.Drawing.Size(73, 17)
		Me._OptColor_0.Location = New System.Drawing.Point(8, 16)
		Me._OptColor_0.TabIndex = 3
		Me._OptColor_0.Checked = True
		Me._OptColor_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._OptColor_0.BackColor = System.Drawing.SystemColors.Control
		Me._OptColor_0.CausesValidation = True
		Me._OptColor_0.Enabled = True
		Me._OptColor_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._OptColor_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._OptColor_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OptColor_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._OptColor_0.TabStop = True
		Me._OptColor_0.Visible = True
		Me._OptColor_0.Name = "_OptColor_0"
		Me.TxtMsg.AutoSize = False
		Me.TxtMsg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtMsg.ForeColor = System.Drawing.SystemColors.Menu
		Me.TxtMsg.Size = New System.Drawing.Size(373, 21)
		Me.TxtMsg.Location = New System.Drawing.Point(68, 12)
		Me.TxtMsg.TabIndex = 0
		Me.TxtMsg.AcceptsReturn = True
		Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TxtMsg.BackColor = System.Drawing.SystemColors.Window
		Me.TxtMsg.CausesValidation = True
		Me.TxtMsg.Enabled = True
		Me.TxtMsg.HideSelection = True
		Me.TxtMsg.ReadOnly = False
		Me.TxtMsg.Maxlength = 0
		Me.TxtMsg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtMsg.MultiLine = False
		Me.TxtMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtMsg.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TxtMsg.TabStop = True
		Me.TxtMsg.Visible = True
		Me.TxtMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TxtMsg.Name = "TxtMsg"
		Me.Label1.Text = "Message:"
		Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Size = New System.Drawing.Size(81, 17)
		Me.Label1.Location = New System.Drawing.Point(8, 12)
		Me.Label1.TabIndex = 1
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Controls.Add(CmdCancel)
		Me.Controls.Add(CmdAdd)
		Me.Controls.Add(FrTxtEffect)
		Me.Controls.Add(FrColor)
		Me.Controls.Add(TxtMsg)
		Me.Controls.Add(Label1)
		Me.FrTxtEffect.Controls.Add(_OptEffect_5)
		Me.FrTxtEffect.Controls.Add(_OptEffect_4)
		Me.FrTxtEffect.Controls.Add(_OptEffect_3)
		Me.FrTxtEffect.Controls.Add(_OptEffect_2)
		Me.FrTxtEffect.Controls.Add(_OptEffect_1)
		Me.FrTxtEffect.Controls.Add(_OptEffect_0)
		Me.FrColor.Controls.Add(_OptColor_9)
		Me.FrColor.Controls.Add(_OptColor_8)
		Me.FrColor.Controls.Add(_OptColor_7)
		Me.FrColor.Controls.Add(_OptColor_6)
		Me.FrColor.Controls.Add(_OptColor_5)
		Me.FrColor.Controls.Add(_OptColor_4)
		Me.FrColor.Controls.Add(_OptColor_3)
		Me.FrColor.Controls.Add(_OptColor_2)
		Me.FrColor.Controls.Add(_OptColor_1)
		Me.FrColor.Controls.Add(_OptColor_0)
		OptColor.SetIndex(_OptColor_9, CType(9, Short))
		OptColor.SetIndex(_OptColor_8, CType(8, Short))
		OptColor.SetIndex(_OptColor_7, CType(7, Short))
		OptColor.SetIndex(_OptColor_6, CType(6, Short))
		OptColor.SetIndex(_OptColor_5, CType(5, Short))
		OptColor.SetIndex(_OptColor_4, CType(4, Short))
		OptColor.SetIndex(_OptColor_3, CType(3, Short))
		OptColor.SetIndex(_OptColor_2, CType(2, Short))
		OptColor.SetIndex(_OptColor_1, CType(1, Short))
		OptColor.SetIndex(_OptColor_0, CType(0, Short))
		OptEffect.SetIndex(_OptEffect_5, CType(5, Short))
		OptEffect.SetIndex(_OptEffect_4, CType(4, Short))
		OptEffect.SetIndex(_OptEffect_3, CType(3, Short))
		OptEffect.SetIndex(_OptEffect_2, CType(2, Short))
		OptEffect.SetIndex(_OptEffect_1, CType(1, Short))
		OptEffect.SetIndex(_OptEffect_0, CType(0, Short))
		CType(Me.OptEffect, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OptColor, System.ComponentModel.ISupportInitialize).EndInit()
		Me.FrTxtEffect.ResumeLayout(False)
		Me.FrColor.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
