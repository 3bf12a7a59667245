' Declares this form's control fields (buttons, text boxes, labels and group boxes), each
' WithEvents so event handlers in the class can bind with Handles clauses; Option Strict Off
' permits implicit narrowing conversions and late binding here.
Option Strict Off
Option Explicit On


Imports System.Math

Partial Friend Class FormCDMA1X_P2K2
	Inherits System.Windows.Forms.Form
    Public WithEvents cmdTracRPCTesting As System.Windows.Forms.Button
    Public WithEvents GroupBoxHSUSB As System.Windows.Forms.GroupBox
	Public WithEvents ButtonHSUSB As System.Windows.Forms.Button
	''' <summary>
	''' Text box contents are strings, so numeric use needs conversion.
	''' </summary>
	Public WithEvents txtAWSPwr As System.Windows.Forms.TextBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents txtAWSChannel As System.Windows.Forms.TextBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents cmdAutocyclewAWS As System.Windows.Forms.Button
	Public WithEvents cmdPrefModeGLOBAL As System.Windows.Forms.Button
	''' <summary>
	''' Despite its prefix, this is a GroupBox, not a form.
	''' </summary>
	Public WithEvents frmINVM As System.Windows.Forms.GroupBox
	Public WithEvents cmdINVMReset As System.Windows.Forms.Button
	Public WithEvents cmdINVMClear As System.Windows.Forms.Button
	Public WithEvents ButtonImportandProgNextestFile As System.Windows.Forms.Button
End Class
