Partial Friend Class FormCommon_P2K_6
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Public TouchScreenPoll As Short

    Public WithEvents GroupBoxLEDS As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxLEDLED As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxLEDAction As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxLEDColorCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonLEDS As System.Windows.Forms.Button
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonHDMIQueryCableStatus As System.Windows.Forms.Button
    Public WithEvents ButtonHDMISendCECMsg As System.Windows.Forms.Button
    Public WithEvents ButtonHDMIQueryEEDID As System.Windows.Forms.Button
    Public WithEvents TextBoxHDMI As System.Windows.Forms.TextBox
    Public WithEvents ButtonHDMIDisable As System.Windows.Forms.Button
    Public WithEvents ButtonHDMIEnable As System.Windows.Forms.Button
    Public WithEvents ButtonHDMISetVEM60Hz As System.Windows.Forms.Button
    Public WithEvents ButtonHDMISetVEM50Hz As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonTST_FMSetFreq As System.Windows.Forms.Button
    Public WithEvents ButtonTST_FMGetFreq As System.Windows.Forms.Button
    Public WithEvents TextBoxTST_FM As System.Windows.Forms.TextBox
    Public WithEvents ButtonTST_FMDisable As System.Windows.Forms.Button
    Public WithEvents ButtonTST_FMEnable As System.Windows.Forms.Button
    Public WithEvents GroupBoxTST_MSD As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxTST_MSDDevice As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxTST_MSDData As System.Windows.Forms.TextBox
    Public WithEvents ButtonTST_MSD As System.Windows.Forms.Button
    Friend WithEvents GroupBoxDisplayImage As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayImageFilename As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayImageFileName As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDMBMeasureRx As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonATCommand As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTestCommand As System.Windows.Forms.RadioButton
End Class
