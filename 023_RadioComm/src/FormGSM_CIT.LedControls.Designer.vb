Partial Class FormGSM_CIT
		Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents CheckBoxLEDSBT As System.Windows.Forms.CheckBox
	Public WithEvents CheckBoxLEDSTorlalioLogo As System.Windows.Forms.CheckBox
	Public WithEvents CheckBoxLEDSRegion3 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBoxLEDSRegion2 As System.Windows.Forms.CheckBox
	Public WithEvents CheckBoxLEDSRegion1 As System.Windows.Forms.CheckBox
#End Region 
End Class
