' Declares the main window form's designer-held members: a constructor, the disposal logic, and
' the fields for its menu items, status bar and status bar panels. Construction runs the base Form
' constructor first and then InitializeComponent, so these fields are Nothing until that call
' assigns them. Disposal releases the components container only during an explicit Dispose and
' then always hands off to the base class. Option Strict Off allows late binding and implicit
' narrowing conversions anywhere in the class.
Option Strict Off
Option Explicit On 
Partial Friend Class FormMDIMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
        Public Sub New()
            ' The base Form constructor must finish before InitializeComponent sets properties on
            ' this instance and its controls, so this call comes first.
            MyBase.New()
            'This call is required by the Windows Form Designer.
            InitializeComponent()


        End Sub
        'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only when Dispose() is called explicitly. On the finalizer path it is
        ' False, and managed objects such as the container may already be finalized, so they are
        ' not touched.
        If Disposing Then
            ' The container can be Nothing, so the guard avoids a NullReferenceException before
            ' its contents are disposed.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Runs on both the explicit and the finalizer paths so the Form releases its window handle
        ' and its own resources. Skipping it would leak them.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods bind to this item's Click and other events with Handles clauses.
    ''' Assigning a new MenuItem to the field moves those bound handlers to the new item
    ''' automatically.
    ''' </summary>
    Public WithEvents mnuMainMAGSM As System.Windows.Forms.MenuItem
    Public WithEvents mnuMainMACDMA1X510x As System.Windows.Forms.MenuItem
	Public WithEvents mnuMainMACDMA1X_iDEN As System.Windows.Forms.MenuItem
	Public WithEvents mnuMainMACDMA1X6050 As System.Windows.Forms.MenuItem
	Public WithEvents mnuMainMACDMA1X6100 As System.Windows.Forms.MenuItem
	Public WithEvents mnuMainMACDMA1X6300 As System.Windows.Forms.MenuItem
	Public WithEvents mnuMainMACDMA1X As System.Windows.Forms.MenuItem
	Public WithEvents mnuMainMA3G As System.Windows.Forms.MenuItem
	Public WithEvents mnuMain As System.Windows.Forms.MenuItem
	Public WithEvents mnuSetting As System.Windows.Forms.MenuItem
	Public WithEvents mnuHelp As System.Windows.Forms.MenuItem
	''' <summary>
	''' Declared without WithEvents, so no method can handle this menu's events through a Handles
	''' clause. Handlers for it would need AddHandler.
	''' </summary>
	Public MainMenu1 As System.Windows.Forms.MainMenu
	Public WithEvents MenuFlash As System.Windows.Forms.MenuItem
	''' <summary>
	''' Friend fields are reachable only from code in this assembly, while the Public menu items
	''' above are reachable from any referencing code.
	''' </summary>
	Friend WithEvents MenuSeperator1 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuSeperator2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuSeperator3 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuSeperator4 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuSeperator5 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuSeperator7 As System.Windows.Forms.MenuItem
	''' <summary>
	''' Panels declared after this show their own text only while the StatusBar's ShowPanels
	''' property is True. Otherwise the bar displays its single Text value.
	''' </summary>
	Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
	Friend WithEvents StatusBarUSB As System.Windows.Forms.StatusBarPanel
	Friend WithEvents StatusBarMIUO As System.Windows.Forms.StatusBarPanel
	Friend WithEvents StatusBarCopyright As System.Windows.Forms.StatusBarPanel
	Friend WithEvents StatusBarCR As System.Windows.Forms.StatusBarPanel
	Friend WithEvents StatusBarCT As System.Windows.Forms.StatusBarPanel
	Friend WithEvents StatusBarCM As System.Windows.Forms.StatusBarPanel
	Friend WithEvents StatusBarCP As System.Windows.Forms.StatusBarPanel
	Friend WithEvents StatusBarBR As System.Windows.Forms.StatusBarPanel
	Friend WithEvents MenuSeperator13 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuMainMACDMA1X6500 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuCmdFormat As System.Windows.Forms.MenuItem
	Friend WithEvents MenuSeperator14 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuCmdFormatP2K As System.Windows.Forms.MenuItem
	Friend WithEvents StatusBarCF As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' The IP and port panels are separate objects, so either one can be updated without rewriting
    ''' the other's text.
    ''' </summary>
    Friend WithEvents StatusBarNetworkSocketsIP As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarNetworkSocketsPort As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' Enable and disable are separate items, so each has its own Click handler and Enabled or
    ''' Checked state rather than sharing one toggle.
    ''' </summary>
    Friend WithEvents mnuEnableVirtualPort As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDisableVirtualPort As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetVirtualPort As System.Windows.Forms.MenuItem
    Friend WithEvents MenuTCPIPUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuTCPIPSettings As System.Windows.Forms.MenuItem
    Friend WithEvents MenuTCPIPSettingsSetIPPort As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACDMA1X6x50 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdFormatP2K05 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuGNPOUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPSTUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuGNPOTCPIPUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPSTTCPIPUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuTestCommandLogging As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMLinkUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMLinkTCPIPUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuTCPIP As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMA3GSM As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3rdPartyApps As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuToggleOnOff As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMLINKTCPIP As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuSearchForDevices As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCheckforProgramUpdates As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACDMA1X60x0 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Being Friend with WithEvents, other code in the assembly can read this item's state, while
    ''' only this class can bind its events with Handles.
    ''' </summary>
    Friend WithEvents MenuItemP2KCommandCalc As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACDMA1X6800 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSPPTInclusion As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIncludeSPPT As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemExcludeSPPT As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACDMA1X4G As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACDMA1X60x5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACDMA1X7500 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMA3GAllOther As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMA3G6246 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMA3G6280 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMA3GSMAllOther As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMA3GSM7201 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACDMA1X7500A As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDriverDetails As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCommon As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACommonAllOther As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACommonMDM6x00 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMACommonKeystone As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Each value has its own item, so a handler can mark the current choice by setting Checked on
    ''' one item and clearing it on the others.
    ''' </summary>
    Friend WithEvents MenuItemQCPortValue As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemQCPort11008 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemQCPort11004 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Every field here is an instance field. Each open instance of this form therefore owns its
    ''' own menu items and panels, and changing one instance's Checked, Enabled or Text leaves the
    ''' others as they were.
    ''' </summary>
    Friend WithEvents MenuItemCommonApplicationInformation As System.Windows.Forms.MenuItem
#End Region 
End Class
