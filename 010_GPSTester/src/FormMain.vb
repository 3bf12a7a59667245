' Declares the main window's controls (menus, labels, text boxes, radio buttons, combo boxes,
' buttons and group boxes) as WithEvents fields so that event handlers can bind to them with
' Handles clauses. The constructor calls InitializeComponent, which has to run before any of these
' fields is used, because each field stays Nothing until it is assigned there. Dispose releases
' the shared components container only when disposing is True, and it always passes control on to
' the base Form. Option Explicit On requires every variable to be declared before use.
Option Explicit On 

Imports System.IO.Ports
Imports System.Net.Sockets

''' <summary>
''' Main Form Class
''' </summary>
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events through Handles
    ''' clauses. Assigning a new object to one of these fields moves those handlers to the new
    ''' object. Friend access lets any code in the same assembly reach each control.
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
    ''' txtStatus is Public rather than Friend, so code outside this assembly that holds a form
    ''' reference can also read or write this status box.
    ''' </summary>
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
    Friend WithEvents frmGAMColdStart As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGAMColdStartOneShot As System.Windows.Forms.Button
    Friend WithEvents cmdGAMColdStartDisable As System.Windows.Forms.Button
    Friend WithEvents cmdGAMColdStartEnable As System.Windows.Forms.Button
    Friend WithEvents frmGPS As System.Windows.Forms.GroupBox
    Friend WithEvents frmGAMGPSAssistData As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtGAMGPSAssistData As System.Windows.Forms.TextBox
    Friend WithEvents lblGAMGPSAssistData As System.Windows.Forms.Label
    Friend WithEvents comboGPSAssistData As System.Windows.Forms.ComboBox
    Friend WithEvents cmdGAMGPSAssistData As System.Windows.Forms.Button
    Friend WithEvents frmGAMTCXO As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGAMStoreTCXO As System.Windows.Forms.Button
    Friend WithEvents lblTCXO As System.Windows.Forms.Label
    Friend WithEvents txtTCXO As System.Windows.Forms.TextBox
    Friend WithEvents cmdGAMReadTCXO As System.Windows.Forms.Button
    Friend WithEvents frmGAMStartGeolocation As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Despite the chk prefix, these are RadioButton controls. Checking one clears any other
    ''' RadioButton in the same container, so only one choice in that container can be checked at a
    ''' time.
    ''' </summary>
    Friend WithEvents chkEmergencyPriority As System.Windows.Forms.RadioButton
    Friend WithEvents chkNormalPriority As System.Windows.Forms.RadioButton
    Friend WithEvents txtReportingInterval As System.Windows.Forms.TextBox
    Friend WithEvents lblReportingInterval As System.Windows.Forms.Label
    Friend WithEvents lblChangeThreshold As System.Windows.Forms.Label
    Friend WithEvents lblMeasurementInterval As System.Windows.Forms.Label
    Friend WithEvents comboChangeThreshold As System.Windows.Forms.ComboBox
    Friend WithEvents comboMeasurementInterval As System.Windows.Forms.ComboBox
    Friend WithEvents txtGAMStartGeolocationHorAcc As System.Windows.Forms.TextBox
    Friend WithEvents lblGAMStartGeolocationHorAcc As System.Windows.Forms.Label
    ''' <summary>
    ''' These are also RadioButtons, so their container decides which other options they are
    ''' exclusive with.
    ''' </summary>
    Friend WithEvents chkMotionProtection As System.Windows.Forms.RadioButton
    Friend WithEvents chkPeriodic As System.Windows.Forms.RadioButton
    Friend WithEvents cmdGAMStartGEolocation As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGAMStopGeolocation As System.Windows.Forms.Button
    Friend WithEvents frmGAMGPSReset As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGAMGPSReset As System.Windows.Forms.Button
    Friend WithEvents frmGPSLoggingMode As System.Windows.Forms.GroupBox
    Friend WithEvents lblGPSLoggingModeUpdateRate As System.Windows.Forms.Label
    Friend WithEvents lblGPSLoggingModeNumberUpdates As System.Windows.Forms.Label
    Friend WithEvents frmGPSPowerControl As System.Windows.Forms.GroupBox
    Friend WithEvents frmGPSTestMode As System.Windows.Forms.GroupBox
    Friend WithEvents frmGPSGeolocation As System.Windows.Forms.GroupBox
    Friend WithEvents optGeolocationM As System.Windows.Forms.RadioButton
    Friend WithEvents optGeolocation3GPP As System.Windows.Forms.RadioButton
    Friend WithEvents cmdGPSGeolocationBasicCS As System.Windows.Forms.Button
    Friend WithEvents cmdGPSGeolocationBasic As System.Windows.Forms.Button
    Friend WithEvents cmdGPSGeolocationMinimalCS As System.Windows.Forms.Button
    Friend WithEvents cmdGPSGeolocationMinimal As System.Windows.Forms.Button
    Friend WithEvents txtGPSGeolocationAccuracy As System.Windows.Forms.TextBox
    Friend WithEvents txtGPSGeolocationResponseTime As System.Windows.Forms.TextBox
    Friend WithEvents txtGPSGeolocationResult As System.Windows.Forms.TextBox
    Friend WithEvents txtGPSGeolocationDirection As System.Windows.Forms.TextBox
    Friend WithEvents txtGPSGeolocationLatitude As System.Windows.Forms.TextBox
    Friend WithEvents txtGPSGeolocationLongitude As System.Windows.Forms.TextBox
    Friend WithEvents txtGPSGeolocationDirectionofAltitude As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every control field and the components container are created by InitializeComponent. Code
    ''' that touches a control before this call returns would meet Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when Dispose is called explicitly, not during finalization.
        ' Managed components are released only in that case, because in a finalizer they may
        ' already have been collected.
        If disposing Then
            ' components can be Nothing when no component needed a container, and this check
            ' prevents a NullReferenceException in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs whatever the value of disposing, so the base Form always releases its own
        ' window handle and resources after the components are released.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
