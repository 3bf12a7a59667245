' Part of a Windows Forms dialog class whose shown part holds five private flag and count fields,
' the designer's component container and the public control fields, and releases the container on
' disposal.
Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA1X_Diag1
	Inherits System.Windows.Forms.Form
	
	Private PollingStatus As Boolean
	Private PollingState As Boolean
	Private PollingTemporalAnalyzer As Boolean
	Private NumberOfParameterBytesNeeded As Short
	Private GPSSensAbort As Boolean
	
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are released only on an explicit dispose; when Disposing is False,
		' only the base form's cleanup runs.
		If Disposing Then
			' The container can be Nothing, so the check avoids a null reference on disposal.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form's Dispose runs on both paths, after the components have been released.
		MyBase.Dispose(Disposing)
	End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Declaring these controls WithEvents lets Handles clauses bind to their events, and making
	''' them Public lets other code read and set them.
	''' </summary>
	Public WithEvents cmdPoke As System.Windows.Forms.Button
	Public WithEvents cmdClearTxAccum As System.Windows.Forms.Button
	Public WithEvents txtPeekAddress As System.Windows.Forms.TextBox
	Public WithEvents txtPeekLen As System.Windows.Forms.TextBox
	Public WithEvents txtPeekData As System.Windows.Forms.TextBox
	Public WithEvents cmdPeek As System.Windows.Forms.Button
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents lblPeekAddress As System.Windows.Forms.Label
	Public WithEvents lblPeekLen As System.Windows.Forms.Label
	Public WithEvents lblPeekData As System.Windows.Forms.Label
	Public WithEvents frmPeek As System.Windows.Forms.GroupBox
	Public WithEvents cmdGetDipSwitch As System.Windows.Forms.Button
	Public WithEvents txtSetDipSwitchData As System.Windows.Forms.TextBox
	Public WithEvents cmdSetDipSwitch As System.Windows.Forms.Button
	Public WithEvents lblSetDipSwitchData As System.Windows.Forms.Label
	Public WithEvents frmSetDipSwitch As System.Windows.Forms.GroupBox
	Public WithEvents cmdPollOff As System.Windows.Forms.Button
	Public WithEvents cmdClearStatus As System.Windows.Forms.Button
	Public WithEvents cmdPollStatus As System.Windows.Forms.Button
	Public WithEvents txtStatusReserved2 As System.Windows.Forms.TextBox
End Class
