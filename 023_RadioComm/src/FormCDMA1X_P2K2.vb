' The designer-side declaration of a Windows Form that gathers test controls for a phone, grouped
' by the field names into I2C read/write, factory byte, FSAC, flex switch, smartcard, GSM/DCS
' channel and power, BT poll data, HOB save/restore, preferred mode and TRAC sections. Each
' control is held in a WithEvents field, so any method that declares Handles on one of these
' fields stays wired to whatever control the field currently holds. The constructor builds the
' controls through InitializeComponent, and Dispose tears down the components container before
' handing off to the base form.
Partial Friend Class FormCDMA1X_P2K2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields through lblRegister are Public and the rest Friend, but because the class
    ''' itself is Friend, none of them can be reached from outside the assembly either way.
    ''' </summary>
    Public WithEvents optRead As System.Windows.Forms.RadioButton
    Public WithEvents optWrite As System.Windows.Forms.RadioButton
    Public WithEvents txtSlaveAddress As System.Windows.Forms.TextBox
    Public WithEvents txtRegister As System.Windows.Forms.TextBox
    Public WithEvents txtOptions As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reassigning a WithEvents field unhooks Handles clauses from the old control and hooks them
    ''' to the new one, so swapping a control here keeps event handlers attached.
    ''' </summary>
    Public WithEvents cmdI2C As System.Windows.Forms.Button
    Public WithEvents txtI2CData As System.Windows.Forms.TextBox
    Public WithEvents txtLength As System.Windows.Forms.TextBox
    Public WithEvents lblSlaveAddress As System.Windows.Forms.Label
    Public WithEvents lblRegister As System.Windows.Forms.Label
    Friend WithEvents lblWR_PBKType As System.Windows.Forms.Label
    Friend WithEvents lblWR_PBKNumber As System.Windows.Forms.Label
    ''' <summary>
    ''' Each GroupBox field holds a frame that visually groups one set of the controls below.
    ''' </summary>
    Friend WithEvents frmWR_PBK As System.Windows.Forms.GroupBox
    Friend WithEvents cmdFactoryByteSetOut As System.Windows.Forms.Button
    Friend WithEvents cmdFactoryByteSetIn As System.Windows.Forms.Button
    Friend WithEvents cmdFactoryByteGet As System.Windows.Forms.Button
    Friend WithEvents frmFactoryByte As System.Windows.Forms.GroupBox
    Friend WithEvents ComboFSAC As System.Windows.Forms.ComboBox
    Friend WithEvents cmdFSACExecute As System.Windows.Forms.Button
    Friend WithEvents txtFSACOut As System.Windows.Forms.TextBox
    Friend WithEvents txtFSACIn As System.Windows.Forms.TextBox
    Friend WithEvents lblFSACIn As System.Windows.Forms.Label
    Friend WithEvents lblFSACOut As System.Windows.Forms.Label
    Friend WithEvents frmFSAC As System.Windows.Forms.GroupBox
    Friend WithEvents cmdFlexSwitchCustomer As System.Windows.Forms.Button
    Friend WithEvents cmdFlexSwitchFactory As System.Windows.Forms.Button
    Friend WithEvents cmdFlexSwitchGet As System.Windows.Forms.Button
    Friend WithEvents lblFlexSwitch As System.Windows.Forms.Label
    Friend WithEvents frmFlexSwitch As System.Windows.Forms.GroupBox
    Friend WithEvents frmSmartcard As System.Windows.Forms.GroupBox
    Friend WithEvents txtSmartID As System.Windows.Forms.TextBox
    Friend WithEvents txtSmartFile As System.Windows.Forms.TextBox
    Friend WithEvents txtSmartRecNum As System.Windows.Forms.TextBox
    Friend WithEvents txtSmartLength As System.Windows.Forms.TextBox
    Friend WithEvents txtSmartData As System.Windows.Forms.TextBox
    Friend WithEvents cmdSmartExecute As System.Windows.Forms.Button
    Friend WithEvents txtSmartRecOffset As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This pair mirrors optRead and optWrite for smartcard access; RadioButtons sharing one parent
    ''' container are mutually exclusive, so checking one clears the other.
    ''' </summary>
    Friend WithEvents optSmartRead As System.Windows.Forms.RadioButton
    Friend WithEvents optSmartWrite As System.Windows.Forms.RadioButton
    Friend WithEvents lblSmartID As System.Windows.Forms.Label
    Friend WithEvents lblSmartFile As System.Windows.Forms.Label
    Friend WithEvents lblSmartRecordNumber As System.Windows.Forms.Label
    Friend WithEvents lblSmartLength As System.Windows.Forms.Label
    Friend WithEvents lblSmartcardData As System.Windows.Forms.Label
    Friend WithEvents lblSmartRecordOffset As System.Windows.Forms.Label
    Friend WithEvents lblDCSChannel As System.Windows.Forms.Label
    Friend WithEvents lblGSMChannel As System.Windows.Forms.Label
    Friend WithEvents lblGSMPwr As System.Windows.Forms.Label
    Friend WithEvents txtDCSPwr As System.Windows.Forms.TextBox
    Friend WithEvents txtGSMPwr As System.Windows.Forms.TextBox
    Friend WithEvents txtDCSChannel As System.Windows.Forms.TextBox
    Friend WithEvents txtGSMChannel As System.Windows.Forms.TextBox
    Friend WithEvents lblDCSPwr As System.Windows.Forms.Label
    Friend WithEvents txtBTPollData As System.Windows.Forms.TextBox
    Friend WithEvents lblBTPollData As System.Windows.Forms.Label
    Friend WithEvents frmHOB As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSaveRFToHOB As System.Windows.Forms.Button
    Friend WithEvents txtSaveRFToHOBResults As System.Windows.Forms.TextBox
    Friend WithEvents cmdRestoreRFFromHOB As System.Windows.Forms.Button
    Friend WithEvents txtValidateBarker As System.Windows.Forms.TextBox
    Friend WithEvents cmdValidateBarker As System.Windows.Forms.Button
    Friend WithEvents txtHOBState As System.Windows.Forms.TextBox
    Friend WithEvents cmdHOBState As System.Windows.Forms.Button
    Friend WithEvents txtSaveHOBToRFResults As System.Windows.Forms.TextBox
    Friend WithEvents frmPrefMode As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPrefModeGet As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents frmTracActive As System.Windows.Forms.GroupBox
    Friend WithEvents frmTracEncKey As System.Windows.Forms.GroupBox
    Friend WithEvents txtTracEncKey As System.Windows.Forms.TextBox
    Friend WithEvents frmTRACRPC As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTracRPCProduction As System.Windows.Forms.Button
    Friend WithEvents txtVerifyHOBRestore As System.Windows.Forms.TextBox
    Friend WithEvents cmdVerifyHOBRestore As System.Windows.Forms.Button
    ''' <summary>
    ''' The FSAC controls above hold the FSAC inputs, outputs, the execute button and this checkbox.
    ''' </summary>
    Friend WithEvents CheckBoxFSACUNICODE As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonRetrieveHOBList As System.Windows.Forms.Button

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, since the fields stay
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True when called through Dispose() and False when called from the
        ' finalizer, so managed components are released only on the explicit path.
        If Disposing Then
            ' The components container can be Nothing when no component needing it was created, so
            ' the check avoids a null reference here.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not Disposing is True, letting Form release its window
        ' handle and child controls.
        MyBase.Dispose(Disposing)
    End Sub
End Class
