Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form3G_6
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These fields are declared WithEvents, so any handler with a Handles clause attaches through
    ''' them. Assigning another control to one of these fields moves those handlers to the new
    ''' control and detaches them from the old one. Setting a field to Nothing leaves the control on
    ''' the form with its handlers no longer firing.
    ''' </summary>
    Public WithEvents txtRawOut As System.Windows.Forms.TextBox
    Public WithEvents LblRawInput As System.Windows.Forms.Label
    Public WithEvents lblRawTestCommand As System.Windows.Forms.Label
    Public WithEvents frmVersion As System.Windows.Forms.GroupBox
    Public WithEvents optVersionDual As System.Windows.Forms.RadioButton
    Public WithEvents optVersionSingle As System.Windows.Forms.RadioButton
    Public WithEvents cmdVersion As System.Windows.Forms.Button
	Public WithEvents frmPhasingChecksum As System.Windows.Forms.GroupBox
	Public WithEvents cmdVerifyPhasingChecksum As System.Windows.Forms.Button
	Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonETM As System.Windows.Forms.Button
    Public WithEvents frmPDSVersion As System.Windows.Forms.GroupBox
    Public WithEvents cmdPDSVersion As System.Windows.Forms.Button
    Public WithEvents txtPDSVersion As System.Windows.Forms.TextBox
    Public WithEvents chkRawPortPolling As System.Windows.Forms.CheckBox
    Public WithEvents cmdTouchScreenSetPosition As System.Windows.Forms.Button
End Class
