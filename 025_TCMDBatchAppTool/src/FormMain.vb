' Declares the fields of a Windows Forms form class: a few private state values, an IContainer,
' and Friend WithEvents references to its labels, text boxes, combo boxes, numeric spinners, check
' boxes, radio buttons, group boxes, buttons, a menu item and a directory searcher. Each field
' holds Nothing, False or MouseButtons.None until some code assigns it. Because the control fields
' are WithEvents, any method in the class that names one in a Handles clause receives that
' object's events. Assigning a new object to such a field moves those handlers from the old object
' to the new one.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level makes this Private, and as a Boolean it reads False until something sets
    ''' it.
    ''' </summary>
    Dim Phone_Click As Boolean
    ''' <summary>
    ''' Private and Nothing until first assigned, so any code that reads it before then gets Nothing
    ''' rather than an empty string.
    ''' </summary>
    Dim LastActionSelection As String

    'This button will handle
    '   Transferring an Entire File from the PC to the Phone
    '   Transferring an Entire File from the Phone to the PC
    ''' <summary>
    ''' This is Private and has no WithEvents, so nothing outside the class sees it and it raises
    ''' nothing. As an enum field it starts at MouseButtons.None until assigned.
    ''' </summary>
    Private MouseButton As System.Windows.Forms.MouseButtons
    ''' <summary>
    ''' Like LastActionSelection, this string is Private and starts as Nothing.
    ''' </summary>
    Dim CopyData As String
    ''' <summary>
    ''' The IContainer starts as Nothing, so any code that disposes through it must check for
    ''' Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls. WithEvents routes each
    ''' control's events to handlers declared with Handles on the field.
    ''' </summary>
    Friend WithEvents LabelLogOptions As System.Windows.Forms.Label
    Friend WithEvents LabelCallNestedFile As System.Windows.Forms.Label
    Friend WithEvents LabelCreateVariable As System.Windows.Forms.Label
    Friend WithEvents LabelAddComment As System.Windows.Forms.Label
    Friend WithEvents LabelFileDescriptor As System.Windows.Forms.Label
    Friend WithEvents LabelDefineLabel As System.Windows.Forms.Label
    Friend WithEvents LabelJumpToLabel As System.Windows.Forms.Label
    Friend WithEvents LabelStringCompare As System.Windows.Forms.Label
    Friend WithEvents LabelRawAction As System.Windows.Forms.Label
    Friend WithEvents LabelOpCode As System.Windows.Forms.Label
    Friend WithEvents LabelTimeout As System.Windows.Forms.Label
    Friend WithEvents LabelCommand As System.Windows.Forms.Label
    Friend WithEvents LabelTCMDData As System.Windows.Forms.Label
    Friend WithEvents LabelTCMDControl As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown keeps its Value as a Decimal held between its Minimum and Maximum. Code that
    ''' needs an integer sleep time must convert it.
    ''' </summary>
    Friend WithEvents NumericUpDownSleep As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelSleepTime As System.Windows.Forms.Label
    Friend WithEvents TextBoxTCMDControl As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like NumericUpDownSleep, this Value is a Decimal clamped to the control's own range.
    ''' </summary>
    Friend WithEvents NumericUpDownTCMDTimeout As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxTCMDDataASCII As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxTCMDCommand As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTCIList As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTCIList As System.Windows.Forms.Label
    ''' <summary>
    ''' DirectorySearcher lives in System.DirectoryServices, so the project needs a reference to
    ''' that assembly. Unlike the fields around it, it is a component rather than a visible control.
    ''' </summary>
    Friend WithEvents DirectorySearcher1 As System.DirectoryServices.DirectorySearcher
    Friend WithEvents ComboBoxTCMDOpcode As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxLogMask As System.Windows.Forms.GroupBox
    Friend WithEvents LabelNested2 As System.Windows.Forms.Label
    Friend WithEvents LabelNested1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNestedBatchData As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNestedBatchFile As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxLogCommands As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLogSuccessResponses As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCreateLocalVarHeader As System.Windows.Forms.TextBox
    Friend WithEvents LabelBufferASCII As System.Windows.Forms.Label
    Friend WithEvents LabelBufferOptions As System.Windows.Forms.Label
    Friend WithEvents TextBoxCreateLocalVarComma As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSizeHex As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOffsetHex As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCreateLocalVarFooter As System.Windows.Forms.TextBox
    Friend WithEvents LabelSizeHex As System.Windows.Forms.Label
    Friend WithEvents LabelOffsetHex As System.Windows.Forms.Label
    Friend WithEvents TextBoxNewVariableNameASCII As System.Windows.Forms.TextBox
    Friend WithEvents LabelCreateLocalVarNote As System.Windows.Forms.Label
    Friend WithEvents LabelNewVariableNameASCII As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the plain TextBox fields, a RichTextBox keeps formatted content in its Rtf property
    ''' alongside the plain Text.
    ''' </summary>
    Friend WithEvents RichTextBoxOptionalField2 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBoxRawData As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRawAction As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommentString As System.Windows.Forms.TextBox
    Friend WithEvents LabelCommentString As System.Windows.Forms.Label
    Friend WithEvents TextBoxDefineLabel As System.Windows.Forms.TextBox
    Friend WithEvents LabelDefine As System.Windows.Forms.Label
    Friend WithEvents TextBoxJumpToLabel As System.Windows.Forms.TextBox
    Friend WithEvents LabelJumpTo As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDataType2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonASCIIDataType2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBinaryDataType2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxDataType3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonASCIIDataType3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBinaryDataType3 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelStringCompare2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCompString1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelString2 As System.Windows.Forms.Label
    Friend WithEvents LabelString1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCommas2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCommas1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStringCompareJumpTo As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxBufferOptions As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A ToolStripMenuItem is not a Control. It appears only once it is placed in the Items of a
    ''' ToolStrip, menu or drop-down.
    ''' </summary>
    Friend WithEvents ToolStripMenuAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBoxLogErrorResponses As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCompString2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBufferASCII As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WithEvents lets a method declared with Handles ButtonOpenBatchFile.Click run on each press
    ''' of this button.
    ''' </summary>
    Friend WithEvents ButtonOpenBatchFile As System.Windows.Forms.Button
    Friend WithEvents TextBoxFilename As System.Windows.Forms.TextBox
    Friend WithEvents LabelFilename As System.Windows.Forms.Label
    ''' <summary>
    ''' As with the other WithEvents fields, its handlers stay bound only while this field refers to
    ''' the same Button object.
    ''' </summary>
    Friend WithEvents ButtonRefreshPC As System.Windows.Forms.Button
End Class
