' Declares the controls of a Windows Forms window, grouped by name prefix into sections such as
' AD_CONV, CARRIER, PHASE, SET_RF_PWR, EGPM, TLPB, SCMP, RQ, WRITE_DA and GPRS_SEND. Each section
' is made of buttons, text boxes, labels, combo boxes or group boxes. Every field is Public
' WithEvents, so other code can reach each control directly, and methods with Handles clauses on
' these names receive its events. A field holds Nothing until an instance is assigned to it.
' Handles bindings follow the field, so assigning a new control moves the event wiring to that
' control.
Partial Friend Class Form3GSM_GSM_1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Renaming any WithEvents field breaks every Handles clause that names it, so matching
	''' handlers must be renamed along with it.
	''' </summary>
	Public WithEvents ButtonAD_CONV As System.Windows.Forms.Button
	Public WithEvents TextBoxAD_CONVData As System.Windows.Forms.TextBox
	Public WithEvents LabelAD_CONVData As System.Windows.Forms.Label
    Public WithEvents LabelAD_CONVParameter As System.Windows.Forms.Label
	''' <summary>
	''' A GroupBox holds the controls listed after it only if they are added to its Controls
	''' collection; declaration order alone does not nest them.
	''' </summary>
	Public WithEvents GroupBoxCARRIER As System.Windows.Forms.GroupBox

    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents TextBoxCARRIERDynamicPowerStepPower As System.Windows.Forms.TextBox
    Public WithEvents LabelCARRIERDynamicPowerStepPower As System.Windows.Forms.Label
    Public WithEvents TextBoxCARRIERDynamicPowerNmbrBursts As System.Windows.Forms.TextBox

    Public WithEvents LabelCARRIERDynamiPowerNmbrBursts As System.Windows.Forms.Label
    Public WithEvents LabelCARRIERDynamicPowerPALevel As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents ButtonCARRIEROff As System.Windows.Forms.Button
	Public WithEvents ButtonCarrierOn As System.Windows.Forms.Button
	''' <summary>
	''' Code that reads the selected item here gets Nothing while nothing is selected, so a
	''' selection must be checked before it is used.
	''' </summary>
	Public WithEvents ComboBoxCARRIER As System.Windows.Forms.ComboBox
	Public WithEvents TextBoxCARRIERDataSequence As System.Windows.Forms.TextBox
	Public WithEvents LabelCARRIERDataSequence As System.Windows.Forms.Label
	Public WithEvents TextBoxCARRIER_SYN_ATTNChannel As System.Windows.Forms.TextBox
    Public WithEvents LabelCARRIER_SYN_ATTNChannel As System.Windows.Forms.Label
    Public WithEvents LabelCARRIER_SYN_ATTNPALevel As System.Windows.Forms.Label
	Public WithEvents GroupBoxPHASE As System.Windows.Forms.GroupBox
	Public WithEvents TextBoxPHASERecordNumber As System.Windows.Forms.TextBox
	Public WithEvents ComboBoxPHASE As System.Windows.Forms.ComboBox
    Public WithEvents LabelPHASERecordNumber As System.Windows.Forms.Label
    Public WithEvents LabelPHASEParameter As System.Windows.Forms.Label
    Public WithEvents ButtonPHASE As System.Windows.Forms.Button
	''' <summary>
	''' Windows Forms allows only one checked radio button per container, so if both PHASE radio
	''' buttons share a container, checking one clears the other.
	''' </summary>
	Public WithEvents RadioButtonPHASEGet As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonPHASESet As System.Windows.Forms.RadioButton
	Public WithEvents TextBoxPHASEData As System.Windows.Forms.TextBox
	Public WithEvents ButtonPHASEClear As System.Windows.Forms.Button
	Public WithEvents CheckBoxPHASEFormatted As System.Windows.Forms.CheckBox
	''' <summary>
	''' SET_RF_PWR declares only a button and a label, with no text box of its own.
	''' </summary>
	Public WithEvents GroupBoxSET_RF_PWR As System.Windows.Forms.GroupBox
	Public WithEvents ButtonSET_RF_PWR As System.Windows.Forms.Button
	Public WithEvents LabelSET_RF_PWRPALevel As System.Windows.Forms.Label
    Public WithEvents GroupBoxEGPM As System.Windows.Forms.GroupBox
    Public WithEvents ButtonEGPMDisable As System.Windows.Forms.Button
    Public WithEvents ButtonEGPMEnable As System.Windows.Forms.Button
    Public WithEvents LabelEGPMStatus As System.Windows.Forms.Label
    Public WithEvents GroupBoxTLPB As System.Windows.Forms.GroupBox
    Public WithEvents ButtonTLPBStop As System.Windows.Forms.Button
    Public WithEvents ButtonTLPBStart As System.Windows.Forms.Button
    Public WithEvents LabelTLPBTimeSlot As System.Windows.Forms.Label
    Public WithEvents LabelTLPBPALevel As System.Windows.Forms.Label
    Public WithEvents LabelTLPBChannel As System.Windows.Forms.Label
    Public WithEvents TextBoxTLPBTimeSlot As System.Windows.Forms.TextBox
    Public WithEvents TextBoxTLPBChannel As System.Windows.Forms.TextBox
    Public WithEvents GroupBoxSCMP As System.Windows.Forms.GroupBox
	Public WithEvents TextBoxSCMPChannel As System.Windows.Forms.TextBox
	Public WithEvents ButtonSCMPStop As System.Windows.Forms.Button
	Public WithEvents ButtonSCMPInit As System.Windows.Forms.Button
    Public WithEvents LabelSCMPChannel As System.Windows.Forms.Label
    Public WithEvents GroupBoxRQ As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxRQ As System.Windows.Forms.ComboBox
    Public WithEvents ButtonRQ As System.Windows.Forms.Button
    Public WithEvents TextBoxRQData As System.Windows.Forms.TextBox
    Public WithEvents LabelRQData As System.Windows.Forms.Label
    Public WithEvents GroupBoxWRITE_DA As System.Windows.Forms.GroupBox
    Public WithEvents ButtonWRITE_DA As System.Windows.Forms.Button
    Public WithEvents TextBoxWRITE_DAData As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxWRITE_DA As System.Windows.Forms.ComboBox
    Public WithEvents LabelWRITE_DAData As System.Windows.Forms.Label
    ''' <summary>
    ''' GPRS_SEND is the last section and declares only its GroupBox in this part of the class.
    ''' </summary>
    Public WithEvents GroupBoxGPRS_SEND As System.Windows.Forms.GroupBox

End Class
