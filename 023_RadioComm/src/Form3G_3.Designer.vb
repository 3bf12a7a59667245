Partial Friend Class Form3G_3
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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

    Public WithEvents txtWUPD_Response As System.Windows.Forms.TextBox
    Public WithEvents ComboWUPD_COMP As System.Windows.Forms.ComboBox
    Public WithEvents txtWUPD_TXUARFCN As System.Windows.Forms.TextBox
    Public WithEvents cmdWUPD_COMP As System.Windows.Forms.Button
    Public WithEvents lblWUPD_Response As System.Windows.Forms.Label
    Public WithEvents lblWUPD_COMPBITMASK As System.Windows.Forms.Label
    Public WithEvents lblWUPD_COMPTXFREQ As System.Windows.Forms.Label
    Public WithEvents frmWUPD_COMP As System.Windows.Forms.GroupBox
    Public WithEvents ComboWOPCHANCompressedMode As System.Windows.Forms.ComboBox
    Public WithEvents ComboWOPCHANL1StatsType As System.Windows.Forms.ComboBox
    Public WithEvents txtWOPCHANAFC_DAC As System.Windows.Forms.TextBox
    Public WithEvents txtWOPCHANStatus As System.Windows.Forms.TextBox
    Public WithEvents cmdWOPCHAN As System.Windows.Forms.Button

    Private Stop_RQBER_Polling As Boolean
End Class
