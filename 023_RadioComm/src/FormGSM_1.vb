' Declares the controls of a Windows form as WithEvents fields and frees its component container
' when the form is disposed. Each field is Nothing until InitializeComponent runs in the
' constructor, so no field may be touched before construction finishes. Option Strict Off lets the
' code convert between types without being told to, such as from a NumericUpDown's Decimal Value
' to an Integer, or call members that are only resolved at run time.
Option Strict Off
Option Explicit On
Partial Friend Class FormGSM_1
	Inherits System.Windows.Forms.Form
	
	
#Region "Windows Form Designer generated code "
	Public Sub New()
		' The base Form constructor must run first, and InitializeComponent then creates and lays
		' out every control declared below; code placed before that call would find the control
		' fields still Nothing.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False when the call comes from the finalizer, and other managed objects
		' must not be touched then, so the container is only disposed on an explicit Dispose call.
		If Disposing Then
			' The container stays Nothing unless some component that needs one was added, so this
			' guard keeps disposal from throwing a NullReferenceException.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs for both values of Disposing, so the base Form always gets to release its own
		' window handle and child controls.
		MyBase.Dispose(Disposing)
	End Sub
    ''' <summary>
    ''' Owns the non-visual components created for the form, if any, and is the only object this
    ''' Dispose override releases by hand.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Declaring a field WithEvents means any handler with a Handles clause for it is unhooked from
	''' the old control and hooked to the new one whenever the field is reassigned. These fields are
	''' Public, but the class itself is Friend, so they are only reachable from inside the same
	''' assembly.
	''' </summary>
	Public WithEvents txtTimeSlot As System.Windows.Forms.TextBox
    Public WithEvents txtTLPBChannel As System.Windows.Forms.TextBox
    Public WithEvents cmdTLPBStop As System.Windows.Forms.Button
    Public WithEvents cmdTLPBStart As System.Windows.Forms.Button
    Public WithEvents lblTimeSlot As System.Windows.Forms.Label
    Public WithEvents lblTLPBPALev As System.Windows.Forms.Label
    Public WithEvents lblTLPBChannel As System.Windows.Forms.Label
    Public WithEvents frmTLPB As System.Windows.Forms.GroupBox
    Public WithEvents ComboRQ As System.Windows.Forms.ComboBox
    Public WithEvents cmdRQ As System.Windows.Forms.Button
    Public WithEvents txtRQ As System.Windows.Forms.TextBox
    Public WithEvents lblRQ As System.Windows.Forms.Label
    Public WithEvents frmRQ As System.Windows.Forms.GroupBox
    Public WithEvents optDualPortGSM900 As System.Windows.Forms.RadioButton
    Public WithEvents optDualPortDCS1800 As System.Windows.Forms.RadioButton
    Public WithEvents optDualPortPCS1900 As System.Windows.Forms.RadioButton
    Public WithEvents optDualPortGSM850 As System.Windows.Forms.RadioButton
    Public WithEvents cmdDualPortRead As System.Windows.Forms.Button
    Public WithEvents cmdDualPortWrite As System.Windows.Forms.Button
    ''' <summary>
    ''' The labels numbered 1 to 5 pair by number with UpDownDPGain1 to UpDownDPGain5 and
    ''' UpDownDPDelay1 to UpDownDPDelay5, so each gain and delay slot has one label and one spin
    ''' box.
    ''' </summary>
    Public WithEvents lblDualPortGain1 As System.Windows.Forms.Label
    Public WithEvents lblDualPortDelay1 As System.Windows.Forms.Label
    Public WithEvents lblDualPortGain2 As System.Windows.Forms.Label
    Public WithEvents lblDualPortDelay2 As System.Windows.Forms.Label
    Public WithEvents lblDualPortGain3 As System.Windows.Forms.Label
    Public WithEvents lblDualPortDelay3 As System.Windows.Forms.Label
    Public WithEvents lblDualPortGain4 As System.Windows.Forms.Label
    Public WithEvents lblDualPortDelay4 As System.Windows.Forms.Label
    Public WithEvents lblDualPortGain5 As System.Windows.Forms.Label
    Public WithEvents lblDualPortDelay5 As System.Windows.Forms.Label
    Public WithEvents lblGain As System.Windows.Forms.Label
    Public WithEvents lblDelay As System.Windows.Forms.Label
    Public WithEvents frmDualPortEdit As System.Windows.Forms.GroupBox
    Public WithEvents cmdRQEP As System.Windows.Forms.Button
    Public WithEvents txtRQEP As System.Windows.Forms.TextBox
    Public WithEvents lblRQEP As System.Windows.Forms.Label
    Public WithEvents frmRQEP As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' From here on most fields are Friend, which gives the same access as the Public fields above,
    ''' since the class is Friend.
    ''' </summary>
    Friend WithEvents frmEGPM As System.Windows.Forms.GroupBox
    Friend WithEvents lblSCMPChannel As System.Windows.Forms.Label
    Friend WithEvents frmSCMP As System.Windows.Forms.GroupBox
    Friend WithEvents cmdWriteDA As System.Windows.Forms.Button
    Friend WithEvents txtWriteDAData As System.Windows.Forms.TextBox
    Friend WithEvents comboWriteDA As System.Windows.Forms.ComboBox
    Friend WithEvents lblWriteDAData As System.Windows.Forms.Label
    Friend WithEvents frmWriteDA As System.Windows.Forms.GroupBox
    Public WithEvents txtRecordNumber As System.Windows.Forms.TextBox
    Public WithEvents comboPhase As System.Windows.Forms.ComboBox
    Friend WithEvents cmdPhaseExecute As System.Windows.Forms.Button
    Public WithEvents optPhaseGet As System.Windows.Forms.RadioButton
    Public WithEvents optPhaseSet As System.Windows.Forms.RadioButton
    Friend WithEvents cmdClearPhaseData As System.Windows.Forms.Button
    Friend WithEvents lblRecordNumber As System.Windows.Forms.Label
    Friend WithEvents lblPhaseParameter As System.Windows.Forms.Label
    Friend WithEvents FrmPhase As System.Windows.Forms.GroupBox
    Friend WithEvents txtCarrierDataSequence As System.Windows.Forms.TextBox
    Friend WithEvents ComboCarrier As System.Windows.Forms.ComboBox
    Friend WithEvents lblCarrierDataSequence As System.Windows.Forms.Label
    Friend WithEvents cmdSetRFPower As System.Windows.Forms.Button
    Friend WithEvents lblPowerStep As System.Windows.Forms.Label
    Friend WithEvents frmSetRFPower As System.Windows.Forms.GroupBox
    Friend WithEvents frmCarrier As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCarrierOff As System.Windows.Forms.Button
    Friend WithEvents cmdCarrierOn As System.Windows.Forms.Button
    ''' <summary>
    ''' NumericUpDown returns its Value as a Decimal, which is kept between the control's Minimum
    ''' and Maximum. Under Option Strict Off, assigning it to an Integer rounds it to the nearest
    ''' even number on a tie, so 2.5 becomes 2.
    ''' </summary>
    Friend WithEvents UpDownSetRFPower As System.Windows.Forms.NumericUpDown
    Friend WithEvents frmAD As System.Windows.Forms.GroupBox
    Friend WithEvents ComboAD As System.Windows.Forms.ComboBox
    Friend WithEvents cmdADExecute As System.Windows.Forms.Button
    Friend WithEvents txtADData As System.Windows.Forms.TextBox
    Friend WithEvents lblADData As System.Windows.Forms.Label
    Friend WithEvents lblADParameter As System.Windows.Forms.Label
    Friend WithEvents UpDownTLPBPALev As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPGain1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPGain2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPGain3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPGain4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPGain5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPDelay1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPDelay2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPDelay3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPDelay4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownDPDelay5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkLCA As System.Windows.Forms.CheckBox
    Public WithEvents chkPhaseFormatting As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Line4 is a Label control, not a drawn line, so it behaves like any other label on the form.
    ''' </summary>
    Friend WithEvents Line4 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxCARRIER_SYN_ATTN As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCARRIERDynamicPower As System.Windows.Forms.CheckBox
    Friend WithEvents lblCARRIER_SYN_ATTNPALevel As System.Windows.Forms.Label
    Friend WithEvents UpDownCARRIER_SYN_ATTNPALevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCARRIER_SYN_ATTNChannel As System.Windows.Forms.Label
    Friend WithEvents txtCARRIER_SYN_ATTNChannel As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownCARRIERDynamicPowerPALevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelCARRIERDynamicPowerPALevel As System.Windows.Forms.Label
    Friend WithEvents TextBoxCARRIERDynamicPowerNmbrBursts As System.Windows.Forms.TextBox
    Friend WithEvents LabelCARRIERDynamiPowerNmbrBursts As System.Windows.Forms.Label
    Friend WithEvents TextBoxCARRIERDynamicPowerStepPower As System.Windows.Forms.TextBox
    Friend WithEvents LabelCARRIERDynamicPowerStepPower As System.Windows.Forms.Label
    ''' <summary>
    ''' These two radio buttons give the two states of one setting, Activated and Deactivated, for
    ''' the dynamic-power carrier options above.
    ''' </summary>
    Friend WithEvents RadioButtonCARRIERDynamicPowerAFCActivated As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCARRIERDynamicPowerAFCDeactivated As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
