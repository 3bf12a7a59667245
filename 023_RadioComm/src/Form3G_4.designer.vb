Option Strict Off
Option Explicit On
Partial Friend Class Form3G_4
	Inherits System.Windows.Forms.Form
	Friend WithEvents TextBoxTST_DISPShiftPeriod As System.Windows.Forms.TextBox
	Friend WithEvents LabelTST_DISPShiftPeriod As System.Windows.Forms.Label
	Friend WithEvents ComboBoxTST_DISPShift As System.Windows.Forms.ComboBox
    Public WithEvents ButtonTST_DISPShift As System.Windows.Forms.Button
	Friend WithEvents TextBoxTST_DISPShiftNumPixels As System.Windows.Forms.TextBox
	Friend WithEvents LabelTST_DISPShiftNumPixels As System.Windows.Forms.Label
	Public WithEvents frmPKI_DATA_PROVISION As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxPKI_DATA_PROVISIONPKIDataType As System.Windows.Forms.ComboBox
	Public WithEvents cmdInternalTestMode As System.Windows.Forms.Button
	Public WithEvents cmdVerifyKeyPairsNormal As System.Windows.Forms.Button
	Public WithEvents cmdVerifyKeyPairsInternal As System.Windows.Forms.Button
	Public WithEvents txtPKIResponse As System.Windows.Forms.TextBox
	Friend WithEvents GroupBoxDisplayPattern As System.Windows.Forms.GroupBox
	Friend WithEvents TextBoxDisplayPatternData As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayPatternData As System.Windows.Forms.Label
    Public WithEvents ButtonDisplayPattern As System.Windows.Forms.Button
	Friend WithEvents GroupBoxDisplayImage As System.Windows.Forms.GroupBox
	Friend WithEvents TextBoxDisplayImageFilename As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayImageFileName As System.Windows.Forms.Label
    Public WithEvents ButtonDisplayImage As System.Windows.Forms.Button
	Friend WithEvents GroupBoxDisplayColor As System.Windows.Forms.GroupBox
	Friend WithEvents TextBoxDisplayColorULCX As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorULCX As System.Windows.Forms.Label
    Public WithEvents ButtonDisplayColor As System.Windows.Forms.Button
	Friend WithEvents TextBoxDisplayColorULCY As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorULCY As System.Windows.Forms.Label
	Friend WithEvents TextBoxDisplayColorColor As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorColor As System.Windows.Forms.Label
	Friend WithEvents TextBoxDisplayColorLRCY As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorLRCY As System.Windows.Forms.Label
	Friend WithEvents TextBoxDisplayColorLRCX As System.Windows.Forms.TextBox
	Friend WithEvents LabelDisplayColorLRCX As System.Windows.Forms.Label
    Public WithEvents ButtonDeleteInternal As System.Windows.Forms.Button
    Public WithEvents ButtonPKIContenImport As System.Windows.Forms.Button
	Public WithEvents lblPKIResponse As System.Windows.Forms.Label
End Class
