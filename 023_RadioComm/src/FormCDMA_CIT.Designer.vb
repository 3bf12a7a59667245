Partial Class FormCDMA_CIT
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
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
	
	Public WithEvents cmdFactoryByteSetOut As System.Windows.Forms.Button
	Public WithEvents cmdFactoryByteSetIn As System.Windows.Forms.Button
	Public WithEvents cmdFactoryByteGet As System.Windows.Forms.Button
	Public WithEvents frmFactoryByte As System.Windows.Forms.GroupBox
	Public WithEvents txtSBSDYData As System.Windows.Forms.TextBox
	Public WithEvents txtSBSDYStatus As System.Windows.Forms.TextBox
	Public WithEvents cmdSBSDY_LCK As System.Windows.Forms.Button
	Public WithEvents ComboSBSDY_LCK As System.Windows.Forms.ComboBox
	Public WithEvents lblSBSDY_LCK As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents frmSBSDY_LCK As System.Windows.Forms.GroupBox
	Public WithEvents opt1Freq As System.Windows.Forms.RadioButton
	Public WithEvents opt2Freqs As System.Windows.Forms.RadioButton
	Public WithEvents opt3Freqs As System.Windows.Forms.RadioButton
	Public WithEvents txtFirstFreq As System.Windows.Forms.TextBox
	Public WithEvents txtFirstLevel As System.Windows.Forms.TextBox
	Public WithEvents txtSecondFreq As System.Windows.Forms.TextBox
	Public WithEvents txtSecondLevel As System.Windows.Forms.TextBox
	Public WithEvents txtThirdFreq As System.Windows.Forms.TextBox
	Public WithEvents txtThirdLevel As System.Windows.Forms.TextBox
	Public WithEvents cmdGenerateTone As System.Windows.Forms.Button
	Public WithEvents cmdStopGeneratingTone As System.Windows.Forms.Button
#End Region
End Class
