Partial Friend Class FormCommon_P2K_3
	Inherits System.Windows.Forms.Form

    Public WithEvents ComboBoxW_PHASE As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxW_PHASEAction As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonW_PHASEActionNVMRead As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_PHASEActionNVMWrite As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_PHASEActionDSPTableWrite As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonW_PHASEActionDSPWrite As System.Windows.Forms.RadioButton
    Public WithEvents LabelW_PHASELength As System.Windows.Forms.Label
    Public WithEvents LabelW_PHASENumberRecords As System.Windows.Forms.Label
    Public WithEvents LabelW_PHASERecordNumber As System.Windows.Forms.Label
    Public WithEvents LabelW_PHASEElementID As System.Windows.Forms.Label
    Public WithEvents RadioButtonW_PHASEActionNVMErase As System.Windows.Forms.RadioButton
End Class
