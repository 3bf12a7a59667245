' Declares the form's controls as fields: a WSCMP frequency box with a start button and response
' readouts, and RQBER counts and percentages for bits and frames with poll buttons. It also holds
' WLOAD_SYN transmit and receive values, a WPC_VAR read or write panel with a force value, and
' WPC_TPC choices for algorithm, link direction, mode and step size, plus transmit and receive
' frequency boxes. The fields carry no logic of their own. Option Strict Off permits late binding
' and implicit narrowing conversions in this file, while Option Explicit On still demands declared
' variables.
Option Strict Off
Option Explicit On
Partial Friend Class Form3G_3
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Each field is WithEvents, so Handles clauses in any part of this partial class can bind to
	''' it, and assigning a new control to the field moves those handlers to it.
	''' </summary>
	Public WithEvents cmdWSCMPStart As System.Windows.Forms.Button
	Public WithEvents txtWSCMPFreq As System.Windows.Forms.TextBox
	Public WithEvents lblWSCMPAFCDAC As System.Windows.Forms.Label
	Public WithEvents lblWSCMPResponse As System.Windows.Forms.Label
	Public WithEvents lblWSCMPFreq As System.Windows.Forms.Label
	Public WithEvents frmWSCMP As System.Windows.Forms.GroupBox
	''' <summary>
	''' RQBER readouts pair raw counts, meaning bits and frames collected and in error, with
	''' percentage boxes for bits and frames in error.
	''' </summary>
	Public WithEvents txtRQBERBitsInErrorPercent As System.Windows.Forms.TextBox
	Public WithEvents txtRQBERBitsCollected As System.Windows.Forms.TextBox
	Public WithEvents txtRQBERFramesInErrorPercent As System.Windows.Forms.TextBox
	''' <summary>
	''' The poll on and off buttons sit beside a single-shot RQBER button.
	''' </summary>
	Public WithEvents cmdRQBERPollOff As System.Windows.Forms.Button
	Public WithEvents cmdRQBERPollOn As System.Windows.Forms.Button
	Public WithEvents cmdRQBER As System.Windows.Forms.Button
	Public WithEvents txtRQBERBits As System.Windows.Forms.TextBox
	Public WithEvents txtRQBERFramesError As System.Windows.Forms.TextBox
	Public WithEvents txtRQBERFramesCollected As System.Windows.Forms.TextBox
	Public WithEvents lblRQBERBitsInErrorPercent As System.Windows.Forms.Label
	Public WithEvents lblRQBERBitsCollected As System.Windows.Forms.Label
	Public WithEvents lblRQBERFramesInErrorPercent As System.Windows.Forms.Label
	Public WithEvents lblRQBERBits As System.Windows.Forms.Label
	Public WithEvents lblRQBERFramesError As System.Windows.Forms.Label
	Public WithEvents lblRQBERFramesCollected As System.Windows.Forms.Label
	Public WithEvents frmRQBER As System.Windows.Forms.GroupBox
	''' <summary>
	''' WLOAD_SYN has one command button with separate transmit and receive text boxes.
	''' </summary>
	Public WithEvents cmdWLOAD_SYN As System.Windows.Forms.Button
	Public WithEvents txtWLOAD_SYNTX As System.Windows.Forms.TextBox
	Public WithEvents txtWLOAD_SYNRX As System.Windows.Forms.TextBox
	Public WithEvents lblWLOAD_SYNTX As System.Windows.Forms.Label
	Public WithEvents lblWLOAD_SYNRX As System.Windows.Forms.Label
	Public WithEvents frmWLOAD_SYN As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' WinForms radio buttons exclude each other only within one parent container, so the parent
    ''' each pair is added to decides which choices conflict.
    ''' </summary>
    Public WithEvents optWPC_VARWrite As System.Windows.Forms.RadioButton
    Public WithEvents optWPC_VARRead As System.Windows.Forms.RadioButton
    Public WithEvents ComboWPC_VAR As System.Windows.Forms.ComboBox
    Public WithEvents txtWPC_VARReadValues As System.Windows.Forms.TextBox
    Public WithEvents cmdWPC_VAR As System.Windows.Forms.Button
    ''' <summary>
    ''' Besides read and write values, WPC_VAR keeps a force value and a read-back values box.
    ''' </summary>
    Public WithEvents txtWPC_VARForce As System.Windows.Forms.TextBox
    Public WithEvents txtWPC_VARWrite As System.Windows.Forms.TextBox
    Public WithEvents txtWPC_VARRead As System.Windows.Forms.TextBox
    Public WithEvents lblWPC_VARReadValues As System.Windows.Forms.Label
    Public WithEvents lblWPC_VARForce As System.Windows.Forms.Label
    Public WithEvents lblWPC_VARWrite As System.Windows.Forms.Label
    Public WithEvents lblWPC_VARRead As System.Windows.Forms.Label
    Public WithEvents frmWPC_VAR As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The WPC_TPC algorithm, link direction and mode each form their own group box, keeping the
    ''' three choices independent.
    ''' </summary>
    Public WithEvents optWPC_TPCAlgorithm1 As System.Windows.Forms.RadioButton
    Public WithEvents optWPC_TPCAlgorithm2 As System.Windows.Forms.RadioButton
    Public WithEvents frmWPC_TPCAlgorithm As System.Windows.Forms.GroupBox
    Public WithEvents cmdWPC_TPC As System.Windows.Forms.Button
    Public WithEvents txtWPC_TPC As System.Windows.Forms.TextBox
    Public WithEvents ComboWPC_TPC As System.Windows.Forms.ComboBox
    Public WithEvents OptWPC_TPCLIDownlink As System.Windows.Forms.RadioButton
    Public WithEvents OptWPC_TPCLIUplink As System.Windows.Forms.RadioButton
    Public WithEvents frmWPC_TPCLI As System.Windows.Forms.GroupBox
    Public WithEvents OptWPC_TPCModeCont As System.Windows.Forms.RadioButton
    Public WithEvents OptWPC_TPCModeSingle As System.Windows.Forms.RadioButton
    Public WithEvents frmwpctpcMode As System.Windows.Forms.GroupBox
    Public WithEvents lblWPC_TPCStepSize As System.Windows.Forms.Label
    Public WithEvents frmWPC_TPC As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These transmit and receive frequency boxes are declared apart from the WSCMP frequency box.
    ''' </summary>
    Public WithEvents txtTxFreq As System.Windows.Forms.TextBox
    Public WithEvents txtRxFreq As System.Windows.Forms.TextBox
    Public WithEvents lblTxFreq As System.Windows.Forms.Label
    Public WithEvents lblRxFreq As System.Windows.Forms.Label
End Class
