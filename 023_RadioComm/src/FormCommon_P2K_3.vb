' Declares, as one piece of a partial Windows Forms class, the labels, group boxes, text boxes,
' combo boxes, buttons and radio buttons the form exposes as public fields. Every field is
' WithEvents, so any handler bound through a Handles clause follows whichever control instance the
' field currently holds. These lines only declare the fields and create no control, so each field
' stays Nothing until something assigns it.
Option Strict Off
Option Explicit On
Partial Friend Class FormCommon_P2K_3
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Reading or setting a property through any of these fields before it is assigned throws a
	''' NullReferenceException.
	''' </summary>
	Public WithEvents LabelWOPCHANStatus As System.Windows.Forms.Label
	Public WithEvents LabelWOPCHANCoding As System.Windows.Forms.Label
	Public WithEvents LabelWOPCHANTFCI As System.Windows.Forms.Label
	Public WithEvents LabelWOPCHANChannelType As System.Windows.Forms.Label
	Public WithEvents LabelWOPCHANAction As System.Windows.Forms.Label
	Public WithEvents LabelWOPCHANFreq As System.Windows.Forms.Label
	Public WithEvents frmWPC_DTAR As System.Windows.Forms.GroupBox
	''' <summary>
	''' Under Option Strict Off, assigning a TextBox's Text to a numeric variable converts
	''' implicitly, so text that is not a number throws an InvalidCastException at run time rather
	''' than failing to compile.
	''' </summary>
	Public WithEvents txtWPC_DTAR As System.Windows.Forms.TextBox
	''' <summary>
	''' The selected value is Nothing when no item is chosen, and code that reads it must allow for
	''' that case.
	''' </summary>
	Public WithEvents ComboWPC_DTAR As System.Windows.Forms.ComboBox
	Public WithEvents cmdWPC_DTAR As System.Windows.Forms.Button
	Public WithEvents lblWPC_DTAR As System.Windows.Forms.Label
	Public WithEvents GroupBoxWPC_TPC As System.Windows.Forms.GroupBox
	Public WithEvents ButtonWPC_TPC As System.Windows.Forms.Button
	Public WithEvents TextBoxWPC_TPCStepSize As System.Windows.Forms.TextBox
	Public WithEvents ComboBoxWPC_TPC As System.Windows.Forms.ComboBox
	''' <summary>
	''' Only radio buttons inside the same container exclude each other, so the continuous and
	''' single-shot buttons give a single choice only while they share one parent.
	''' </summary>
	Public WithEvents GroupBoxWPC_TPCMode As System.Windows.Forms.GroupBox
	Public WithEvents RadioButtonWPC_TPCModeContinuous As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonWPC_TPCModeSingleShot As System.Windows.Forms.RadioButton
	Public WithEvents LabelWPC_TPCStepSize As System.Windows.Forms.Label
	''' <summary>
	''' Assigning a different control to a WithEvents field detaches its Handles-bound handlers from
	''' the old control and attaches them to the new one.
	''' </summary>
	Public WithEvents GroupBoxWSCMP As System.Windows.Forms.GroupBox
	Public WithEvents TextBoxWSCMPSynchTimeout As System.Windows.Forms.TextBox
	Public WithEvents LabelWSCMPSynchTimeout As System.Windows.Forms.Label
	Public WithEvents TextBoxWSCMPAFCDAC As System.Windows.Forms.TextBox
	Public WithEvents TextBoxWSCMPResponse As System.Windows.Forms.TextBox
	Public WithEvents TextBoxWSCMPFreq As System.Windows.Forms.TextBox
	Public WithEvents LabelWSCMPAFCDAC As System.Windows.Forms.Label
	Public WithEvents LabelWSCMPResponse As System.Windows.Forms.Label
	Public WithEvents LabelWSCMPFreq As System.Windows.Forms.Label
	Public WithEvents GroupBoxW_CARRIER As System.Windows.Forms.GroupBox
	Public WithEvents TextBoxW_CARRIERMinPower As System.Windows.Forms.TextBox
	Public WithEvents TextBoxW_CARRIERMaxPower As System.Windows.Forms.TextBox
	Public WithEvents TextBoxW_CARRIERTransPower As System.Windows.Forms.TextBox
	Public WithEvents TextBoxW_CARRIERScramCode As System.Windows.Forms.TextBox
	Public WithEvents TextBoxW_CARRIERChanCode As System.Windows.Forms.TextBox
	''' <summary>
	''' Each group of radio buttons from here on gives one choice only while its buttons share a
	''' parent container. If a button moves to another container, it can be checked at the same time
	''' as its old group.
	''' </summary>
	Public WithEvents GroupBoxW_CARRIERDPDCH As System.Windows.Forms.GroupBox
	Public WithEvents RadioButtonW_CARRIERDPDCHSF6 As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERDPDCHSF1 As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERDPDCHSF0 As System.Windows.Forms.RadioButton
	Public WithEvents GroupBoxW_CARRIERDPCCH As System.Windows.Forms.GroupBox
	Public WithEvents RadioButtonW_CARRIERDPCCHSF5 As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERDPCCHSF1 As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERDPCCHSF0 As System.Windows.Forms.RadioButton
	Public WithEvents GroupBoxW_CARRIERScrambling As System.Windows.Forms.GroupBox
	Public WithEvents RadioButtonW_CARRIERScramblingShort As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERScramblingLong As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERScramblingDisable As System.Windows.Forms.RadioButton
	Public WithEvents GroupBoxW_CARRIERChannelization As System.Windows.Forms.GroupBox
	Public WithEvents RadioButtonW_CARRIERChannelizationEnable As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERChannelizationDisable As System.Windows.Forms.RadioButton
	Public WithEvents GroupBoxW_CARRIERPattern As System.Windows.Forms.GroupBox
	Public WithEvents RadioButtonW_CARRIERPatternPN15 As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERPatternPN9 As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERPatternAll1 As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERPatternAll0 As System.Windows.Forms.RadioButton
	''' <summary>
	''' A button's Click handler fires only while the button is both Enabled and Visible.
	''' </summary>
	Public WithEvents ButtonW_CARRIER As System.Windows.Forms.Button
	Public WithEvents GroupBoxW_CARRIERAction As System.Windows.Forms.GroupBox
	Public WithEvents RadioButtonW_CARRIERActionDisable As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonW_CARRIERActionEnable As System.Windows.Forms.RadioButton
	Public WithEvents TextBoxW_CARRIERFreq As System.Windows.Forms.TextBox
	Public WithEvents LabelW_CARRIERMinPower As System.Windows.Forms.Label
	Public WithEvents LabelW_CARRIERMaxPower As System.Windows.Forms.Label
	Public WithEvents LabelW_CARRIERTransPower As System.Windows.Forms.Label
	Public WithEvents LabelW_CARRIERScramCode As System.Windows.Forms.Label
	Public WithEvents LabelW_CARRIERChanCode As System.Windows.Forms.Label
	Public WithEvents LabelW_CARRIERFreq As System.Windows.Forms.Label
	''' <summary>
	''' Renaming any of these Public fields changes the members the form offers to other code, and
	''' each Handles clause that names the field must be renamed with it.
	''' </summary>
	Public WithEvents GroupBoxW_PHASE As System.Windows.Forms.GroupBox
	Public WithEvents ButtonW_PHASE As System.Windows.Forms.Button
	Public WithEvents TextBoxW_PHASEData As System.Windows.Forms.TextBox
	Public WithEvents TextBoxW_PHASELength As System.Windows.Forms.TextBox
	Public WithEvents TextBoxW_PHASENumberRecords As System.Windows.Forms.TextBox
	Public WithEvents TextBoxW_PHASERecordNumber As System.Windows.Forms.TextBox
	''' <summary>
	''' A TextBox's Text is an empty string rather than Nothing when the box is blank, so converting
	''' it to a number still fails on a blank box.
	''' </summary>
	Public WithEvents TextBoxW_PHASEElementID As System.Windows.Forms.TextBox
#End Region 
End Class
