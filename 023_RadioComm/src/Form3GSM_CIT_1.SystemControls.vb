Partial Friend Class Form3GSM_CIT_1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Because each field is WithEvents, any handler with a Handles clause naming it follows the
    ''' field: assigning a new control rewires those handlers to it, and setting the field to
    ''' Nothing detaches them. The fields are Public but the class is Friend, so they are reachable
    ''' only inside this assembly.
    ''' </summary>
    Public WithEvents ButtonINVM As System.Windows.Forms.Button
    Public WithEvents ComboBoxINVM As System.Windows.Forms.ComboBox
    Public WithEvents ButtonPWR_OFF As System.Windows.Forms.Button
    Public WithEvents ButtonRESTART As System.Windows.Forms.Button
    Public WithEvents ButtonPhoneStatus As System.Windows.Forms.Button
    Public WithEvents GroupBoxFLIP As System.Windows.Forms.GroupBox
    Public WithEvents ButtonFLIPGet As System.Windows.Forms.Button
    Public WithEvents ButtonFLIPClosed As System.Windows.Forms.Button
    Public WithEvents ButtonFLIPOpen As System.Windows.Forms.Button
    ''' <summary>
    ''' LineFLIP is a Label despite its name, so it has a Label's members only.
    ''' </summary>
    Public WithEvents LineFLIP As System.Windows.Forms.Label
    Public WithEvents LabelFLIPState As System.Windows.Forms.Label
    Public WithEvents GroupBoxRTCC As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonRTCCSet As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRTCCGet As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxRTCCDay As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRTCCTime As System.Windows.Forms.TextBox
    Public WithEvents ButtonRTCC As System.Windows.Forms.Button
    Public WithEvents LabelRTCCTime As System.Windows.Forms.Label
    Public WithEvents LabelRTCCDay As System.Windows.Forms.Label
    Public WithEvents GroupBoxVERSION As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxVERSION As System.Windows.Forms.ComboBox
    Public WithEvents ButtonVERSION As System.Windows.Forms.Button
    Public WithEvents TextBoxVERSION As System.Windows.Forms.TextBox
    Public WithEvents GroupBoxLEDS As System.Windows.Forms.GroupBox
    Public WithEvents CheckBoxLEDSCameraFlash As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSExtKeypad As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSFunLightsWhite As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSFunLightsCyan As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSFunLightsMagenta As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSFunLightsBlue As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSFunLightsYellow As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSFunLightsGreen As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSFunLightsRed As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSFunLightsBlack As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSCameraTorch As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSGreenLED As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSRedLED As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSCLIDisplay As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSMainDisplay As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxLEDSKeypad As System.Windows.Forms.CheckBox
    Public WithEvents LabelLEDSFunlights As System.Windows.Forms.Label
    Public WithEvents ButtonPing As System.Windows.Forms.Button
    Public WithEvents ButtonAUD_SAMP As System.Windows.Forms.Button
    Public WithEvents GroupBoxAUD_SAMP As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxAUD_SAMPData As System.Windows.Forms.TextBox
    Public WithEvents GroupBoxAUD_SAMPTime As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons that share a parent container uncheck each other automatically, so which
    ''' options exclude one another depends on the parent each button is placed in.
    ''' </summary>
    Public WithEvents RadioButtonAUD_SAMPTime100 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonAUD_SAMPTime80 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonAUD_SAMPTime60 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonAUD_SAMPTime40 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonAUD_SAMPTime20 As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxAUD_SAMPSamples As System.Windows.Forms.TextBox
    Public WithEvents GroupBoxAUD_SAMPRate As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonAUD_SAMPRate16 As System.Windows.Forms.RadioButton
#End Region

End Class
