Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class Form3G_4
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Each WithEvents field lets a method subscribe through a Handles clause. Assigning a new
    ''' control to the field moves those handlers from the old control to the new one. Removing
    ''' WithEvents makes any such Handles clause fail to compile.
    ''' </summary>
    Public WithEvents frmLeds As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Eight text boxes follow, suffixed 7 down to 0. They are separate fields, not an array, so
    ''' code that picks one by index must map each number to its own field by name.
    ''' </summary>
    Public WithEvents txtLongStatBin7 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin6 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin5 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin4 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin3 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin2 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin1 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatBin0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Only one hex-suffixed box is declared, with suffix 0, so it has no per-index partner
    ''' matching the eight numbered boxes above.
    ''' </summary>
    Public WithEvents txtLongStatHex0 As System.Windows.Forms.TextBox
    Public WithEvents txtLongStatData As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button fields raise Click, so a handler bound to one of these names through a Handles clause
    ''' runs once per press.
    ''' </summary>
    Public WithEvents cmdLongStat As System.Windows.Forms.Button
    Public WithEvents cmdClearLongStat As System.Windows.Forms.Button
    ''' <summary>
    ''' Like every field here, this starts as Nothing until a control is assigned. Reading its
    ''' SelectedIndex or Text before then throws NullReferenceException.
    ''' </summary>
    Public WithEvents ComboLongStat As System.Windows.Forms.ComboBox
    Public WithEvents lblLongStatusMode As System.Windows.Forms.Label
    Public WithEvents lblLongStatusByte7 As System.Windows.Forms.Label
    Public WithEvents lblLongStatusByte0 As System.Windows.Forms.Label
    Public WithEvents lblLongStatusByte1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label1 through Label5 carry no meaning in their names, so only their Text and placement, set
    ''' wherever the controls are built, tell them apart.
    ''' </summary>
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents lblLongStatData As System.Windows.Forms.Label
    ''' <summary>
    ''' These labels are independent fields with no grouping, so code that updates them as a set
    ''' must name each one in turn.
    ''' </summary>
    Public WithEvents lblSABit As System.Windows.Forms.Label
    Public WithEvents lblTraffChanBit As System.Windows.Forms.Label
    Public WithEvents lblInitComplete As System.Windows.Forms.Label
    Public WithEvents lblFrequencyHopping As System.Windows.Forms.Label
    Public WithEvents lblChannel As System.Windows.Forms.Label
    Public WithEvents lblSDBit As System.Windows.Forms.Label
    Public WithEvents lblBCBit As System.Windows.Forms.Label
    Public WithEvents lblIdleMode As System.Windows.Forms.Label
    Public WithEvents lblScanMode As System.Windows.Forms.Label
    Public WithEvents lblCampStatus As System.Windows.Forms.Label
    Public WithEvents lblIR3 As System.Windows.Forms.Label
    Public WithEvents lblIR2 As System.Windows.Forms.Label
    Public WithEvents lblIR1 As System.Windows.Forms.Label
    Public WithEvents lblIR0 As System.Windows.Forms.Label
    Public WithEvents lblTestMode As System.Windows.Forms.Label
    Public WithEvents lblCallStatus As System.Windows.Forms.Label
    Public WithEvents lblBT0 As System.Windows.Forms.Label
    Public WithEvents lblHeadset As System.Windows.Forms.Label
    Public WithEvents lblTBFStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order here has no effect on layout. Which GroupBox contains a control depends
    ''' only on which Controls collection it is added to.
    ''' </summary>
    Public WithEvents frmLongStat As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The fields are Public, but the class is Friend, so only code in the same assembly can read
    ''' or replace them.
    ''' </summary>
    Public WithEvents txtGetVersion As System.Windows.Forms.TextBox
    Public WithEvents cmdGetVersion As System.Windows.Forms.Button
    Public WithEvents ComboGetVersion As System.Windows.Forms.ComboBox
    Public WithEvents frmVersion As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetTstDispExternal As System.Windows.Forms.Button
    Public WithEvents cmdSetTstDispCLI As System.Windows.Forms.Button
    Public WithEvents cmdSetTstDispMain As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPFLOnFull As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPFLOff As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPEnable As System.Windows.Forms.Button
    Public WithEvents cmdTST_DISPDisable As System.Windows.Forms.Button
    ''' <summary>
    ''' txtGetDisplayConfig is typed TextBox, so anything written into it goes through its Text
    ''' property as a String.
    ''' </summary>
    Public WithEvents cmdGetDisplayConfig As System.Windows.Forms.Button
    Public WithEvents txtGetDisplayConfig As System.Windows.Forms.TextBox
    Public WithEvents ComboTstDisp As System.Windows.Forms.ComboBox
    Public WithEvents cmdTstDispPreset As System.Windows.Forms.Button
    ''' <summary>
    ''' Two GroupBox fields are declared together here, and a control added to one is not in the
    ''' other's Controls collection.
    ''' </summary>
    Public WithEvents frmTstDispPixels As System.Windows.Forms.GroupBox
    Public WithEvents frmTstDisp As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These four buttons come as On/Off pairs, each a separate field, so each half of a pair needs
    ''' its own handler or a shared handler listing both names.
    ''' </summary>
    Public WithEvents cmdBPControlsPCAPOff As System.Windows.Forms.Button
    Public WithEvents cmdBPControlsPCAPOn As System.Windows.Forms.Button
    Public WithEvents cmdBPControlsAudioOff As System.Windows.Forms.Button
    Public WithEvents cmdBPControlsAudioOn As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckBox fields raise CheckedChanged whenever Checked changes, including when code sets
    ''' Checked, so handlers on them also run on programmatic changes.
    ''' </summary>
    Public WithEvents chkRightChanMute As System.Windows.Forms.CheckBox
    Public WithEvents chkLeftChanMute As System.Windows.Forms.CheckBox
    Public WithEvents chkTxMute As System.Windows.Forms.CheckBox
    Public WithEvents chkRxMute As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These last two check boxes close the region, and like the ones above, each starts unchecked
    ''' unless its Checked value is set.
    ''' </summary>
    Public WithEvents chkCameraFlash As System.Windows.Forms.CheckBox
    Public WithEvents chkVideoLED As System.Windows.Forms.CheckBox
#End Region
End Class
