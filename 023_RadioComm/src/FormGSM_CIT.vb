' Declares one part of a partial Windows Forms class: the form's group boxes, text boxes, radio
' buttons, buttons, check boxes, labels and combo boxes, stored as fields. Each field is Public
' and WithEvents, so other code can reach the control through the form, and handlers written with
' Handles clauses attach to whatever control the field currently holds. No control is created,
' placed or given text here, so each field stays Nothing until it is assigned.
#Region "Imports"

Option Strict Off
Option Explicit On
Imports Microsoft.Win32

#End Region

Partial Friend Class FormGSM_CIT
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Each WithEvents field is only a reference to a control; giving the field a new control moves
    ''' its Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Public WithEvents frmINVM As System.Windows.Forms.GroupBox
    Public WithEvents txtAUD_SAMP As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The five sample-time options are separate fields, so each can have its own CheckedChanged or
    ''' Click handler.
    ''' </summary>
    Public WithEvents optAUD_SAMPTime100 As System.Windows.Forms.RadioButton
    Public WithEvents optAUD_SAMPTime80 As System.Windows.Forms.RadioButton
    Public WithEvents optAUD_SAMPTime60 As System.Windows.Forms.RadioButton
    Public WithEvents optAUD_SAMPTime40 As System.Windows.Forms.RadioButton
    Public WithEvents optAUD_SAMPTime20 As System.Windows.Forms.RadioButton
    Public WithEvents frmAUD_SAMPTime As System.Windows.Forms.GroupBox
    Public WithEvents txtAUD_SAMPSamples As System.Windows.Forms.TextBox
    Public WithEvents cmdAUD_SAMP As System.Windows.Forms.Button
    ''' <summary>
    ''' The two sample-rate options are likewise separate fields.
    ''' </summary>
    Public WithEvents optAUD_SAMPRate16 As System.Windows.Forms.RadioButton
    Public WithEvents optAUD_SAMPRate8 As System.Windows.Forms.RadioButton
    Public WithEvents frmAUD_SAMPRate As System.Windows.Forms.GroupBox
    Public WithEvents lblAUD_SAMPData As System.Windows.Forms.Label
    Public WithEvents lblAUD_SAMPSamples As System.Windows.Forms.Label
    Public WithEvents frmAud_SAMP As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' On and off actions use separate buttons rather than one toggle, so each command has its own
    ''' Click event.
    ''' </summary>
    Public WithEvents cmdNoiseSupOff As System.Windows.Forms.Button
    Public WithEvents cmdEchoCancelOff As System.Windows.Forms.Button
    Public WithEvents cmdSidetoneOff As System.Windows.Forms.Button
    Public WithEvents cmdVibOff As System.Windows.Forms.Button
    Public WithEvents cmdVibOn As System.Windows.Forms.Button
    Public WithEvents cmdEchoCancelOn As System.Windows.Forms.Button
    Public WithEvents cmdSidetoneOn As System.Windows.Forms.Button
    Public WithEvents cmdNoiseSupOn As System.Windows.Forms.Button
    Public WithEvents frmAudCtrl As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The set and get modes are separate radio buttons, which share the day and time text boxes
    ''' and the one execute button.
    ''' </summary>
    Public WithEvents optRTCCSet As System.Windows.Forms.RadioButton
    Public WithEvents OptRTCCGet As System.Windows.Forms.RadioButton
    Public WithEvents txtRTCCDay As System.Windows.Forms.TextBox
    Public WithEvents txtRTCCTime As System.Windows.Forms.TextBox
    Public WithEvents cmdRTCCExecute As System.Windows.Forms.Button
    Public WithEvents lblRTCCTime As System.Windows.Forms.Label
    Public WithEvents lblRTCCDay As System.Windows.Forms.Label
    Public WithEvents lblRTCCSet As System.Windows.Forms.Label
    Public WithEvents lblRTCCGet As System.Windows.Forms.Label
    Public WithEvents frmRTCC As System.Windows.Forms.GroupBox
    Public WithEvents txtAudPath As System.Windows.Forms.TextBox
    Public WithEvents cmdSetAudPath As System.Windows.Forms.Button
    ''' <summary>
    ''' Input and output each have their own combo box, read together with the text box and set
    ''' button above.
    ''' </summary>
    Public WithEvents comboAudPathInput As System.Windows.Forms.ComboBox
    Public WithEvents comboAudPathOutput As System.Windows.Forms.ComboBox
    Public WithEvents lblAudPathInput As System.Windows.Forms.Label
    Public WithEvents lblAudPathOutput As System.Windows.Forms.Label
    Public WithEvents frmAudPath As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Enable and disable are separate buttons beside one text box.
    ''' </summary>
    Public WithEvents cmdIRDADisable As System.Windows.Forms.Button
    Public WithEvents cmdIRDAEnable As System.Windows.Forms.Button
    Public WithEvents txtIRDA As System.Windows.Forms.TextBox
    Public WithEvents frmIRDA As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetAudLvl As System.Windows.Forms.Button
    Public WithEvents cmdSetAudLvl As System.Windows.Forms.Button
    Public WithEvents frmAudLvl As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The get action and the two set actions each have their own button.
    ''' </summary>
    Public WithEvents cmdFactoryByteSetOut As System.Windows.Forms.Button
    Public WithEvents cmdFactoryByteSetIn As System.Windows.Forms.Button
    Public WithEvents cmdFactoryByteGet As System.Windows.Forms.Button
    Public WithEvents frmFactoryByte As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Unlike radio buttons, each CheckBox keeps its own Checked state, so any mix of the three can
    ''' be checked at once.
    ''' </summary>
    Public WithEvents chkGreen As System.Windows.Forms.CheckBox
    Public WithEvents chkOrange As System.Windows.Forms.CheckBox
    Public WithEvents chkRed As System.Windows.Forms.CheckBox
    Public WithEvents lblMainDisplayBacklight As System.Windows.Forms.Label
    Public WithEvents frmMainDispBacklight As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The version combo box, the button and the text box are separate fields with no link declared
    ''' between them here.
    ''' </summary>
    Public WithEvents ComboGetVersion As System.Windows.Forms.ComboBox
    Public WithEvents cmdGetVersion As System.Windows.Forms.Button
    Public WithEvents txtGetVersion As System.Windows.Forms.TextBox
    Public WithEvents frmVersion As System.Windows.Forms.GroupBox
    Public WithEvents cmdClear As System.Windows.Forms.Button
    ''' <summary>
    ''' Three frequency and level text-box pairs follow the clear button, all declared in the same
    ''' way.
    ''' </summary>
    Public WithEvents txtThirdLevel As System.Windows.Forms.TextBox
    Public WithEvents txtThirdFreq As System.Windows.Forms.TextBox
    Public WithEvents txtSecondLevel As System.Windows.Forms.TextBox
    Public WithEvents txtSecondFreq As System.Windows.Forms.TextBox
    Public WithEvents txtFirstLevel As System.Windows.Forms.TextBox
    Public WithEvents txtFirstFreq As System.Windows.Forms.TextBox
#End Region
End Class
