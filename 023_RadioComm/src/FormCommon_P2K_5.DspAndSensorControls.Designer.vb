Partial Friend Class FormCommon_P2K_5
    Inherits System.Windows.Forms.Form

    Public WithEvents ButtonDIVERSITYDSP As System.Windows.Forms.Button
    Public WithEvents ButtonDIVERSITYBoth As System.Windows.Forms.Button
    Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxDOCK As System.Windows.Forms.TextBox
    Public WithEvents ButtonDOCK As System.Windows.Forms.Button
    Public WithEvents GroupBoxVERIFY_EFUSE As System.Windows.Forms.GroupBox
    Public WithEvents ButtonEFUSEReady2Prog As System.Windows.Forms.Button
    Public WithEvents ButtonEFUSEReady2Ship As System.Windows.Forms.Button
    Public WithEvents ButtonEFUSEPartSecure As System.Windows.Forms.Button
    Public WithEvents ButtonEFUSEProgram As System.Windows.Forms.Button
    Public WithEvents frmGENERIC_DSP As System.Windows.Forms.GroupBox
    Public WithEvents cmdSaveDSPData As System.Windows.Forms.Button
    Public WithEvents cmdGENERIC_DSP As System.Windows.Forms.Button
    Public WithEvents txtGENERIC_DSPMessage As System.Windows.Forms.TextBox
    Public WithEvents optGENERIC_DSPNoReply As System.Windows.Forms.RadioButton
    Public WithEvents optGENERIC_DSPReply As System.Windows.Forms.RadioButton
    Public WithEvents txtGENERIC_DSPQueSelect As System.Windows.Forms.TextBox
    Public WithEvents lblGenericDSPResponse As System.Windows.Forms.Label
    Public WithEvents lblGENERIC_DSPMessage As System.Windows.Forms.Label
    Public WithEvents lblGENERIC_DSPQue As System.Windows.Forms.Label
    Public WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMAG As System.Windows.Forms.Button
    Public WithEvents TextBoxMAGZAxis As System.Windows.Forms.TextBox
    Public WithEvents TextBoxMAGYAxis As System.Windows.Forms.TextBox
    Public WithEvents TextBoxMAGXAxis As System.Windows.Forms.TextBox
    Public WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonPROXDisable As System.Windows.Forms.Button
    Public WithEvents TextBoxPROX As System.Windows.Forms.TextBox
    Public WithEvents ButtonPROXQuery As System.Windows.Forms.Button
    Public WithEvents ButtonPROXEnable As System.Windows.Forms.Button
    Public WithEvents GroupBoxRD_ID_3G As System.Windows.Forms.GroupBox
    Public WithEvents ButtonRD_ICUniqueID As System.Windows.Forms.Button
    Public WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxRF_PROBE As System.Windows.Forms.TextBox
    Public WithEvents ButtonRF_PROBE As System.Windows.Forms.Button
    Public WithEvents ButtonRD_ICPublicID As System.Windows.Forms.Button
    Public WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonCONFIG_ID As System.Windows.Forms.Button
    Public WithEvents TextBoxCONFIG_ID As System.Windows.Forms.TextBox
End Class
