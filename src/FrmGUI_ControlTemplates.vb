Partial Public Class FrmGUI_ControlTemplates
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Declared WithEvents, so events of this timer and of the controls below can be handled by
	''' methods using Handles clauses in this partial class.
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region 
	''' <summary>
	''' Dim at class level makes these fields private to the form; despite the lng prefix they are
	''' 32-bit Integer, not Long, and start at 0.
	''' </summary>
	Dim lngWaveGenFillFactor As Integer
	Dim lngWaveGenPointsperBuffer As Integer
	Dim lngWaveGenUpdateRate As Integer
	Dim lngWaveGenCycles As Integer
	Dim lngWaveGenWaveform As Integer
	''' <summary>
	''' These Double fields can hold fractional values and stay 0 until assigned.
	''' </summary>
	Dim dblWaveGenPhase As Double
	Dim dblWaveGenDutyCycle As Double
	Dim fgAmplitudePercent As Double
	Dim fgOffsetPercent As Double
End Class
