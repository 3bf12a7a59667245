Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        Phone_Click = True
        LastActionSelection = ""
        CopyData = ""

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        FormPhoneTreePtr = New FormPhoneTree
        OpenFileDialogPtr = New OpenFileDialog
        SaveFileDialogPtr = New SaveFileDialog
        FolderBrowserDialogPtr = New FolderBrowserDialog

        TCMD_Command = New CollectionString
        TCMD_Opcode = New CollectionString
        PCFilesArray = New CollectionString
        PCFilesSize = New CollectionString
        BatchCompleteMessage = New Collection
        PlayMacroLogging = New Collection
        XMLFunctions = New Collection
        UnsolicitedResponseStatus = New Collection
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Public WithEvents cmdClearStatus As System.Windows.Forms.Button
    Public WithEvents cmdSaveHistory As System.Windows.Forms.Button
    Public WithEvents optStatusSingleEntry As System.Windows.Forms.RadioButton
    Public WithEvents optStatusMultipleEntry As System.Windows.Forms.RadioButton
    Friend WithEvents TabControlMain As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonNewBatchFile As System.Windows.Forms.Button
    Friend WithEvents ButtonAcceptChanges As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ListViewPCFileList As System.Windows.Forms.ListView
    Friend WithEvents Col_FL_PC_Filename As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col_FL_PC_Size As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuRightClick As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuInsert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridFileContents As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBoxFileContentControls As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFileVersion As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBatchSpecVersion As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBatchSpec As System.Windows.Forms.Label
    Friend WithEvents LabelFileType As System.Windows.Forms.Label
    Friend WithEvents TextBoxFileType As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFileVersion As System.Windows.Forms.TextBox
    Friend WithEvents LabelRawDataTab As System.Windows.Forms.Label
    Friend WithEvents LabelDelay As System.Windows.Forms.Label
    Friend WithEvents ButtonMacroRefreshPhone As System.Windows.Forms.Button
    Friend WithEvents LabelMacroFilename As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBoxRawFileContents As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBoxMacroFileName As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonInsert As System.Windows.Forms.Button
    Friend WithEvents DataGridViewConversionContents As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonPhoneDeleteFile As System.Windows.Forms.Button
    Friend WithEvents LabelSetLocalVariable As System.Windows.Forms.Label
    Friend WithEvents GroupBoxTabReturn As System.Windows.Forms.GroupBox
    Friend WithEvents LabelReturn As System.Windows.Forms.Label
    Friend WithEvents TextBoxSetVariableVariableValue As System.Windows.Forms.TextBox
    Friend WithEvents LabelSetVariableVariableValue As System.Windows.Forms.Label
    Friend WithEvents TextBoxSetVariableVariableName As System.Windows.Forms.TextBox
    Friend WithEvents LabelSetVariableVariableName As System.Windows.Forms.Label
    Friend WithEvents TextBoxReturnData As System.Windows.Forms.TextBox
    Friend WithEvents LabelReturnData As System.Windows.Forms.Label
End Class
