' Declares the main window of a WLAN test tool as a Windows Forms form. Its fields hold a menu and
' sets of group boxes, labels, text boxes and buttons for firmware download, IC reset, MAC
' address, packet counter, RSSI, power down, frame count and power level. The constructor calls
' InitializeComponent before anything else. Dispose releases the components container before
' handing off to the base form, so that container's contents are freed before the form itself.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' When disposing is True, the call comes from an explicit Dispose, and only then is the
    ''' components container disposed. The base call runs in every case and comes last, so the
    ''' form's own resources are released after the container's.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check for Nothing matters because components stays Nothing unless something assigns
        ' a container to it. Without the check, disposing would throw a NullReferenceException in
        ' that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field hooks up the handlers that name it in a Handles clause whenever the
    ''' field is assigned, and unhooks them from the object it held before. Until the field is
    ''' assigned, no event on it reaches any handler.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuSettings As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuGNPOUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPSTUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuGNPOBLAN As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPSTBLAN As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdFormatP2K As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdFormatP2K05 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMLinkUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMLinkBLAN As System.Windows.Forms.MenuItem
    Friend WithEvents lblRadioConnection As System.Windows.Forms.Label
    Friend WithEvents PictureBoxRadioConnection As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The group box fields come before the labels, text boxes and buttons that follow them. The
    ''' order of declaration does not place a control inside a box; that depends on adding the
    ''' control to the box's Controls collection.
    ''' </summary>
    Friend WithEvents GroupBoxFWDL As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonFWDLNormalFile As System.Windows.Forms.Button
    Friend WithEvents ButtonFWDLTestFile As System.Windows.Forms.Button
    Friend WithEvents ButtonFWDLNormal As System.Windows.Forms.Button
    Friend WithEvents ButtonFWDLTest As System.Windows.Forms.Button
    Friend WithEvents LabelFWDLFilename As System.Windows.Forms.Label
    Friend WithEvents TextBoxFWDLFilename As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxResetIC As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonHardReset As System.Windows.Forms.Button
    Friend WithEvents ButtonSoftReset As System.Windows.Forms.Button
    Friend WithEvents GroupBoxMACAddress As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxMacAddress As System.Windows.Forms.TextBox
    Friend WithEvents ButtonMACAddressWrite As System.Windows.Forms.Button
    Friend WithEvents ButtonMACAddressRead As System.Windows.Forms.Button
    Friend WithEvents GroupBoxStartPacketCounter As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStartPacketCounterChannel As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox holds only text, so any code that reads a channel number from it must parse it and
    ''' check its range.
    ''' </summary>
    Friend WithEvents TextBoxStartPacketCounterChannel As System.Windows.Forms.TextBox
    Friend WithEvents ButtonStartPacktCounter As System.Windows.Forms.Button
    Friend WithEvents GroupBoxGetPacketCounter As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGetPacketCounterBad As System.Windows.Forms.Label
    ''' <summary>
    ''' The Good and Bad packet counters appear in separate text boxes, so code that fills them sets
    ''' each one on its own.
    ''' </summary>
    Friend WithEvents TextBoxGetPacketCounterBad As System.Windows.Forms.TextBox
    Friend WithEvents LabelGetPacketCounterGood As System.Windows.Forms.Label
    Friend WithEvents TextBoxGetPacketCounterGood As System.Windows.Forms.TextBox
    Friend WithEvents ButtonGetPacketCounter As System.Windows.Forms.Button
    Friend WithEvents GroupBoxStartRSSI As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStartRSSIChannel As System.Windows.Forms.Label
    Friend WithEvents TextBoxStartRSSIChannel As System.Windows.Forms.TextBox
    Friend WithEvents ButtonStartRSSI As System.Windows.Forms.Button
    Friend WithEvents GroupBoxGetRSSI As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGetRSSIAvgNF As System.Windows.Forms.Label
    Friend WithEvents TextBoxGetRSSIAvgNF As System.Windows.Forms.TextBox
    Friend WithEvents LabelGetRSSIAvgSNR As System.Windows.Forms.Label
    Friend WithEvents TextBoxGetRSSIAvgSNR As System.Windows.Forms.TextBox
    Friend WithEvents LabelGetRSSICalcRssi As System.Windows.Forms.Label
    Friend WithEvents TextBoxGetRSSICalcRSSI As System.Windows.Forms.TextBox
    Friend WithEvents LabelGetRSSINmbrSamples As System.Windows.Forms.Label
    ''' <summary>
    ''' Each RSSI text box holds one value as a string, so code that updates it must format the
    ''' number first.
    ''' </summary>
    Friend WithEvents TextBoxGetRSSINmbrSamples As System.Windows.Forms.TextBox
    Friend WithEvents ButtonGetRSSI As System.Windows.Forms.Button
    Friend WithEvents GroupBoxPowerDown As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonPowerDownBoth As System.Windows.Forms.Button
    Friend WithEvents ButtonPowerDownBT As System.Windows.Forms.Button
    Friend WithEvents ButtonPowerDownWLAN As System.Windows.Forms.Button
    Friend WithEvents GroupBoxNumbrFrames As System.Windows.Forms.GroupBox
    Friend WithEvents LabelNumberFrames As System.Windows.Forms.Label
    Friend WithEvents TextBoxNumberFrames As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSetNumberFrames As System.Windows.Forms.Button
    Friend WithEvents GroupBoxPowerLevel As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonPowerLevelGet As System.Windows.Forms.Button

#End Region

End Class
