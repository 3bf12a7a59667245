Partial Friend Class Form3G_5
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdRD_IC As System.Windows.Forms.Button
    Public WithEvents frmRD_IC As System.Windows.Forms.GroupBox

    Public WithEvents ComboIOAction As System.Windows.Forms.ComboBox
    Public WithEvents cmdSPIExecute As System.Windows.Forms.Button
    Public WithEvents ComboIOSignal As System.Windows.Forms.ComboBox
    Public WithEvents txtIOWriteData As System.Windows.Forms.TextBox
    Public WithEvents txtIOReadData As System.Windows.Forms.TextBox
    Public WithEvents lblIOAction As System.Windows.Forms.Label
    Public WithEvents lblIOSignal As System.Windows.Forms.Label
    Public WithEvents lblIOWriteData As System.Windows.Forms.Label
    Public WithEvents lblIOReadData As System.Windows.Forms.Label
    Public WithEvents frmIO As System.Windows.Forms.GroupBox
    Public WithEvents chkBlueTooth As System.Windows.Forms.CheckBox
    Public WithEvents cmdBTExecute As System.Windows.Forms.Button
    Public WithEvents txtBTDataFromRadio As System.Windows.Forms.TextBox
    Friend WithEvents txtGenericDSP As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBoxBatch As System.Windows.Forms.GroupBox
    Friend WithEvents LabelBatchReturnData As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchReturnData As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBatch As System.Windows.Forms.Button
    Friend WithEvents LabelBatchRepeatCount As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchRepeatCount As System.Windows.Forms.TextBox
    Friend WithEvents LabelBatchData As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBatchLogging As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxBatchData As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBoxPowerDownCounter As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelHardPowerDownCounter As System.Windows.Forms.Label
    Friend WithEvents LabelPowerDownCounter As System.Windows.Forms.Label
    Friend WithEvents LabelPowerUpCounter As System.Windows.Forms.Label
    Friend WithEvents LabelBatchInputData As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchInputData As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxBatchAction As System.Windows.Forms.ComboBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

End Class
