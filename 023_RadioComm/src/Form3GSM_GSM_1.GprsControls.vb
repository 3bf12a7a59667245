' Declares, as public fields, the Windows Forms controls for the GPRS part of this partial form: a
' send button with its labels, and the GroupBoxGPRS_LPB set of buttons, labels, text boxes, combo
' boxes and radio-button groups. Nothing here creates, places or wires any control, so each field
' holds Nothing until it is assigned. Because every field is WithEvents, assigning a new control
' moves any handlers bound through Handles clauses from the old control to the new one.
Partial Friend Class Form3GSM_GSM_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Being Public, any code holding the form can read or replace this button. The four labels
    ''' that follow share its GPRS_SEND prefix.
    ''' </summary>
    Public WithEvents ButtonGPRS_SEND As System.Windows.Forms.Button
    Public WithEvents LabelGPRS_SENDPeak As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_SENDPriority As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_SENDRLC As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_SENDLLCPDU As System.Windows.Forms.Label
    Public WithEvents GroupBoxGPRS_LPB As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGPRS_LPB As System.Windows.Forms.Button
    ''' <summary>
    ''' There are eight coding-scheme labels, one for each suffix from TN0 to TN7, declared here
    ''' from TN7 downward. Field order has no effect on layout or behaviour.
    ''' </summary>
    Public WithEvents LabelGPRS_LPBCodingSchemeTN7 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBCodingSchemeTN6 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBCodingSchemeTN5 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBCodingSchemeTN4 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBCodingSchemeTN3 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBCodingSchemeTN2 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBCodingSchemeTN1 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBCodingSchemeTN0 As System.Windows.Forms.Label
    Public WithEvents GroupBoxGPRS_LPBUplinkMultislot As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' In WinForms, radio buttons exclude each other only when they share a parent container. Each
    ''' On/Off pair must therefore sit inside its group box for only one of the pair to stay
    ''' checked.
    ''' </summary>
    Public WithEvents RadioButtonGPRS_LPBUplinkMultislotOn As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonGPRS_LPBUplinkMultislotOff As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A TextBox gives its value only as a string in Text, which may be empty. Channel and timeslot
    ''' values therefore have to be parsed before any numeric use.
    ''' </summary>
    Public WithEvents TextBoxGPRS_LPBChannel As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxGPRS_LPBCodingScheme As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxGPRS_LPBDownlinkTimeslot As System.Windows.Forms.TextBox
    Public WithEvents TextBoxGPRS_LPBUplinkTimeslot As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxGPRS_LPBChanMeas As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxGPRS_LPBMode As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonGPRS_LPBModeGPRS As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonGPRS_LPBModeEGPRS As System.Windows.Forms.RadioButton
    Public WithEvents GroupBoxUplinkAccess As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonGPRS_LPBUplinkAccessOn As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonGPRS_LPBUplinkAccessOff As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxGPRS_LPBAccessType As System.Windows.Forms.TextBox
    Public WithEvents TextBoxGPRS_LPBUplinkType As System.Windows.Forms.TextBox
    Public WithEvents LabelGPRS_LPBChannel As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBTSC As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBTimingAdvance As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBDownlinkTimeslot As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBUplinkTimeslot As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBAlpha As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBTavg As System.Windows.Forms.Label
    ''' <summary>
    ''' These eight Gamma labels match the TN0 to TN7 coding-scheme labels but are declared in
    ''' ascending order.
    ''' </summary>
    Public WithEvents LabelGPRS_LPBGammaTN0 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBGammaTN1 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBGammaTN2 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBGammaTN3 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBGammaTN4 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBGammaTN5 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBGammaTN6 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBGammaTN7 As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBAccessType As System.Windows.Forms.Label
    Public WithEvents LabelGPRS_LPBUplinkType As System.Windows.Forms.Label
End Class
