' Declares the controls of a Windows Forms window for CDMA 1X test commands: buttons with text
' boxes in group boxes for synth lock state, CAGC RX raw and normalized values, DVGA offset get
' and set, IM2 I, Q and G values, and LNA offset. Up-down controls and track bars for TxAGC and
' TRKLo, and radio buttons for primary or secondary receiver, are declared as well. The
' constructor runs InitializeComponent, and Dispose releases the components container before
' passing on to the base form.
Partial Friend Class FormCDMA1X_FTM12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must come first, because every WithEvents control field below stays
    ''' Nothing until it is assigned, and no Handles-bound handler can fire before that.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The components container is released only on an explicit Dispose, where Disposing is
        ' True; on the finalizer path it is left alone.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on both paths, even when components is Nothing.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means handlers declared with Handles on these fields are attached whenever a
    ''' control is assigned, and detached when the field is reassigned.
    ''' </summary>
    Public WithEvents cmdGetSynthLockState As System.Windows.Forms.Button
    Public WithEvents txtGetSynthLockState As System.Windows.Forms.TextBox
    Public WithEvents frmGetSynthLockState As System.Windows.Forms.GroupBox
    Public WithEvents txtRxAGCNrmlzd As System.Windows.Forms.TextBox
    Public WithEvents txtCAGCRX As System.Windows.Forms.TextBox
    Public WithEvents cmdGetCAGCRX As System.Windows.Forms.Button
    Public WithEvents lblRxAGCNrmlized As System.Windows.Forms.Label
    Public WithEvents lblRxAGCRaw As System.Windows.Forms.Label
    Public WithEvents frmCAGCRX As System.Windows.Forms.GroupBox
    Public WithEvents cmdTestGetDVGAOffset As System.Windows.Forms.Button
    Public WithEvents txtTestGetDVGAOffset As System.Windows.Forms.TextBox
    Public WithEvents frmtestgetdvgaoffset As System.Windows.Forms.GroupBox
    Public WithEvents txtTestSetDVGAOffset As System.Windows.Forms.TextBox
    Public WithEvents cmdTestSetDVGAOffset As System.Windows.Forms.Button
    Public WithEvents frmtestsetdvgaoffset As System.Windows.Forms.GroupBox
    Public WithEvents txtTestGetCDMAIM2G As System.Windows.Forms.TextBox
    Public WithEvents txtTestGetCDMAIM2I As System.Windows.Forms.TextBox
    Public WithEvents cmdTestGetCDMAIM2 As System.Windows.Forms.Button
    Public WithEvents txtTestGetCDMAIM2Q As System.Windows.Forms.TextBox
    Public WithEvents lblTestGetCDMAIM2G As System.Windows.Forms.Label
    Public WithEvents lblTestGetCDMAIM2I As System.Windows.Forms.Label
    Public WithEvents lblTestGetCDMAIM2Q As System.Windows.Forms.Label
    Public WithEvents frmTestGetCDMAIM2 As System.Windows.Forms.GroupBox
    Public WithEvents txtTestGetLNAOffsetValue As System.Windows.Forms.TextBox
    Public WithEvents txtTestGetLNAOffsetIndex As System.Windows.Forms.TextBox
    Public WithEvents UpDownSetTxAGC As System.Windows.Forms.NumericUpDown
    Public WithEvents UpDownSetTRKLo As System.Windows.Forms.NumericUpDown
    Public WithEvents TrackBarTxAGC As System.Windows.Forms.TrackBar
    Public WithEvents TrackBarTRKLo As System.Windows.Forms.TrackBar
    Public WithEvents lblDVGARFLevel As System.Windows.Forms.Label
    Public WithEvents lblLNARFLevel As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents LabelDiversity As System.Windows.Forms.Label
    Public WithEvents RadioButtonSecondaryReceiver As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonPrimaryReceiver As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Plain public Boolean that starts as False and raises no event when changed.
    ''' </summary>
    Public TrackBarChange As Boolean
End Class
