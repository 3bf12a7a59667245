Partial Class FormCommon_P2K_4
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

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

#End Region

    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonBATTCalChargeCurr As System.Windows.Forms.Button
    Public WithEvents ButtonBATTCalBattCurr As System.Windows.Forms.Button
    Public WithEvents TextBoxBATTOutput As System.Windows.Forms.TextBox
    Public WithEvents TextBoxBATTInput As System.Windows.Forms.TextBox
    Public WithEvents ButtonBATTTTAChargerDet As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ButtonBATTWriteData As System.Windows.Forms.Button
    Public WithEvents ButtonBATTReadData As System.Windows.Forms.Button
    Public WithEvents GroupBoxFLIP As System.Windows.Forms.GroupBox
    Public WithEvents LineFLIP As System.Windows.Forms.Label
    Public WithEvents LabelFLIPState As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSBSDY_LCK As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSBSDY_LCKCode As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSBSDY_LCKStatus As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSBSDY_LCK As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSBSDY_LCK As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSBSDY_LCKCode As System.Windows.Forms.Label
    Friend WithEvents LabelSBSDY_LCKStatus As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSMARTCARD As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSMARTCARD As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxSMARTCARDReaderID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSMARTCARDFile As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSMARTCARDRecordNumber As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSMARTCARDLength As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSMARTCARDData As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSMARTCARD As System.Windows.Forms.Button
    Friend WithEvents TextBoxSMARTCARDRecordOffset As System.Windows.Forms.TextBox
    Friend WithEvents LabelSMARTCARDReaderID As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDFile As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDRecordNunber As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDLength As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDData As System.Windows.Forms.Label
    Friend WithEvents LabelSMARTCARDRecordOffset As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSTACK_DEBUG As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSTACK_DEBUGOutput As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSTACK_DEBUGInput As System.Windows.Forms.TextBox
    Friend WithEvents LabelSTACK_DEBUGOutput As System.Windows.Forms.Label
    Friend WithEvents LabelSTACK_DEBUGInput As System.Windows.Forms.Label
    Friend WithEvents ButtonSTACK_DEBUG As System.Windows.Forms.Button
    Friend WithEvents GroupBoxSWT_RF As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSWT_RFOn As System.Windows.Forms.Button
    Friend WithEvents ButtonSWT_RFOff As System.Windows.Forms.Button
    Friend WithEvents GroupBoxVERSION As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxVERSION As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonVERSION As System.Windows.Forms.Button
    Friend WithEvents TextBoxVERSION As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxVibrator As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVibratorOff As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorSecFull As System.Windows.Forms.Button
    Friend WithEvents ButtonVibratorPrimaryFull As System.Windows.Forms.Button
    Friend WithEvents ComboBoxRDWR_SPIDevice As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxFSAC As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFSACReserved As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFSACReserved As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFSACOther As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFSACOther As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFSACGroup As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFSACGroup As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFSACOwner As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFSACOwner As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonFSAC As System.Windows.Forms.Button
    Friend WithEvents LabelFSACDataToRadio As System.Windows.Forms.Label
    Friend WithEvents LabelFSACDataFromRadio As System.Windows.Forms.Label
    Friend WithEvents GroupBoxINVM As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonINVM As System.Windows.Forms.Button

End Class
