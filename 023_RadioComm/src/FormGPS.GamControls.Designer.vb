Partial Class FormGPS
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents cmdGPSGeolocationBasicCS As System.Windows.Forms.Button
	Public WithEvents cmdGPSGeolocationMinimalCS As System.Windows.Forms.Button
	Public WithEvents cmdGAMGPSReset As System.Windows.Forms.Button
	Public WithEvents cmdGAMStopGeolocation As System.Windows.Forms.Button
	Public WithEvents cmdGAMStartGEolocation As System.Windows.Forms.Button
	Public WithEvents txtGAMStartGeolocationHorAcc As System.Windows.Forms.TextBox
	Public WithEvents lblGAMStartGeolocationHorAcc As System.Windows.Forms.Label
	Public WithEvents lblMeasurementInterval As System.Windows.Forms.Label
	Public WithEvents lblChangeThreshold As System.Windows.Forms.Label
	Public WithEvents txtReportingInterval As System.Windows.Forms.TextBox
	Public WithEvents lblReportingInterval As System.Windows.Forms.Label
	Public WithEvents cmdGAMReadTCXO As System.Windows.Forms.Button
	Public WithEvents txtTCXO As System.Windows.Forms.TextBox
	Public WithEvents lblTCXO As System.Windows.Forms.Label
	Public WithEvents cmdGAMStoreTCXO As System.Windows.Forms.Button
	Public WithEvents lblGAMGPSAssistData As System.Windows.Forms.Label
	Public WithEvents txtGAMGPSAssistData As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents cmdGAMGPSAssistData As System.Windows.Forms.Button
	Public WithEvents cmdGAMLoggingRTA As System.Windows.Forms.Button
	Public WithEvents txtGAMLoggingMessageType As System.Windows.Forms.TextBox
	Public WithEvents lblGAMLoggingMessageType As System.Windows.Forms.Label
	Public WithEvents cmdGAMLoggingStop As System.Windows.Forms.Button
	Public WithEvents cmdGAMLoggingMMC As System.Windows.Forms.Button
	Public WithEvents cmdGAMLoggingSEEM As System.Windows.Forms.Button
	Public WithEvents cmdGAMColdStartOneShot As System.Windows.Forms.Button
	Public WithEvents cmdGAMColdStartDisable As System.Windows.Forms.Button
	Public WithEvents cmdGAMColdStartEnable As System.Windows.Forms.Button
	Public WithEvents frmGAMLogging As System.Windows.Forms.GroupBox
	Public WithEvents frmGAMColdStart As System.Windows.Forms.GroupBox
#End Region
End Class
