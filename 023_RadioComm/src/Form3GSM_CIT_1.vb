' Declares the controls of a Windows Forms dialog as WithEvents fields and handles its
' construction and disposal. The constructor runs the base Form constructor before
' InitializeComponent, so the underlying form exists before any control setup. Each field is
' Nothing until a control is assigned to it, so it must not be used before InitializeComponent
' returns. Because the fields are WithEvents, any handler bound with a Handles clause is attached
' on assignment and detached when the field is reassigned.
Option Strict Off
Option Explicit On
Partial Friend Class Form3GSM_CIT_1
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are released only on an explicit Dispose call (Disposing is True),
		' not from the finalizer, where those objects may already have been finalized.
		If Disposing Then
			' components stays Nothing when the form holds no container-managed components, and
			' calling Dispose on Nothing would throw a NullReferenceException.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs whether or not Disposing is True, so the form's own resources are
		' always released last.
		MyBase.Dispose(Disposing)
	End Sub
	''' <summary>
	''' Group boxes give related controls a shared container, so moving or hiding a box moves or
	''' hides everything placed inside it.
	''' </summary>
	Public WithEvents GroupBoxAUD_CTRL As System.Windows.Forms.GroupBox
	Public WithEvents GroupBoxAUD_TN_LST As System.Windows.Forms.GroupBox
	Public WithEvents GroupBoxAUD_LPBK As System.Windows.Forms.GroupBox
	Public WithEvents ButtonAUD_TN_LSTEnable As System.Windows.Forms.Button
	Public WithEvents ButtonAUD_TN_LSTDisable As System.Windows.Forms.Button
	Public WithEvents GroupBoxAUD_LVL As System.Windows.Forms.GroupBox
	Public WithEvents TextBoxAUD_TN_LSTTone As System.Windows.Forms.TextBox
	Public WithEvents LabelAUD_TN_LSTTone As System.Windows.Forms.Label
	Public WithEvents ButtonAUD_LVLGet As System.Windows.Forms.Button
	Public WithEvents ButtonAUD_LVLSet As System.Windows.Forms.Button
	Public WithEvents GroupBoxAUD_PATH As System.Windows.Forms.GroupBox
	Public WithEvents ComboBoxAUD_PATHInput As System.Windows.Forms.ComboBox
	Public WithEvents ComboBoxAUD_PATHOutput As System.Windows.Forms.ComboBox
	Public WithEvents LabelAUD_PATHInput As System.Windows.Forms.Label
	Public WithEvents LabelAUD_PATHOutput As System.Windows.Forms.Label
	Public WithEvents CheckBoxAUD_PATHRightChanMute As System.Windows.Forms.CheckBox
	Public WithEvents CheckBoxAUD_PATHLeftChanMute As System.Windows.Forms.CheckBox
	Public WithEvents ButtonAUD_PATH As System.Windows.Forms.Button
	Public WithEvents frmAUDTNGEN As System.Windows.Forms.GroupBox
	''' <summary>
	''' Radio buttons within the same container are mutually exclusive, so only one of these four
	''' can be checked at a time.
	''' </summary>
	Public WithEvents RadioButtonAUD_TN_GEN3Freqs As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonAUD_TN_GEN2Freqs As System.Windows.Forms.RadioButton
	Public WithEvents RadioButtonAUD_TN_GEN1Freq As System.Windows.Forms.RadioButton
	Public WithEvents LabelAUD_TN_GENFrequency3 As System.Windows.Forms.Label
	Public WithEvents LabelAUD_TN_GENFrequency2 As System.Windows.Forms.Label
	Public WithEvents LabelAUD_TN_GENFrequency1 As System.Windows.Forms.Label
	Public WithEvents LabelAUD_TN_GENLevel3 As System.Windows.Forms.Label
	Public WithEvents LabelAUD_TN_GENLevel2 As System.Windows.Forms.Label
	Public WithEvents LabelAUD_TN_GENLevel1 As System.Windows.Forms.Label
	Public WithEvents LabelAUD_TN_GEN As System.Windows.Forms.Label
	Public WithEvents RadioButtonAUD_TN_GEN4Freqs As System.Windows.Forms.RadioButton
	Public WithEvents LabelAUD_TN_GENFrequency4 As System.Windows.Forms.Label
	Public WithEvents LabelAUD_TN_GENLevel4 As System.Windows.Forms.Label
	''' <summary>
	''' These text boxes return plain strings, and with Option Strict Off any numeric use of their
	''' text can be converted implicitly, which fails at run time on non-numeric input.
	''' </summary>
	Public WithEvents TextBoxAUD_TN_GENFreq3 As System.Windows.Forms.TextBox
	Public WithEvents TextBoxAUD_TN_GENFreq2 As System.Windows.Forms.TextBox
	Public WithEvents TextBoxAUD_TN_GENFreq1 As System.Windows.Forms.TextBox
	Public WithEvents TextBoxAUD_TN_GENFreq4 As System.Windows.Forms.TextBox
	Public WithEvents ButtonAUD_TN_GENClear As System.Windows.Forms.Button
	Public WithEvents ButtonAUD_TN_GENStop As System.Windows.Forms.Button
	Public WithEvents ButtonAUD_TN_GENStart As System.Windows.Forms.Button
	Public WithEvents TextBoxAUD_TN_GENLevel4 As System.Windows.Forms.TextBox
	Public WithEvents TextBoxAUD_TN_GENLevel3 As System.Windows.Forms.TextBox
	Public WithEvents TextBoxAUD_TN_GENLevel2 As System.Windows.Forms.TextBox
	Public WithEvents TextBoxAUD_TN_GENLevel1 As System.Windows.Forms.TextBox
	Public WithEvents LineAUD_TN_GEN3 As System.Windows.Forms.Label
	Public WithEvents LineAUD_TN_GEN2 As System.Windows.Forms.Label
	Public WithEvents LineAUD_TN_GEN1 As System.Windows.Forms.Label
	Public WithEvents GroupBoxMisc As System.Windows.Forms.GroupBox
	Public WithEvents ButtonAUTOCYCLE As System.Windows.Forms.Button
	Public WithEvents ButtonFLASH As System.Windows.Forms.Button
	Public WithEvents GroupBoxINVM As System.Windows.Forms.GroupBox
End Class
