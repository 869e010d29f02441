Partial Public Class FrmGUI_ControlTemplates
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' WithEvents means assigning another Timer to this field detaches handlers from the old object
	''' and attaches them to the new one. Being Public, code outside the form can do that too.
	''' </summary>
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents CboBoard As System.Windows.Forms.ComboBox
	Public WithEvents CboDSPClock As System.Windows.Forms.ComboBox
	Public WithEvents TxtSampleRatePerChannel As System.Windows.Forms.TextBox
	Public WithEvents CboModule As System.Windows.Forms.ComboBox
	Public WithEvents CmdRunDSP As System.Windows.Forms.Button
	Public WithEvents TxtExponent As System.Windows.Forms.TextBox
	Public WithEvents CboApproxMethod As System.Windows.Forms.ComboBox
	Public WithEvents TxtKd As System.Windows.Forms.TextBox
	Public WithEvents TxtKi As System.Windows.Forms.TextBox
	Public WithEvents TxtKp As System.Windows.Forms.TextBox
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	'Required by the Windows Form Designer
	''' <summary>
	''' Declared without WithEvents, so Handles clauses cannot bind to this tooltip's events;
	''' AddHandler is needed.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region 
	''' <summary>
	''' Dim at class level makes these fields Private. Integer is 32-bit here, so each value is
	''' limited to -2,147,483,648 through 2,147,483,647, and arithmetic past that raises an
	''' OverflowException.
	''' </summary>
	Dim lngWaveGenFillFactor As Integer
	Dim lngWaveGenPointsperBuffer As Integer
	Dim lngWaveGenUpdateRate As Integer
	Dim lngWaveGenCycles As Integer
	Dim lngWaveGenWaveform As Integer
	''' <summary>
	''' Held as Double despite the prefix. Both phase and duty cycle start at 0 until assigned.
	''' </summary>
	Dim sngWaveGenPhase As Double
	Dim sngWaveGenDutyCycle As Double
	''' <summary>
	''' Like every numeric field of a class, the amplitude and offset percentages start at 0.
	''' Nothing in this declaration limits them to 0 through 100.
	''' </summary>
	Dim fgAmplitudePercent As Double
	Dim fgOffsetPercent As Double
End Class
