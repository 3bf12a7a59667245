<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCDMA1X_FTM9
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents ButtonSetModeMediaFlo As System.Windows.Forms.Button
    Public WithEvents GroupBoxSetMode As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxLNASelect As System.Windows.Forms.GroupBox
    Public WithEvents ButtonLNASelectLNA1 As System.Windows.Forms.Button
    Public WithEvents ButtonLNASelectLNA2 As System.Windows.Forms.Button
    Public WithEvents GroupBoxRFSwitchConfig As System.Windows.Forms.GroupBox
    Public WithEvents ButtonRFSwitchConfigCTL1LowCTL2High As System.Windows.Forms.Button
    Public WithEvents ButtonRFSwitchConfigCTL1LowCTL2Low As System.Windows.Forms.Button
    Public WithEvents ButtonRFSwitchConfigCTL1HighCTL2High As System.Windows.Forms.Button
    Public WithEvents ButtonRFSwitchConfigCTL1HighCTL2Low As System.Windows.Forms.Button
    Public WithEvents GroupBoxSetChannel As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxSetChannelFreq As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSetChannelChannel As System.Windows.Forms.TextBox
    Public WithEvents ButtonSetChannel As System.Windows.Forms.Button
    Public WithEvents LabelSetChannelFreq As System.Windows.Forms.Label
    Friend WithEvents LabelGetAGCStateGS As System.Windows.Forms.Label
    Friend WithEvents LabelGetAGCStateDVGA As System.Windows.Forms.Label
    Friend WithEvents LabelGetIM2Suppression As System.Windows.Forms.Label
    Friend WithEvents LabelGetIM2I As System.Windows.Forms.Label
    Friend WithEvents LabelGetIM2Q As System.Windows.Forms.Label
    Friend WithEvents LabelGetIM2Trans As System.Windows.Forms.Label
    Friend WithEvents LabelGetRSSICalPointRFLevel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMBPRFInitializeBandwidth As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxMBPRFInitializeRFMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
