' Holds the construction half of a partial Windows Forms class: a constructor, disposal logic, and
' the declarations of its buttons, text boxes, labels, combo boxes and group boxes. The
' constructor calls InitializeComponent, which sets up the controls that fill these fields.
' Because each control field is Public and WithEvents, other code can read and write the controls
' directly, and handlers in other parts of the class can bind to their events. Dispose releases
' the form's component container before the base Form cleans up.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormCDMA1X_FTM1
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every new instance starts with "00" here. Being Friend, it can be read or replaced by any
    ''' code in the assembly, including other parts of this partial class.
    ''' </summary>
    Friend GetADCParam As String = "00"

    Public Sub New()
        ' The base Form has to be set up first, so that InitializeComponent can create controls
        ' and attach them to an initialized form.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True on an explicit Dispose call and False on the finalizer path. Managed
        ' objects such as components are released only in the True case.
        If Disposing Then
            ' components stays Nothing when nothing was registered with it. This check avoids a
            ' NullReferenceException in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths, so the base Form always frees its own handle and child
        ' controls, whatever the Disposing flag is.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. If one of these fields is given a
    ''' new control, those handlers move to the new control.
    ''' </summary>
    Public WithEvents cmdGetSynthLockState As System.Windows.Forms.Button
    Public WithEvents txtGetSynthLockState As System.Windows.Forms.TextBox
    Public WithEvents frmGetSynthLockState As System.Windows.Forms.GroupBox
    Public WithEvents txtFMIQB As System.Windows.Forms.TextBox
    Public WithEvents cmdTestGetFMIQ As System.Windows.Forms.Button
    Public WithEvents txtFMIQA As System.Windows.Forms.TextBox
    Public WithEvents lblFMIQB As System.Windows.Forms.Label
    Public WithEvents lblFMIQA As System.Windows.Forms.Label
    Public WithEvents frmTEST_FM_IQ As System.Windows.Forms.GroupBox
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
    Public WithEvents cmdTestGetLNAOffset As System.Windows.Forms.Button
    Public WithEvents lblTestGetLNAOffsetValue As System.Windows.Forms.Label
    ''' <summary>
    ''' Line1 and Line5 are typed as Label, so code that uses them gets only Label members.
    ''' </summary>
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents lblTestGetLNAOffsetIndex As System.Windows.Forms.Label
    Public WithEvents frmtestgetlnaoffset As System.Windows.Forms.GroupBox
    Public WithEvents cmdTestSetLNAOffset As System.Windows.Forms.Button
    Public WithEvents txtTestSetLNAOffsetIndex As System.Windows.Forms.TextBox
    Public WithEvents txtTestSetLNAOffsetValue As System.Windows.Forms.TextBox
    Public WithEvents lblTestSetLNAOffsetIndex As System.Windows.Forms.Label
    Public WithEvents lblTestSetLNAOffsetValue As System.Windows.Forms.Label
    Public WithEvents frmtestsetlnaoffset As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetTxAGC As System.Windows.Forms.Button
    Public WithEvents lblTxAGCMin As System.Windows.Forms.Label
    Public WithEvents lblTxAGCMax As System.Windows.Forms.Label
    Public WithEvents frmTxAGC As System.Windows.Forms.GroupBox
    Public WithEvents cmdTRKLoClose As System.Windows.Forms.Button
    Public WithEvents txtGetTRKLo As System.Windows.Forms.TextBox
    Public WithEvents cmdGetTRKLo As System.Windows.Forms.Button
    Public WithEvents cmdSetTRKLo As System.Windows.Forms.Button
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents lblTRKLoMin As System.Windows.Forms.Label
    Public WithEvents lblTRKLoMax As System.Windows.Forms.Label
    Public WithEvents frmTRKLo As System.Windows.Forms.GroupBox
    Public WithEvents frmPDM As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The combo box fields keep their item lists and current selection on the control itself. Code
    ''' reading a choice should allow for no item being selected.
    ''' </summary>
    Public WithEvents comboLNARange As System.Windows.Forms.ComboBox
    Public WithEvents cmdSetLNARange As System.Windows.Forms.Button
    Public WithEvents frmLNARange As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetPARange As System.Windows.Forms.Button
    Public WithEvents comboPARange As System.Windows.Forms.ComboBox
    Public WithEvents frmPARange As System.Windows.Forms.GroupBox
    Public WithEvents cmdTXOff As System.Windows.Forms.Button
    Public WithEvents cmdTXOn As System.Windows.Forms.Button
    Public WithEvents frmTxOnOff As System.Windows.Forms.GroupBox
    Public WithEvents cmdWaveformCW As System.Windows.Forms.Button
    Public WithEvents cmdWaveformCDMA As System.Windows.Forms.Button
    Public WithEvents comboGetADCVal As System.Windows.Forms.ComboBox
    Public WithEvents txtADC As System.Windows.Forms.TextBox
    ''' <summary>
    ''' None of these fields has an initializer, so each one is Nothing until it is assigned. Any
    ''' handler or outside caller that uses one before the constructor finishes gets a
    ''' NullReferenceException.
    ''' </summary>
    Public WithEvents cmdGetADC As System.Windows.Forms.Button
End Class
