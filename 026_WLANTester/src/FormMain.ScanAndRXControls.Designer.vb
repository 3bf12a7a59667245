Partial Class FormMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Friend WithEvents LabelScanChanList10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanChanList9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanChanList8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanChanList7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanChanList6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanChanList5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanChanList4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanChanList3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanChanList2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanChanList1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanChanList1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanMaxChanTime As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanMaxChanTime As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanMinChanTime As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanMinChanTime As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanProbeDelay As System.Windows.Forms.Label
    Friend WithEvents TextBoxScanProbeDelay As System.Windows.Forms.TextBox
    Friend WithEvents LabelScanMacAddress As System.Windows.Forms.Label
    Friend WithEvents ComboBoxScanBSSType As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonScanandAssociate As System.Windows.Forms.Button
    Friend WithEvents GroupBoxRXCalibration As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRXCalibrationNumSamples As System.Windows.Forms.Label
    Friend WithEvents TextBoxRXCalibrationNumSamples As System.Windows.Forms.TextBox
    Friend WithEvents LabelRXCalibrationChannel As System.Windows.Forms.Label
    Friend WithEvents TextBoxRXCalibrationChannel As System.Windows.Forms.TextBox
    Friend WithEvents LabelRXCalibrationInterval As System.Windows.Forms.Label
    Friend WithEvents TextBoxRXCalibrationInterval As System.Windows.Forms.TextBox
    Friend WithEvents LabelRXCalibrationExpectedRSSI As System.Windows.Forms.Label
    Friend WithEvents TextBoxRXCalibrationExpectedRSSI As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRXCalibration As System.Windows.Forms.Button
    Friend WithEvents CheckBoxFWDownloadPoll As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxSetAttributesBand As System.Windows.Forms.ComboBox
    Friend WithEvents LabelGetAttrBand As System.Windows.Forms.Label
    Friend WithEvents LabelGetAttrPreamble As System.Windows.Forms.Label
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
#End Region
End Class
