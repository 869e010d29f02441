Partial Class FrmGUI_ControlTemplates
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmGUI_ControlTemplates))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.CboBoard = New System.Windows.Forms.ComboBox
		Me.CboDSPClock = New System.Windows.Forms.ComboBox
		Me.TxtSampleRatePerChannel = New System.Windows.Forms.TextBox
		Me.CboModule = New System.Windows.Forms.ComboBox
		Me.CmdRunDSP = New System.Windows.Forms.Button
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.TxtExponent = New System.Windows.Forms.TextBox
		Me.CboApproxMethod = New System.Windows.Forms.ComboBox
		Me.TxtKd = New System.Windows.Forms.TextBox
		Me.TxtKi = New System.Windows.Forms.TextBox
		Me.TxtKp = New System.Windows.Forms.TextBox
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.FraWaveformGenerationParameters = New System.Windows.Forms.GroupBox
		Me.TxtWaveGenUpdateRate = New System.Windows.Forms.TextBox
		Me.TxtWaveGenPointsperBuffer = New System.Windows.Forms.TextBox
		Me.TxtWaveGenCycle = New System.Windows.Forms.TextBox
		Me.TxtWaveGenPhase = New System.Windows.Forms.TextBox
		Me.TxtWaveGenDutyCycle = New System.Windows.Forms.TextBox
		Me.TxtWaveGenFillFactor = New System.Windows.Forms.TextBox
		Me.TxtWaveGenAmplitude = New System.Windows.Forms.TextBox
		Me.CboWaveGenWaveform = New System.Windows.Forms.ComboBox
		Me.TxtWaveGenOffset = New System.Windows.Forms.TextBox
		Me.ScrWaveGenAmplitude = New System.Windows.Forms.VScrollBar
		Me.ScrWaveGenOffset = New System.Windows.Forms.VScrollBar
		Me.LblWaveGenUpdateRate = New System.Windows.Forms.Label
		Me.LblWaveGenPointsperBuffer = New System.Windows.Forms.Label
		Me.LblWaveGenCycles = New System.Windows.Forms.Label
		Me.LblWaveGenPhase = New System.Windows.Forms.Label
		Me.LblWaveGenDutyCycle = New System.Windows.Forms.Label
		Me.LblWaveGenFillFactor = New System.Windows.Forms.Label
		Me.LblWaveGenWaveform = New System.Windows.Forms.Label
		Me.LblWaveGenAmplitud = New System.Windows.Forms.Label
		Me.LblWaveGenOffset = New System.Windows.Forms.Label
		Me._TxtOutputChannel_2 = New System.Windows.Forms.TextBox
		Me.TxtInputChannel = New System.Windows.Forms.TextBox
		Me._TxtOutputChannel_0 = New System.Windows.Forms.TextBox
		Me._CboChannelNumber_0 = New System.Windows.Forms.ComboBox
		Me.CboSingleGain = New System.Windows.Forms.ComboBox
		Me.CboDiffGain = New System.Windows.Forms.ComboBox
		Me.CboInputType = New System.Windows.Forms.ComboBox
		Me.FraErrorOut = New System.Windows.Forms.GroupBox
		Me.ChkErrorOutStatus = New System.Windows.Forms.CheckBox
		Me.TxtErrorOutCode = New System.Windows.Forms.TextBox
		Me.TxtErrorOutSource = New System.Windows.Forms.TextBox
		Me.lblErrorOutCode = New System.Windows.Forms.Label
		Me.lblErrorOutSource = New System.Windows.Forms.Label
		Me.FraErrorIn = New System.Windows.Forms.GroupBox
		Me.txtErrorInSource = New System.Windows.Forms.TextBox
		Me.TxtErrorInCode = New System.Windows.Forms.TextBox
		Me.ChkErrorInStatus = New System.Windows.Forms.CheckBox
		Me.lblErrorInSource = New System.Windows.Forms.Label
		Me.lblErrorInCode = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Combo3 = New System.Windows.Forms.ComboBox
		Me.Combo2 = New System.Windows.Forms.ComboBox
		Me.Combo1 = New System.Windows.Forms.ComboBox
		Me._label1_32 = New System.Windows.Forms.Label
		Me._label1_31 = New System.Windows.Forms.Label
		Me._label1_30 = New System.Windows.Forms.Label
		Me.CboResetMode = New System.Windows.Forms.ComboBox
		Me.CboCoffOptions = New System.Windows.Forms.ComboBox
		Me.CboRWMode = New System.Windows.Forms.ComboBox
		Me._Frame1_7 = New System.Windows.Forms.GroupBox
		Me._DigitalIOCboIn_0 = New System.Windows.Forms.ComboBox
		Me._DigitalIOCboOut_0 = New System.Windows.Forms.ComboBox
		Me._label1_22 = New System.Windows.Forms.Label
		Me._label1_21 = New System.Windows.Forms.Label
		Me._Frame1_6 = New System.Windows.Forms.GroupBox
		Me._PictGraph_0 = New System.Windows.Forms.PictureBox
		Me._Frame1_5 = New System.Windows.Forms.GroupBox
		Me._InputChannelCmdAdd8_0 = New System.Windows.Forms.Button
		Me._InputChannelCmdClear_0 = New System.Windows.Forms.Button
		Me._InputChannelCmdRemove_0 = New System.Windows.Forms.Button
		Me._InputChannelCmdAdd_0 = New System.Windows.Forms.Button
		Me._InputChannelListChannels_0 = New System.Windows.Forms.ListBox
		Me._InputChannelTxtChannel_0 = New System.Windows.Forms.TextBox
		Me._Frame1_4 = New System.Windows.Forms.GroupBox
		Me._InputAnalysisTxtMagnitude_0 = New System.Windows.Forms.TextBox
		Me._label1_20 = New System.Windows.Forms.Label
		Me._label1_19 = New System.Windows.Forms.Label
		Me._label1_18 = New System.Windows.Forms.Label
		Me._InputAnalysisLblPkPk_0 = New System.Windows.Forms.Label
		Me._InputAnalysisLblOffset_0 = New System.Windows.Forms.Label
		Me._Frame1_2 = New System.Windows.Forms.GroupBox
		Me._InputTxtChannel_0 = New System.Windows.Forms.TextBox
		Me._InputTxtNumberOfSamples_0 = New System.Windows.Forms.TextBox
		Me._Frame1_0 = New System.Windows.Forms.GroupBox
		Me._TrigCboSlope_0 = New System.Windows.Forms.ComboBox
		Me._TrigTxtHysteresis_0 = New System.Windows.Forms.TextBox
		Me._TrigTxtLevel_0 = New System.Windows.Forms.TextBox
		Me._label1_2 = New System.Windows.Forms.Label
		Me._label1_1 = New System.Windows.Forms.Label
		Me._label1_0 = New System.Windows.Forms.Label
		Me._label1_13 = New System.Windows.Forms.Label
		Me._label1_12 = New System.Windows.Forms.Label
		Me._Frame1_3 = New System.Windows.Forms.GroupBox
		Me._CboSelection_0 = New System.Windows.Forms.ComboBox
		Me._TxtVppRange_0 = New System.Windows.Forms.TextBox
		Me._TxtADCResolution_0 = New System.Windows.Forms.TextBox
		Me._TxtDisplaySamplesPerChannel_0 = New System.Windows.Forms.TextBox
		Me._label1_17 = New System.Windows.Forms.Label
		Me._label1_16 = New System.Windows.Forms.Label
		Me._label1_15 = New System.Windows.Forms.Label
		Me._label1_14 = New System.Windows.Forms.Label
		Me._label1_23 = New System.Windows.Forms.Label
		Me._label1_24 = New System.Windows.Forms.Label
		Me._label1_25 = New System.Windows.Forms.Label
		Me._label1_26 = New System.Windows.Forms.Label
		Me._label1_35 = New System.Windows.Forms.Label
		Me._label1_34 = New System.Windows.Forms.Label
		Me._label1_33 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me._label1_29 = New System.Windows.Forms.Label
		Me._label1_28 = New System.Windows.Forms.Label
		Me._label1_27 = New System.Windows.Forms.Label
		Me.CboChannelNumber = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.CboSelection = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.DigitalIOCboIn = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.DigitalIOCboOut = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.InputAnalysisLblOffset = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.InputAnalysisLblPkPk = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.InputAnalysisTxtMagnitude = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.InputChannelCmdAdd = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.InputChannelCmdAdd8 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.InputChannelCmdClear = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.InputChannelCmdRemove = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.InputChannelListChannels = New Microsoft.VisualBasic.Compatibility.VB6.ListBoxArray(Me.components)
		Me.InputChannelTxtChannel = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.InputTxtChannel = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.InputTxtNumberOfSamples = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.PictGraph = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
		Me.TrigCboSlope = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.TrigTxtHysteresis = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.TrigTxtLevel = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.TxtADCResolution = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.TxtDisplaySamplesPerChannel = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.TxtOutputChannel = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.TxtVppRange = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.TrkWaveGenOffset = New System.Windows.Forms.TrackBar
		Me.TrkWaveGenAmplitude = New System.Windows.Forms.TrackBar
		Me.Frame3.SuspendLayout()
		Me.FraWaveformGenerationParameters.SuspendLayout()
		Me.FraErrorOut.SuspendLayout()
		Me.FraErrorIn.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me._Frame1_7.SuspendLayout()
		Me._Frame1_6.SuspendLayout()
		Me._Frame1_5.SuspendLayout()
		Me._Frame1_4.SuspendLayout()
		Me._Frame1_2.SuspendLayout()
		Me._Frame1_0.SuspendLayout()
		Me._Frame1_3.SuspendLayout()
		CType(Me.CboChannelNumber, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CboSelection, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DigitalIOCboIn, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DigitalIOCboOut, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputAnalysisLblOffset, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputAnalysisLblPkPk, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputAnalysisTxtMagnitude, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputChannelCmdAdd, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputChannelCmdAdd8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputChannelCmdClear, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputChannelCmdRemove, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputChannelListChannels, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputChannelTxtChannel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputTxtChannel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.InputTxtNumberOfSamples, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictGraph, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TrigCboSlope, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TrigTxtHysteresis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TrigTxtLevel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TxtADCResolution, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TxtDisplaySamplesPerChannel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TxtOutputChannel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TxtVppRange, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TrkWaveGenOffset, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TrkWaveGenAmplitude, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TrkWaveGenOffset.Maximum = 100
		Me.TrkWaveGenOffset.Minimum = -100
		Me.TrkWaveGenAmplitude.Maximum = 100
		Me.SuspendLayout()
		'
		'CboBoard
		'
		Me.CboBoard.BackColor = System.Drawing.SystemColors.Window
		Me.CboBoard.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboBoard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CboBoard.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboBoard.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboBoard.Location = New System.Drawing.Point(48, 112)
		Me.CboBoard.Name = "CboBoard"
		Me.CboBoard.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboBoard.Size = New System.Drawing.Size(129, 22)
		Me.CboBoard.TabIndex = 116
		'
		'CboDSPClock
		'
		Me.CboDSPClock.BackColor = System.Drawing.SystemColors.Window
		Me.CboDSPClock.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboDSPClock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CboDSPClock.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboDSPClock.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboDSPClock.Location = New System.Drawing.Point(48, 192)
		Me.CboDSPClock.Name = "CboDSPClock"
		Me.CboDSPClock.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboDSPClock.Size = New System.Drawing.Size(129, 22)
		Me.CboDSPClock.TabIndex = 115
		'
		'TxtSampleRatePerChannel
		'
		Me.TxtSampleRatePerChannel.AcceptsReturn = True
		Me.TxtSampleRatePerChannel.AutoSize = False
		Me.TxtSampleRatePerChannel.BackColor = System.Drawing.SystemColors.Window
		Me.TxtSampleRatePerChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtSampleRatePerChannel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtSampleRatePerChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtSampleRatePerChannel.Location = New System.Drawing.Point(48, 232)
		Me.TxtSampleRatePerChannel.MaxLength = 0
		Me.TxtSampleRatePerChannel.Name = "TxtSampleRatePerChannel"
		Me.TxtSampleRatePerChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtSampleRatePerChannel.Size = New System.Drawing.Size(129, 19)
		Me.TxtSampleRatePerChannel.TabIndex = 114
		Me.TxtSampleRatePerChannel.Text = "5000"
		'
		'CboModule
		'
		Me.CboModule.BackColor = System.Drawing.SystemColors.Window
		Me.CboModule.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboModule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CboModule.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboModule.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboModule.Items.AddRange(New Object() {"DSP1600", "DSP6400"})
		Me.CboModule.Location = New System.Drawing.Point(48, 152)
		Me.CboModule.Name = "CboModule"
		Me.CboModule.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboModule.Size = New System.Drawing.Size(129, 22)
		Me.CboModule.TabIndex = 113
		'
		'CmdRunDSP
		'
		Me.CmdRunDSP.BackColor = System.Drawing.SystemColors.Control
		Me.CmdRunDSP.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmdRunDSP.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CmdRunDSP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CmdRunDSP.Location = New System.Drawing.Point(48, 40)
		Me.CmdRunDSP.Name = "CmdRunDSP"
		Me.CmdRunDSP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmdRunDSP.Size = New System.Drawing.Size(89, 25)
		Me.CmdRunDSP.TabIndex = 112
		Me.CmdRunDSP.Text = "Idle"
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtExponent, Me.CboApproxMethod, Me.TxtKd, Me.TxtKi, Me.TxtKp, Me.Label9, Me.Label8, Me.Label7, Me.Label6, Me.Label5})
		Me.Frame3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(472, 640)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(137, 225)
		Me.Frame3.TabIndex = 101
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "PID Controls"
		'
		'TxtExponent
		'
		Me.TxtExponent.AcceptsReturn = True
		Me.TxtExponent.AutoSize = False
		Me.TxtExponent.BackColor = System.Drawing.SystemColors.Window
		Me.TxtExponent.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtExponent.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtExponent.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtExponent.Location = New System.Drawing.Point(16, 184)
		Me.TxtExponent.MaxLength = 0
		Me.TxtExponent.Name = "TxtExponent"
		Me.TxtExponent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtExponent.Size = New System.Drawing.Size(97, 27)
		Me.TxtExponent.TabIndex = 111
		Me.TxtExponent.Text = "0"
		'
		'CboApproxMethod
		'
		Me.CboApproxMethod.BackColor = System.Drawing.SystemColors.Window
		Me.CboApproxMethod.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboApproxMethod.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboApproxMethod.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboApproxMethod.Items.AddRange(New Object() {"None", "Backward Differ. Xfrm", "Trapezoidal/Tustin Xfrm", "Rectangular"})
		Me.CboApproxMethod.Location = New System.Drawing.Point(16, 128)
		Me.CboApproxMethod.Name = "CboApproxMethod"
		Me.CboApproxMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboApproxMethod.Size = New System.Drawing.Size(105, 22)
		Me.CboApproxMethod.TabIndex = 108
		Me.CboApproxMethod.Text = "CboApproxMethod"
		'
		'TxtKd
		'
		Me.TxtKd.AcceptsReturn = True
		Me.TxtKd.AutoSize = False
		Me.TxtKd.BackColor = System.Drawing.SystemColors.Window
		Me.TxtKd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtKd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtKd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtKd.Location = New System.Drawing.Point(40, 88)
		Me.TxtKd.MaxLength = 0
		Me.TxtKd.Name = "TxtKd"
		Me.TxtKd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtKd.Size = New System.Drawing.Size(73, 21)
		Me.TxtKd.TabIndex = 106
		Me.TxtKd.Text = "0.00000"
		'
		'TxtKi
		'
		Me.TxtKi.AcceptsReturn = True
		Me.TxtKi.AutoSize = False
		Me.TxtKi.BackColor = System.Drawing.SystemColors.Window
		Me.TxtKi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtKi.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtKi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtKi.Location = New System.Drawing.Point(40, 56)
		Me.TxtKi.MaxLength = 0
		Me.TxtKi.Name = "TxtKi"
		Me.TxtKi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtKi.Size = New System.Drawing.Size(73, 21)
		Me.TxtKi.TabIndex = 104
		Me.TxtKi.Text = "0.00000"
		'
		'TxtKp
		'
		Me.TxtKp.AcceptsReturn = True
		Me.TxtKp.AutoSize = False
		Me.TxtKp.BackColor = System.Drawing.SystemColors.Window
		Me.TxtKp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtKp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtKp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtKp.Location = New System.Drawing.Point(40, 24)
		Me.TxtKp.MaxLength = 0
		Me.TxtKp.Name = "TxtKp"
		Me.TxtKp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtKp.Size = New System.Drawing.Size(73, 21)
		Me.TxtKp.TabIndex = 102
		Me.TxtKp.Text = "0.010000"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(16, 152)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(97, 25)
		Me.Label9.TabIndex = 110
		Me.Label9.Text = "Exponent N For recursive Term"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(16, 112)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(105, 17)
		Me.Label8.TabIndex = 109
		Me.Label8.Text = "Approximation Method"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(16, 88)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(17, 17)
		Me.Label7.TabIndex = 107
		Me.Label7.Text = "Kd"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(16, 56)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(17, 17)
		Me.Label6.TabIndex = 105
		Me.Label6.Text = "Ki"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(16, 24)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(17, 17)
		Me.Label5.TabIndex = 103
		Me.Label5.Text = "Kp"
		'
		'FraWaveformGenerationParameters
		'
		Me.FraWaveformGenerationParameters.BackColor = System.Drawing.SystemColors.Control
		Me.FraWaveformGenerationParameters.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtWaveGenUpdateRate, Me.TxtWaveGenPointsperBuffer, Me.TxtWaveGenCycle, Me.TxtWaveGenPhase, Me.TxtWaveGenDutyCycle, Me.TxtWaveGenFillFactor, Me.TxtWaveGenAmplitude, Me.CboWaveGenWaveform, Me.TxtWaveGenOffset, Me.LblWaveGenUpdateRate, Me.LblWaveGenPointsperBuffer, Me.LblWaveGenCycles, Me.LblWaveGenPhase, Me.LblWaveGenDutyCycle, Me.LblWaveGenFillFactor, Me.LblWaveGenWaveform, Me.LblWaveGenAmplitud, Me.LblWaveGenOffset, Me.TrkWaveGenOffset, Me.TrkWaveGenAmplitude})
		Me.FraWaveformGenerationParameters.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FraWaveformGenerationParameters.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FraWaveformGenerationParameters.Location = New System.Drawing.Point(472, 32)
		Me.FraWaveformGenerationParameters.Name = "FraWaveformGenerationParameters"
		Me.FraWaveformGenerationParameters.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FraWaveformGenerationParameters.Size = New System.Drawing.Size(273, 201)
		Me.FraWaveformGenerationParameters.TabIndex = 80
		Me.FraWaveformGenerationParameters.TabStop = False
		Me.FraWaveformGenerationParameters.Text = "Waveform Generation Parameters"
		'
		'TxtWaveGenUpdateRate
		'
		Me.TxtWaveGenUpdateRate.AcceptsReturn = True
		Me.TxtWaveGenUpdateRate.AutoSize = False
		Me.TxtWaveGenUpdateRate.BackColor = System.Drawing.SystemColors.Window
		Me.TxtWaveGenUpdateRate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtWaveGenUpdateRate.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtWaveGenUpdateRate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtWaveGenUpdateRate.Location = New System.Drawing.Point(80, 24)
		Me.TxtWaveGenUpdateRate.MaxLength = 0
		Me.TxtWaveGenUpdateRate.Name = "TxtWaveGenUpdateRate"
		Me.TxtWaveGenUpdateRate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtWaveGenUpdateRate.Size = New System.Drawing.Size(65, 19)
		Me.TxtWaveGenUpdateRate.TabIndex = 91
		Me.TxtWaveGenUpdateRate.Text = "5000"
		'
		'TxtWaveGenPointsperBuffer
		'
		Me.TxtWaveGenPointsperBuffer.AcceptsReturn = True
		Me.TxtWaveGenPointsperBuffer.AutoSize = False
		Me.TxtWaveGenPointsperBuffer.BackColor = System.Drawing.SystemColors.Window
		Me.TxtWaveGenPointsperBuffer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtWaveGenPointsperBuffer.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtWaveGenPointsperBuffer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtWaveGenPointsperBuffer.Location = New System.Drawing.Point(80, 48)
		Me.TxtWaveGenPointsperBuffer.MaxLength = 0
		Me.TxtWaveGenPointsperBuffer.Name = "TxtWaveGenPointsperBuffer"
		Me.TxtWaveGenPointsperBuffer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtWaveGenPointsperBuffer.Size = New System.Drawing.Size(65, 19)
		Me.TxtWaveGenPointsperBuffer.TabIndex = 90
		Me.TxtWaveGenPointsperBuffer.Text = "100"
		'
		'TxtWaveGenCycle
		'
		Me.TxtWaveGenCycle.AcceptsReturn = True
		Me.TxtWaveGenCycle.AutoSize = False
		Me.TxtWaveGenCycle.BackColor = System.Drawing.SystemColors.Window
		Me.TxtWaveGenCycle.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtWaveGenCycle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtWaveGenCycle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtWaveGenCycle.Location = New System.Drawing.Point(80, 72)
		Me.TxtWaveGenCycle.MaxLength = 0
		Me.TxtWaveGenCycle.Name = "TxtWaveGenCycle"
		Me.TxtWaveGenCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtWaveGenCycle.Size = New System.Drawing.Size(65, 19)
		Me.TxtWaveGenCycle.TabIndex = 89
		Me.TxtWaveGenCycle.Text = "1"
		'
		'TxtWaveGenPhase
		'
		Me.TxtWaveGenPhase.AcceptsReturn = True
		Me.TxtWaveGenPhase.AutoSize = False
		Me.TxtWaveGenPhase.BackColor = System.Drawing.SystemColors.Window
		Me.TxtWaveGenPhase.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtWaveGenPhase.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtWaveGenPhase.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtWaveGenPhase.Location = New System.Drawing.Point(80, 96)
		Me.TxtWaveGenPhase.MaxLength = 0
		Me.TxtWaveGenPhase.Name = "TxtWaveGenPhase"
		Me.TxtWaveGenPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtWaveGenPhase.Size = New System.Drawing.Size(65, 19)
		Me.TxtWaveGenPhase.TabIndex = 88
		Me.TxtWaveGenPhase.Text = "0"
		'
		'TxtWaveGenDutyCycle
		'
		Me.TxtWaveGenDutyCycle.AcceptsReturn = True
		Me.TxtWaveGenDutyCycle.AutoSize = False
		Me.TxtWaveGenDutyCycle.BackColor = System.Drawing.SystemColors.Window
		Me.TxtWaveGenDutyCycle.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtWaveGenDutyCycle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtWaveGenDutyCycle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtWaveGenDutyCycle.Location = New System.Drawing.Point(80, 120)
		Me.TxtWaveGenDutyCycle.MaxLength = 0
		Me.TxtWaveGenDutyCycle.Name = "TxtWaveGenDutyCycle"
		Me.TxtWaveGenDutyCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtWaveGenDutyCycle.Size = New System.Drawing.Size(65, 19)
		Me.TxtWaveGenDutyCycle.TabIndex = 87
		Me.TxtWaveGenDutyCycle.Text = "50"
		'
		'TxtWaveGenFillFactor
		'
		Me.TxtWaveGenFillFactor.AcceptsReturn = True
		Me.TxtWaveGenFillFactor.AutoSize = False
		Me.TxtWaveGenFillFactor.BackColor = System.Drawing.SystemColors.Window
		Me.TxtWaveGenFillFactor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtWaveGenFillFactor.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtWaveGenFillFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtWaveGenFillFactor.Location = New System.Drawing.Point(80, 144)
		Me.TxtWaveGenFillFactor.MaxLength = 0
		Me.TxtWaveGenFillFactor.Name = "TxtWaveGenFillFactor"
		Me.TxtWaveGenFillFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtWaveGenFillFactor.Size = New System.Drawing.Size(65, 19)
		Me.TxtWaveGenFillFactor.TabIndex = 86
		Me.TxtWaveGenFillFactor.Text = "1"
		'
		'TxtWaveGenAmplitude
		'
		Me.TxtWaveGenAmplitude.AcceptsReturn = True
		Me.TxtWaveGenAmplitude.AutoSize = False
		Me.TxtWaveGenAmplitude.BackColor = System.Drawing.SystemColors.Window
		Me.TxtWaveGenAmplitude.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtWaveGenAmplitude.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtWaveGenAmplitude.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtWaveGenAmplitude.Location = New System.Drawing.Point(152, 160)
		Me.TxtWaveGenAmplitude.MaxLength = 0
		Me.TxtWaveGenAmplitude.Name = "TxtWaveGenAmplitude"
		Me.TxtWaveGenAmplitude.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtWaveGenAmplitude.Size = New System.Drawing.Size(49, 19)
		Me.TxtWaveGenAmplitude.TabIndex = 85
		Me.TxtWaveGenAmplitude.Text = "50"
		'
		'CboWaveGenWaveform
		'
		Me.CboWaveGenWaveform.BackColor = System.Drawing.SystemColors.Window
		Me.CboWaveGenWaveform.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboWaveGenWaveform.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboWaveGenWaveform.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboWaveGenWaveform.Items.AddRange(New Object() {"Sine", "Square", "Triangle", "Sawtooth", "Exponent", "Sinc", "Impulse", "Noise"})
		Me.CboWaveGenWaveform.Location = New System.Drawing.Point(80, 168)
		Me.CboWaveGenWaveform.Name = "CboWaveGenWaveform"
		Me.CboWaveGenWaveform.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboWaveGenWaveform.Size = New System.Drawing.Size(65, 22)
		Me.CboWaveGenWaveform.TabIndex = 84
		Me.CboWaveGenWaveform.Text = "Sine"
		'
		'TxtWaveGenOffset
		'
		Me.TxtWaveGenOffset.AcceptsReturn = True
		Me.TxtWaveGenOffset.AutoSize = False
		Me.TxtWaveGenOffset.BackColor = System.Drawing.SystemColors.Window
		Me.TxtWaveGenOffset.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtWaveGenOffset.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtWaveGenOffset.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtWaveGenOffset.Location = New System.Drawing.Point(208, 160)
		Me.TxtWaveGenOffset.MaxLength = 0
		Me.TxtWaveGenOffset.Name = "TxtWaveGenOffset"
		Me.TxtWaveGenOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtWaveGenOffset.Size = New System.Drawing.Size(49, 19)
		Me.TxtWaveGenOffset.TabIndex = 83
		Me.TxtWaveGenOffset.Text = "0"
		'
		'ScrWaveGenAmplitude
		'
		Me.ScrWaveGenAmplitude.Cursor = System.Windows.Forms.Cursors.Default
		Me.ScrWaveGenAmplitude.LargeChange = 1
		Me.ScrWaveGenAmplitude.Location = New System.Drawing.Point(632, 640)
		Me.ScrWaveGenAmplitude.Name = "ScrWaveGenAmplitude"
		Me.ScrWaveGenAmplitude.Size = New System.Drawing.Size(17, 113)
		Me.ScrWaveGenAmplitude.TabIndex = 82
		Me.ScrWaveGenAmplitude.TabStop = True
		Me.ScrWaveGenAmplitude.Value = 50
		'
		'ScrWaveGenOffset
		'
		Me.ScrWaveGenOffset.Cursor = System.Windows.Forms.Cursors.Default
		Me.ScrWaveGenOffset.LargeChange = 1
		Me.ScrWaveGenOffset.Location = New System.Drawing.Point(688, 640)
		Me.ScrWaveGenOffset.Minimum = -100
		Me.ScrWaveGenOffset.Name = "ScrWaveGenOffset"
		Me.ScrWaveGenOffset.Size = New System.Drawing.Size(17, 113)
		Me.ScrWaveGenOffset.TabIndex = 81
		Me.ScrWaveGenOffset.TabStop = True
		'
		'LblWaveGenUpdateRate
		'
		Me.LblWaveGenUpdateRate.BackColor = System.Drawing.SystemColors.Control
		Me.LblWaveGenUpdateRate.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblWaveGenUpdateRate.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblWaveGenUpdateRate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblWaveGenUpdateRate.Location = New System.Drawing.Point(8, 24)
		Me.LblWaveGenUpdateRate.Name = "LblWaveGenUpdateRate"
		Me.LblWaveGenUpdateRate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblWaveGenUpdateRate.Size = New System.Drawing.Size(65, 17)
		Me.LblWaveGenUpdateRate.TabIndex = 100
		Me.LblWaveGenUpdateRate.Text = "Update Rate"
		Me.LblWaveGenUpdateRate.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LblWaveGenPointsperBuffer
		'
		Me.LblWaveGenPointsperBuffer.BackColor = System.Drawing.SystemColors.Control
		Me.LblWaveGenPointsperBuffer.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblWaveGenPointsperBuffer.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblWaveGenPointsperBuffer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblWaveGenPointsperBuffer.Location = New System.Drawing.Point(8, 48)
		Me.LblWaveGenPointsperBuffer.Name = "LblWaveGenPointsperBuffer"
		Me.LblWaveGenPointsperBuffer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblWaveGenPointsperBuffer.Size = New System.Drawing.Size(65, 17)
		Me.LblWaveGenPointsperBuffer.TabIndex = 99
		Me.LblWaveGenPointsperBuffer.Text = "Points/Buffer"
		Me.LblWaveGenPointsperBuffer.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LblWaveGenCycles
		'
		Me.LblWaveGenCycles.BackColor = System.Drawing.SystemColors.Control
		Me.LblWaveGenCycles.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblWaveGenCycles.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblWaveGenCycles.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblWaveGenCycles.Location = New System.Drawing.Point(8, 72)
		Me.LblWaveGenCycles.Name = "LblWaveGenCycles"
		Me.LblWaveGenCycles.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblWaveGenCycles.Size = New System.Drawing.Size(65, 17)
		Me.LblWaveGenCycles.TabIndex = 98
		Me.LblWaveGenCycles.Text = "Cycles"
		Me.LblWaveGenCycles.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LblWaveGenPhase
		'
		Me.LblWaveGenPhase.BackColor = System.Drawing.SystemColors.Control
		Me.LblWaveGenPhase.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblWaveGenPhase.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblWaveGenPhase.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblWaveGenPhase.Location = New System.Drawing.Point(8, 96)
		Me.LblWaveGenPhase.Name = "LblWaveGenPhase"
		Me.LblWaveGenPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblWaveGenPhase.Size = New System.Drawing.Size(65, 17)
		Me.LblWaveGenPhase.TabIndex = 97
		Me.LblWaveGenPhase.Text = "Phase"
		Me.LblWaveGenPhase.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LblWaveGenDutyCycle
		'
		Me.LblWaveGenDutyCycle.BackColor = System.Drawing.SystemColors.Control
		Me.LblWaveGenDutyCycle.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblWaveGenDutyCycle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblWaveGenDutyCycle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblWaveGenDutyCycle.Location = New System.Drawing.Point(16, 120)
		Me.LblWaveGenDutyCycle.Name = "LblWaveGenDutyCycle"
		Me.LblWaveGenDutyCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblWaveGenDutyCycle.Size = New System.Drawing.Size(57, 17)
		Me.LblWaveGenDutyCycle.TabIndex = 96
		Me.LblWaveGenDutyCycle.Text = "Duty Cycle"
		Me.LblWaveGenDutyCycle.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LblWaveGenFillFactor
		'
		Me.LblWaveGenFillFactor.BackColor = System.Drawing.SystemColors.Control
		Me.LblWaveGenFillFactor.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblWaveGenFillFactor.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblWaveGenFillFactor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblWaveGenFillFactor.Location = New System.Drawing.Point(8, 144)
		Me.LblWaveGenFillFactor.Name = "LblWaveGenFillFactor"
		Me.LblWaveGenFillFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblWaveGenFillFactor.Size = New System.Drawing.Size(65, 17)
		Me.LblWaveGenFillFactor.TabIndex = 95
		Me.LblWaveGenFillFactor.Text = "Fill Factor"
		Me.LblWaveGenFillFactor.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LblWaveGenWaveform
		'
		Me.LblWaveGenWaveform.BackColor = System.Drawing.SystemColors.Control
		Me.LblWaveGenWaveform.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblWaveGenWaveform.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblWaveGenWaveform.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblWaveGenWaveform.Location = New System.Drawing.Point(8, 168)
		Me.LblWaveGenWaveform.Name = "LblWaveGenWaveform"
		Me.LblWaveGenWaveform.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblWaveGenWaveform.Size = New System.Drawing.Size(65, 17)
		Me.LblWaveGenWaveform.TabIndex = 94
		Me.LblWaveGenWaveform.Text = "Waveform"
		Me.LblWaveGenWaveform.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LblWaveGenAmplitud
		'
		Me.LblWaveGenAmplitud.BackColor = System.Drawing.SystemColors.Control
		Me.LblWaveGenAmplitud.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblWaveGenAmplitud.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblWaveGenAmplitud.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblWaveGenAmplitud.Location = New System.Drawing.Point(152, 144)
		Me.LblWaveGenAmplitud.Name = "LblWaveGenAmplitud"
		Me.LblWaveGenAmplitud.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblWaveGenAmplitud.Size = New System.Drawing.Size(49, 17)
		Me.LblWaveGenAmplitud.TabIndex = 93
		Me.LblWaveGenAmplitud.Text = "Amplitude"
		Me.LblWaveGenAmplitud.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'LblWaveGenOffset
		'
		Me.LblWaveGenOffset.BackColor = System.Drawing.SystemColors.Control
		Me.LblWaveGenOffset.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblWaveGenOffset.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblWaveGenOffset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblWaveGenOffset.Location = New System.Drawing.Point(208, 144)
		Me.LblWaveGenOffset.Name = "LblWaveGenOffset"
		Me.LblWaveGenOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblWaveGenOffset.Size = New System.Drawing.Size(49, 17)
		Me.LblWaveGenOffset.TabIndex = 92
		Me.LblWaveGenOffset.Text = "Offset"
		Me.LblWaveGenOffset.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_TxtOutputChannel_2
		'
		Me._TxtOutputChannel_2.AcceptsReturn = True
		Me._TxtOutputChannel_2.AutoSize = False
		Me._TxtOutputChannel_2.BackColor = System.Drawing.SystemColors.Window
		Me._TxtOutputChannel_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TxtOutputChannel_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TxtOutputChannel_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtOutputChannel.SetIndex(Me._TxtOutputChannel_2, CType(2, Short))
		Me._TxtOutputChannel_2.Location = New System.Drawing.Point(280, 800)
		Me._TxtOutputChannel_2.MaxLength = 0
		Me._TxtOutputChannel_2.Name = "_TxtOutputChannel_2"
		Me._TxtOutputChannel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TxtOutputChannel_2.Size = New System.Drawing.Size(65, 25)
		Me._TxtOutputChannel_2.TabIndex = 78
		Me._TxtOutputChannel_2.Text = "0"
		'
		'TxtInputChannel
		'
		Me.TxtInputChannel.AcceptsReturn = True
		Me.TxtInputChannel.AutoSize = False
		Me.TxtInputChannel.BackColor = System.Drawing.SystemColors.Window
		Me.TxtInputChannel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtInputChannel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtInputChannel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtInputChannel.Location = New System.Drawing.Point(280, 704)
		Me.TxtInputChannel.MaxLength = 0
		Me.TxtInputChannel.Name = "TxtInputChannel"
		Me.TxtInputChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtInputChannel.Size = New System.Drawing.Size(65, 25)
		Me.TxtInputChannel.TabIndex = 75
		Me.TxtInputChannel.Text = "0"
		'
		'_TxtOutputChannel_0
		'
		Me._TxtOutputChannel_0.AcceptsReturn = True
		Me._TxtOutputChannel_0.AutoSize = False
		Me._TxtOutputChannel_0.BackColor = System.Drawing.SystemColors.Window
		Me._TxtOutputChannel_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TxtOutputChannel_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TxtOutputChannel_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtOutputChannel.SetIndex(Me._TxtOutputChannel_0, CType(0, Short))
		Me._TxtOutputChannel_0.Location = New System.Drawing.Point(280, 744)
		Me._TxtOutputChannel_0.MaxLength = 0
		Me._TxtOutputChannel_0.Name = "_TxtOutputChannel_0"
		Me._TxtOutputChannel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TxtOutputChannel_0.Size = New System.Drawing.Size(65, 25)
		Me._TxtOutputChannel_0.TabIndex = 74
		Me._TxtOutputChannel_0.Text = "0"
		'
		'_CboChannelNumber_0
		'
		Me._CboChannelNumber_0.BackColor = System.Drawing.SystemColors.Window
		Me._CboChannelNumber_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._CboChannelNumber_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._CboChannelNumber_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CboChannelNumber_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboChannelNumber.SetIndex(Me._CboChannelNumber_0, CType(0, Short))
		Me._CboChannelNumber_0.Location = New System.Drawing.Point(56, 440)
		Me._CboChannelNumber_0.Name = "_CboChannelNumber_0"
		Me._CboChannelNumber_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CboChannelNumber_0.Size = New System.Drawing.Size(121, 22)
		Me._CboChannelNumber_0.TabIndex = 73
		'
		'CboSingleGain
		'
		Me.CboSingleGain.BackColor = System.Drawing.SystemColors.Window
		Me.CboSingleGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboSingleGain.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboSingleGain.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboSingleGain.Location = New System.Drawing.Point(56, 400)
		Me.CboSingleGain.Name = "CboSingleGain"
		Me.CboSingleGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboSingleGain.Size = New System.Drawing.Size(121, 22)
		Me.CboSingleGain.TabIndex = 71
		Me.CboSingleGain.Text = "CboSingleGain"
		'
		'CboDiffGain
		'
		Me.CboDiffGain.BackColor = System.Drawing.SystemColors.Window
		Me.CboDiffGain.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboDiffGain.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboDiffGain.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboDiffGain.Location = New System.Drawing.Point(56, 352)
		Me.CboDiffGain.Name = "CboDiffGain"
		Me.CboDiffGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboDiffGain.Size = New System.Drawing.Size(121, 22)
		Me.CboDiffGain.TabIndex = 69
		Me.CboDiffGain.Text = "CboDiffGain"
		'
		'CboInputType
		'
		Me.CboInputType.BackColor = System.Drawing.SystemColors.Window
		Me.CboInputType.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboInputType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboInputType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboInputType.Location = New System.Drawing.Point(56, 304)
		Me.CboInputType.Name = "CboInputType"
		Me.CboInputType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboInputType.Size = New System.Drawing.Size(121, 22)
		Me.CboInputType.TabIndex = 67
		Me.CboInputType.Text = "CboInputType"
		'
		'FraErrorOut
		'
		Me.FraErrorOut.BackColor = System.Drawing.SystemColors.Control
		Me.FraErrorOut.Controls.AddRange(New System.Windows.Forms.Control() {Me.ChkErrorOutStatus, Me.TxtErrorOutCode, Me.TxtErrorOutSource, Me.lblErrorOutCode, Me.lblErrorOutSource})
		Me.FraErrorOut.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FraErrorOut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FraErrorOut.Location = New System.Drawing.Point(232, 856)
		Me.FraErrorOut.Name = "FraErrorOut"
		Me.FraErrorOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FraErrorOut.Size = New System.Drawing.Size(193, 97)
		Me.FraErrorOut.TabIndex = 61
		Me.FraErrorOut.TabStop = False
		Me.FraErrorOut.Text = "error out"
		'
		'ChkErrorOutStatus
		'
		Me.ChkErrorOutStatus.BackColor = System.Drawing.SystemColors.Control
		Me.ChkErrorOutStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChkErrorOutStatus.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ChkErrorOutStatus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkErrorOutStatus.Location = New System.Drawing.Point(8, 16)
		Me.ChkErrorOutStatus.Name = "ChkErrorOutStatus"
		Me.ChkErrorOutStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChkErrorOutStatus.Size = New System.Drawing.Size(57, 25)
		Me.ChkErrorOutStatus.TabIndex = 64
		Me.ChkErrorOutStatus.Text = "Status"
		'
		'TxtErrorOutCode
		'
		Me.TxtErrorOutCode.AcceptsReturn = True
		Me.TxtErrorOutCode.AutoSize = False
		Me.TxtErrorOutCode.BackColor = System.Drawing.SystemColors.Window
		Me.TxtErrorOutCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtErrorOutCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtErrorOutCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtErrorOutCode.Location = New System.Drawing.Point(72, 24)
		Me.TxtErrorOutCode.MaxLength = 0
		Me.TxtErrorOutCode.Name = "TxtErrorOutCode"
		Me.TxtErrorOutCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtErrorOutCode.Size = New System.Drawing.Size(113, 25)
		Me.TxtErrorOutCode.TabIndex = 63
		Me.TxtErrorOutCode.Text = "0"
		'
		'TxtErrorOutSource
		'
		Me.TxtErrorOutSource.AcceptsReturn = True
		Me.TxtErrorOutSource.AutoSize = False
		Me.TxtErrorOutSource.BackColor = System.Drawing.SystemColors.Window
		Me.TxtErrorOutSource.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtErrorOutSource.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtErrorOutSource.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtErrorOutSource.Location = New System.Drawing.Point(8, 56)
		Me.TxtErrorOutSource.MaxLength = 0
		Me.TxtErrorOutSource.Name = "TxtErrorOutSource"
		Me.TxtErrorOutSource.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtErrorOutSource.Size = New System.Drawing.Size(177, 33)
		Me.TxtErrorOutSource.TabIndex = 62
		Me.TxtErrorOutSource.Text = ""
		'
		'lblErrorOutCode
		'
		Me.lblErrorOutCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblErrorOutCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblErrorOutCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblErrorOutCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblErrorOutCode.Location = New System.Drawing.Point(72, 8)
		Me.lblErrorOutCode.Name = "lblErrorOutCode"
		Me.lblErrorOutCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblErrorOutCode.Size = New System.Drawing.Size(81, 17)
		Me.lblErrorOutCode.TabIndex = 66
		Me.lblErrorOutCode.Text = "code"
		'
		'lblErrorOutSource
		'
		Me.lblErrorOutSource.BackColor = System.Drawing.SystemColors.Control
		Me.lblErrorOutSource.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblErrorOutSource.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblErrorOutSource.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblErrorOutSource.Location = New System.Drawing.Point(8, 40)
		Me.lblErrorOutSource.Name = "lblErrorOutSource"
		Me.lblErrorOutSource.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblErrorOutSource.Size = New System.Drawing.Size(65, 17)
		Me.lblErrorOutSource.TabIndex = 65
		Me.lblErrorOutSource.Text = "Source"
		'
		'FraErrorIn
		'
		Me.FraErrorIn.BackColor = System.Drawing.SystemColors.Control
		Me.FraErrorIn.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtErrorInSource, Me.TxtErrorInCode, Me.ChkErrorInStatus, Me.lblErrorInSource, Me.lblErrorInCode})
		Me.FraErrorIn.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FraErrorIn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FraErrorIn.Location = New System.Drawing.Point(32, 856)
		Me.FraErrorIn.Name = "FraErrorIn"
		Me.FraErrorIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FraErrorIn.Size = New System.Drawing.Size(193, 97)
		Me.FraErrorIn.TabIndex = 55
		Me.FraErrorIn.TabStop = False
		Me.FraErrorIn.Text = "error in"
		'
		'txtErrorInSource
		'
		Me.txtErrorInSource.AcceptsReturn = True
		Me.txtErrorInSource.AutoSize = False
		Me.txtErrorInSource.BackColor = System.Drawing.SystemColors.Window
		Me.txtErrorInSource.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtErrorInSource.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtErrorInSource.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtErrorInSource.Location = New System.Drawing.Point(8, 56)
		Me.txtErrorInSource.MaxLength = 0
		Me.txtErrorInSource.Name = "txtErrorInSource"
		Me.txtErrorInSource.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtErrorInSource.Size = New System.Drawing.Size(177, 33)
		Me.txtErrorInSource.TabIndex = 59
		Me.txtErrorInSource.Text = ""
		'
		'TxtErrorInCode
		'
		Me.TxtErrorInCode.AcceptsReturn = True
		Me.TxtErrorInCode.AutoSize = False
		Me.TxtErrorInCode.BackColor = System.Drawing.SystemColors.Window
		Me.TxtErrorInCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtErrorInCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtErrorInCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtErrorInCode.Location = New System.Drawing.Point(72, 24)
		Me.TxtErrorInCode.MaxLength = 0
		Me.TxtErrorInCode.Name = "TxtErrorInCode"
		Me.TxtErrorInCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtErrorInCode.Size = New System.Drawing.Size(113, 25)
		Me.TxtErrorInCode.TabIndex = 58
		Me.TxtErrorInCode.Text = "0"
		'
		'ChkErrorInStatus
		'
		Me.ChkErrorInStatus.BackColor = System.Drawing.SystemColors.Control
		Me.ChkErrorInStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChkErrorInStatus.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ChkErrorInStatus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkErrorInStatus.Location = New System.Drawing.Point(8, 16)
		Me.ChkErrorInStatus.Name = "ChkErrorInStatus"
		Me.ChkErrorInStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChkErrorInStatus.Size = New System.Drawing.Size(57, 25)
		Me.ChkErrorInStatus.TabIndex = 57
		Me.ChkErrorInStatus.Text = "Status"
		'
		'lblErrorInSource
		'
		Me.lblErrorInSource.BackColor = System.Drawing.SystemColors.Control
		Me.lblErrorInSource.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblErrorInSource.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblErrorInSource.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblErrorInSource.Location = New System.Drawing.Point(8, 40)
		Me.lblErrorInSource.Name = "lblErrorInSource"
		Me.lblErrorInSource.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblErrorInSource.Size = New System.Drawing.Size(65, 17)
		Me.lblErrorInSource.TabIndex = 60
		Me.lblErrorInSource.Text = "Source"
		'
		'lblErrorInCode
		'
		Me.lblErrorInCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblErrorInCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblErrorInCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblErrorInCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblErrorInCode.Location = New System.Drawing.Point(72, 8)
		Me.lblErrorInCode.Name = "lblErrorInCode"
		Me.lblErrorInCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblErrorInCode.Size = New System.Drawing.Size(81, 17)
		Me.lblErrorInCode.TabIndex = 56
		Me.lblErrorInCode.Text = "code"
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Combo3, Me.Combo2, Me.Combo1, Me._label1_32, Me._label1_31, Me._label1_30})
		Me.Frame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(32, 648)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(145, 145)
		Me.Frame2.TabIndex = 48
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Board Config"
		'
		'Combo3
		'
		Me.Combo3.BackColor = System.Drawing.SystemColors.Window
		Me.Combo3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Combo3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Combo3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.Items.AddRange(New Object() {"DSP1600", "DSP6400"})
		Me.Combo3.Location = New System.Drawing.Point(8, 112)
		Me.Combo3.Name = "Combo3"
		Me.Combo3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Combo3.Size = New System.Drawing.Size(129, 22)
		Me.Combo3.TabIndex = 53
		'
		'Combo2
		'
		Me.Combo2.BackColor = System.Drawing.SystemColors.Window
		Me.Combo2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Combo2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Combo2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.Location = New System.Drawing.Point(8, 72)
		Me.Combo2.Name = "Combo2"
		Me.Combo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Combo2.Size = New System.Drawing.Size(129, 22)
		Me.Combo2.TabIndex = 52
		'
		'Combo1
		'
		Me.Combo1.BackColor = System.Drawing.SystemColors.Window
		Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Combo1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.Location = New System.Drawing.Point(8, 32)
		Me.Combo1.Name = "Combo1"
		Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Combo1.Size = New System.Drawing.Size(129, 22)
		Me.Combo1.TabIndex = 49
		'
		'_label1_32
		'
		Me._label1_32.BackColor = System.Drawing.SystemColors.Control
		Me._label1_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_32.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_32, CType(32, Short))
		Me._label1_32.Location = New System.Drawing.Point(8, 96)
		Me._label1_32.Name = "_label1_32"
		Me._label1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_32.Size = New System.Drawing.Size(129, 17)
		Me._label1_32.TabIndex = 54
		Me._label1_32.Text = "Daughter Module"
		Me._label1_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_label1_31
		'
		Me._label1_31.BackColor = System.Drawing.SystemColors.Control
		Me._label1_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_31, CType(31, Short))
		Me._label1_31.Location = New System.Drawing.Point(8, 56)
		Me._label1_31.Name = "_label1_31"
		Me._label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_31.Size = New System.Drawing.Size(129, 17)
		Me._label1_31.TabIndex = 51
		Me._label1_31.Text = "DSP Clock Speed (MHz)"
		Me._label1_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_label1_30
		'
		Me._label1_30.BackColor = System.Drawing.SystemColors.Control
		Me._label1_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_30, CType(30, Short))
		Me._label1_30.Location = New System.Drawing.Point(8, 16)
		Me._label1_30.Name = "_label1_30"
		Me._label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_30.Size = New System.Drawing.Size(129, 17)
		Me._label1_30.TabIndex = 50
		Me._label1_30.Text = "Board"
		Me._label1_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'CboResetMode
		'
		Me.CboResetMode.BackColor = System.Drawing.SystemColors.Window
		Me.CboResetMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboResetMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CboResetMode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboResetMode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboResetMode.Items.AddRange(New Object() {"DSP1600", "DSP6400"})
		Me.CboResetMode.Location = New System.Drawing.Point(48, 616)
		Me.CboResetMode.Name = "CboResetMode"
		Me.CboResetMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboResetMode.Size = New System.Drawing.Size(129, 22)
		Me.CboResetMode.TabIndex = 46
		'
		'CboCoffOptions
		'
		Me.CboCoffOptions.BackColor = System.Drawing.SystemColors.Window
		Me.CboCoffOptions.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboCoffOptions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CboCoffOptions.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboCoffOptions.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboCoffOptions.Items.AddRange(New Object() {"DSP1600", "DSP6400"})
		Me.CboCoffOptions.Location = New System.Drawing.Point(48, 568)
		Me.CboCoffOptions.Name = "CboCoffOptions"
		Me.CboCoffOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboCoffOptions.Size = New System.Drawing.Size(129, 22)
		Me.CboCoffOptions.TabIndex = 44
		'
		'CboRWMode
		'
		Me.CboRWMode.BackColor = System.Drawing.SystemColors.Window
		Me.CboRWMode.Cursor = System.Windows.Forms.Cursors.Default
		Me.CboRWMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CboRWMode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CboRWMode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboRWMode.Items.AddRange(New Object() {"DSP1600", "DSP6400"})
		Me.CboRWMode.Location = New System.Drawing.Point(48, 520)
		Me.CboRWMode.Name = "CboRWMode"
		Me.CboRWMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CboRWMode.Size = New System.Drawing.Size(129, 22)
		Me.CboRWMode.TabIndex = 42
		'
		'_Frame1_7
		'
		Me._Frame1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_7.Controls.AddRange(New System.Windows.Forms.Control() {Me._DigitalIOCboIn_0, Me._DigitalIOCboOut_0, Me._label1_22, Me._label1_21})
		Me._Frame1_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_7, CType(7, Short))
		Me._Frame1_7.Location = New System.Drawing.Point(232, 592)
		Me._Frame1_7.Name = "_Frame1_7"
		Me._Frame1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_7.Size = New System.Drawing.Size(169, 81)
		Me._Frame1_7.TabIndex = 36
		Me._Frame1_7.TabStop = False
		Me._Frame1_7.Text = "Digital IO"
		'
		'_DigitalIOCboIn_0
		'
		Me._DigitalIOCboIn_0.BackColor = System.Drawing.SystemColors.Window
		Me._DigitalIOCboIn_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._DigitalIOCboIn_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DigitalIOCboIn_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._DigitalIOCboIn_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DigitalIOCboIn.SetIndex(Me._DigitalIOCboIn_0, CType(0, Short))
		Me._DigitalIOCboIn_0.Items.AddRange(New Object() {"CLKX", "DX", "FSX", "CLKR", "DR", "FSR", "XF0", "XF1"})
		Me._DigitalIOCboIn_0.Location = New System.Drawing.Point(88, 24)
		Me._DigitalIOCboIn_0.Name = "_DigitalIOCboIn_0"
		Me._DigitalIOCboIn_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DigitalIOCboIn_0.Size = New System.Drawing.Size(73, 22)
		Me._DigitalIOCboIn_0.TabIndex = 38
		'
		'_DigitalIOCboOut_0
		'
		Me._DigitalIOCboOut_0.BackColor = System.Drawing.SystemColors.Window
		Me._DigitalIOCboOut_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._DigitalIOCboOut_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._DigitalIOCboOut_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._DigitalIOCboOut_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DigitalIOCboOut.SetIndex(Me._DigitalIOCboOut_0, CType(0, Short))
		Me._DigitalIOCboOut_0.Items.AddRange(New Object() {"CLKX", "DX", "FSX", "CLKR", "DR", "FSR", "XF0", "XF1"})
		Me._DigitalIOCboOut_0.Location = New System.Drawing.Point(88, 48)
		Me._DigitalIOCboOut_0.Name = "_DigitalIOCboOut_0"
		Me._DigitalIOCboOut_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._DigitalIOCboOut_0.Size = New System.Drawing.Size(73, 22)
		Me._DigitalIOCboOut_0.TabIndex = 37
		'
		'_label1_22
		'
		Me._label1_22.BackColor = System.Drawing.SystemColors.Control
		Me._label1_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_22, CType(22, Short))
		Me._label1_22.Location = New System.Drawing.Point(8, 24)
		Me._label1_22.Name = "_label1_22"
		Me._label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_22.Size = New System.Drawing.Size(73, 17)
		Me._label1_22.TabIndex = 40
		Me._label1_22.Text = "Digital Input"
		Me._label1_22.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_21
		'
		Me._label1_21.BackColor = System.Drawing.SystemColors.Control
		Me._label1_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_21, CType(21, Short))
		Me._label1_21.Location = New System.Drawing.Point(8, 48)
		Me._label1_21.Name = "_label1_21"
		Me._label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_21.Size = New System.Drawing.Size(73, 17)
		Me._label1_21.TabIndex = 39
		Me._label1_21.Text = "Digital Output"
		Me._label1_21.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Frame1_6
		'
		Me._Frame1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_6.Controls.AddRange(New System.Windows.Forms.Control() {Me._PictGraph_0})
		Me._Frame1_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_6, CType(6, Short))
		Me._Frame1_6.Location = New System.Drawing.Point(472, 392)
		Me._Frame1_6.Name = "_Frame1_6"
		Me._Frame1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_6.Size = New System.Drawing.Size(257, 233)
		Me._Frame1_6.TabIndex = 34
		Me._Frame1_6.TabStop = False
		Me._Frame1_6.Text = "Graph"
		'
		'_PictGraph_0
		'
		Me._PictGraph_0.BackColor = System.Drawing.SystemColors.Control
		Me._PictGraph_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._PictGraph_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._PictGraph_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PictGraph_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictGraph.SetIndex(Me._PictGraph_0, CType(0, Short))
		Me._PictGraph_0.Location = New System.Drawing.Point(8, 24)
		Me._PictGraph_0.Name = "_PictGraph_0"
		Me._PictGraph_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PictGraph_0.Size = New System.Drawing.Size(241, 201)
		Me._PictGraph_0.TabIndex = 35
		Me._PictGraph_0.TabStop = False
		'
		'_Frame1_5
		'
		Me._Frame1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_5.Controls.AddRange(New System.Windows.Forms.Control() {Me._InputChannelCmdAdd8_0, Me._InputChannelCmdClear_0, Me._InputChannelCmdRemove_0, Me._InputChannelCmdAdd_0, Me._InputChannelListChannels_0, Me._InputChannelTxtChannel_0})
		Me._Frame1_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_5, CType(5, Short))
		Me._Frame1_5.Location = New System.Drawing.Point(232, 416)
		Me._Frame1_5.Name = "_Frame1_5"
		Me._Frame1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_5.Size = New System.Drawing.Size(89, 153)
		Me._Frame1_5.TabIndex = 28
		Me._Frame1_5.TabStop = False
		Me._Frame1_5.Text = "Input Channels"
		'
		'_InputChannelCmdAdd8_0
		'
		Me._InputChannelCmdAdd8_0.BackColor = System.Drawing.SystemColors.Control
		Me._InputChannelCmdAdd8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._InputChannelCmdAdd8_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputChannelCmdAdd8_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputChannelCmdAdd8.SetIndex(Me._InputChannelCmdAdd8_0, CType(0, Short))
		Me._InputChannelCmdAdd8_0.Location = New System.Drawing.Point(8, 56)
		Me._InputChannelCmdAdd8_0.Name = "_InputChannelCmdAdd8_0"
		Me._InputChannelCmdAdd8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputChannelCmdAdd8_0.Size = New System.Drawing.Size(73, 17)
		Me._InputChannelCmdAdd8_0.TabIndex = 41
		Me._InputChannelCmdAdd8_0.Text = "Add 8"
		'
		'_InputChannelCmdClear_0
		'
		Me._InputChannelCmdClear_0.BackColor = System.Drawing.SystemColors.Control
		Me._InputChannelCmdClear_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._InputChannelCmdClear_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputChannelCmdClear_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputChannelCmdClear.SetIndex(Me._InputChannelCmdClear_0, CType(0, Short))
		Me._InputChannelCmdClear_0.Location = New System.Drawing.Point(8, 88)
		Me._InputChannelCmdClear_0.Name = "_InputChannelCmdClear_0"
		Me._InputChannelCmdClear_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputChannelCmdClear_0.Size = New System.Drawing.Size(73, 17)
		Me._InputChannelCmdClear_0.TabIndex = 33
		Me._InputChannelCmdClear_0.Text = "Clear"
		'
		'_InputChannelCmdRemove_0
		'
		Me._InputChannelCmdRemove_0.BackColor = System.Drawing.SystemColors.Control
		Me._InputChannelCmdRemove_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._InputChannelCmdRemove_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputChannelCmdRemove_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputChannelCmdRemove.SetIndex(Me._InputChannelCmdRemove_0, CType(0, Short))
		Me._InputChannelCmdRemove_0.Location = New System.Drawing.Point(8, 72)
		Me._InputChannelCmdRemove_0.Name = "_InputChannelCmdRemove_0"
		Me._InputChannelCmdRemove_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputChannelCmdRemove_0.Size = New System.Drawing.Size(73, 17)
		Me._InputChannelCmdRemove_0.TabIndex = 32
		Me._InputChannelCmdRemove_0.Text = "Remove"
		'
		'_InputChannelCmdAdd_0
		'
		Me._InputChannelCmdAdd_0.BackColor = System.Drawing.SystemColors.Control
		Me._InputChannelCmdAdd_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._InputChannelCmdAdd_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputChannelCmdAdd_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputChannelCmdAdd.SetIndex(Me._InputChannelCmdAdd_0, CType(0, Short))
		Me._InputChannelCmdAdd_0.Location = New System.Drawing.Point(8, 40)
		Me._InputChannelCmdAdd_0.Name = "_InputChannelCmdAdd_0"
		Me._InputChannelCmdAdd_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputChannelCmdAdd_0.Size = New System.Drawing.Size(73, 17)
		Me._InputChannelCmdAdd_0.TabIndex = 31
		Me._InputChannelCmdAdd_0.Text = "Add"
		'
		'_InputChannelListChannels_0
		'
		Me._InputChannelListChannels_0.BackColor = System.Drawing.SystemColors.Window
		Me._InputChannelListChannels_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._InputChannelListChannels_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputChannelListChannels_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputChannelListChannels.SetIndex(Me._InputChannelListChannels_0, CType(0, Short))
		Me._InputChannelListChannels_0.ItemHeight = 14
		Me._InputChannelListChannels_0.Location = New System.Drawing.Point(8, 104)
		Me._InputChannelListChannels_0.Name = "_InputChannelListChannels_0"
		Me._InputChannelListChannels_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputChannelListChannels_0.Size = New System.Drawing.Size(73, 32)
		Me._InputChannelListChannels_0.TabIndex = 30
		'
		'_InputChannelTxtChannel_0
		'
		Me._InputChannelTxtChannel_0.AcceptsReturn = True
		Me._InputChannelTxtChannel_0.AutoSize = False
		Me._InputChannelTxtChannel_0.BackColor = System.Drawing.SystemColors.Window
		Me._InputChannelTxtChannel_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._InputChannelTxtChannel_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputChannelTxtChannel_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputChannelTxtChannel.SetIndex(Me._InputChannelTxtChannel_0, CType(0, Short))
		Me._InputChannelTxtChannel_0.Location = New System.Drawing.Point(8, 16)
		Me._InputChannelTxtChannel_0.MaxLength = 0
		Me._InputChannelTxtChannel_0.Name = "_InputChannelTxtChannel_0"
		Me._InputChannelTxtChannel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputChannelTxtChannel_0.Size = New System.Drawing.Size(73, 19)
		Me._InputChannelTxtChannel_0.TabIndex = 29
		Me._InputChannelTxtChannel_0.Text = "0"
		'
		'_Frame1_4
		'
		Me._Frame1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_4.Controls.AddRange(New System.Windows.Forms.Control() {Me._InputAnalysisTxtMagnitude_0, Me._label1_20, Me._label1_19, Me._label1_18, Me._InputAnalysisLblPkPk_0, Me._InputAnalysisLblOffset_0})
		Me._Frame1_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_4, CType(4, Short))
		Me._Frame1_4.Location = New System.Drawing.Point(232, 248)
		Me._Frame1_4.Name = "_Frame1_4"
		Me._Frame1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_4.Size = New System.Drawing.Size(169, 153)
		Me._Frame1_4.TabIndex = 21
		Me._Frame1_4.TabStop = False
		Me._Frame1_4.Text = "Input Analysis"
		'
		'_InputAnalysisTxtMagnitude_0
		'
		Me._InputAnalysisTxtMagnitude_0.AcceptsReturn = True
		Me._InputAnalysisTxtMagnitude_0.AutoSize = False
		Me._InputAnalysisTxtMagnitude_0.BackColor = System.Drawing.SystemColors.Window
		Me._InputAnalysisTxtMagnitude_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._InputAnalysisTxtMagnitude_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputAnalysisTxtMagnitude_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputAnalysisTxtMagnitude.SetIndex(Me._InputAnalysisTxtMagnitude_0, CType(0, Short))
		Me._InputAnalysisTxtMagnitude_0.Location = New System.Drawing.Point(80, 32)
		Me._InputAnalysisTxtMagnitude_0.MaxLength = 0
		Me._InputAnalysisTxtMagnitude_0.Name = "_InputAnalysisTxtMagnitude_0"
		Me._InputAnalysisTxtMagnitude_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputAnalysisTxtMagnitude_0.Size = New System.Drawing.Size(73, 19)
		Me._InputAnalysisTxtMagnitude_0.TabIndex = 22
		Me._InputAnalysisTxtMagnitude_0.Text = "6"
		'
		'_label1_20
		'
		Me._label1_20.BackColor = System.Drawing.SystemColors.Control
		Me._label1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_20, CType(20, Short))
		Me._label1_20.Location = New System.Drawing.Point(8, 112)
		Me._label1_20.Name = "_label1_20"
		Me._label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_20.Size = New System.Drawing.Size(65, 33)
		Me._label1_20.TabIndex = 27
		Me._label1_20.Text = "Measured Offset"
		Me._label1_20.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_19
		'
		Me._label1_19.BackColor = System.Drawing.SystemColors.Control
		Me._label1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_19, CType(19, Short))
		Me._label1_19.Location = New System.Drawing.Point(8, 64)
		Me._label1_19.Name = "_label1_19"
		Me._label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_19.Size = New System.Drawing.Size(65, 41)
		Me._label1_19.TabIndex = 26
		Me._label1_19.Text = "Measured pk-pk Magnitude"
		Me._label1_19.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_18
		'
		Me._label1_18.BackColor = System.Drawing.SystemColors.Control
		Me._label1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_18, CType(18, Short))
		Me._label1_18.Location = New System.Drawing.Point(8, 24)
		Me._label1_18.Name = "_label1_18"
		Me._label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_18.Size = New System.Drawing.Size(65, 33)
		Me._label1_18.TabIndex = 25
		Me._label1_18.Text = "Test Magnitude"
		Me._label1_18.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_InputAnalysisLblPkPk_0
		'
		Me._InputAnalysisLblPkPk_0.BackColor = System.Drawing.SystemColors.Control
		Me._InputAnalysisLblPkPk_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._InputAnalysisLblPkPk_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._InputAnalysisLblPkPk_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputAnalysisLblPkPk_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputAnalysisLblPkPk.SetIndex(Me._InputAnalysisLblPkPk_0, CType(0, Short))
		Me._InputAnalysisLblPkPk_0.Location = New System.Drawing.Point(80, 80)
		Me._InputAnalysisLblPkPk_0.Name = "_InputAnalysisLblPkPk_0"
		Me._InputAnalysisLblPkPk_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputAnalysisLblPkPk_0.Size = New System.Drawing.Size(73, 17)
		Me._InputAnalysisLblPkPk_0.TabIndex = 24
		Me._InputAnalysisLblPkPk_0.Text = "0"
		Me._InputAnalysisLblPkPk_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_InputAnalysisLblOffset_0
		'
		Me._InputAnalysisLblOffset_0.BackColor = System.Drawing.SystemColors.Control
		Me._InputAnalysisLblOffset_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._InputAnalysisLblOffset_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._InputAnalysisLblOffset_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputAnalysisLblOffset_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputAnalysisLblOffset.SetIndex(Me._InputAnalysisLblOffset_0, CType(0, Short))
		Me._InputAnalysisLblOffset_0.Location = New System.Drawing.Point(80, 120)
		Me._InputAnalysisLblOffset_0.Name = "_InputAnalysisLblOffset_0"
		Me._InputAnalysisLblOffset_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputAnalysisLblOffset_0.Size = New System.Drawing.Size(73, 17)
		Me._InputAnalysisLblOffset_0.TabIndex = 23
		Me._InputAnalysisLblOffset_0.Text = "0"
		Me._InputAnalysisLblOffset_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Frame1_2
		'
		Me._Frame1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_2.Controls.AddRange(New System.Windows.Forms.Control() {Me._InputTxtChannel_0, Me._InputTxtNumberOfSamples_0, Me._Frame1_0, Me._label1_13, Me._label1_12})
		Me._Frame1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_2, CType(2, Short))
		Me._Frame1_2.Location = New System.Drawing.Point(232, 24)
		Me._Frame1_2.Name = "_Frame1_2"
		Me._Frame1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_2.Size = New System.Drawing.Size(169, 209)
		Me._Frame1_2.TabIndex = 0
		Me._Frame1_2.TabStop = False
		Me._Frame1_2.Text = "Input Parameters"
		'
		'_InputTxtChannel_0
		'
		Me._InputTxtChannel_0.AcceptsReturn = True
		Me._InputTxtChannel_0.AutoSize = False
		Me._InputTxtChannel_0.BackColor = System.Drawing.SystemColors.Window
		Me._InputTxtChannel_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._InputTxtChannel_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputTxtChannel_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputTxtChannel.SetIndex(Me._InputTxtChannel_0, CType(0, Short))
		Me._InputTxtChannel_0.Location = New System.Drawing.Point(80, 72)
		Me._InputTxtChannel_0.MaxLength = 0
		Me._InputTxtChannel_0.Name = "_InputTxtChannel_0"
		Me._InputTxtChannel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputTxtChannel_0.Size = New System.Drawing.Size(73, 19)
		Me._InputTxtChannel_0.TabIndex = 10
		Me._InputTxtChannel_0.Text = "0"
		'
		'_InputTxtNumberOfSamples_0
		'
		Me._InputTxtNumberOfSamples_0.AcceptsReturn = True
		Me._InputTxtNumberOfSamples_0.AutoSize = False
		Me._InputTxtNumberOfSamples_0.BackColor = System.Drawing.SystemColors.Window
		Me._InputTxtNumberOfSamples_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._InputTxtNumberOfSamples_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._InputTxtNumberOfSamples_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputTxtNumberOfSamples.SetIndex(Me._InputTxtNumberOfSamples_0, CType(0, Short))
		Me._InputTxtNumberOfSamples_0.Location = New System.Drawing.Point(80, 32)
		Me._InputTxtNumberOfSamples_0.MaxLength = 0
		Me._InputTxtNumberOfSamples_0.Name = "_InputTxtNumberOfSamples_0"
		Me._InputTxtNumberOfSamples_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._InputTxtNumberOfSamples_0.Size = New System.Drawing.Size(73, 19)
		Me._InputTxtNumberOfSamples_0.TabIndex = 8
		Me._InputTxtNumberOfSamples_0.Text = "200"
		'
		'_Frame1_0
		'
		Me._Frame1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_0.Controls.AddRange(New System.Windows.Forms.Control() {Me._TrigCboSlope_0, Me._TrigTxtHysteresis_0, Me._TrigTxtLevel_0, Me._label1_2, Me._label1_1, Me._label1_0})
		Me._Frame1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_0, CType(0, Short))
		Me._Frame1_0.Location = New System.Drawing.Point(8, 104)
		Me._Frame1_0.Name = "_Frame1_0"
		Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_0.Size = New System.Drawing.Size(153, 97)
		Me._Frame1_0.TabIndex = 1
		Me._Frame1_0.TabStop = False
		Me._Frame1_0.Text = "Trigger Conditions"
		'
		'_TrigCboSlope_0
		'
		Me._TrigCboSlope_0.BackColor = System.Drawing.SystemColors.Window
		Me._TrigCboSlope_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._TrigCboSlope_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._TrigCboSlope_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TrigCboSlope_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TrigCboSlope.SetIndex(Me._TrigCboSlope_0, CType(0, Short))
		Me._TrigCboSlope_0.Items.AddRange(New Object() {"Free Run", "Positive", "Negative"})
		Me._TrigCboSlope_0.Location = New System.Drawing.Point(72, 48)
		Me._TrigCboSlope_0.Name = "_TrigCboSlope_0"
		Me._TrigCboSlope_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TrigCboSlope_0.Size = New System.Drawing.Size(73, 22)
		Me._TrigCboSlope_0.TabIndex = 4
		'
		'_TrigTxtHysteresis_0
		'
		Me._TrigTxtHysteresis_0.AcceptsReturn = True
		Me._TrigTxtHysteresis_0.AutoSize = False
		Me._TrigTxtHysteresis_0.BackColor = System.Drawing.SystemColors.Window
		Me._TrigTxtHysteresis_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TrigTxtHysteresis_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TrigTxtHysteresis_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TrigTxtHysteresis.SetIndex(Me._TrigTxtHysteresis_0, CType(0, Short))
		Me._TrigTxtHysteresis_0.Location = New System.Drawing.Point(72, 72)
		Me._TrigTxtHysteresis_0.MaxLength = 0
		Me._TrigTxtHysteresis_0.Name = "_TrigTxtHysteresis_0"
		Me._TrigTxtHysteresis_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TrigTxtHysteresis_0.Size = New System.Drawing.Size(73, 19)
		Me._TrigTxtHysteresis_0.TabIndex = 3
		Me._TrigTxtHysteresis_0.Text = "0"
		'
		'_TrigTxtLevel_0
		'
		Me._TrigTxtLevel_0.AcceptsReturn = True
		Me._TrigTxtLevel_0.AutoSize = False
		Me._TrigTxtLevel_0.BackColor = System.Drawing.SystemColors.Window
		Me._TrigTxtLevel_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TrigTxtLevel_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TrigTxtLevel_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TrigTxtLevel.SetIndex(Me._TrigTxtLevel_0, CType(0, Short))
		Me._TrigTxtLevel_0.Location = New System.Drawing.Point(72, 24)
		Me._TrigTxtLevel_0.MaxLength = 0
		Me._TrigTxtLevel_0.Name = "_TrigTxtLevel_0"
		Me._TrigTxtLevel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TrigTxtLevel_0.Size = New System.Drawing.Size(73, 19)
		Me._TrigTxtLevel_0.TabIndex = 2
		Me._TrigTxtLevel_0.Text = "0"
		'
		'_label1_2
		'
		Me._label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_2, CType(2, Short))
		Me._label1_2.Location = New System.Drawing.Point(8, 72)
		Me._label1_2.Name = "_label1_2"
		Me._label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_2.Size = New System.Drawing.Size(57, 17)
		Me._label1_2.TabIndex = 7
		Me._label1_2.Text = "Hysteresis"
		Me._label1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_1
		'
		Me._label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_1, CType(1, Short))
		Me._label1_1.Location = New System.Drawing.Point(8, 48)
		Me._label1_1.Name = "_label1_1"
		Me._label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_1.Size = New System.Drawing.Size(57, 17)
		Me._label1_1.TabIndex = 6
		Me._label1_1.Text = "Slope"
		Me._label1_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_0
		'
		Me._label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_0, CType(0, Short))
		Me._label1_0.Location = New System.Drawing.Point(8, 24)
		Me._label1_0.Name = "_label1_0"
		Me._label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_0.Size = New System.Drawing.Size(57, 17)
		Me._label1_0.TabIndex = 5
		Me._label1_0.Text = "TrigLevel"
		Me._label1_0.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_13
		'
		Me._label1_13.BackColor = System.Drawing.SystemColors.Control
		Me._label1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_13, CType(13, Short))
		Me._label1_13.Location = New System.Drawing.Point(8, 56)
		Me._label1_13.Name = "_label1_13"
		Me._label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_13.Size = New System.Drawing.Size(65, 41)
		Me._label1_13.TabIndex = 11
		Me._label1_13.Text = "Input Channel Number"
		Me._label1_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_12
		'
		Me._label1_12.BackColor = System.Drawing.SystemColors.Control
		Me._label1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_12, CType(12, Short))
		Me._label1_12.Location = New System.Drawing.Point(8, 24)
		Me._label1_12.Name = "_label1_12"
		Me._label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_12.Size = New System.Drawing.Size(65, 25)
		Me._label1_12.TabIndex = 9
		Me._label1_12.Text = "Number Of Samples"
		Me._label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Frame1_3
		'
		Me._Frame1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_3.Controls.AddRange(New System.Windows.Forms.Control() {Me._CboSelection_0, Me._TxtVppRange_0, Me._TxtADCResolution_0, Me._TxtDisplaySamplesPerChannel_0, Me._label1_17, Me._label1_16, Me._label1_15, Me._label1_14})
		Me._Frame1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_3, CType(3, Short))
		Me._Frame1_3.Location = New System.Drawing.Point(472, 248)
		Me._Frame1_3.Name = "_Frame1_3"
		Me._Frame1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_3.Size = New System.Drawing.Size(257, 137)
		Me._Frame1_3.TabIndex = 12
		Me._Frame1_3.TabStop = False
		Me._Frame1_3.Text = "Other"
		'
		'_CboSelection_0
		'
		Me._CboSelection_0.BackColor = System.Drawing.SystemColors.Window
		Me._CboSelection_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._CboSelection_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._CboSelection_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CboSelection_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CboSelection.SetIndex(Me._CboSelection_0, CType(0, Short))
		Me._CboSelection_0.Items.AddRange(New Object() {"Gain&Offset", "Gain", "Offset"})
		Me._CboSelection_0.Location = New System.Drawing.Point(104, 56)
		Me._CboSelection_0.Name = "_CboSelection_0"
		Me._CboSelection_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CboSelection_0.Size = New System.Drawing.Size(73, 22)
		Me._CboSelection_0.TabIndex = 19
		'
		'_TxtVppRange_0
		'
		Me._TxtVppRange_0.AcceptsReturn = True
		Me._TxtVppRange_0.AutoSize = False
		Me._TxtVppRange_0.BackColor = System.Drawing.SystemColors.Window
		Me._TxtVppRange_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TxtVppRange_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TxtVppRange_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtVppRange.SetIndex(Me._TxtVppRange_0, CType(0, Short))
		Me._TxtVppRange_0.Location = New System.Drawing.Point(104, 104)
		Me._TxtVppRange_0.MaxLength = 0
		Me._TxtVppRange_0.Name = "_TxtVppRange_0"
		Me._TxtVppRange_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TxtVppRange_0.Size = New System.Drawing.Size(73, 19)
		Me._TxtVppRange_0.TabIndex = 18
		Me._TxtVppRange_0.Text = "20"
		'
		'_TxtADCResolution_0
		'
		Me._TxtADCResolution_0.AcceptsReturn = True
		Me._TxtADCResolution_0.AutoSize = False
		Me._TxtADCResolution_0.BackColor = System.Drawing.SystemColors.Window
		Me._TxtADCResolution_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TxtADCResolution_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TxtADCResolution_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtADCResolution.SetIndex(Me._TxtADCResolution_0, CType(0, Short))
		Me._TxtADCResolution_0.Location = New System.Drawing.Point(104, 80)
		Me._TxtADCResolution_0.MaxLength = 0
		Me._TxtADCResolution_0.Name = "_TxtADCResolution_0"
		Me._TxtADCResolution_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TxtADCResolution_0.Size = New System.Drawing.Size(73, 19)
		Me._TxtADCResolution_0.TabIndex = 16
		Me._TxtADCResolution_0.Text = "16"
		'
		'_TxtDisplaySamplesPerChannel_0
		'
		Me._TxtDisplaySamplesPerChannel_0.AcceptsReturn = True
		Me._TxtDisplaySamplesPerChannel_0.AutoSize = False
		Me._TxtDisplaySamplesPerChannel_0.BackColor = System.Drawing.SystemColors.Window
		Me._TxtDisplaySamplesPerChannel_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TxtDisplaySamplesPerChannel_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TxtDisplaySamplesPerChannel_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtDisplaySamplesPerChannel.SetIndex(Me._TxtDisplaySamplesPerChannel_0, CType(0, Short))
		Me._TxtDisplaySamplesPerChannel_0.Location = New System.Drawing.Point(104, 32)
		Me._TxtDisplaySamplesPerChannel_0.MaxLength = 0
		Me._TxtDisplaySamplesPerChannel_0.Name = "_TxtDisplaySamplesPerChannel_0"
		Me._TxtDisplaySamplesPerChannel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TxtDisplaySamplesPerChannel_0.Size = New System.Drawing.Size(73, 19)
		Me._TxtDisplaySamplesPerChannel_0.TabIndex = 13
		Me._TxtDisplaySamplesPerChannel_0.Text = "256"
		'
		'_label1_17
		'
		Me._label1_17.BackColor = System.Drawing.SystemColors.Control
		Me._label1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_17, CType(17, Short))
		Me._label1_17.Location = New System.Drawing.Point(32, 56)
		Me._label1_17.Name = "_label1_17"
		Me._label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_17.Size = New System.Drawing.Size(65, 17)
		Me._label1_17.TabIndex = 20
		Me._label1_17.Text = "Selection"
		Me._label1_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_16
		'
		Me._label1_16.BackColor = System.Drawing.SystemColors.Control
		Me._label1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_16, CType(16, Short))
		Me._label1_16.Location = New System.Drawing.Point(16, 104)
		Me._label1_16.Name = "_label1_16"
		Me._label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_16.Size = New System.Drawing.Size(81, 17)
		Me._label1_16.TabIndex = 17
		Me._label1_16.Text = "Vpp Range"
		Me._label1_16.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_15
		'
		Me._label1_15.BackColor = System.Drawing.SystemColors.Control
		Me._label1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_15, CType(15, Short))
		Me._label1_15.Location = New System.Drawing.Point(16, 80)
		Me._label1_15.Name = "_label1_15"
		Me._label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_15.Size = New System.Drawing.Size(81, 17)
		Me._label1_15.TabIndex = 15
		Me._label1_15.Text = "ADC Resolution"
		Me._label1_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_14
		'
		Me._label1_14.BackColor = System.Drawing.SystemColors.Control
		Me._label1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_14, CType(14, Short))
		Me._label1_14.Location = New System.Drawing.Point(16, 24)
		Me._label1_14.Name = "_label1_14"
		Me._label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_14.Size = New System.Drawing.Size(81, 33)
		Me._label1_14.TabIndex = 14
		Me._label1_14.Text = "Display Samples Per Channel"
		Me._label1_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_23
		'
		Me._label1_23.BackColor = System.Drawing.SystemColors.Control
		Me._label1_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_23, CType(23, Short))
		Me._label1_23.Location = New System.Drawing.Point(48, 96)
		Me._label1_23.Name = "_label1_23"
		Me._label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_23.Size = New System.Drawing.Size(121, 17)
		Me._label1_23.TabIndex = 120
		Me._label1_23.Text = "Board"
		Me._label1_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_label1_24
		'
		Me._label1_24.BackColor = System.Drawing.SystemColors.Control
		Me._label1_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_24, CType(24, Short))
		Me._label1_24.Location = New System.Drawing.Point(48, 176)
		Me._label1_24.Name = "_label1_24"
		Me._label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_24.Size = New System.Drawing.Size(129, 17)
		Me._label1_24.TabIndex = 119
		Me._label1_24.Text = "DSP Clock Speed (MHz)"
		Me._label1_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_label1_25
		'
		Me._label1_25.BackColor = System.Drawing.SystemColors.Control
		Me._label1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_25, CType(25, Short))
		Me._label1_25.Location = New System.Drawing.Point(48, 216)
		Me._label1_25.Name = "_label1_25"
		Me._label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_25.Size = New System.Drawing.Size(129, 17)
		Me._label1_25.TabIndex = 118
		Me._label1_25.Text = "Sample Rate Per Channel"
		Me._label1_25.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_26
		'
		Me._label1_26.BackColor = System.Drawing.SystemColors.Control
		Me._label1_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_26, CType(26, Short))
		Me._label1_26.Location = New System.Drawing.Point(48, 136)
		Me._label1_26.Name = "_label1_26"
		Me._label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_26.Size = New System.Drawing.Size(129, 17)
		Me._label1_26.TabIndex = 117
		Me._label1_26.Text = "Daughter Module"
		Me._label1_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_label1_35
		'
		Me._label1_35.BackColor = System.Drawing.SystemColors.Control
		Me._label1_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_35.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_35, CType(35, Short))
		Me._label1_35.Location = New System.Drawing.Point(208, 800)
		Me._label1_35.Name = "_label1_35"
		Me._label1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_35.Size = New System.Drawing.Size(65, 33)
		Me._label1_35.TabIndex = 79
		Me._label1_35.Text = "Number of Samples"
		Me._label1_35.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_34
		'
		Me._label1_34.BackColor = System.Drawing.SystemColors.Control
		Me._label1_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_34.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_34, CType(34, Short))
		Me._label1_34.Location = New System.Drawing.Point(224, 688)
		Me._label1_34.Name = "_label1_34"
		Me._label1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_34.Size = New System.Drawing.Size(49, 41)
		Me._label1_34.TabIndex = 77
		Me._label1_34.Text = "Input Channel Number"
		Me._label1_34.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_label1_33
		'
		Me._label1_33.BackColor = System.Drawing.SystemColors.Control
		Me._label1_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_33, CType(33, Short))
		Me._label1_33.Location = New System.Drawing.Point(224, 736)
		Me._label1_33.Name = "_label1_33"
		Me._label1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_33.Size = New System.Drawing.Size(49, 41)
		Me._label1_33.TabIndex = 76
		Me._label1_33.Text = "Output Channel Number"
		Me._label1_33.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(112, 384)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(65, 17)
		Me.Label4.TabIndex = 72
		Me.Label4.Text = "Single Gain"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(120, 336)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(49, 17)
		Me.Label3.TabIndex = 70
		Me.Label3.Text = "Diff. Gain"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(120, 288)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(57, 17)
		Me.Label2.TabIndex = 68
		Me.Label2.Text = "Input Type"
		'
		'_label1_29
		'
		Me._label1_29.BackColor = System.Drawing.SystemColors.Control
		Me._label1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_29, CType(29, Short))
		Me._label1_29.Location = New System.Drawing.Point(48, 600)
		Me._label1_29.Name = "_label1_29"
		Me._label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_29.Size = New System.Drawing.Size(129, 17)
		Me._label1_29.TabIndex = 47
		Me._label1_29.Text = "Reset Mode"
		Me._label1_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_label1_28
		'
		Me._label1_28.BackColor = System.Drawing.SystemColors.Control
		Me._label1_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_28, CType(28, Short))
		Me._label1_28.Location = New System.Drawing.Point(48, 552)
		Me._label1_28.Name = "_label1_28"
		Me._label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_28.Size = New System.Drawing.Size(129, 17)
		Me._label1_28.TabIndex = 45
		Me._label1_28.Text = "COFF Options"
		Me._label1_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_label1_27
		'
		Me._label1_27.BackColor = System.Drawing.SystemColors.Control
		Me._label1_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._label1_27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.SetIndex(Me._label1_27, CType(27, Short))
		Me._label1_27.Location = New System.Drawing.Point(48, 504)
		Me._label1_27.Name = "_label1_27"
		Me._label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label1_27.Size = New System.Drawing.Size(129, 17)
		Me._label1_27.TabIndex = 43
		Me._label1_27.Text = "RW Mode"
		Me._label1_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'TrkWaveGenOffset
		'
		Me.TrkWaveGenOffset.Location = New System.Drawing.Point(208, 16)
		Me.TrkWaveGenOffset.Name = "TrkWaveGenOffset"
		Me.TrkWaveGenOffset.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.TrkWaveGenOffset.Size = New System.Drawing.Size(42, 128)
		Me.TrkWaveGenOffset.TabIndex = 122
		'
		'TrkWaveGenAmplitude
		'
		Me.TrkWaveGenAmplitude.Location = New System.Drawing.Point(152, 16)
		Me.TrkWaveGenAmplitude.Name = "TrkWaveGenAmplitude"
		Me.TrkWaveGenAmplitude.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.TrkWaveGenAmplitude.Size = New System.Drawing.Size(42, 128)
		Me.TrkWaveGenAmplitude.TabIndex = 121
		Me.TrkWaveGenAmplitude.Value = 50
		'
		'FrmGUI_ControlTemplates
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(828, 997)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CboBoard, Me.CboDSPClock, Me.TxtSampleRatePerChannel, Me.CboModule, Me.CmdRunDSP, Me.Frame3, Me.FraWaveformGenerationParameters, Me._TxtOutputChannel_2, Me.TxtInputChannel, Me._TxtOutputChannel_0, Me._CboChannelNumber_0, Me.CboSingleGain, Me.CboDiffGain, Me.CboInputType, Me.FraErrorOut, Me.FraErrorIn, Me.Frame2, Me.CboResetMode, Me.CboCoffOptions, Me.CboRWMode, Me._Frame1_7, Me._Frame1_6, Me._Frame1_5, Me._Frame1_4, Me._Frame1_2, Me._Frame1_3, Me._label1_23, Me._label1_24, Me._label1_25, Me._label1_26, Me._label1_35, Me._label1_34, Me._label1_33, Me.Label4, Me.Label3, Me.Label2, Me._label1_29, Me._label1_28, Me._label1_27, Me.ScrWaveGenAmplitude, Me.ScrWaveGenOffset})
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(354, 56)
		Me.Name = "FrmGUI_ControlTemplates"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "GUI_Control Templates"
		Me.Frame3.ResumeLayout(False)
		Me.FraWaveformGenerationParameters.ResumeLayout(False)
		Me.FraErrorOut.ResumeLayout(False)
		Me.FraErrorIn.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me._Frame1_7.ResumeLayout(False)
		Me._Frame1_6.ResumeLayout(False)
		Me._Frame1_5.ResumeLayout(False)
		Me._Frame1_4.ResumeLayout(False)
		Me._Frame1_2.ResumeLayout(False)
		Me._Frame1_0.ResumeLayout(False)
		Me._Frame1_3.ResumeLayout(False)
		CType(Me.CboChannelNumber, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CboSelection, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DigitalIOCboIn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DigitalIOCboOut, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputAnalysisLblOffset, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputAnalysisLblPkPk, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputAnalysisTxtMagnitude, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputChannelCmdAdd, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputChannelCmdAdd8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputChannelCmdClear, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputChannelCmdRemove, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputChannelListChannels, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputChannelTxtChannel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputTxtChannel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.InputTxtNumberOfSamples, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictGraph, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TrigCboSlope, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TrigTxtHysteresis, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TrigTxtLevel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TxtADCResolution, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TxtDisplaySamplesPerChannel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TxtOutputChannel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TxtVppRange, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TrkWaveGenOffset, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TrkWaveGenAmplitude, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
