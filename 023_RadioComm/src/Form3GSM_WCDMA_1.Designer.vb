Partial Class Form3GSM_WCDMA_1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents GroupBoxWSCMP As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxWSCMPAFCDAC As System.Windows.Forms.TextBox
    Public WithEvents TextBoxWSCMPResponse As System.Windows.Forms.TextBox
    Public WithEvents TextBoxWSCMPFreq As System.Windows.Forms.TextBox
    Public WithEvents LabelWSCMPAFCDAC As System.Windows.Forms.Label
    Public WithEvents LabelWSCMPResponse As System.Windows.Forms.Label
    Public WithEvents LabelWSCMPFreq As System.Windows.Forms.Label
    Friend WithEvents ComboBoxWSCMP As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonWSCMP As System.Windows.Forms.Button
    Public WithEvents TextBoxWSCMPSynchTimeout As System.Windows.Forms.TextBox
    Public WithEvents LabelWSCMPSynchTimeout As System.Windows.Forms.Label
    Public WithEvents GroupBoxWUPD_COMP As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxWUPD_Response As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxWUPD_COMP As System.Windows.Forms.ComboBox
End Class
