Partial Class FormCDMA1X_4G_P2K2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents frmFSAC As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxFSACUNICODE As System.Windows.Forms.CheckBox
    Public WithEvents txtFSACIn As System.Windows.Forms.TextBox
    Public WithEvents txtFSACOut As System.Windows.Forms.TextBox
    Public WithEvents cmdFSACExecute As System.Windows.Forms.Button
    Public WithEvents ComboFSAC As System.Windows.Forms.ComboBox
    Public WithEvents lblFSACOut As System.Windows.Forms.Label
    Public WithEvents lblFSACIn As System.Windows.Forms.Label

    Public WithEvents frmBT As System.Windows.Forms.GroupBox
    Public WithEvents txtBTPollData As System.Windows.Forms.TextBox
    Public WithEvents lblBTPollData As System.Windows.Forms.Label
    Public WithEvents chkBlueTooth As System.Windows.Forms.CheckBox
    Public WithEvents cmdBTExecute As System.Windows.Forms.Button
    Public WithEvents txtBTDataFromRadio As System.Windows.Forms.TextBox
    Public WithEvents txtBTDataToRadio As System.Windows.Forms.TextBox
    Public WithEvents ComboBTTCIParm As System.Windows.Forms.ComboBox
    Public WithEvents lblBTDataToRadio As System.Windows.Forms.Label
    Public WithEvents lblBTParam As System.Windows.Forms.Label
    Public WithEvents lblBTDataFromRadio As System.Windows.Forms.Label
    Public WithEvents GroupBoxRDWR_REG As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxRDWR_REGRegistryHandle As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxRDWR_REGData As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_REGData As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_REGKey As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_REGKey As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_REGPath As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_REGPath As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRDWR_REGDataType As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxRDWR_REGSubAction As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxDisplayColor As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayColorColor As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorColor As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorLRCY As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorLRCY As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorLRCX As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorLRCX As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorULCY As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorULCY As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayColorULCX As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayColorULCX As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDisplayImage As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayImageFilename As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayImageFileName As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDisplayPattern As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDisplayPatternData As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayPatternData As System.Windows.Forms.Label
    Friend WithEvents GroupBoxShiftPattern As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxTST_DISPShiftPeriod As System.Windows.Forms.TextBox
    Friend WithEvents LabelTST_DISPShiftPeriod As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTST_DISPShift As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxTST_DISPShiftNumPixels As System.Windows.Forms.TextBox
    Friend WithEvents LabelTST_DISPShiftNumPixels As System.Windows.Forms.Label

End Class
