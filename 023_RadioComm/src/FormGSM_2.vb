' Partial form class that declares the form's controls and handles their creation and teardown.
' The constructor builds the controls through InitializeComponent. Dispose frees the component
' container before the base form cleans up. The controls form an FSAC group (combo box, execute
' button, input and output text boxes), an IO group (action and signal combo boxes, read and write
' text boxes, a button), element execute buttons and a decimal option button.
Partial Friend Class FormGSM_2
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not when called from
        ' finalization.
        If Disposing Then
            ' The Nothing check skips disposal when the container was never created.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs whatever the value of Disposing, so the form's own resources are
        ' still released.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls, and Public makes
    ''' them reachable from outside the form.
    ''' </summary>
    Public WithEvents ComboFSAC As System.Windows.Forms.ComboBox
    Public WithEvents cmdFSACExecute As System.Windows.Forms.Button
    Public WithEvents txtFSACOut As System.Windows.Forms.TextBox
    Public WithEvents txtFSACIn As System.Windows.Forms.TextBox
    Public WithEvents lblFSACIn As System.Windows.Forms.Label
    Public WithEvents lblFSACOut As System.Windows.Forms.Label
    Public WithEvents frmFSAC As System.Windows.Forms.GroupBox
    Public WithEvents ComboIOAction As System.Windows.Forms.ComboBox
    Public WithEvents cmdRDWR_IO As System.Windows.Forms.Button
    Public WithEvents ComboIOSignal As System.Windows.Forms.ComboBox
    Public WithEvents txtIOWriteData As System.Windows.Forms.TextBox
    Public WithEvents txtIOReadData As System.Windows.Forms.TextBox
    Public WithEvents lblIOAction As System.Windows.Forms.Label
    Public WithEvents lblIOSignal As System.Windows.Forms.Label
    Public WithEvents lblIOWriteData As System.Windows.Forms.Label
    Public WithEvents lblIOReadData As System.Windows.Forms.Label
    Public WithEvents frmIO As System.Windows.Forms.GroupBox
    Public WithEvents cmdRdelemExecute As System.Windows.Forms.Button
    Public WithEvents cmdStelemExecute As System.Windows.Forms.Button
    Public WithEvents optELEMDec As System.Windows.Forms.RadioButton
#End Region
End Class
