Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
	Public WithEvents _btn_21 As System.Windows.Forms.Button
	Public WithEvents _btn_20 As System.Windows.Forms.Button
	Public WithEvents _btn_19 As System.Windows.Forms.Button
	Public WithEvents _btn_18 As System.Windows.Forms.Button
	Public WithEvents _btn_17 As System.Windows.Forms.Button
	Public WithEvents _btn_16 As System.Windows.Forms.Button
	Public WithEvents _btn_15 As System.Windows.Forms.Button
	Public WithEvents _btn_14 As System.Windows.Forms.Button
	Public WithEvents _btn_13 As System.Windows.Forms.Button
	Public WithEvents _btn_12 As System.Windows.Forms.Button
	Public WithEvents _btn_11 As System.Windows.Forms.Button
	Public WithEvents _btn_10 As System.Windows.Forms.Button
	Public WithEvents _btn_9 As System.Windows.Forms.Button
	Public WithEvents _btn_8 As System.Windows.Forms.Button
	Public WithEvents _btn_7 As System.Windows.Forms.Button
	Public WithEvents _btn_6 As System.Windows.Forms.Button
	Public WithEvents _btn_5 As System.Windows.Forms.Button
	Public WithEvents _btn_4 As System.Windows.Forms.Button
	Public WithEvents _btn_3 As System.Windows.Forms.Button
	Public WithEvents _btn_2 As System.Windows.Forms.Button
	Public WithEvents _btn_1 As System.Windows.Forms.Button
	Public WithEvents _btn_0 As System.Windows.Forms.Button
	Public WithEvents btn As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._btn_21 = New System.Windows.Forms.Button
        Me._btn_20 = New System.Windows.Forms.Button
        Me._btn_19 = New System.Windows.Forms.Button
        Me._btn_18 = New System.Windows.Forms.Button
        Me._btn_17 = New System.Windows.Forms.Button
        Me._btn_16 = New System.Windows.Forms.Button
        Me._btn_15 = New System.Windows.Forms.Button
        Me._btn_14 = New System.Windows.Forms.Button
        Me._btn_13 = New System.Windows.Forms.Button
        Me._btn_12 = New System.Windows.Forms.Button
        Me._btn_11 = New System.Windows.Forms.Button
        Me._btn_10 = New System.Windows.Forms.Button
        Me._btn_9 = New System.Windows.Forms.Button
        Me._btn_8 = New System.Windows.Forms.Button
        Me._btn_7 = New System.Windows.Forms.Button
        Me._btn_6 = New System.Windows.Forms.Button
        Me._btn_5 = New System.Windows.Forms.Button
        Me._btn_4 = New System.Windows.Forms.Button
        Me._btn_3 = New System.Windows.Forms.Button
        Me._btn_2 = New System.Windows.Forms.Button
        Me._btn_1 = New System.Windows.Forms.Button
        Me._btn_0 = New System.Windows.Forms.Button
        Me.btn = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        CType(Me.btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Text = "Form1"
        Me.ClientSize = New System.Drawing.Size(673, 403)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "Form1"
        '
        '_btn_21
        '
        Me._btn_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_21.Size = New System.Drawing.Size(105, 25)
        Me._btn_21.Location = New System.Drawing.Point(248, 248)
        Me._btn_21.TabIndex = 21
        Me._btn_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_21.BackColor = System.Drawing.SystemColors.Control
        Me._btn_21.CausesValidation = True
        Me._btn_21.Enabled = True
        Me._btn_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_21.TabStop = True
        Me._btn_21.Name = "_btn_21"
        '
        '_btn_20
        '
        Me._btn_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_20.Size = New System.Drawing.Size(105, 25)
        Me._btn_20.Location = New System.Drawing.Point(248, 216)
        Me._btn_20.TabIndex = 20
        Me._btn_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_20.BackColor = System.Drawing.SystemColors.Control
        Me._btn_20.CausesValidation = True
        Me._btn_20.Enabled = True
        Me._btn_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_20.TabStop = True
        Me._btn_20.Name = "_btn_20"
        '
        '_btn_19
        '
        Me._btn_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_19.Size = New System.Drawing.Size(105, 25)
        Me._btn_19.Location = New System.Drawing.Point(248, 184)
        Me._btn_19.TabIndex = 19
        Me._btn_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_19.BackColor = System.Drawing.SystemColors.Control
        Me._btn_19.CausesValidation = True
        Me._btn_19.Enabled = True
        Me._btn_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_19.TabStop = True
        Me._btn_19.Name = "_btn_19"
        '
        '_btn_18
        '
        Me._btn_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_18.Size = New System.Drawing.Size(105, 25)
        Me._btn_18.Location = New System.Drawing.Point(248, 152)
        Me._btn_18.TabIndex = 18
        Me._btn_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_18.BackColor = System.Drawing.SystemColors.Control
        Me._btn_18.CausesValidation = True
        Me._btn_18.Enabled = True
        Me._btn_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_18.TabStop = True
        Me._btn_18.Name = "_btn_18"
        '
        '_btn_17
        '
        Me._btn_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_17.Size = New System.Drawing.Size(105, 25)
        Me._btn_17.Location = New System.Drawing.Point(248, 120)
        Me._btn_17.TabIndex = 17
        Me._btn_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_17.BackColor = System.Drawing.SystemColors.Control
        Me._btn_17.CausesValidation = True
        Me._btn_17.Enabled = True
        Me._btn_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_17.TabStop = True
        Me._btn_17.Name = "_btn_17"
        '
        '_btn_16
        '
        Me._btn_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_16.Size = New System.Drawing.Size(105, 25)
        Me._btn_16.Location = New System.Drawing.Point(248, 88)
        Me._btn_16.TabIndex = 16
        Me._btn_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_16.BackColor = System.Drawing.SystemColors.Control
        Me._btn_16.CausesValidation = True
        Me._btn_16.Enabled = True
        Me._btn_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_16.TabStop = True
        Me._btn_16.Name = "_btn_16"
        '
        '_btn_15
        '
        Me._btn_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_15.Size = New System.Drawing.Size(105, 25)
        Me._btn_15.Location = New System.Drawing.Point(248, 56)
        Me._btn_15.TabIndex = 15
        Me._btn_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_15.BackColor = System.Drawing.SystemColors.Control
        Me._btn_15.CausesValidation = True
        Me._btn_15.Enabled = True
        Me._btn_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_15.TabStop = True
        Me._btn_15.Name = "_btn_15"
        '
        '_btn_14
        '
        Me._btn_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_14.Size = New System.Drawing.Size(105, 25)
        Me._btn_14.Location = New System.Drawing.Point(248, 24)
        Me._btn_14.TabIndex = 14
        Me._btn_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_14.BackColor = System.Drawing.SystemColors.Control
        Me._btn_14.CausesValidation = True
        Me._btn_14.Enabled = True
        Me._btn_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_14.TabStop = True
        Me._btn_14.Name = "_btn_14"
        '
        '_btn_13
        '
        Me._btn_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_13.Size = New System.Drawing.Size(105, 25)
        Me._btn_13.Location = New System.Drawing.Point(136, 216)
        Me._btn_13.TabIndex = 13
        Me._btn_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_13.BackColor = System.Drawing.SystemColors.Control
        Me._btn_13.CausesValidation = True
        Me._btn_13.Enabled = True
        Me._btn_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_13.TabStop = True
        Me._btn_13.Name = "_btn_13"
        '
        '_btn_12
        '
        Me._btn_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_12.Size = New System.Drawing.Size(105, 25)
        Me._btn_12.Location = New System.Drawing.Point(136, 184)
        Me._btn_12.TabIndex = 12
        Me._btn_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_12.BackColor = System.Drawing.SystemColors.Control
        Me._btn_12.CausesValidation = True
        Me._btn_12.Enabled = True
        Me._btn_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_12.TabStop = True
        Me._btn_12.Name = "_btn_12"
        '
        '_btn_11
        '
        Me._btn_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_11.Size = New System.Drawing.Size(105, 25)
        Me._btn_11.Location = New System.Drawing.Point(136, 152)
        Me._btn_11.TabIndex = 11
        Me._btn_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_11.BackColor = System.Drawing.SystemColors.Control
        Me._btn_11.CausesValidation = True
        Me._btn_11.Enabled = True
        Me._btn_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_11.TabStop = True
        Me._btn_11.Name = "_btn_11"
        '
        '_btn_10
        '
        Me._btn_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_10.Size = New System.Drawing.Size(105, 25)
        Me._btn_10.Location = New System.Drawing.Point(136, 120)
        Me._btn_10.TabIndex = 10
        Me._btn_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_10.BackColor = System.Drawing.SystemColors.Control
        Me._btn_10.CausesValidation = True
        Me._btn_10.Enabled = True
        Me._btn_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_10.TabStop = True
        Me._btn_10.Name = "_btn_10"
        '
        '_btn_9
        '
        Me._btn_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_9.Size = New System.Drawing.Size(105, 25)
        Me._btn_9.Location = New System.Drawing.Point(136, 88)
        Me._btn_9.TabIndex = 9
        Me._btn_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_9.BackColor = System.Drawing.SystemColors.Control
        Me._btn_9.CausesValidation = True
        Me._btn_9.Enabled = True
        Me._btn_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_9.TabStop = True
        Me._btn_9.Name = "_btn_9"
        '
        '_btn_8
        '
        Me._btn_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_8.Size = New System.Drawing.Size(105, 25)
        Me._btn_8.Location = New System.Drawing.Point(136, 56)
        Me._btn_8.TabIndex = 8
        Me._btn_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_8.BackColor = System.Drawing.SystemColors.Control
        Me._btn_8.CausesValidation = True
        Me._btn_8.Enabled = True
        Me._btn_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_8.TabStop = True
        Me._btn_8.Name = "_btn_8"
        '
        '_btn_7
        '
        Me._btn_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_7.Size = New System.Drawing.Size(105, 25)
        Me._btn_7.Location = New System.Drawing.Point(136, 24)
        Me._btn_7.TabIndex = 7
        Me._btn_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_7.BackColor = System.Drawing.SystemColors.Control
        Me._btn_7.CausesValidation = True
        Me._btn_7.Enabled = True
        Me._btn_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_7.TabStop = True
        Me._btn_7.Name = "_btn_7"
        '
        '_btn_6
        '
        Me._btn_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_6.Size = New System.Drawing.Size(105, 25)
        Me._btn_6.Location = New System.Drawing.Point(24, 216)
        Me._btn_6.TabIndex = 6
        Me._btn_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_6.BackColor = System.Drawing.SystemColors.Control
        Me._btn_6.CausesValidation = True
        Me._btn_6.Enabled = True
        Me._btn_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_6.TabStop = True
        Me._btn_6.Name = "_btn_6"
        '
        '_btn_5
        '
        Me._btn_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_5.Size = New System.Drawing.Size(105, 25)
        Me._btn_5.Location = New System.Drawing.Point(24, 184)
        Me._btn_5.TabIndex = 5
        Me._btn_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_5.BackColor = System.Drawing.SystemColors.Control
        Me._btn_5.CausesValidation = True
        Me._btn_5.Enabled = True
        Me._btn_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_5.TabStop = True
        Me._btn_5.Name = "_btn_5"
        '
        '_btn_4
        '
        Me._btn_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_4.Size = New System.Drawing.Size(105, 25)
        Me._btn_4.Location = New System.Drawing.Point(24, 152)
        Me._btn_4.TabIndex = 4
        Me._btn_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_4.BackColor = System.Drawing.SystemColors.Control
        Me._btn_4.CausesValidation = True
        Me._btn_4.Enabled = True
        Me._btn_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_4.TabStop = True
        Me._btn_4.Name = "_btn_4"
        '
        '_btn_3
        '
        Me._btn_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_3.Size = New System.Drawing.Size(105, 25)
        Me._btn_3.Location = New System.Drawing.Point(24, 120)
        Me._btn_3.TabIndex = 3
        Me._btn_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_3.BackColor = System.Drawing.SystemColors.Control
        Me._btn_3.CausesValidation = True
        Me._btn_3.Enabled = True
        Me._btn_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_3.TabStop = True
        Me._btn_3.Name = "_btn_3"
        '
        '_btn_2
        '
        Me._btn_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_2.Size = New System.Drawing.Size(105, 25)
        Me._btn_2.Location = New System.Drawing.Point(24, 88)
        Me._btn_2.TabIndex = 2
        Me._btn_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_2.BackColor = System.Drawing.SystemColors.Control
        Me._btn_2.CausesValidation = True
        Me._btn_2.Enabled = True
        Me._btn_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_2.TabStop = True
        Me._btn_2.Name = "_btn_2"
        '
        '_btn_1
        '
        Me._btn_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_1.Size = New System.Drawing.Size(105, 25)
        Me._btn_1.Location = New System.Drawing.Point(24, 56)
        Me._btn_1.TabIndex = 1
        Me._btn_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_1.BackColor = System.Drawing.SystemColors.Control
        Me._btn_1.CausesValidation = True
        Me._btn_1.Enabled = True
        Me._btn_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_1.TabStop = True
        Me._btn_1.Name = "_btn_1"
        '
        '_btn_0
        '
        Me._btn_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._btn_0.Size = New System.Drawing.Size(105, 25)
        Me._btn_0.Location = New System.Drawing.Point(24, 24)
        Me._btn_0.TabIndex = 0
        Me._btn_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btn_0.BackColor = System.Drawing.SystemColors.Control
        Me._btn_0.CausesValidation = True
        Me._btn_0.Enabled = True
        Me._btn_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._btn_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._btn_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btn_0.TabStop = True
        Me._btn_0.Name = "_btn_0"
        '
        'Form1
        '
        Me.Controls.Add(_btn_21)
        Me.Controls.Add(_btn_20)
        Me.Controls.Add(_btn_19)
        Me.Controls.Add(_btn_18)
        Me.Controls.Add(_btn_17)
        Me.Controls.Add(_btn_16)
        Me.Controls.Add(_btn_15)
        Me.Controls.Add(_btn_14)
        Me.Controls.Add(_btn_13)
        Me.Controls.Add(_btn_12)
        Me.Controls.Add(_btn_11)
        Me.Controls.Add(_btn_10)
        Me.Controls.Add(_btn_9)
        Me.Controls.Add(_btn_8)
        Me.Controls.Add(_btn_7)
        Me.Controls.Add(_btn_6)
        Me.Controls.Add(_btn_5)
        Me.Controls.Add(_btn_4)
        Me.Controls.Add(_btn_3)
        Me.Controls.Add(_btn_2)
        Me.Controls.Add(_btn_1)
        Me.Controls.Add(_btn_0)
        Me.btn.SetIndex(_btn_21, CType(21, Short))
        Me.btn.SetIndex(_btn_20, CType(20, Short))
        Me.btn.SetIndex(_btn_19, CType(19, Short))
        Me.btn.SetIndex(_btn_18, CType(18, Short))
        Me.btn.SetIndex(_btn_17, CType(17, Short))
        Me.btn.SetIndex(_btn_16, CType(16, Short))
        Me.btn.SetIndex(_btn_15, CType(15, Short))
        Me.btn.SetIndex(_btn_14, CType(14, Short))
        Me.btn.SetIndex(_btn_13, CType(13, Short))
        Me.btn.SetIndex(_btn_12, CType(12, Short))
        Me.btn.SetIndex(_btn_11, CType(11, Short))
        Me.btn.SetIndex(_btn_10, CType(10, Short))
        Me.btn.SetIndex(_btn_9, CType(9, Short))
        Me.btn.SetIndex(_btn_8, CType(8, Short))
        Me.btn.SetIndex(_btn_7, CType(7, Short))
        Me.btn.SetIndex(_btn_6, CType(6, Short))
        Me.btn.SetIndex(_btn_5, CType(5, Short))
        Me.btn.SetIndex(_btn_4, CType(4, Short))
        Me.btn.SetIndex(_btn_3, CType(3, Short))
        Me.btn.SetIndex(_btn_2, CType(2, Short))
        Me.btn.SetIndex(_btn_1, CType(1, Short))
        Me.btn.SetIndex(_btn_0, CType(0, Short))
        CType(Me.btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
