Partial Class FormGPS
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public WithEvents cmdGPSTestModeEnter As System.Windows.Forms.Button
    Public WithEvents frmGPSGeolocation As System.Windows.Forms.GroupBox
    Public WithEvents cmdGPSGeolocationBasic As System.Windows.Forms.Button
    Public WithEvents cmdGPSGeolocationMinimal As System.Windows.Forms.Button
    Public WithEvents txtGPSGeolocationAccuracy As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationResponseTime As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationResult As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationDirection As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationLatitude As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationLongitude As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationDirectionofAltitude As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationAltitude As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationUncertMajor As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationUncertMinor As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationOrientMajor As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationUncertAltitude As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationConfidence As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationHorizSpeed As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationBearing As System.Windows.Forms.TextBox
    Public WithEvents txtGPSGeolocationGPSTime As System.Windows.Forms.TextBox
    Public WithEvents lblGPSGEolocationAccuracy As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationResponseTime As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationResult As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationDirection As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationLat As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationLong As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationDirectionAltitude As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationAltitude As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationUncertMajor As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationUncertMinor As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationOrientMajor As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationUncertAltitude As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationConfidence As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationHorizSpeed As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationBearing As System.Windows.Forms.Label
    Public WithEvents lblGPSGeolocationGPSTime As System.Windows.Forms.Label
    Public WithEvents frmGPSCNOTracking As System.Windows.Forms.GroupBox
    Public WithEvents cmdGPSCNOTrackingTest As System.Windows.Forms.Button
    Public WithEvents txtGPSCNOTrackingSatellite As System.Windows.Forms.TextBox
    Public WithEvents txtGPSCNOTrackingFrequency As System.Windows.Forms.TextBox
    Public WithEvents cmdGPSCNOTrackingNormal As System.Windows.Forms.Button
    Public WithEvents cmdGPSCNOTrackingStop As System.Windows.Forms.Button
    Public WithEvents cmdGPSCNOTrackingRetrieve As System.Windows.Forms.Button
    Public WithEvents lblGPSCNOTrackingSatellite As System.Windows.Forms.Label
    Public WithEvents lblGPSCNOTrackingFreq As System.Windows.Forms.Label
    Public WithEvents frmSusp_Comp As System.Windows.Forms.GroupBox
    Public WithEvents cmdSUSPEND_COMP As System.Windows.Forms.Button
    Public WithEvents txtSUSPEND_COMP_Status As System.Windows.Forms.TextBox
    Public WithEvents optSUSPEND_COMP_Suspend As System.Windows.Forms.RadioButton
    Public WithEvents optSUSPEND_COMP_RequestStatus As System.Windows.Forms.RadioButton
    Public WithEvents optSUSPEND_COMP_UnSuspend As System.Windows.Forms.RadioButton
    Public WithEvents comboSUSPEND_COMP_Component As System.Windows.Forms.ComboBox
#End Region 
End Class
