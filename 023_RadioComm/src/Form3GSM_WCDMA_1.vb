' Declares the controls of a Windows Forms dialog as public WithEvents fields, grouped by name
' prefix into WUPD, WPC_VAR, WPC_TPC, WOPCHAN, W_PHASE and WLOAD_SYN sets; with Option Strict Off,
' code reading these controls may convert their Text strings to numbers implicitly, which throws
' InvalidCastException at run time when the text is not numeric.
Option Strict Off
Option Explicit On 
Partial Friend Class Form3GSM_WCDMA_1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Every field here starts as Nothing, so Handles clauses bound to it attach only once a
    ''' control is assigned, and assigning a new control moves that wiring to the new instance.
    ''' </summary>
    Public WithEvents TextBoxWUPD_TXUARFCN As System.Windows.Forms.TextBox
    Public WithEvents ButtonWUPD_COMP As System.Windows.Forms.Button
    Public WithEvents LabelWUPD_Response As System.Windows.Forms.Label
    Public WithEvents LabelWUPD_COMPBITMASK As System.Windows.Forms.Label
    Public WithEvents LabelWUPD_COMPTXFREQ As System.Windows.Forms.Label
    ''' <summary>
    ''' This group box shares the WPC_VAR prefix with a read/write radio pair, a selector combo box,
    ''' and read-mask, write-mask, force-value and read-values text boxes.
    ''' </summary>
    Public WithEvents GroupBoxWPC_VAR As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' WinForms makes radio buttons that share one parent container mutually exclusive, so this
    ''' pair behaves as a single read/write choice only while both sit in the same container.
    ''' </summary>
    Public WithEvents RadioButtonWPC_VARWrite As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonWPC_VARRead As System.Windows.Forms.RadioButton
    Public WithEvents ComboBoxWPC_VAR As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxWPC_VARReadValues As System.Windows.Forms.TextBox
    Public WithEvents ButtonWPC_VAR As System.Windows.Forms.Button
    ''' <summary>
    ''' Its Text is a String; any numeric value has to be parsed from it, and under Option Strict
    ''' Off an implicit conversion fails at run time rather than at compile time.
    ''' </summary>
    Public WithEvents TextBoxWPC_VARForceValue As System.Windows.Forms.TextBox
    Public WithEvents TextBoxWPC_VARWriteMask As System.Windows.Forms.TextBox
    Public WithEvents TextBoxWPC_VARReadMask As System.Windows.Forms.TextBox
    Public WithEvents LabelWPC_VARReadValues As System.Windows.Forms.Label
    Public WithEvents LabelWPC_VARForceValue As System.Windows.Forms.Label
    Public WithEvents LabelWPC_VARWriteMask As System.Windows.Forms.Label
    Public WithEvents LabelWPC_VARReadMask As System.Windows.Forms.Label
    ''' <summary>
    ''' The three group boxes that follow pair by name with the Algorithm1/Algorithm2,
    ''' Downlink/Uplink and Continuous/SingleShot radio pairs, each pair one exclusive choice when
    ''' placed in its own box.
    ''' </summary>
    Public WithEvents GroupBoxWPC_TPC As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxWPC_TPCAlgorithm As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxWPC_TPCLinkIndicator As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxWPC_TPCMode As System.Windows.Forms.GroupBox
    Public WithEvents ButtonWPC_TPC As System.Windows.Forms.Button
    Public WithEvents RadioButtonWPC_TPCAlgorithmAlgorithm1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonWPC_TPCAlgorithmAlgorithm2 As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxWPC_TPCStepSize As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxWPC_TPC As System.Windows.Forms.ComboBox
    Public WithEvents RadioButtonWPC_TPCLinkIndicatorDownlink As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonWPC_TPCLinkIndicatorUplink As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonWPC_TPCModeContinuous As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonWPC_TPCModeSingleShot As System.Windows.Forms.RadioButton
    Public WithEvents LabelWPC_TPCStepSize As System.Windows.Forms.Label
    ''' <summary>
    ''' The WOPCHAN set gathers its choices mostly from combo boxes, with free-text entry for
    ''' frequency, AFC_DAC and status.
    ''' </summary>
    Public WithEvents GroupBoxWOPCHAN As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxWOPCHANCompressedMode As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxWOPCHANL1StatsType As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxWOPCHANAFC_DAC As System.Windows.Forms.TextBox
    Public WithEvents TextBoxWOPCHANStatus As System.Windows.Forms.TextBox
    Public WithEvents ButtonWOPCHAN As System.Windows.Forms.Button
    Public WithEvents ComboBoxWOPCHANCoding As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxWOPCHANTFCI As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxWOPCHANType As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxWOPCHANAction As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxWOPCHANFreq As System.Windows.Forms.TextBox
    Public WithEvents LabelWOPCHANCompression As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANL1Stats As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANAFC_DAC As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANStatus As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANCoding As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANTFCI As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANChannelType As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANAction As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANFreq As System.Windows.Forms.Label
    ''' <summary>
    ''' The W_PHASE set pairs an element ID, record number, record count, length and data with four
    ''' action radio buttons for NVM read, NVM write, DSP write and DSP table write.
    ''' </summary>
    Public WithEvents GroupBoxW_PHASE As System.Windows.Forms.GroupBox
    Public WithEvents ButtonW_PHASE As System.Windows.Forms.Button
    Public WithEvents TextBoxW_PHASEData As System.Windows.Forms.TextBox
    Public WithEvents TextBoxW_PHASELength As System.Windows.Forms.TextBox
    Public WithEvents TextBoxW_PHASENumberRecords As System.Windows.Forms.TextBox
    Public WithEvents TextBoxW_PHASERecordNumber As System.Windows.Forms.TextBox
    Public WithEvents TextBoxW_PHASEElementID As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxW_PHASE As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxW_PHASEAction As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonW_PHASEActionNVMRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_PHASEActionNVMWrite As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_PHASEActionDSPWrite As System.Windows.Forms.RadioButton
    Public WithEvents LabelW_PHASELength As System.Windows.Forms.Label
    Public WithEvents LabelW_PHASENumberRecords As System.Windows.Forms.Label
    Public WithEvents LabelW_PHASERecordNumber As System.Windows.Forms.Label
    Public WithEvents LabelW_PHASEElementID As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared apart from the other three action buttons, but declaration order has no effect on
    ''' grouping, tab order or events.
    ''' </summary>
    Public WithEvents RadioButtonW_PHASEActionDSPTableWrite As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Only the TXFreq text box is declared here for the WLOAD_SYN set.
    ''' </summary>
    Public WithEvents GroupBoxWLOAD_SYN As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxWLOAD_SYNTXFreq As System.Windows.Forms.TextBox
#End Region 
End Class
