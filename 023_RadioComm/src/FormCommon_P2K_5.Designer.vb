Option Strict Off
Option Explicit On
Partial Class FormCommon_P2K_5
	Inherits System.Windows.Forms.Form

	Public Sub New()
		InitializeComponent()
	End Sub
	
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Public WithEvents ButtonAccelAccelerationNormal As System.Windows.Forms.Button
	Public WithEvents TextBoxAccelAccelerationZ As System.Windows.Forms.TextBox
	Public WithEvents TextBoxAccelAccelerationY As System.Windows.Forms.TextBox
	Public WithEvents TextBoxAccelAccelerationX As System.Windows.Forms.TextBox
	Public WithEvents ButtonAccelAccelerationSelfTest As System.Windows.Forms.Button
	Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Public WithEvents TextBoxAUDIOSampleAudioNumSegments As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents RadioButtonAUDIOSampleProcessorAP As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButtonAUDIOSampleProcessorBP As System.Windows.Forms.RadioButton
	Public WithEvents TextBoxAUDIOSampleAudioData As System.Windows.Forms.TextBox
	Public WithEvents TextBoxAUDIOSampleAudioNumSamples As System.Windows.Forms.TextBox
	Public WithEvents ButtonAUDIOSampleAudio As System.Windows.Forms.Button
	Public WithEvents LabelAUD_SAMPData As System.Windows.Forms.Label
	Public WithEvents LabelAUD_SAMPSamples As System.Windows.Forms.Label
	Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents ButtonAUDIOStartLoopback As System.Windows.Forms.Button
	Friend WithEvents ComboBoxAUDIOLoopbackType As System.Windows.Forms.ComboBox
	Friend WithEvents TextBoxAUDIOVolume As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents ButtonStopActiveAudio As System.Windows.Forms.Button
	Friend WithEvents txtGenericDSP As System.Windows.Forms.RichTextBox
	Friend WithEvents RadioButtonRD_ICAP As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButtonRD_ICBP As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButtonCONFIG_IDWrite As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButtonCONFIG_IDRead As System.Windows.Forms.RadioButton
End Class
