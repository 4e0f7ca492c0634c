<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
	Inherits System.Windows.Forms.Form

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Cancel As System.Windows.Forms.Button
	Public WithEvents Com As System.Windows.Forms.TextBox
	Public WithEvents FREQMONITOR As System.Windows.Forms.TextBox
	Public WithEvents VOLTMONITOR As System.Windows.Forms.TextBox
	Public WithEvents WAVEMONITOR As System.Windows.Forms.TextBox
	Public WithEvents _Label7_2 As System.Windows.Forms.Label
	Public WithEvents _Label7_1 As System.Windows.Forms.Label
	Public WithEvents _Label7_0 As System.Windows.Forms.Label
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents OutOff As System.Windows.Forms.Button
	Public WithEvents OutOn As System.Windows.Forms.Button
	Public WithEvents INVOLT As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents INFREQ As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents DC As System.Windows.Forms.RadioButton
	Public WithEvents RAMP As System.Windows.Forms.RadioButton
	Public WithEvents PULS As System.Windows.Forms.RadioButton
	Public WithEvents SQU As System.Windows.Forms.RadioButton
	Public WithEvents TRI As System.Windows.Forms.RadioButton
	Public WithEvents SIN As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents SelfTest As System.Windows.Forms.Button
	Public WithEvents GpibClear As System.Windows.Forms.Button
	Public WithEvents MyGpAddress As System.Windows.Forms.TextBox
	Public WithEvents SG4105GpAddress As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Cancel = New System.Windows.Forms.Button
        Me.Com = New System.Windows.Forms.TextBox
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.FREQMONITOR = New System.Windows.Forms.TextBox
        Me.VOLTMONITOR = New System.Windows.Forms.TextBox
        Me.WAVEMONITOR = New System.Windows.Forms.TextBox
        Me._Label7_2 = New System.Windows.Forms.Label
        Me._Label7_1 = New System.Windows.Forms.Label
        Me._Label7_0 = New System.Windows.Forms.Label
        Me.OutOff = New System.Windows.Forms.Button
        Me.OutOn = New System.Windows.Forms.Button
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.INVOLT = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.INFREQ = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.DC = New System.Windows.Forms.RadioButton
        Me.RAMP = New System.Windows.Forms.RadioButton
        Me.PULS = New System.Windows.Forms.RadioButton
        Me.SQU = New System.Windows.Forms.RadioButton
        Me.TRI = New System.Windows.Forms.RadioButton
        Me.SIN = New System.Windows.Forms.RadioButton
        Me.SelfTest = New System.Windows.Forms.Button
        Me.GpibClear = New System.Windows.Forms.Button
        Me.MyGpAddress = New System.Windows.Forms.TextBox
        Me.SG4105GpAddress = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.PCIGPIBAX = New AxPCIGPIBAXLib.AxPCIGPIBAX
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCIGPIBAX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cancel.Location = New System.Drawing.Point(224, 369)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cancel.Size = New System.Drawing.Size(73, 33)
        Me.Cancel.TabIndex = 14
        Me.Cancel.Text = "終　了"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'Com
        '
        Me.Com.AcceptsReturn = True
        Me.Com.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Com.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Com.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Com.Location = New System.Drawing.Point(32, 384)
        Me.Com.MaxLength = 0
        Me.Com.Name = "Com"
        Me.Com.ReadOnly = True
        Me.Com.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Com.Size = New System.Drawing.Size(177, 19)
        Me.Com.TabIndex = 13
        Me.Com.Text = "Text3"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.FREQMONITOR)
        Me.Frame4.Controls.Add(Me.VOLTMONITOR)
        Me.Frame4.Controls.Add(Me.WAVEMONITOR)
        Me.Frame4.Controls.Add(Me._Label7_2)
        Me.Frame4.Controls.Add(Me._Label7_1)
        Me.Frame4.Controls.Add(Me._Label7_0)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(24, 272)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(273, 89)
        Me.Frame4.TabIndex = 12
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "モニター"
        '
        'FREQMONITOR
        '
        Me.FREQMONITOR.AcceptsReturn = True
        Me.FREQMONITOR.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.FREQMONITOR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FREQMONITOR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FREQMONITOR.Location = New System.Drawing.Point(64, 56)
        Me.FREQMONITOR.MaxLength = 0
        Me.FREQMONITOR.Name = "FREQMONITOR"
        Me.FREQMONITOR.ReadOnly = True
        Me.FREQMONITOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FREQMONITOR.Size = New System.Drawing.Size(193, 19)
        Me.FREQMONITOR.TabIndex = 30
        Me.FREQMONITOR.Text = "Text8"
        Me.FREQMONITOR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VOLTMONITOR
        '
        Me.VOLTMONITOR.AcceptsReturn = True
        Me.VOLTMONITOR.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.VOLTMONITOR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VOLTMONITOR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VOLTMONITOR.Location = New System.Drawing.Point(176, 24)
        Me.VOLTMONITOR.MaxLength = 0
        Me.VOLTMONITOR.Name = "VOLTMONITOR"
        Me.VOLTMONITOR.ReadOnly = True
        Me.VOLTMONITOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VOLTMONITOR.Size = New System.Drawing.Size(81, 19)
        Me.VOLTMONITOR.TabIndex = 29
        Me.VOLTMONITOR.Text = "Text8"
        Me.VOLTMONITOR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WAVEMONITOR
        '
        Me.WAVEMONITOR.AcceptsReturn = True
        Me.WAVEMONITOR.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.WAVEMONITOR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WAVEMONITOR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WAVEMONITOR.Location = New System.Drawing.Point(64, 24)
        Me.WAVEMONITOR.MaxLength = 0
        Me.WAVEMONITOR.Name = "WAVEMONITOR"
        Me.WAVEMONITOR.ReadOnly = True
        Me.WAVEMONITOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WAVEMONITOR.Size = New System.Drawing.Size(65, 19)
        Me.WAVEMONITOR.TabIndex = 28
        Me.WAVEMONITOR.Text = "Text8"
        Me.WAVEMONITOR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(8, 56)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(49, 17)
        Me._Label7_2.TabIndex = 27
        Me._Label7_2.Text = "周波数"
        '
        '_Label7_1
        '
        Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Location = New System.Drawing.Point(135, 24)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(35, 17)
        Me._Label7_1.TabIndex = 26
        Me._Label7_1.Text = "電圧"
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Location = New System.Drawing.Point(14, 27)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(31, 17)
        Me._Label7_0.TabIndex = 25
        Me._Label7_0.Text = "波形"
        '
        'OutOff
        '
        Me.OutOff.BackColor = System.Drawing.SystemColors.Control
        Me.OutOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OutOff.Location = New System.Drawing.Point(240, 224)
        Me.OutOff.Name = "OutOff"
        Me.OutOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutOff.Size = New System.Drawing.Size(57, 33)
        Me.OutOff.TabIndex = 11
        Me.OutOff.Text = "OFF"
        Me.OutOff.UseVisualStyleBackColor = False
        '
        'OutOn
        '
        Me.OutOn.BackColor = System.Drawing.SystemColors.Control
        Me.OutOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OutOn.Location = New System.Drawing.Point(176, 224)
        Me.OutOn.Name = "OutOn"
        Me.OutOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutOn.Size = New System.Drawing.Size(57, 33)
        Me.OutOn.TabIndex = 10
        Me.OutOn.Text = "ON"
        Me.OutOn.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.INVOLT)
        Me.Frame3.Controls.Add(Me.Label4)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(176, 152)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(121, 57)
        Me.Frame3.TabIndex = 9
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "電圧設定"
        '
        'INVOLT
        '
        Me.INVOLT.AcceptsReturn = True
        Me.INVOLT.BackColor = System.Drawing.SystemColors.Window
        Me.INVOLT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.INVOLT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.INVOLT.Location = New System.Drawing.Point(8, 24)
        Me.INVOLT.MaxLength = 0
        Me.INVOLT.Name = "INVOLT"
        Me.INVOLT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.INVOLT.Size = New System.Drawing.Size(81, 19)
        Me.INVOLT.TabIndex = 23
        Me.INVOLT.Text = "Text4"
        Me.INVOLT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(96, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(17, 17)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "V"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.INFREQ)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(176, 80)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(121, 57)
        Me.Frame2.TabIndex = 8
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "周波数設定"
        '
        'INFREQ
        '
        Me.INFREQ.AcceptsReturn = True
        Me.INFREQ.BackColor = System.Drawing.SystemColors.Window
        Me.INFREQ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.INFREQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.INFREQ.Location = New System.Drawing.Point(8, 24)
        Me.INFREQ.MaxLength = 0
        Me.INFREQ.Name = "INFREQ"
        Me.INFREQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.INFREQ.Size = New System.Drawing.Size(81, 19)
        Me.INFREQ.TabIndex = 21
        Me.INFREQ.Text = "Text4"
        Me.INFREQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(96, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(19, 17)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Hz"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.DC)
        Me.Frame1.Controls.Add(Me.RAMP)
        Me.Frame1.Controls.Add(Me.PULS)
        Me.Frame1.Controls.Add(Me.SQU)
        Me.Frame1.Controls.Add(Me.TRI)
        Me.Frame1.Controls.Add(Me.SIN)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(24, 80)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(137, 177)
        Me.Frame1.TabIndex = 7
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "波形設定"
        '
        'DC
        '
        Me.DC.BackColor = System.Drawing.SystemColors.Control
        Me.DC.Cursor = System.Windows.Forms.Cursors.Default
        Me.DC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DC.Location = New System.Drawing.Point(16, 144)
        Me.DC.Name = "DC"
        Me.DC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DC.Size = New System.Drawing.Size(105, 17)
        Me.DC.TabIndex = 20
        Me.DC.TabStop = True
        Me.DC.Text = "直流（DC)"
        Me.DC.UseVisualStyleBackColor = False
        '
        'RAMP
        '
        Me.RAMP.BackColor = System.Drawing.SystemColors.Control
        Me.RAMP.Cursor = System.Windows.Forms.Cursors.Default
        Me.RAMP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RAMP.Location = New System.Drawing.Point(16, 120)
        Me.RAMP.Name = "RAMP"
        Me.RAMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RAMP.Size = New System.Drawing.Size(105, 17)
        Me.RAMP.TabIndex = 19
        Me.RAMP.TabStop = True
        Me.RAMP.Text = "ランプ波（RAMP)"
        Me.RAMP.UseVisualStyleBackColor = False
        '
        'PULS
        '
        Me.PULS.BackColor = System.Drawing.SystemColors.Control
        Me.PULS.Cursor = System.Windows.Forms.Cursors.Default
        Me.PULS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PULS.Location = New System.Drawing.Point(16, 96)
        Me.PULS.Name = "PULS"
        Me.PULS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PULS.Size = New System.Drawing.Size(105, 17)
        Me.PULS.TabIndex = 18
        Me.PULS.TabStop = True
        Me.PULS.Text = "パルス波（PULS)"
        Me.PULS.UseVisualStyleBackColor = False
        '
        'SQU
        '
        Me.SQU.BackColor = System.Drawing.SystemColors.Control
        Me.SQU.Cursor = System.Windows.Forms.Cursors.Default
        Me.SQU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SQU.Location = New System.Drawing.Point(16, 72)
        Me.SQU.Name = "SQU"
        Me.SQU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SQU.Size = New System.Drawing.Size(105, 17)
        Me.SQU.TabIndex = 17
        Me.SQU.TabStop = True
        Me.SQU.Text = "方形波（SQU)"
        Me.SQU.UseVisualStyleBackColor = False
        '
        'TRI
        '
        Me.TRI.BackColor = System.Drawing.SystemColors.Control
        Me.TRI.Cursor = System.Windows.Forms.Cursors.Default
        Me.TRI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TRI.Location = New System.Drawing.Point(16, 48)
        Me.TRI.Name = "TRI"
        Me.TRI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TRI.Size = New System.Drawing.Size(105, 17)
        Me.TRI.TabIndex = 16
        Me.TRI.TabStop = True
        Me.TRI.Text = "三角波（TRI)"
        Me.TRI.UseVisualStyleBackColor = False
        '
        'SIN
        '
        Me.SIN.BackColor = System.Drawing.SystemColors.Control
        Me.SIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.SIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SIN.Location = New System.Drawing.Point(16, 24)
        Me.SIN.Name = "SIN"
        Me.SIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SIN.Size = New System.Drawing.Size(105, 17)
        Me.SIN.TabIndex = 15
        Me.SIN.TabStop = True
        Me.SIN.Text = "正弦波（SIN)"
        Me.SIN.UseVisualStyleBackColor = False
        '
        'SelfTest
        '
        Me.SelfTest.BackColor = System.Drawing.SystemColors.Control
        Me.SelfTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelfTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SelfTest.Location = New System.Drawing.Point(176, 40)
        Me.SelfTest.Name = "SelfTest"
        Me.SelfTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelfTest.Size = New System.Drawing.Size(121, 25)
        Me.SelfTest.TabIndex = 6
        Me.SelfTest.Text = "SELF TEST"
        Me.SelfTest.UseVisualStyleBackColor = False
        '
        'GpibClear
        '
        Me.GpibClear.BackColor = System.Drawing.SystemColors.Control
        Me.GpibClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.GpibClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GpibClear.Location = New System.Drawing.Point(176, 8)
        Me.GpibClear.Name = "GpibClear"
        Me.GpibClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GpibClear.Size = New System.Drawing.Size(121, 25)
        Me.GpibClear.TabIndex = 5
        Me.GpibClear.Text = "GPIB 初期化"
        Me.GpibClear.UseVisualStyleBackColor = False
        '
        'MyGpAddress
        '
        Me.MyGpAddress.AcceptsReturn = True
        Me.MyGpAddress.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MyGpAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MyGpAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MyGpAddress.Location = New System.Drawing.Point(128, 40)
        Me.MyGpAddress.MaxLength = 0
        Me.MyGpAddress.Name = "MyGpAddress"
        Me.MyGpAddress.ReadOnly = True
        Me.MyGpAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MyGpAddress.Size = New System.Drawing.Size(25, 19)
        Me.MyGpAddress.TabIndex = 4
        Me.MyGpAddress.Text = "Text2"
        Me.MyGpAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SG4105GpAddress
        '
        Me.SG4105GpAddress.AcceptsReturn = True
        Me.SG4105GpAddress.BackColor = System.Drawing.SystemColors.Window
        Me.SG4105GpAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SG4105GpAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SG4105GpAddress.Location = New System.Drawing.Point(128, 16)
        Me.SG4105GpAddress.MaxLength = 0
        Me.SG4105GpAddress.Name = "SG4105GpAddress"
        Me.SG4105GpAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SG4105GpAddress.Size = New System.Drawing.Size(25, 19)
        Me.SG4105GpAddress.TabIndex = 3
        Me.SG4105GpAddress.Text = "Text1"
        Me.SG4105GpAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(22, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "PCI-GPIB ｱﾄﾞﾚｽ"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(117, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "SG4105 GPIBｱﾄﾞﾚｽ"
        '
        'PCIGPIBAX
        '
        Me.PCIGPIBAX.Enabled = True
        Me.PCIGPIBAX.Location = New System.Drawing.Point(144, 65)
        Me.PCIGPIBAX.Name = "PCIGPIBAX"
        Me.PCIGPIBAX.OcxState = CType(resources.GetObject("PCIGPIBAX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.PCIGPIBAX.Size = New System.Drawing.Size(26, 18)
        Me.PCIGPIBAX.TabIndex = 15
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(325, 425)
        Me.Controls.Add(Me.PCIGPIBAX)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Com)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.OutOff)
        Me.Controls.Add(Me.OutOn)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.SelfTest)
        Me.Controls.Add(Me.GpibClear)
        Me.Controls.Add(Me.MyGpAddress)
        Me.Controls.Add(Me.SG4105GpAddress)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SG4105 SAMPLE"
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCIGPIBAX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PCIGPIBAX As AxPCIGPIBAXLib.AxPCIGPIBAX
End Class
