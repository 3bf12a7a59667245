Partial Class FormCDMA1X_P2K3
    Inherits System.Windows.Forms.Form

    Public WithEvents ButtonTouchSensorDisable As System.Windows.Forms.Button
    Public WithEvents GroupBoxIMAGE_INFO As System.Windows.Forms.GroupBox
    Public WithEvents ButtonImageInfoCheck As System.Windows.Forms.Button

    Public WithEvents GroupBoxRDWR_REG As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxRDWR_REGSubAction As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonRDWR_REGSubActionExisting As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_REGSubActionNew As System.Windows.Forms.RadioButton
    Public WithEvents GroupBoxRDWR_REGAction As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonRDWR_REGActionWrite As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_REGActionRead As System.Windows.Forms.RadioButton
    Public WithEvents ButtonRDWR_REG As System.Windows.Forms.Button
    Public WithEvents TextBoxRDWR_REGPath As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_REGPath As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_REGKey As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_REGKey As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_REGData As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_REGData As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRDWR_REGDataType As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRDWR_REGRegistryHandle As System.Windows.Forms.ComboBox

    Public WithEvents GroupBoxMOD As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMOD As System.Windows.Forms.Button

    Public WithEvents frmMSG_INJ As System.Windows.Forms.GroupBox
    Public WithEvents txtMSG_INJResponse As System.Windows.Forms.TextBox
    Public WithEvents cmdMSG_INJ As System.Windows.Forms.Button
    Public WithEvents txtMSG_INJData As System.Windows.Forms.TextBox
    Public WithEvents txtMSG_INJReplyPort As System.Windows.Forms.TextBox
    Public WithEvents txtMSG_INJDestPort As System.Windows.Forms.TextBox
    Public WithEvents txtMSG_INJType As System.Windows.Forms.TextBox
    Public WithEvents lblMSG_INJResponse As System.Windows.Forms.Label
    Public WithEvents lblMSG_INJMesgData As System.Windows.Forms.Label
    Public WithEvents lblMSG_INJReplyPort As System.Windows.Forms.Label
    Public WithEvents lblMSG_INJDestPort As System.Windows.Forms.Label
    Public WithEvents lblMSG_INJType As System.Windows.Forms.Label
    Friend WithEvents ButtonProgMEIDBasedMin As System.Windows.Forms.Button
    Public WithEvents GroupBoxUSBENUM As System.Windows.Forms.GroupBox
    Public WithEvents ButtonUSBENUMNormal As System.Windows.Forms.Button
    Public WithEvents ButtonUSBENUMBoth As System.Windows.Forms.Button
    Public WithEvents ButtonUSBENUMForceFS As System.Windows.Forms.Button
    Public WithEvents ButtonUSBENUMP2KHS As System.Windows.Forms.Button
    Public WithEvents ButtonUSBENUMGet As System.Windows.Forms.Button

    Public WithEvents GroupBoxVERIFY_EFUSE As System.Windows.Forms.GroupBox
    Public WithEvents ButtonVERIFY_EFUSEReady2Ship As System.Windows.Forms.Button
    Public WithEvents ButtonVERIFY_EFUSEPartSecure As System.Windows.Forms.Button
    Public WithEvents ButtonVERIFY_EFUSEProgEfuse As System.Windows.Forms.Button
    Public WithEvents chkRawPortPolling As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonTDMBInit As System.Windows.Forms.Button
    Public WithEvents TextBoxTDMBFrequency As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents TextBoxTDMBResponse As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents ButtonTDMBStart As System.Windows.Forms.Button
    Public WithEvents ButtonTDMBEstimateBER As System.Windows.Forms.Button
    Public WithEvents ButtonTDMBGetInbandPower As System.Windows.Forms.Button
    Public WithEvents ButtonTDMBGetPreBER As System.Windows.Forms.Button
    Public WithEvents ButtonTDMBGetPostBER As System.Windows.Forms.Button
    Public WithEvents ButtonTDMBGetSNR As System.Windows.Forms.Button
    Public WithEvents ButtonTDMBGetDemodLockStatus As System.Windows.Forms.Button
End Class
