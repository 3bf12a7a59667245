Partial Friend Class FormCommon_P2K_2
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Declaring these fields WithEvents lets any handler with a Handles clause on them attach on
    ''' its own. Assigning a new control to a field moves those handlers to it, and renaming a field
    ''' breaks every Handles clause that names it.
    ''' </summary>
    Public WithEvents ButtonE_RSSI As System.Windows.Forms.Button
    ''' <summary>
    ''' Each field stays Nothing until a control is assigned to it, so reading a member such as Text
    ''' or Controls through it before then raises a NullReferenceException.
    ''' </summary>
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonE_CALWriteSingle As System.Windows.Forms.Button
    Public WithEvents ButtonE_CALRead As System.Windows.Forms.Button
    ''' <summary>
    ''' A TextBox's Text is always a String, so any code that uses the offset or element ID as a
    ''' number must parse it and decide how to handle empty or non-numeric text.
    ''' </summary>
    Public WithEvents TextBoxE_CALDataOffset As System.Windows.Forms.TextBox
    Public WithEvents TextBoxE_CALElementID As System.Windows.Forms.TextBox
    Public WithEvents ButtonE_CALReadfromRF As System.Windows.Forms.Button
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The same parsing rule holds for these receive-side text boxes: an empty box gives an empty
    ''' String, not zero.
    ''' </summary>
    Public WithEvents TextBoxRX_CALChannel As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRX_CALFreqIndex As System.Windows.Forms.TextBox
    Public WithEvents ButtonRX_CAL As System.Windows.Forms.Button
    Public WithEvents TextBoxRX_CALDivRxLevel As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRX_CALMainRxLevel As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRX_CALCalMode As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Being Public, these fields can be read or reassigned by any code holding a reference to the
    ''' form.
    ''' </summary>
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonWCDMA_QA As System.Windows.Forms.Button
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGSM_QA As System.Windows.Forms.Button
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These BLER text boxes also yield only Strings, so each value needs parsing before numeric
    ''' use.
    ''' </summary>
    Public WithEvents TextBoxE_BLEREARFCN As System.Windows.Forms.TextBox
    Public WithEvents ButtonE_BLERStart As System.Windows.Forms.Button
    Public WithEvents ButtonE_BLERStop As System.Windows.Forms.Button
    Public WithEvents ButtonE_BLERQuery As System.Windows.Forms.Button
    Public WithEvents TextBoxE_BLERCellID As System.Windows.Forms.TextBox
    Public WithEvents TextBoxE_BLERPa As System.Windows.Forms.TextBox
    Public WithEvents TextBoxE_BLERPb As System.Windows.Forms.TextBox
    Public WithEvents TextBoxE_BLERCRNTI As System.Windows.Forms.TextBox
    Public WithEvents ButtonE_IQ As System.Windows.Forms.Button
    Public WithEvents TextBoxE_IQ As System.Windows.Forms.TextBox

#End Region


End Class
