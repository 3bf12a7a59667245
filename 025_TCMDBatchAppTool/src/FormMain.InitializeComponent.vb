''' <summary>
''' Designer code of FormMain, in its plainest working form: every
''' declared control is created, named and placed, the tab captions, action list, grid columns and
''' fixed lists as the code reads them. The line editors (GroupBoxTab*) sit below the tabs and the
''' status box stays hidden until Load shows it.
''' </summary>
Partial Class FormMain

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ButtonPC2Phone = New System.Windows.Forms.Button
        Me.ButtonPhone2PC = New System.Windows.Forms.Button
        Me.ListViewPhoneFileList = New System.Windows.Forms.ListView
        Me.Col_FL_Phone_Filename = New System.Windows.Forms.ColumnHeader
        Me.Col_FL_Phone_Size = New System.Windows.Forms.ColumnHeader
        Me.TextBoxPCFileName = New System.Windows.Forms.TextBox
        Me.TextBoxPhoneFileName = New System.Windows.Forms.TextBox
        Me.ButtonPhoneLoadFile = New System.Windows.Forms.Button
        Me.ButtonPCLoadFile = New System.Windows.Forms.Button
        Me.ButtonRefreshPhone = New System.Windows.Forms.Button
        Me.ButtonShowPhone = New System.Windows.Forms.Button
        Me.GroupBoxMacroExecution = New System.Windows.Forms.GroupBox
        Me.ButtonPlayMacro = New System.Windows.Forms.Button
        Me.TextBoxAdditionalParmData = New System.Windows.Forms.TextBox
        Me.LabelAdditionalParmData = New System.Windows.Forms.Label
        Me.ComboBoxMacroPlayLogging = New System.Windows.Forms.ComboBox
        Me.RichTextBoxUnsolicitedResponses = New System.Windows.Forms.RichTextBox
        Me.LabelUnsolicitedResponses = New System.Windows.Forms.Label
        Me.LabelResponses = New System.Windows.Forms.Label
        Me.LabelDescription = New System.Windows.Forms.Label
        Me.TextBoxDescription = New System.Windows.Forms.TextBox
        Me.TextBoxPCDirectory = New System.Windows.Forms.TextBox
        Me.TextBoxPhoneDirectory = New System.Windows.Forms.TextBox
        Me.LabelDirectory = New System.Windows.Forms.Label
        Me.LabelFile = New System.Windows.Forms.Label
        Me.GroupBoxPhoneFileList = New System.Windows.Forms.GroupBox
        Me.GroupBoxPCFileList = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabTCMD = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabRawData = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabStringCompare = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabDelay = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabLogOptions = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabCallNestedFile = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabCreateLocalVariable = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabSetLocalVariable = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabAddComment = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabFileDesciptor = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabDefineLabel = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabJumpToLabel = New System.Windows.Forms.GroupBox
        Me.GroupBoxTabOutputData = New System.Windows.Forms.GroupBox
        Me.GroupBoxDataType = New System.Windows.Forms.GroupBox
        Me.RadioButtonASCIIDataType = New System.Windows.Forms.RadioButton
        Me.RadioButtonBinaryDataType = New System.Windows.Forms.RadioButton
        Me.LabelGenericFileData = New System.Windows.Forms.Label
        Me.TextBoxGenericFileData = New System.Windows.Forms.TextBox
        Me.LabelOutputData = New System.Windows.Forms.Label
        Me.LabelAction = New System.Windows.Forms.Label
        Me.ComboBoxAction = New System.Windows.Forms.ComboBox
        Me.LabelDataType = New System.Windows.Forms.Label
        Me.ComboBoxDataType = New System.Windows.Forms.ComboBox
        Me.LabelOptionalData = New System.Windows.Forms.Label
        Me.RichTextBoxOptionalData = New System.Windows.Forms.RichTextBox
        Me.NumericUpDownResponses = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownParameters = New System.Windows.Forms.NumericUpDown
        Me.RichTextBoxUnsolicitedResponsesASCII = New System.Windows.Forms.RichTextBox
        Me.LabelUnsolicitedResponsesASCII = New System.Windows.Forms.Label
        Me.ComboBoxAppendFunction = New System.Windows.Forms.ComboBox
        Me.ButtonAppend = New System.Windows.Forms.Button
        Me.ButtonMacroShowPhone = New System.Windows.Forms.Button
        Me.cmdClearStatus = New System.Windows.Forms.Button
        Me.cmdSaveHistory = New System.Windows.Forms.Button
        Me.optStatusSingleEntry = New System.Windows.Forms.RadioButton
        Me.optStatusMultipleEntry = New System.Windows.Forms.RadioButton
        Me.TabControlMain = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.ButtonNewBatchFile = New System.Windows.Forms.Button
        Me.ButtonAcceptChanges = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.ListViewPCFileList = New System.Windows.Forms.ListView
        Me.Col_FL_PC_Filename = New System.Windows.Forms.ColumnHeader
        Me.Col_FL_PC_Size = New System.Windows.Forms.ColumnHeader
        Me.ContextMenuRightClick = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuInsert = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.DataGridFileContents = New System.Windows.Forms.DataGridView
        Me.GroupBoxFileContentControls = New System.Windows.Forms.GroupBox
        Me.LabelFileVersion = New System.Windows.Forms.Label
        Me.ComboBoxBatchSpecVersion = New System.Windows.Forms.ComboBox
        Me.LabelBatchSpec = New System.Windows.Forms.Label
        Me.LabelFileType = New System.Windows.Forms.Label
        Me.TextBoxFileType = New System.Windows.Forms.TextBox
        Me.TextBoxFileVersion = New System.Windows.Forms.TextBox
        Me.LabelRawDataTab = New System.Windows.Forms.Label
        Me.LabelDelay = New System.Windows.Forms.Label
        Me.ButtonMacroRefreshPhone = New System.Windows.Forms.Button
        Me.LabelMacroFilename = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.RichTextBoxRawFileContents = New System.Windows.Forms.RichTextBox
        Me.ComboBoxMacroFileName = New System.Windows.Forms.ComboBox
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonInsert = New System.Windows.Forms.Button
        Me.DataGridViewConversionContents = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonPhoneDeleteFile = New System.Windows.Forms.Button
        Me.LabelSetLocalVariable = New System.Windows.Forms.Label
        Me.GroupBoxTabReturn = New System.Windows.Forms.GroupBox
        Me.LabelReturn = New System.Windows.Forms.Label
        Me.TextBoxSetVariableVariableValue = New System.Windows.Forms.TextBox
        Me.LabelSetVariableVariableValue = New System.Windows.Forms.Label
        Me.TextBoxSetVariableVariableName = New System.Windows.Forms.TextBox
        Me.LabelSetVariableVariableName = New System.Windows.Forms.Label
        Me.TextBoxReturnData = New System.Windows.Forms.TextBox
        Me.LabelReturnData = New System.Windows.Forms.Label
        Me.LabelLogOptions = New System.Windows.Forms.Label
        Me.LabelCallNestedFile = New System.Windows.Forms.Label
        Me.LabelCreateVariable = New System.Windows.Forms.Label
        Me.LabelAddComment = New System.Windows.Forms.Label
        Me.LabelFileDescriptor = New System.Windows.Forms.Label
        Me.LabelDefineLabel = New System.Windows.Forms.Label
        Me.LabelJumpToLabel = New System.Windows.Forms.Label
        Me.LabelStringCompare = New System.Windows.Forms.Label
        Me.LabelRawAction = New System.Windows.Forms.Label
        Me.LabelOpCode = New System.Windows.Forms.Label
        Me.LabelTimeout = New System.Windows.Forms.Label
        Me.LabelCommand = New System.Windows.Forms.Label
        Me.LabelTCMDData = New System.Windows.Forms.Label
        Me.LabelTCMDControl = New System.Windows.Forms.Label
        Me.NumericUpDownSleep = New System.Windows.Forms.NumericUpDown
        Me.LabelSleepTime = New System.Windows.Forms.Label
        Me.TextBoxTCMDControl = New System.Windows.Forms.TextBox
        Me.NumericUpDownTCMDTimeout = New System.Windows.Forms.NumericUpDown
        Me.TextBoxTCMDDataASCII = New System.Windows.Forms.TextBox
        Me.ComboBoxTCMDCommand = New System.Windows.Forms.ComboBox
        Me.ComboBoxTCIList = New System.Windows.Forms.ComboBox
        Me.LabelTCIList = New System.Windows.Forms.Label
        Me.DirectorySearcher1 = New System.DirectoryServices.DirectorySearcher
        Me.ComboBoxTCMDOpcode = New System.Windows.Forms.ComboBox
        Me.GroupBoxLogMask = New System.Windows.Forms.GroupBox
        Me.LabelNested2 = New System.Windows.Forms.Label
        Me.LabelNested1 = New System.Windows.Forms.Label
        Me.TextBoxNestedBatchData = New System.Windows.Forms.TextBox
        Me.TextBoxNestedBatchFile = New System.Windows.Forms.TextBox
        Me.CheckBoxLogCommands = New System.Windows.Forms.CheckBox
        Me.CheckBoxLogSuccessResponses = New System.Windows.Forms.CheckBox
        Me.TextBoxCreateLocalVarHeader = New System.Windows.Forms.TextBox
        Me.LabelBufferASCII = New System.Windows.Forms.Label
        Me.LabelBufferOptions = New System.Windows.Forms.Label
        Me.TextBoxCreateLocalVarComma = New System.Windows.Forms.TextBox
        Me.TextBoxSizeHex = New System.Windows.Forms.TextBox
        Me.TextBoxOffsetHex = New System.Windows.Forms.TextBox
        Me.TextBoxCreateLocalVarFooter = New System.Windows.Forms.TextBox
        Me.LabelSizeHex = New System.Windows.Forms.Label
        Me.LabelOffsetHex = New System.Windows.Forms.Label
        Me.TextBoxNewVariableNameASCII = New System.Windows.Forms.TextBox
        Me.LabelCreateLocalVarNote = New System.Windows.Forms.Label
        Me.LabelNewVariableNameASCII = New System.Windows.Forms.Label
        Me.RichTextBoxOptionalField2 = New System.Windows.Forms.RichTextBox
        Me.TextBoxRawData = New System.Windows.Forms.TextBox
        Me.TextBoxRawAction = New System.Windows.Forms.TextBox
        Me.TextBoxCommentString = New System.Windows.Forms.TextBox
        Me.LabelCommentString = New System.Windows.Forms.Label
        Me.TextBoxDefineLabel = New System.Windows.Forms.TextBox
        Me.LabelDefine = New System.Windows.Forms.Label
        Me.TextBoxJumpToLabel = New System.Windows.Forms.TextBox
        Me.LabelJumpTo = New System.Windows.Forms.Label
        Me.GroupBoxDataType2 = New System.Windows.Forms.GroupBox
        Me.RadioButtonASCIIDataType2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonBinaryDataType2 = New System.Windows.Forms.RadioButton
        Me.GroupBoxDataType3 = New System.Windows.Forms.GroupBox
        Me.RadioButtonASCIIDataType3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonBinaryDataType3 = New System.Windows.Forms.RadioButton
        Me.LabelStringCompare2 = New System.Windows.Forms.Label
        Me.TextBoxCompString1 = New System.Windows.Forms.TextBox
        Me.LabelString2 = New System.Windows.Forms.Label
        Me.LabelString1 = New System.Windows.Forms.Label
        Me.TextBoxCommas2 = New System.Windows.Forms.TextBox
        Me.TextBoxCommas1 = New System.Windows.Forms.TextBox
        Me.TextBoxStringCompareJumpTo = New System.Windows.Forms.TextBox
        Me.ComboBoxBufferOptions = New System.Windows.Forms.ComboBox
        Me.ToolStripMenuAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckBoxLogErrorResponses = New System.Windows.Forms.CheckBox
        Me.TextBoxCompString2 = New System.Windows.Forms.TextBox
        Me.TextBoxBufferASCII = New System.Windows.Forms.TextBox
        Me.ButtonOpenBatchFile = New System.Windows.Forms.Button
        Me.TextBoxFilename = New System.Windows.Forms.TextBox
        Me.LabelFilename = New System.Windows.Forms.Label
        Me.ButtonRefreshPC = New System.Windows.Forms.Button
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        Me.LabelRawDataTab.SetBounds(8, 20, 150, 18)
        Me.LabelRawAction.SetBounds(166, 20, 150, 18)
        Me.TextBoxRawAction.SetBounds(324, 20, 160, 20)
        Me.TextBoxRawData.SetBounds(492, 20, 160, 20)
        Me.GroupBoxTabRawData.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelRawDataTab, Me.LabelRawAction, Me.TextBoxRawAction, Me.TextBoxRawData})
        Me.LabelTCIList.SetBounds(8, 20, 150, 18)
        Me.ComboBoxTCIList.SetBounds(166, 20, 160, 21)
        Me.LabelCommand.SetBounds(334, 20, 150, 18)
        Me.ComboBoxTCMDCommand.SetBounds(492, 20, 160, 21)
        Me.LabelOpCode.SetBounds(8, 47, 150, 18)
        Me.ComboBoxTCMDOpcode.SetBounds(166, 47, 160, 21)
        Me.LabelTCMDControl.SetBounds(334, 47, 150, 18)
        Me.TextBoxTCMDControl.SetBounds(492, 47, 160, 20)
        Me.LabelTimeout.SetBounds(8, 74, 150, 18)
        Me.NumericUpDownTCMDTimeout.SetBounds(166, 74, 90, 20)
        Me.LabelTCMDData.SetBounds(264, 74, 150, 18)
        Me.TextBoxTCMDDataASCII.SetBounds(422, 74, 160, 20)
        Me.GroupBoxTabTCMD.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelTCIList, Me.ComboBoxTCIList, Me.LabelCommand, Me.ComboBoxTCMDCommand, Me.LabelOpCode, Me.ComboBoxTCMDOpcode, Me.LabelTCMDControl, Me.TextBoxTCMDControl, Me.LabelTimeout, Me.NumericUpDownTCMDTimeout, Me.LabelTCMDData, Me.TextBoxTCMDDataASCII})
        Me.LabelDelay.SetBounds(8, 20, 150, 18)
        Me.LabelSleepTime.SetBounds(166, 20, 150, 18)
        Me.NumericUpDownSleep.SetBounds(324, 20, 90, 20)
        Me.GroupBoxTabDelay.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelDelay, Me.LabelSleepTime, Me.NumericUpDownSleep})
        Me.LabelLogOptions.SetBounds(8, 20, 150, 18)
        Me.GroupBoxLogMask.SetBounds(8, 44, 560, 50)
        Me.GroupBoxTabLogOptions.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelLogOptions, Me.GroupBoxLogMask})
        Me.CheckBoxLogCommands.SetBounds(8, 20, 170, 20)
        Me.CheckBoxLogSuccessResponses.SetBounds(186, 20, 170, 20)
        Me.CheckBoxLogErrorResponses.SetBounds(364, 20, 170, 20)
        Me.GroupBoxLogMask.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxLogCommands, Me.CheckBoxLogSuccessResponses, Me.CheckBoxLogErrorResponses})
        Me.LabelCallNestedFile.SetBounds(8, 20, 150, 18)
        Me.LabelNested1.SetBounds(166, 20, 150, 18)
        Me.TextBoxNestedBatchFile.SetBounds(324, 20, 160, 20)
        Me.LabelNested2.SetBounds(492, 20, 150, 18)
        Me.TextBoxNestedBatchData.SetBounds(8, 46, 160, 20)
        Me.GroupBoxTabCallNestedFile.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelCallNestedFile, Me.LabelNested1, Me.TextBoxNestedBatchFile, Me.LabelNested2, Me.TextBoxNestedBatchData})
        Me.LabelOutputData.SetBounds(8, 20, 150, 18)
        Me.GroupBoxDataType.SetBounds(166, 20, 200, 50)
        Me.LabelGenericFileData.SetBounds(374, 20, 150, 18)
        Me.TextBoxGenericFileData.SetBounds(532, 20, 160, 20)
        Me.GroupBoxTabOutputData.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelOutputData, Me.GroupBoxDataType, Me.LabelGenericFileData, Me.TextBoxGenericFileData})
        Me.RadioButtonASCIIDataType.SetBounds(8, 20, 80, 20)
        Me.RadioButtonBinaryDataType.SetBounds(96, 20, 80, 20)
        Me.GroupBoxDataType.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButtonASCIIDataType, Me.RadioButtonBinaryDataType})
        Me.LabelCreateVariable.SetBounds(8, 20, 150, 18)
        Me.LabelBufferOptions.SetBounds(166, 20, 150, 18)
        Me.ComboBoxBufferOptions.SetBounds(324, 20, 160, 21)
        Me.LabelBufferASCII.SetBounds(492, 20, 150, 18)
        Me.TextBoxCreateLocalVarHeader.SetBounds(8, 47, 160, 20)
        Me.TextBoxBufferASCII.SetBounds(176, 47, 160, 20)
        Me.TextBoxCreateLocalVarComma.SetBounds(344, 47, 160, 20)
        Me.LabelOffsetHex.SetBounds(512, 47, 150, 18)
        Me.TextBoxOffsetHex.SetBounds(8, 73, 160, 20)
        Me.LabelSizeHex.SetBounds(176, 73, 150, 18)
        Me.TextBoxSizeHex.SetBounds(334, 73, 160, 20)
        Me.TextBoxCreateLocalVarFooter.SetBounds(502, 73, 160, 20)
        Me.LabelNewVariableNameASCII.SetBounds(8, 99, 150, 18)
        Me.TextBoxNewVariableNameASCII.SetBounds(166, 99, 160, 20)
        Me.LabelCreateLocalVarNote.SetBounds(334, 99, 150, 18)
        Me.GroupBoxTabCreateLocalVariable.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelCreateVariable, Me.LabelBufferOptions, Me.ComboBoxBufferOptions, Me.LabelBufferASCII, Me.TextBoxCreateLocalVarHeader, Me.TextBoxBufferASCII, Me.TextBoxCreateLocalVarComma, Me.LabelOffsetHex, Me.TextBoxOffsetHex, Me.LabelSizeHex, Me.TextBoxSizeHex, Me.TextBoxCreateLocalVarFooter, Me.LabelNewVariableNameASCII, Me.TextBoxNewVariableNameASCII, Me.LabelCreateLocalVarNote})
        Me.LabelSetLocalVariable.SetBounds(8, 20, 150, 18)
        Me.LabelSetVariableVariableName.SetBounds(166, 20, 150, 18)
        Me.TextBoxSetVariableVariableName.SetBounds(324, 20, 160, 20)
        Me.LabelSetVariableVariableValue.SetBounds(492, 20, 150, 18)
        Me.TextBoxSetVariableVariableValue.SetBounds(8, 46, 160, 20)
        Me.GroupBoxTabSetLocalVariable.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelSetLocalVariable, Me.LabelSetVariableVariableName, Me.TextBoxSetVariableVariableName, Me.LabelSetVariableVariableValue, Me.TextBoxSetVariableVariableValue})
        Me.LabelReturn.SetBounds(8, 20, 150, 18)
        Me.LabelReturnData.SetBounds(166, 20, 150, 18)
        Me.TextBoxReturnData.SetBounds(324, 20, 160, 20)
        Me.GroupBoxTabReturn.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelReturn, Me.LabelReturnData, Me.TextBoxReturnData})
        Me.LabelAddComment.SetBounds(8, 20, 150, 18)
        Me.LabelCommentString.SetBounds(166, 20, 150, 18)
        Me.TextBoxCommentString.SetBounds(324, 20, 160, 20)
        Me.GroupBoxTabAddComment.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelAddComment, Me.LabelCommentString, Me.TextBoxCommentString})
        Me.LabelFileDescriptor.SetBounds(8, 20, 150, 18)
        Me.LabelDataType.SetBounds(166, 20, 150, 18)
        Me.ComboBoxDataType.SetBounds(324, 20, 160, 21)
        Me.LabelDescription.SetBounds(492, 20, 150, 18)
        Me.TextBoxDescription.SetBounds(8, 47, 160, 20)
        Me.LabelResponses.SetBounds(176, 47, 150, 18)
        Me.NumericUpDownResponses.SetBounds(334, 47, 90, 20)
        Me.NumericUpDownParameters.SetBounds(432, 47, 90, 20)
        Me.LabelOptionalData.SetBounds(530, 47, 150, 18)
        Me.RichTextBoxOptionalData.SetBounds(8, 73, 320, 60)
        Me.RichTextBoxOptionalField2.SetBounds(336, 73, 320, 60)
        Me.GroupBoxTabFileDesciptor.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelFileDescriptor, Me.LabelDataType, Me.ComboBoxDataType, Me.LabelDescription, Me.TextBoxDescription, Me.LabelResponses, Me.NumericUpDownResponses, Me.NumericUpDownParameters, Me.LabelOptionalData, Me.RichTextBoxOptionalData, Me.RichTextBoxOptionalField2})
        Me.LabelDefineLabel.SetBounds(8, 20, 150, 18)
        Me.LabelDefine.SetBounds(166, 20, 150, 18)
        Me.TextBoxDefineLabel.SetBounds(324, 20, 160, 20)
        Me.GroupBoxTabDefineLabel.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelDefineLabel, Me.LabelDefine, Me.TextBoxDefineLabel})
        Me.LabelJumpToLabel.SetBounds(8, 20, 150, 18)
        Me.LabelJumpTo.SetBounds(166, 20, 150, 18)
        Me.TextBoxJumpToLabel.SetBounds(324, 20, 160, 20)
        Me.GroupBoxTabJumpToLabel.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelJumpToLabel, Me.LabelJumpTo, Me.TextBoxJumpToLabel})
        Me.LabelStringCompare.SetBounds(8, 20, 150, 18)
        Me.LabelString1.SetBounds(166, 20, 150, 18)
        Me.TextBoxCompString1.SetBounds(324, 20, 160, 20)
        Me.GroupBoxDataType2.SetBounds(492, 20, 200, 50)
        Me.TextBoxCommas1.SetBounds(8, 76, 160, 20)
        Me.LabelString2.SetBounds(176, 76, 150, 18)
        Me.TextBoxCompString2.SetBounds(334, 76, 160, 20)
        Me.GroupBoxDataType3.SetBounds(8, 102, 200, 50)
        Me.TextBoxCommas2.SetBounds(216, 102, 160, 20)
        Me.LabelStringCompare2.SetBounds(384, 102, 150, 18)
        Me.TextBoxStringCompareJumpTo.SetBounds(8, 158, 160, 20)
        Me.GroupBoxTabStringCompare.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelStringCompare, Me.LabelString1, Me.TextBoxCompString1, Me.GroupBoxDataType2, Me.TextBoxCommas1, Me.LabelString2, Me.TextBoxCompString2, Me.GroupBoxDataType3, Me.TextBoxCommas2, Me.LabelStringCompare2, Me.TextBoxStringCompareJumpTo})
        Me.RadioButtonASCIIDataType2.SetBounds(8, 20, 80, 20)
        Me.RadioButtonBinaryDataType2.SetBounds(96, 20, 80, 20)
        Me.GroupBoxDataType2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButtonASCIIDataType2, Me.RadioButtonBinaryDataType2})
        Me.RadioButtonASCIIDataType3.SetBounds(8, 20, 80, 20)
        Me.RadioButtonBinaryDataType3.SetBounds(96, 20, 80, 20)
        Me.GroupBoxDataType3.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButtonASCIIDataType3, Me.RadioButtonBinaryDataType3})
        Me.LabelFilename.SetBounds(8, 20, 150, 18)
        Me.TextBoxFilename.SetBounds(166, 20, 160, 20)
        Me.LabelFileType.SetBounds(334, 20, 150, 18)
        Me.TextBoxFileType.SetBounds(492, 20, 160, 20)
        Me.LabelFileVersion.SetBounds(660, 20, 150, 18)
        Me.TextBoxFileVersion.SetBounds(8, 46, 160, 20)
        Me.LabelBatchSpec.SetBounds(176, 46, 150, 18)
        Me.ComboBoxBatchSpecVersion.SetBounds(334, 46, 160, 21)
        Me.ButtonNewBatchFile.SetBounds(502, 46, 120, 24)
        Me.ButtonOpenBatchFile.SetBounds(630, 46, 120, 24)
        Me.ButtonSave.SetBounds(758, 46, 120, 24)
        Me.LabelAction.SetBounds(8, 76, 150, 18)
        Me.ComboBoxAction.SetBounds(166, 76, 160, 21)
        Me.ButtonAcceptChanges.SetBounds(334, 76, 120, 24)
        Me.ButtonInsert.SetBounds(462, 76, 120, 24)
        Me.ComboBoxAppendFunction.SetBounds(590, 76, 160, 21)
        Me.ButtonAppend.SetBounds(758, 76, 120, 24)
        Me.GroupBoxFileContentControls.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelFilename, Me.TextBoxFilename, Me.LabelFileType, Me.TextBoxFileType, Me.LabelFileVersion, Me.TextBoxFileVersion, Me.LabelBatchSpec, Me.ComboBoxBatchSpecVersion, Me.ButtonNewBatchFile, Me.ButtonOpenBatchFile, Me.ButtonSave, Me.LabelAction, Me.ComboBoxAction, Me.ButtonAcceptChanges, Me.ButtonInsert, Me.ComboBoxAppendFunction, Me.ButtonAppend})
        Me.GroupBoxFileContentControls.SetBounds(8, 6, 960, 110)
        Me.DataGridFileContents.SetBounds(8, 122, 960, 380)
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBoxFileContentControls, Me.DataGridFileContents})
        Me.DataGridViewConversionContents.SetBounds(8, 6, 960, 480)
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridViewConversionContents})
        Me.RichTextBoxRawFileContents.SetBounds(8, 6, 960, 480)
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.RichTextBoxRawFileContents})
        Me.LabelDirectory.SetBounds(8, 20, 150, 18)
        Me.TextBoxPhoneDirectory.SetBounds(166, 20, 160, 20)
        Me.LabelFile.SetBounds(8, 46, 150, 18)
        Me.TextBoxPhoneFileName.SetBounds(166, 46, 160, 20)
        Me.ButtonRefreshPhone.SetBounds(334, 46, 120, 24)
        Me.ButtonShowPhone.SetBounds(8, 76, 120, 24)
        Me.ButtonPhoneLoadFile.SetBounds(136, 76, 120, 24)
        Me.ButtonPhoneDeleteFile.SetBounds(264, 76, 120, 24)
        Me.ButtonPhone2PC.SetBounds(8, 106, 120, 24)
        Me.ListViewPhoneFileList.SetBounds(8, 136, 440, 220)
        Me.GroupBoxPhoneFileList.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelDirectory, Me.TextBoxPhoneDirectory, Me.LabelFile, Me.TextBoxPhoneFileName, Me.ButtonRefreshPhone, Me.ButtonShowPhone, Me.ButtonPhoneLoadFile, Me.ButtonPhoneDeleteFile, Me.ButtonPhone2PC, Me.ListViewPhoneFileList})
        Me.TextBoxPCDirectory.SetBounds(8, 20, 160, 20)
        Me.TextBoxPCFileName.SetBounds(176, 20, 160, 20)
        Me.ButtonRefreshPC.SetBounds(344, 20, 120, 24)
        Me.ButtonPCLoadFile.SetBounds(8, 50, 120, 24)
        Me.ButtonPC2Phone.SetBounds(136, 50, 120, 24)
        Me.ListViewPCFileList.SetBounds(8, 80, 440, 220)
        Me.GroupBoxPCFileList.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBoxPCDirectory, Me.TextBoxPCFileName, Me.ButtonRefreshPC, Me.ButtonPCLoadFile, Me.ButtonPC2Phone, Me.ListViewPCFileList})
        Me.GroupBoxPhoneFileList.SetBounds(8, 6, 470, 470)
        Me.GroupBoxPCFileList.SetBounds(486, 6, 470, 470)
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBoxPhoneFileList, Me.GroupBoxPCFileList})
        Me.LabelMacroFilename.SetBounds(8, 20, 150, 18)
        Me.ComboBoxMacroFileName.SetBounds(166, 20, 160, 21)
        Me.ButtonMacroRefreshPhone.SetBounds(334, 20, 120, 24)
        Me.ButtonMacroShowPhone.SetBounds(462, 20, 120, 24)
        Me.ComboBoxMacroPlayLogging.SetBounds(590, 20, 160, 21)
        Me.LabelAdditionalParmData.SetBounds(758, 20, 150, 18)
        Me.TextBoxAdditionalParmData.SetBounds(8, 50, 160, 20)
        Me.ButtonPlayMacro.SetBounds(176, 50, 120, 24)
        Me.GroupBoxMacroExecution.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelMacroFilename, Me.ComboBoxMacroFileName, Me.ButtonMacroRefreshPhone, Me.ButtonMacroShowPhone, Me.ComboBoxMacroPlayLogging, Me.LabelAdditionalParmData, Me.TextBoxAdditionalParmData, Me.ButtonPlayMacro})
        Me.GroupBoxMacroExecution.SetBounds(8, 6, 960, 90)
        Me.LabelResponses.SetBounds(8, 102, 150, 18)
        Me.LabelUnsolicitedResponses.SetBounds(166, 102, 150, 18)
        Me.RichTextBoxUnsolicitedResponses.SetBounds(324, 102, 320, 60)
        Me.LabelUnsolicitedResponsesASCII.SetBounds(652, 102, 150, 18)
        Me.RichTextBoxUnsolicitedResponsesASCII.SetBounds(8, 168, 320, 60)
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBoxMacroExecution, Me.LabelResponses, Me.LabelUnsolicitedResponses, Me.RichTextBoxUnsolicitedResponses, Me.LabelUnsolicitedResponsesASCII, Me.RichTextBoxUnsolicitedResponsesASCII})
        Me.ButtonPC2Phone.Name = "ButtonPC2Phone"
        Me.ButtonPC2Phone.Text = "PC -> Phone"
        Me.ButtonPhone2PC.Name = "ButtonPhone2PC"
        Me.ButtonPhone2PC.Text = "Phone -> PC"
        Me.ListViewPhoneFileList.Name = "ListViewPhoneFileList"
        Me.TextBoxPCFileName.Name = "TextBoxPCFileName"
        Me.TextBoxPhoneFileName.Name = "TextBoxPhoneFileName"
        Me.ButtonPhoneLoadFile.Name = "ButtonPhoneLoadFile"
        Me.ButtonPhoneLoadFile.Text = "Phone Load File"
        Me.ButtonPCLoadFile.Name = "ButtonPCLoadFile"
        Me.ButtonPCLoadFile.Text = "PCLoad File"
        Me.ButtonRefreshPhone.Name = "ButtonRefreshPhone"
        Me.ButtonRefreshPhone.Text = "Refresh Phone"
        Me.ButtonShowPhone.Name = "ButtonShowPhone"
        Me.ButtonShowPhone.Text = "Show Phone"
        Me.GroupBoxMacroExecution.Name = "GroupBoxMacroExecution"
        Me.GroupBoxMacroExecution.Text = "Macro Execution"
        Me.ButtonPlayMacro.Name = "ButtonPlayMacro"
        Me.ButtonPlayMacro.Text = "Play Macro"
        Me.TextBoxAdditionalParmData.Name = "TextBoxAdditionalParmData"
        Me.LabelAdditionalParmData.Name = "LabelAdditionalParmData"
        Me.LabelAdditionalParmData.Text = "Additional Parm Data"
        Me.ComboBoxMacroPlayLogging.Name = "ComboBoxMacroPlayLogging"
        Me.RichTextBoxUnsolicitedResponses.Name = "RichTextBoxUnsolicitedResponses"
        Me.LabelUnsolicitedResponses.Name = "LabelUnsolicitedResponses"
        Me.LabelUnsolicitedResponses.Text = "Unsolicited Responses"
        Me.LabelResponses.Name = "LabelResponses"
        Me.LabelResponses.Text = "Responses"
        Me.LabelDescription.Name = "LabelDescription"
        Me.LabelDescription.Text = "Description"
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxPCDirectory.Name = "TextBoxPCDirectory"
        Me.TextBoxPhoneDirectory.Name = "TextBoxPhoneDirectory"
        Me.LabelDirectory.Name = "LabelDirectory"
        Me.LabelDirectory.Text = "Directory"
        Me.LabelFile.Name = "LabelFile"
        Me.LabelFile.Text = "File"
        Me.GroupBoxPhoneFileList.Name = "GroupBoxPhoneFileList"
        Me.GroupBoxPhoneFileList.Text = "Phone File List"
        Me.GroupBoxPCFileList.Name = "GroupBoxPCFileList"
        Me.GroupBoxPCFileList.Text = "PCFile List"
        Me.GroupBoxTabTCMD.Name = "GroupBoxTabTCMD"
        Me.GroupBoxTabTCMD.Text = "TCMD"
        Me.GroupBoxTabRawData.Name = "GroupBoxTabRawData"
        Me.GroupBoxTabRawData.Text = "Raw Data"
        Me.GroupBoxTabStringCompare.Name = "GroupBoxTabStringCompare"
        Me.GroupBoxTabStringCompare.Text = "String Compare"
        Me.GroupBoxTabDelay.Name = "GroupBoxTabDelay"
        Me.GroupBoxTabDelay.Text = "Delay"
        Me.GroupBoxTabLogOptions.Name = "GroupBoxTabLogOptions"
        Me.GroupBoxTabLogOptions.Text = "Log Options"
        Me.GroupBoxTabCallNestedFile.Name = "GroupBoxTabCallNestedFile"
        Me.GroupBoxTabCallNestedFile.Text = "Call Nested File"
        Me.GroupBoxTabCreateLocalVariable.Name = "GroupBoxTabCreateLocalVariable"
        Me.GroupBoxTabCreateLocalVariable.Text = "Create Local Variable"
        Me.GroupBoxTabSetLocalVariable.Name = "GroupBoxTabSetLocalVariable"
        Me.GroupBoxTabSetLocalVariable.Text = "Set Local Variable"
        Me.GroupBoxTabAddComment.Name = "GroupBoxTabAddComment"
        Me.GroupBoxTabAddComment.Text = "Add Comment"
        Me.GroupBoxTabFileDesciptor.Name = "GroupBoxTabFileDesciptor"
        Me.GroupBoxTabFileDesciptor.Text = "File Desciptor"
        Me.GroupBoxTabDefineLabel.Name = "GroupBoxTabDefineLabel"
        Me.GroupBoxTabDefineLabel.Text = "Define Label"
        Me.GroupBoxTabJumpToLabel.Name = "GroupBoxTabJumpToLabel"
        Me.GroupBoxTabJumpToLabel.Text = "Jump To Label"
        Me.GroupBoxTabOutputData.Name = "GroupBoxTabOutputData"
        Me.GroupBoxTabOutputData.Text = "Output Data"
        Me.GroupBoxDataType.Name = "GroupBoxDataType"
        Me.GroupBoxDataType.Text = "Data Type"
        Me.RadioButtonASCIIDataType.Name = "RadioButtonASCIIDataType"
        Me.RadioButtonASCIIDataType.Text = "ASCII"
        Me.RadioButtonBinaryDataType.Name = "RadioButtonBinaryDataType"
        Me.RadioButtonBinaryDataType.Text = "Binary"
        Me.LabelGenericFileData.Name = "LabelGenericFileData"
        Me.LabelGenericFileData.Text = "Generic File Data"
        Me.TextBoxGenericFileData.Name = "TextBoxGenericFileData"
        Me.LabelOutputData.Name = "LabelOutputData"
        Me.LabelOutputData.Text = "Output Data"
        Me.LabelAction.Name = "LabelAction"
        Me.LabelAction.Text = "Action"
        Me.ComboBoxAction.Name = "ComboBoxAction"
        Me.LabelDataType.Name = "LabelDataType"
        Me.LabelDataType.Text = "Data Type"
        Me.ComboBoxDataType.Name = "ComboBoxDataType"
        Me.LabelOptionalData.Name = "LabelOptionalData"
        Me.LabelOptionalData.Text = "Optional Data"
        Me.RichTextBoxOptionalData.Name = "RichTextBoxOptionalData"
        Me.NumericUpDownResponses.Name = "NumericUpDownResponses"
        Me.NumericUpDownParameters.Name = "NumericUpDownParameters"
        Me.RichTextBoxUnsolicitedResponsesASCII.Name = "RichTextBoxUnsolicitedResponsesASCII"
        Me.LabelUnsolicitedResponsesASCII.Name = "LabelUnsolicitedResponsesASCII"
        Me.LabelUnsolicitedResponsesASCII.Text = "Unsolicited Responses ASCII"
        Me.ComboBoxAppendFunction.Name = "ComboBoxAppendFunction"
        Me.ButtonAppend.Name = "ButtonAppend"
        Me.ButtonAppend.Text = "Append"
        Me.ButtonMacroShowPhone.Name = "ButtonMacroShowPhone"
        Me.ButtonMacroShowPhone.Text = "Macro Show Phone"
        Me.cmdClearStatus.Name = "cmdClearStatus"
        Me.cmdClearStatus.Text = "Clear Status"
        Me.cmdSaveHistory.Name = "cmdSaveHistory"
        Me.cmdSaveHistory.Text = "Save History"
        Me.optStatusSingleEntry.Name = "optStatusSingleEntry"
        Me.optStatusSingleEntry.Text = "Single Entry"
        Me.optStatusMultipleEntry.Name = "optStatusMultipleEntry"
        Me.optStatusMultipleEntry.Text = "Multiple Entry"
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "File Contents"
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Conversion Contents (ASCII)"
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Raw Loaded File Contents"
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Phone / PC Files"
        Me.ButtonNewBatchFile.Name = "ButtonNewBatchFile"
        Me.ButtonNewBatchFile.Text = "New Batch File"
        Me.ButtonAcceptChanges.Name = "ButtonAcceptChanges"
        Me.ButtonAcceptChanges.Text = "Accept Changes"
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Text = "Save"
        Me.ListViewPCFileList.Name = "ListViewPCFileList"
        Me.DataGridFileContents.Name = "DataGridFileContents"
        Me.GroupBoxFileContentControls.Name = "GroupBoxFileContentControls"
        Me.GroupBoxFileContentControls.Text = "File Content Controls"
        Me.LabelFileVersion.Name = "LabelFileVersion"
        Me.LabelFileVersion.Text = "File Version"
        Me.ComboBoxBatchSpecVersion.Name = "ComboBoxBatchSpecVersion"
        Me.LabelBatchSpec.Name = "LabelBatchSpec"
        Me.LabelBatchSpec.Text = "Batch Spec"
        Me.LabelFileType.Name = "LabelFileType"
        Me.LabelFileType.Text = "File Type"
        Me.TextBoxFileType.Name = "TextBoxFileType"
        Me.TextBoxFileVersion.Name = "TextBoxFileVersion"
        Me.LabelRawDataTab.Name = "LabelRawDataTab"
        Me.LabelRawDataTab.Text = "Raw Data Tab"
        Me.LabelDelay.Name = "LabelDelay"
        Me.LabelDelay.Text = "Delay"
        Me.ButtonMacroRefreshPhone.Name = "ButtonMacroRefreshPhone"
        Me.ButtonMacroRefreshPhone.Text = "Macro Refresh Phone"
        Me.LabelMacroFilename.Name = "LabelMacroFilename"
        Me.LabelMacroFilename.Text = "Macro Filename"
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Run Batch File"
        Me.RichTextBoxRawFileContents.Name = "RichTextBoxRawFileContents"
        Me.ComboBoxMacroFileName.Name = "ComboBoxMacroFileName"
        Me.ButtonInsert.Name = "ButtonInsert"
        Me.ButtonInsert.Text = "Insert"
        Me.DataGridViewConversionContents.Name = "DataGridViewConversionContents"
        Me.ButtonPhoneDeleteFile.Name = "ButtonPhoneDeleteFile"
        Me.ButtonPhoneDeleteFile.Text = "Phone Delete File"
        Me.LabelSetLocalVariable.Name = "LabelSetLocalVariable"
        Me.LabelSetLocalVariable.Text = "Set Local Variable"
        Me.GroupBoxTabReturn.Name = "GroupBoxTabReturn"
        Me.GroupBoxTabReturn.Text = "Return"
        Me.LabelReturn.Name = "LabelReturn"
        Me.LabelReturn.Text = "Return"
        Me.TextBoxSetVariableVariableValue.Name = "TextBoxSetVariableVariableValue"
        Me.LabelSetVariableVariableValue.Name = "LabelSetVariableVariableValue"
        Me.LabelSetVariableVariableValue.Text = "Set Variable Variable Value"
        Me.TextBoxSetVariableVariableName.Name = "TextBoxSetVariableVariableName"
        Me.LabelSetVariableVariableName.Name = "LabelSetVariableVariableName"
        Me.LabelSetVariableVariableName.Text = "Set Variable Variable Name"
        Me.TextBoxReturnData.Name = "TextBoxReturnData"
        Me.LabelReturnData.Name = "LabelReturnData"
        Me.LabelReturnData.Text = "Return Data"
        Me.LabelLogOptions.Name = "LabelLogOptions"
        Me.LabelLogOptions.Text = "Log Options"
        Me.LabelCallNestedFile.Name = "LabelCallNestedFile"
        Me.LabelCallNestedFile.Text = "Call Nested File"
        Me.LabelCreateVariable.Name = "LabelCreateVariable"
        Me.LabelCreateVariable.Text = "Create Variable"
        Me.LabelAddComment.Name = "LabelAddComment"
        Me.LabelAddComment.Text = "Add Comment"
        Me.LabelFileDescriptor.Name = "LabelFileDescriptor"
        Me.LabelFileDescriptor.Text = "File Descriptor"
        Me.LabelDefineLabel.Name = "LabelDefineLabel"
        Me.LabelDefineLabel.Text = "Define Label"
        Me.LabelJumpToLabel.Name = "LabelJumpToLabel"
        Me.LabelJumpToLabel.Text = "Jump To Label"
        Me.LabelStringCompare.Name = "LabelStringCompare"
        Me.LabelStringCompare.Text = "String Compare"
        Me.LabelRawAction.Name = "LabelRawAction"
        Me.LabelRawAction.Text = "Raw Action"
        Me.LabelOpCode.Name = "LabelOpCode"
        Me.LabelOpCode.Text = "Op Code"
        Me.LabelTimeout.Name = "LabelTimeout"
        Me.LabelTimeout.Text = "Timeout"
        Me.LabelCommand.Name = "LabelCommand"
        Me.LabelCommand.Text = "Command"
        Me.LabelTCMDData.Name = "LabelTCMDData"
        Me.LabelTCMDData.Text = "TCMDData"
        Me.LabelTCMDControl.Name = "LabelTCMDControl"
        Me.LabelTCMDControl.Text = "TCMDControl"
        Me.NumericUpDownSleep.Name = "NumericUpDownSleep"
        Me.LabelSleepTime.Name = "LabelSleepTime"
        Me.LabelSleepTime.Text = "Sleep Time"
        Me.TextBoxTCMDControl.Name = "TextBoxTCMDControl"
        Me.NumericUpDownTCMDTimeout.Name = "NumericUpDownTCMDTimeout"
        Me.TextBoxTCMDDataASCII.Name = "TextBoxTCMDDataASCII"
        Me.ComboBoxTCMDCommand.Name = "ComboBoxTCMDCommand"
        Me.ComboBoxTCIList.Name = "ComboBoxTCIList"
        Me.LabelTCIList.Name = "LabelTCIList"
        Me.LabelTCIList.Text = "TCIList"
        Me.ComboBoxTCMDOpcode.Name = "ComboBoxTCMDOpcode"
        Me.GroupBoxLogMask.Name = "GroupBoxLogMask"
        Me.GroupBoxLogMask.Text = "Log Mask"
        Me.LabelNested2.Name = "LabelNested2"
        Me.LabelNested2.Text = "Nested2"
        Me.LabelNested1.Name = "LabelNested1"
        Me.LabelNested1.Text = "Nested1"
        Me.TextBoxNestedBatchData.Name = "TextBoxNestedBatchData"
        Me.TextBoxNestedBatchFile.Name = "TextBoxNestedBatchFile"
        Me.CheckBoxLogCommands.Name = "CheckBoxLogCommands"
        Me.CheckBoxLogCommands.Text = "Log Commands"
        Me.CheckBoxLogSuccessResponses.Name = "CheckBoxLogSuccessResponses"
        Me.CheckBoxLogSuccessResponses.Text = "Log Success Responses"
        Me.TextBoxCreateLocalVarHeader.Name = "TextBoxCreateLocalVarHeader"
        Me.LabelBufferASCII.Name = "LabelBufferASCII"
        Me.LabelBufferASCII.Text = "Buffer ASCII"
        Me.LabelBufferOptions.Name = "LabelBufferOptions"
        Me.LabelBufferOptions.Text = "Buffer Options"
        Me.TextBoxCreateLocalVarComma.Name = "TextBoxCreateLocalVarComma"
        Me.TextBoxSizeHex.Name = "TextBoxSizeHex"
        Me.TextBoxOffsetHex.Name = "TextBoxOffsetHex"
        Me.TextBoxCreateLocalVarFooter.Name = "TextBoxCreateLocalVarFooter"
        Me.LabelSizeHex.Name = "LabelSizeHex"
        Me.LabelSizeHex.Text = "Size Hex"
        Me.LabelOffsetHex.Name = "LabelOffsetHex"
        Me.LabelOffsetHex.Text = "Offset Hex"
        Me.TextBoxNewVariableNameASCII.Name = "TextBoxNewVariableNameASCII"
        Me.LabelCreateLocalVarNote.Name = "LabelCreateLocalVarNote"
        Me.LabelCreateLocalVarNote.Text = "Create Local Var Note"
        Me.LabelNewVariableNameASCII.Name = "LabelNewVariableNameASCII"
        Me.LabelNewVariableNameASCII.Text = "New Variable Name ASCII"
        Me.RichTextBoxOptionalField2.Name = "RichTextBoxOptionalField2"
        Me.TextBoxRawData.Name = "TextBoxRawData"
        Me.TextBoxRawAction.Name = "TextBoxRawAction"
        Me.TextBoxCommentString.Name = "TextBoxCommentString"
        Me.LabelCommentString.Name = "LabelCommentString"
        Me.LabelCommentString.Text = "Comment String"
        Me.TextBoxDefineLabel.Name = "TextBoxDefineLabel"
        Me.LabelDefine.Name = "LabelDefine"
        Me.LabelDefine.Text = "Define"
        Me.TextBoxJumpToLabel.Name = "TextBoxJumpToLabel"
        Me.LabelJumpTo.Name = "LabelJumpTo"
        Me.LabelJumpTo.Text = "Jump To"
        Me.GroupBoxDataType2.Name = "GroupBoxDataType2"
        Me.GroupBoxDataType2.Text = "Data Type2"
        Me.RadioButtonASCIIDataType2.Name = "RadioButtonASCIIDataType2"
        Me.RadioButtonASCIIDataType2.Text = "ASCII"
        Me.RadioButtonBinaryDataType2.Name = "RadioButtonBinaryDataType2"
        Me.RadioButtonBinaryDataType2.Text = "Binary"
        Me.GroupBoxDataType3.Name = "GroupBoxDataType3"
        Me.GroupBoxDataType3.Text = "Data Type3"
        Me.RadioButtonASCIIDataType3.Name = "RadioButtonASCIIDataType3"
        Me.RadioButtonASCIIDataType3.Text = "ASCII"
        Me.RadioButtonBinaryDataType3.Name = "RadioButtonBinaryDataType3"
        Me.RadioButtonBinaryDataType3.Text = "Binary"
        Me.LabelStringCompare2.Name = "LabelStringCompare2"
        Me.LabelStringCompare2.Text = "String Compare2"
        Me.TextBoxCompString1.Name = "TextBoxCompString1"
        Me.LabelString2.Name = "LabelString2"
        Me.LabelString2.Text = "String2"
        Me.LabelString1.Name = "LabelString1"
        Me.LabelString1.Text = "String1"
        Me.TextBoxCommas2.Name = "TextBoxCommas2"
        Me.TextBoxCommas1.Name = "TextBoxCommas1"
        Me.TextBoxStringCompareJumpTo.Name = "TextBoxStringCompareJumpTo"
        Me.ComboBoxBufferOptions.Name = "ComboBoxBufferOptions"
        Me.CheckBoxLogErrorResponses.Name = "CheckBoxLogErrorResponses"
        Me.CheckBoxLogErrorResponses.Text = "Log Error Responses"
        Me.TextBoxCompString2.Name = "TextBoxCompString2"
        Me.TextBoxBufferASCII.Name = "TextBoxBufferASCII"
        Me.ButtonOpenBatchFile.Name = "ButtonOpenBatchFile"
        Me.ButtonOpenBatchFile.Text = "Open Batch File"
        Me.TextBoxFilename.Name = "TextBoxFilename"
        Me.LabelFilename.Name = "LabelFilename"
        Me.LabelFilename.Text = "Filename"
        Me.ButtonRefreshPC.Name = "ButtonRefreshPC"
        Me.ButtonRefreshPC.Text = "Refresh PC"
        Me.txtStatus.Name = "txtStatus"
        Me.TabControlMain.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5})
        Me.TabControlMain.SetBounds(4, 4, 990, 535)
        Me.GroupBoxTabTCMD.SetBounds(4, 726, 125, 43)
        Me.GroupBoxTabRawData.SetBounds(185, 545, 715, 155)
        Me.GroupBoxTabStringCompare.SetBounds(264, 726, 125, 43)
        Me.GroupBoxTabDelay.SetBounds(394, 726, 125, 43)
        Me.GroupBoxTabLogOptions.SetBounds(524, 726, 125, 43)
        Me.GroupBoxTabCallNestedFile.SetBounds(654, 726, 125, 43)
        Me.GroupBoxTabCreateLocalVariable.SetBounds(784, 726, 125, 43)
        Me.GroupBoxTabSetLocalVariable.SetBounds(4, 726, 125, 43)
        Me.GroupBoxTabAddComment.SetBounds(134, 726, 125, 43)
        Me.GroupBoxTabFileDesciptor.SetBounds(264, 726, 125, 43)
        Me.GroupBoxTabDefineLabel.SetBounds(394, 726, 125, 43)
        Me.GroupBoxTabJumpToLabel.SetBounds(524, 726, 125, 43)
        Me.GroupBoxTabOutputData.SetBounds(654, 726, 125, 43)
        Me.GroupBoxTabReturn.SetBounds(784, 726, 125, 43)
        Me.txtStatus.SetBounds(4, 545, 175, 150)
        Me.optStatusSingleEntry.SetBounds(4, 700, 90, 20)
        Me.optStatusMultipleEntry.SetBounds(96, 700, 100, 20)
        Me.optStatusMultipleEntry.Checked = True
        Me.cmdClearStatus.SetBounds(904, 560, 90, 24)
        Me.cmdSaveHistory.SetBounds(904, 590, 90, 24)
        Me.txtStatus.Visible = False
        Me.optStatusSingleEntry.Visible = False
        Me.optStatusMultipleEntry.Visible = False
        Me.cmdClearStatus.Visible = False
        Me.cmdSaveHistory.Visible = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControlMain, Me.GroupBoxTabTCMD, Me.GroupBoxTabRawData, Me.GroupBoxTabStringCompare, Me.GroupBoxTabDelay, Me.GroupBoxTabLogOptions, Me.GroupBoxTabCallNestedFile, Me.GroupBoxTabCreateLocalVariable, Me.GroupBoxTabSetLocalVariable, Me.GroupBoxTabAddComment, Me.GroupBoxTabFileDesciptor, Me.GroupBoxTabDefineLabel, Me.GroupBoxTabJumpToLabel, Me.GroupBoxTabOutputData, Me.GroupBoxTabReturn, Me.txtStatus, Me.optStatusSingleEntry, Me.optStatusMultipleEntry, Me.cmdClearStatus, Me.cmdSaveHistory})
        Me.ComboBoxAction.Items.AddRange(New Object() {"Raw Data", "TCMD", "Delay", "Log Options", "Call Nested File", "Output Data", "Create Variable", "Set Variable", "Return", "Add Comment", "File Descriptor", "Define Label", "Jump To Label", "String Compare"})
        Me.ComboBoxDataType.Items.AddRange(New Object() {"Pipe Delimited", "XML"})
        Me.ComboBoxMacroPlayLogging.Items.AddRange(New Object() {"No Logging", "Log Successful Responses", "Log Error Responses", "Log All Responses"})
        Me.ComboBoxBufferOptions.Items.AddRange(New Object() {"buf"})
        Me.ComboBoxMacroFileName.Items.Add("")
        Me.ComboBoxAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDataType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMacroPlayLogging.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBufferOptions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTCIList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTCMDCommand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NumericUpDownSleep.Maximum = 3600000
        Me.NumericUpDownTCMDTimeout.Maximum = 65535
        Me.DataGridViewTextBoxColumn1.HeaderText = "Line"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Length"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Line"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Action"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Description"
        Me.DataGridFileContents.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridViewConversionContents.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridFileContents.ContextMenuStrip = Me.ContextMenuRightClick
        Me.ToolStripMenuCopy.Text = "Copy"
        Me.ToolStripMenuPaste.Text = "Paste"
        Me.ToolStripMenuInsert.Text = "Insert"
        Me.ToolStripMenuDelete.Text = "Delete"
        Me.ToolStripMenuAdd.Text = "Add"
        Me.ContextMenuRightClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuCopy, Me.ToolStripMenuPaste, Me.ToolStripMenuInsert, Me.ToolStripMenuDelete, Me.ToolStripMenuAdd})
        Me.Col_FL_Phone_Filename.Text = "File Name"
        Me.Col_FL_Phone_Filename.Width = 300
        Me.Col_FL_Phone_Size.Text = "Size (KB)"
        Me.Col_FL_PC_Filename.Text = "File Name"
        Me.Col_FL_PC_Filename.Width = 300
        Me.Col_FL_PC_Size.Text = "Size (KB)"
        Me.ListViewPhoneFileList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Col_FL_Phone_Filename, Me.Col_FL_Phone_Size})
        Me.ListViewPCFileList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Col_FL_PC_Filename, Me.Col_FL_PC_Size})
        Me.ListViewPhoneFileList.View = System.Windows.Forms.View.Details
        Me.ListViewPCFileList.View = System.Windows.Forms.View.Details
        Me.ListViewPhoneFileList.FullRowSelect = True
        Me.ListViewPCFileList.FullRowSelect = True
        Me.ClientSize = New System.Drawing.Size(1000, 775)
        Me.Name = "FormMain"
        Me.Text = "TCMD Batch Application Tool"
        Me.ResumeLayout(False)
    End Sub

End Class
