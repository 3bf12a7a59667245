Partial Class FormGSM_CIT
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UpDownAudLvl As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpLightSensor As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonGetLightSensor As System.Windows.Forms.Button
    Friend WithEvents TextBoxLightSensor As System.Windows.Forms.TextBox
    Friend WithEvents grpAUD_EMU As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAUD_EMU As System.Windows.Forms.Button
    Friend WithEvents grpRGBFill As System.Windows.Forms.GroupBox
    Friend WithEvents lblSupportingData As System.Windows.Forms.Label
    Friend WithEvents txtSupportingData As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxVibrator As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVibratorQuarter As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorHalf As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorThreeQuarter As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorFull As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorOff As System.Windows.Forms.Button
    Friend WithEvents ButtonGetLightSensorP2K05 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxTST_DISPShift As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxTST_DISPShiftNumPixels As System.Windows.Forms.TextBox
    Friend WithEvents LabelTST_DISPShiftNumPixels As System.Windows.Forms.Label
    Friend WithEvents TextBoxTST_DISPShiftPeriod As System.Windows.Forms.TextBox
    Friend WithEvents LabelTST_DISPShiftPeriod As System.Windows.Forms.Label
    Friend WithEvents ButtonAUD_LPBK As System.Windows.Forms.Button
    Friend WithEvents ComboBoxAUD_LPBK As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonAUD_LPBKDisable As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAUD_LPBKEnable As System.Windows.Forms.RadioButton
End Class
