Partial Class Form3GSM_GSM_4
	Inherits System.Windows.Forms.Form

	Public Sub New()
		InitializeComponent()
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

    Public WithEvents GroupBoxDefaultFileCreator As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxDefaultFileItem12Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem11Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem10Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem9Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem8Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem7Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem12 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem11 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem10 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem9 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem8 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem7 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem12End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem12Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem11End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem11Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem10End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem10Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem9End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem9Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem8End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem8Start As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxDefaultFileItem12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefaultFileItem11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefaultFileItem10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefaultFileItem9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefaultFileItem8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefaultFileItem7 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDefaultFileItemStatus As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDefaultFileItem6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefaultFileItem5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefaultFileItem4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefaultFileItem3 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDefaultFileStopRecord As System.Windows.Forms.Label
    Friend WithEvents LabelDefaultFileStartRecord As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDefaultFileItem2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefaultFileItem1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDefaultFileCreator As System.Windows.Forms.Label
    Friend WithEvents GroupBoxBatch As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxBatchAction As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxBatchData As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxBatchLogging As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBatchData As System.Windows.Forms.Label
    Friend WithEvents LabelBatchRepeatCount As System.Windows.Forms.Label
    Friend WithEvents LabelBatchInputData As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchInputData As System.Windows.Forms.TextBox
    Friend WithEvents LabelBatchReturnData As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchReturnData As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBatch As System.Windows.Forms.Button
    Friend WithEvents TextBoxBatchRepeatCount As System.Windows.Forms.TextBox
End Class
