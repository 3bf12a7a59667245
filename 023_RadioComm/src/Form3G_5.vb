' Declares the controls of a Windows Forms dialog as one part of a partial class: a UART
' read/write panel, a WLAN command panel, poll-data readouts and power counter fields. No
' behaviour is coded here. Each control is a public WithEvents field, so any handler bound with
' Handles is attached when the field is assigned and detached when it is replaced. The VB alias
' lets code call Microsoft.VisualBasic members as VB.Name.
Imports VB = Microsoft.VisualBasic

Partial Friend Class Form3G_5
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents cmdRDWR_UART As System.Windows.Forms.Button
	Public WithEvents txtRDWR_UARTData As System.Windows.Forms.TextBox
	''' <summary>
	''' Radio buttons that share a parent are mutually exclusive in Windows Forms. The GroupBox
	''' declared after each option set can act as that parent, so one choice is kept per setting.
	''' </summary>
	Public WithEvents optRDWR_UARTDataBits8 As System.Windows.Forms.RadioButton
	Public WithEvents optRDWR_UARTDataBits7 As System.Windows.Forms.RadioButton
	Public WithEvents frmRDWR_UARTDataBits As System.Windows.Forms.GroupBox
	Public WithEvents ComboRDWR_UARTBaud As System.Windows.Forms.ComboBox
	Public WithEvents optRDWR_UARTStopBits2 As System.Windows.Forms.RadioButton
	Public WithEvents optRDWR_UARTStopBits1 As System.Windows.Forms.RadioButton
	Public WithEvents frmRDWR_UARTStopBits As System.Windows.Forms.GroupBox
	Public WithEvents optRDWR_UARTParityOff As System.Windows.Forms.RadioButton
	Public WithEvents optRDWR_UARTParityOdd As System.Windows.Forms.RadioButton
	Public WithEvents optRDWR_UARTParityEven As System.Windows.Forms.RadioButton
	Public WithEvents frmRDWR_UARTParity As System.Windows.Forms.GroupBox
	Public WithEvents optRDWR_UARTPortUART3 As System.Windows.Forms.RadioButton
	Public WithEvents optRDWR_UARTPortUART2 As System.Windows.Forms.RadioButton
	Public WithEvents optRDWR_UARTPortUART1 As System.Windows.Forms.RadioButton
	Public WithEvents frmRDWR_UARTPort As System.Windows.Forms.GroupBox
	''' <summary>
	''' Read, Write and Configure are the action choices. As radio buttons sharing a parent, only
	''' one can be checked at a time.
	''' </summary>
	Public WithEvents optRDWR_UARTActionConfigure As System.Windows.Forms.RadioButton
	Public WithEvents optRDWR_UARTActionWrite As System.Windows.Forms.RadioButton
	Public WithEvents optRDWR_UARTActionRead As System.Windows.Forms.RadioButton
	Public WithEvents frmRDWR_UARTAction As System.Windows.Forms.GroupBox
	Public WithEvents lblRDWR_UARTReadData As System.Windows.Forms.Label
	Public WithEvents lblRDWR_UARTData As System.Windows.Forms.Label
	Public WithEvents lblRDWR_UARTBaud As System.Windows.Forms.Label
	Public WithEvents frmRDWR_UART As System.Windows.Forms.GroupBox
	''' <summary>
	''' Poll data shown outside the UART and WLAN panels.
	''' </summary>
	Public WithEvents txtBTPollData As System.Windows.Forms.TextBox
	Public WithEvents lblBTPollData As System.Windows.Forms.Label
	Public WithEvents frmWLAN As System.Windows.Forms.GroupBox
	''' <summary>
	''' The WLAN panel pairs a combo selection and an execute button with input and output text
	''' boxes, a poll-data box and a check box.
	''' </summary>
	Public WithEvents ComboWLAN As System.Windows.Forms.ComboBox
	Public WithEvents cmdWLANExecute As System.Windows.Forms.Button
	Public WithEvents txtWLANOut As System.Windows.Forms.TextBox
	Public WithEvents txtWLANIn As System.Windows.Forms.TextBox
	Public WithEvents lblWLANIn As System.Windows.Forms.Label
	Public WithEvents lblWLANOut As System.Windows.Forms.Label
	Public WithEvents txtWLANPollData As System.Windows.Forms.TextBox
	Public WithEvents lblWLANPollData As System.Windows.Forms.Label
	Public WithEvents chkWLAN As System.Windows.Forms.CheckBox
	''' <summary>
	''' Three counter text boxes and a button share this group.
	''' </summary>
	Public WithEvents GroupBoxPowerUpCounter As System.Windows.Forms.GroupBox
	Public WithEvents TextBoxHardPowerDownCounter As System.Windows.Forms.TextBox
	Public WithEvents TextBoxPowerDownCounter As System.Windows.Forms.TextBox
	Public WithEvents TextBoxPowerUpCounter As System.Windows.Forms.TextBox
	Public WithEvents ButtonPowerDownCounter As System.Windows.Forms.Button
#End Region 
End Class
