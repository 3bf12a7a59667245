' Designer half of a Windows Forms form whose constructor builds its controls and whose Dispose
' releases the designer component container. Most fields are buttons, text boxes and labels
' grouped under GroupBox frames: On/Off button pairs, Get buttons paired with a text box that
' shows a reading, and Set buttons paired with index and value inputs. Each control is declared
' WithEvents, so event handlers elsewhere in the class attach to it through Handles clauses.
Partial Friend Class FormCDMA1X_PhoneT1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        ' MyBase.New must run first so the Form base is ready. Until InitializeComponent assigns
        ' them, every control field below stays Nothing, and touching one throws
        ' NullReferenceException.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call. On the finalizer path the components
        ' container is left alone.
        If Disposing Then
            ' The container can be Nothing when the form holds no component that needs disposal,
            ' so this guard prevents a NullReferenceException.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether Disposing is True or False, so the Form still releases its
        ' window handle and child controls.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one moves its
    ''' Handles-bound handlers to the new instance. Setting a field to Nothing detaches them.
    ''' </summary>
    Public WithEvents cmdGEN63WPAOff As System.Windows.Forms.Button
    Public WithEvents cmdGEN63WPAOn As System.Windows.Forms.Button
    ''' <summary>
    ''' Fields named frm are the GroupBox frames. For example, frmGEN63WPA frames the cmdGEN63WPAOn
    ''' and cmdGEN63WPAOff pair declared just above it.
    ''' </summary>
    Public WithEvents frmGEN63WPA As System.Windows.Forms.GroupBox
    Public WithEvents txtGPSAGC As System.Windows.Forms.TextBox
    Public WithEvents cmdGetGPSAGC As System.Windows.Forms.Button
    Public WithEvents frmGPSAGC As System.Windows.Forms.GroupBox
    Public WithEvents txtGetSynthLockState As System.Windows.Forms.TextBox
    Public WithEvents cmdGetSynthLockState As System.Windows.Forms.Button
    Public WithEvents frmGetSynthLockState As System.Windows.Forms.GroupBox
    Public WithEvents cmdRxWbdFvcOFF As System.Windows.Forms.Button
    Public WithEvents cmdRxWbdFvcON As System.Windows.Forms.Button
    Public WithEvents frmRxWbdFvc As System.Windows.Forms.GroupBox
    Public WithEvents cmdLoadCagc As System.Windows.Forms.Button
    Public WithEvents frmLOADCAGC As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxWbdRvcOFF As System.Windows.Forms.Button
    Public WithEvents cmdTxWbdRvcON As System.Windows.Forms.Button
    Public WithEvents frmTxWbdRvc As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each LNA group (Fall, Rise, Offset) has the same layout: an index box, a value box, two
    ''' labels and one Set button. A change to one group usually applies to all three.
    ''' </summary>
    Public WithEvents cmdSetLNAFall As System.Windows.Forms.Button
    Public WithEvents txtLNAFallValue As System.Windows.Forms.TextBox
    Public WithEvents txtLNAFallIndex As System.Windows.Forms.TextBox
    Public WithEvents lblLNAFallValue As System.Windows.Forms.Label
    Public WithEvents lblLNAFallIndex As System.Windows.Forms.Label
    Public WithEvents frmSetLNAFall As System.Windows.Forms.GroupBox
    Public WithEvents txtLNARiseIndex As System.Windows.Forms.TextBox
    Public WithEvents txtLNARiseValue As System.Windows.Forms.TextBox
    Public WithEvents cmdSetLNARise As System.Windows.Forms.Button
    Public WithEvents lblLNARiseIndex As System.Windows.Forms.Label
    Public WithEvents lblLNARiseValue As System.Windows.Forms.Label
    Public WithEvents frmSetLNARise As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetLNAOffset As System.Windows.Forms.Button
    Public WithEvents txtLNAOffsetValue As System.Windows.Forms.TextBox
    Public WithEvents txtLNAOffsetIndex As System.Windows.Forms.TextBox
    Public WithEvents lblLNAOffsetValue As System.Windows.Forms.Label
    Public WithEvents lblLNAOffsetIndex As System.Windows.Forms.Label
    Public WithEvents frmSetLNAOffset As System.Windows.Forms.GroupBox
    Public WithEvents txtSetTXPWRLimit As System.Windows.Forms.TextBox
    Public WithEvents cmdSetTXPWRLimit As System.Windows.Forms.Button
    Public WithEvents frmSetTXPWRLimit As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The SAT frame holds four buttons: three numbered SAT choices and one Disable.
    ''' </summary>
    Public WithEvents cmdSATDisable As System.Windows.Forms.Button
    Public WithEvents cmdSAT6030 As System.Windows.Forms.Button
    Public WithEvents cmdSAT6000 As System.Windows.Forms.Button
    Public WithEvents cmdSAT5970 As System.Windows.Forms.Button
    Public WithEvents frmSAT As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxSTOFF As System.Windows.Forms.Button
    Public WithEvents cmdTxSTON As System.Windows.Forms.Button
    Public WithEvents frmTxST As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxRxVoiceOFF As System.Windows.Forms.Button
    Public WithEvents cmdTxRxVoiceON As System.Windows.Forms.Button
    Public WithEvents frmTxRxVoice As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The CAGC RX frame is the only one that combines poll On/Off buttons with a Get button and
    ''' its result text box.
    ''' </summary>
    Public WithEvents cmdCAGC_RX_AGCPollOff As System.Windows.Forms.Button
    Public WithEvents cmdCAGC_RX_AGCPollOn As System.Windows.Forms.Button
    Public WithEvents cmdGetCAGCRX As System.Windows.Forms.Button
    Public WithEvents txtCAGCRX As System.Windows.Forms.TextBox
    Public WithEvents frmCAGCRX As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetCAGCTX As System.Windows.Forms.Button
    Public WithEvents txtCAGCTX As System.Windows.Forms.TextBox
    Public WithEvents frmCAGCTX As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetRSSI As System.Windows.Forms.Button
    Public WithEvents txtGetRSSI As System.Windows.Forms.TextBox
    Public WithEvents frmGetRSSI As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These two ADC buttons close the field list, and no frame field for them is declared here.
    ''' </summary>
    Public WithEvents cmdGetADCAll As System.Windows.Forms.Button
    Public WithEvents cmdGetADC1 As System.Windows.Forms.Button
#End Region
End Class
