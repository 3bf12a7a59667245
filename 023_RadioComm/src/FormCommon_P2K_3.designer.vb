Partial Class FormCommon_P2K_3
    Inherits System.Windows.Forms.Form

    Public WithEvents GroupBoxWLOAD_SYN As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxWLOAD_SYNTXFreq As System.Windows.Forms.TextBox
    Public WithEvents TextBoxWLOAD_SYNRXFreq As System.Windows.Forms.TextBox
    Public WithEvents LabelWLOAD_SYNTXFreq As System.Windows.Forms.Label
    Public WithEvents LabelWLOAD_SYNRXFreq As System.Windows.Forms.Label
    Public WithEvents ButtonWLOAD_SYN As System.Windows.Forms.Button
    Public WithEvents TextBoxWLOAD_SYNTXFreqID As System.Windows.Forms.TextBox
    Public WithEvents TextBoxWLOAD_SYNRXFreqID As System.Windows.Forms.TextBox
    Public WithEvents LabelWLOAD_SYNTXFreqID As System.Windows.Forms.Label
    Public WithEvents LabelWLOAD_SYNRXFreqID As System.Windows.Forms.Label
    Public WithEvents GroupBoxWOPCHAN As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxWOPCHANCompressedMode As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxWOPCHANL1StatsType As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxWOPCHANAFC_DAC As System.Windows.Forms.TextBox
    Public WithEvents TextBoxWOPCHANStatus As System.Windows.Forms.TextBox
    Public WithEvents ButtonWOPCHAN As System.Windows.Forms.Button
    Public WithEvents ComboBoxWOPCHANCoding As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxWOPCHANTFCI As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxWOPCHANType As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxWOPCHANAction As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxWOPCHANFreq As System.Windows.Forms.TextBox
    Public WithEvents LabelWOPCHANCompression As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANL1Stats As System.Windows.Forms.Label
    Public WithEvents LabelWOPCHANAFC_DAC As System.Windows.Forms.Label
    Friend WithEvents ButtonWSCMP As System.Windows.Forms.Button
    Friend WithEvents ComboBoxWSCMP As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
End Class
