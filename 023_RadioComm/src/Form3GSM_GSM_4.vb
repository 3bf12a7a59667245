' Declares, as one part of a partial Windows Forms class, the controls for two groups on the form.
' The first is a numbered set of default file items, each with start and end text boxes; items 1
' to 6 also have a plain box and a status box, and one button sits with this set. The second is a
' LONG_STAT set: a combo box, two buttons, a data box, a signalling mode box, eight bin boxes, and
' labels for bytes 0 to 7 and named status bits. Every field is Public and WithEvents, so a method
' in the class declared with Handles on one of these names is connected to that control's events
' when the field is assigned. It is moved to the new control if the field is later reassigned.
' Each field holds Nothing until assigned, so reading a member through it before then throws a
' NullReferenceException.
Partial Public Class Form3GSM_GSM_4
    Inherits System.Windows.Forms.Form

#Region " Sub Routines "
    
    ''' <summary>
    ''' Item 7 is declared with only start and end boxes, unlike items 1 to 6, so code that treats
    ''' every item alike must handle item 7 separately.
    ''' </summary>
    Public WithEvents TextBoxDefaultFileItem7End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem7Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem6Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem5Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem4Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem3Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem2Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem1Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem6 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem5 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem4 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem3 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem2 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem1 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem6End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem6Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem5End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem5Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem4End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem4Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem3End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem3Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem2End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem2Start As System.Windows.Forms.TextBox
    Public WithEvents ButtonDefaultFileReadandSave As System.Windows.Forms.Button
    Public WithEvents TextBoxDefaultFileItem1End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem1Start As System.Windows.Forms.TextBox
    Public WithEvents ButtonLONG_STATClear As System.Windows.Forms.Button
    ''' <summary>
    ''' Declaring the group box next to the LONG_STAT controls does not place them inside it; that
    ''' depends on which controls are added to its Controls collection.
    ''' </summary>
    Public WithEvents GroupBoxLONG_STAT As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Bin0 to Bin7 are eight separate fields rather than an array, so code that fills or clears
    ''' all of them must name each one.
    ''' </summary>
    Public WithEvents TextBoxLONG_STATBin7 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxLONG_STATBin6 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxLONG_STATBin5 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxLONG_STATBin4 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxLONG_STATBin3 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxLONG_STATBin2 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxLONG_STATBin1 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxLONG_STATBin0 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxLONG_STATSignallingMode As System.Windows.Forms.TextBox
    Public WithEvents TextBoxLONG_STATData As System.Windows.Forms.TextBox
    Public WithEvents ButtonLONG_STAT As System.Windows.Forms.Button
    ''' <summary>
    ''' Since the field is Public, other forms or modules can read or change this combo box, not
    ''' only code in this class.
    ''' </summary>
    Public WithEvents ComboBoxLONG_STAT As System.Windows.Forms.ComboBox
    Public WithEvents LabelLONG_STATSignallingMode As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATByte7 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATByte0 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATByte1 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATByte2 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATByte3 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATByte4 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATByte5 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATByte6 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATData As System.Windows.Forms.Label
    ''' <summary>
    ''' The labels are WithEvents like the other controls, but a label raises events only if some
    ''' handler in the class is declared for them.
    ''' </summary>
    Public WithEvents LabelLONG_STATSABit As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATTrafficChanBit As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATInitComplete As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATFrequencyHopping As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATChannel As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATSDBit As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATBCBit As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATIdleMode As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATScanMode As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATCampStatus As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATIR3 As System.Windows.Forms.Label
#End Region

End Class
