Partial Class Form3GSM_GSM_3
	Inherits System.Windows.Forms.Form

    Public WithEvents ButtonVERIFY_EFUSEReady2Ship As System.Windows.Forms.Button
    Public WithEvents GroupBoxSTACK_DEBUG As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSTACK_DEBUGOutput As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSTACK_DEBUGInput As System.Windows.Forms.TextBox
    Friend WithEvents LabelSTACK_DEBUGOutput As System.Windows.Forms.Label
    Friend WithEvents LabelSTACK_DEBUGInput As System.Windows.Forms.Label
    Public WithEvents ButtonSTACK_DEBUG As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxETMOutput As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxETMInput As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents ButtonETM As System.Windows.Forms.Button

    Friend WithEvents frmHOB As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonRetrieveHOBList As System.Windows.Forms.Button
    Friend WithEvents txtVerifyHOBRestore As System.Windows.Forms.TextBox
    Friend WithEvents cmdVerifyHOBRestore As System.Windows.Forms.Button
    Friend WithEvents txtHOBState As System.Windows.Forms.TextBox
    Friend WithEvents txtValidateBarker As System.Windows.Forms.TextBox
    Friend WithEvents txtSaveHOBToRFResults As System.Windows.Forms.TextBox
    Friend WithEvents txtSaveRFToHOBResults As System.Windows.Forms.TextBox
    Friend WithEvents cmdHOBState As System.Windows.Forms.Button
    Friend WithEvents cmdValidateBarker As System.Windows.Forms.Button
    Friend WithEvents cmdRestoreRFFromHOB As System.Windows.Forms.Button
    Friend WithEvents cmdSaveRFToHOB As System.Windows.Forms.Button
    Public WithEvents chkRawPortPolling As System.Windows.Forms.CheckBox
    Public WithEvents lblPKIResponse As System.Windows.Forms.Label
End Class
