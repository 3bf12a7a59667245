Option Strict Off
Option Explicit On

Partial Friend Class Form3G_3
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field here is declared WithEvents, so assigning a different control to one moves its
    ''' Handles-clause handlers from the old control to the new one, and setting a field to Nothing
    ''' leaves those handlers attached to no control.
    ''' </summary>
    Public WithEvents ComboWOPCHANCoding As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Declared as a plain ComboBox, so SelectedItem comes back as Object. Under Option Strict Off
    ''' it can be assigned to a String or number without a cast, and the conversion happens at run
    ''' time, raising InvalidCastException there if the item cannot convert.
    ''' </summary>
    Public WithEvents ComboWOPCHANTFCI As System.Windows.Forms.ComboBox
    Public WithEvents ComboWOPCHANType As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing while no entry is chosen, which
    ''' includes the moment right after its Items are cleared.
    ''' </summary>
    Public WithEvents ComboWOPCHANAction As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TextBox.Text is always a String. Under Option Strict Off, assigning it to a numeric variable
    ''' compiles and converts at run time, so empty text or text such as "12a" raises
    ''' InvalidCastException instead of a compile error.
    ''' </summary>
    Public WithEvents txtWOPCHANChannel As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels accept no user input, so their Text changes only when code assigns it.
    ''' </summary>
    Public WithEvents lblWOPCHANCompression As System.Windows.Forms.Label
    Public WithEvents lblWOPCHANL1Stats As System.Windows.Forms.Label
    Public WithEvents lblWOPCHANAFC_DAC As System.Windows.Forms.Label
    Public WithEvents lblWOPCHANStatus As System.Windows.Forms.Label
    Public WithEvents lblWOPCHANCoding As System.Windows.Forms.Label
    Public WithEvents lblWOPCHANTFCI As System.Windows.Forms.Label
    Public WithEvents lblWOPCHANChannelType As System.Windows.Forms.Label
    Public WithEvents lblWOPCHANAction As System.Windows.Forms.Label
    Public WithEvents lblWOPCHANFreq As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring a GroupBox field places no control inside it. The box holds only the controls
    ''' added to its own Controls collection.
    ''' </summary>
    Public WithEvents frmWOPCHAN As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Button's Click handlers run for a user click and also for a call to PerformClick while the
    ''' button can be selected.
    ''' </summary>
    Public WithEvents cmdWPhaseExecute As System.Windows.Forms.Button
    ''' <summary>
    ''' MaxLength, which defaults to 32767 characters, limits only typed or pasted input. Text
    ''' assigned from code is not cut to that length.
    ''' </summary>
    Public WithEvents txtWPhaseData As System.Windows.Forms.TextBox
    Public WithEvents txtLength As System.Windows.Forms.TextBox
    Public WithEvents txtNumRecords As System.Windows.Forms.TextBox
    Public WithEvents txtRecordNum As System.Windows.Forms.TextBox
    Public WithEvents txtElementID As System.Windows.Forms.TextBox
    Public WithEvents comboElement As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' RadioButtons that keep the default AutoCheck of True and share one parent container are
    ''' mutually exclusive, so checking one clears Checked on the others there. Buttons in different
    ''' containers do not affect each other.
    ''' </summary>
    Public WithEvents optReadNVM As System.Windows.Forms.RadioButton
    Public WithEvents optWriteNVM As System.Windows.Forms.RadioButton
    Public WithEvents optWriteTableDSP As System.Windows.Forms.RadioButton
    Public WithEvents optWriteDSP As System.Windows.Forms.RadioButton
    Public WithEvents frmWPhaseAction As System.Windows.Forms.GroupBox
    Public WithEvents lblLength As System.Windows.Forms.Label
    Public WithEvents lblNumRecords As System.Windows.Forms.Label
    Public WithEvents lblRecordNum As System.Windows.Forms.Label
    Public WithEvents lblElementID As System.Windows.Forms.Label
    ''' <summary>
    ''' The field is Public, but the class is Friend, so only code in the same assembly can read or
    ''' replace it.
    ''' </summary>
    Public WithEvents frmW_PHASE As System.Windows.Forms.GroupBox
    Public WithEvents txtWPC_DTAR As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Assigning a new SelectedIndex from code raises SelectedIndexChanged just as a user choice
    ''' does. Assigning the index already selected raises nothing.
    ''' </summary>
    Public WithEvents ComboWPC_DTAR As System.Windows.Forms.ComboBox
    Public WithEvents cmdWPC_DTAR As System.Windows.Forms.Button
    Public WithEvents lblWPC_DTAR As System.Windows.Forms.Label
    Public WithEvents frmWPC_DTAR As System.Windows.Forms.GroupBox
    Public WithEvents txtW_CARRIERMinPwr As System.Windows.Forms.TextBox
    Public WithEvents txtW_CARRIERMaxPwr As System.Windows.Forms.TextBox
    Public WithEvents txtW_CARRIERTransPwr As System.Windows.Forms.TextBox
    Public WithEvents txtW_CARRIERScramCode As System.Windows.Forms.TextBox
    Public WithEvents txtW_CARRIERChanCode As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CheckedChanged fires on both the button that becomes checked and the one that becomes
    ''' unchecked. A handler shared by a group therefore runs twice per change unless it tests
    ''' Checked.
    ''' </summary>
    Public WithEvents optW_CARRIERDPDCHSF6 As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERDPDCHSF1 As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERDPDCHSF0 As System.Windows.Forms.RadioButton
    Public WithEvents frmW_CARRIERDPDCH As System.Windows.Forms.GroupBox
    Public WithEvents optW_CARRIERDPCCHSF5 As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERDPCCHSF1 As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERDPCCHSF0 As System.Windows.Forms.RadioButton
    Public WithEvents frmW_CARRIERDPCCH As System.Windows.Forms.GroupBox
    Public WithEvents optW_CARRIERScramShort As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERScramLong As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERScramDisable As System.Windows.Forms.RadioButton
    Public WithEvents frmW_CARRIERScranbling As System.Windows.Forms.GroupBox
    Public WithEvents optW_CARRIERChannelizationEnable As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERChannelizationDisable As System.Windows.Forms.RadioButton
    Public WithEvents frmW_CARRIERChannelization As System.Windows.Forms.GroupBox
    Public WithEvents optW_CARRIERDataPN15 As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERDataPN9 As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERData1 As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERData0 As System.Windows.Forms.RadioButton
    Public WithEvents frmW_CARRIERPattern As System.Windows.Forms.GroupBox
    Public WithEvents cmdW_CARRIER As System.Windows.Forms.Button
    Public WithEvents optW_CARRIERActionDisable As System.Windows.Forms.RadioButton
    Public WithEvents optW_CARRIERActionEnable As System.Windows.Forms.RadioButton
    Public WithEvents frmW_CARRIERAction As System.Windows.Forms.GroupBox
    Public WithEvents txtW_CARRIERChannel As System.Windows.Forms.TextBox
    Public WithEvents lblW_CARRIERMinPwr As System.Windows.Forms.Label
    Public WithEvents lblW_CARRIERMaxPwr As System.Windows.Forms.Label
    Public WithEvents lblW_CARRIERTransPwr As System.Windows.Forms.Label
    Public WithEvents lblW_CARRIERScramCode As System.Windows.Forms.Label
    Public WithEvents lblW_CARRIERChanCode As System.Windows.Forms.Label
    Public WithEvents lblW_CARRIERFreq As System.Windows.Forms.Label
    Public WithEvents frmW_Carrier As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Click handlers run on the form's UI thread, so while one is running, other clicks and
    ''' repaints on this form wait until it returns.
    ''' </summary>
    Public WithEvents cmdWSCMPStop As System.Windows.Forms.Button
    Public WithEvents txtWSCMPAFCDAC As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Assigning Text replaces the whole contents, while AppendText adds to the end. In a multiline
    ''' box, lines are separated by CR LF pairs.
    ''' </summary>
    Public WithEvents txtWSCMPResponse As System.Windows.Forms.TextBox
End Class
