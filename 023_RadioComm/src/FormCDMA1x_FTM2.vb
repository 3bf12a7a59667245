' Declares the controls of a Windows Forms window as WithEvents fields, alongside three public
' value fields, and handles the form's construction and teardown. The constructor fills the
' control fields through InitializeComponent. Dispose releases the shared components container
' before the base Form cleans up its own resources.
Partial Friend Class FormCDMA1X_FTM2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is WithEvents, so its events can be bound with Handles clauses; each field
    ''' stays Nothing until InitializeComponent assigns it.
    ''' </summary>
    Public WithEvents txtLength As System.Windows.Forms.TextBox
    Public WithEvents txtData As System.Windows.Forms.TextBox
    Public WithEvents cmdI2C As System.Windows.Forms.Button
    Public WithEvents txtOptions As System.Windows.Forms.TextBox
    Public WithEvents txtRegister As System.Windows.Forms.TextBox
    Public WithEvents txtSlaveAddress As System.Windows.Forms.TextBox
    Public WithEvents optWrite As System.Windows.Forms.RadioButton
    Public WithEvents optRead As System.Windows.Forms.RadioButton
    Public WithEvents lblLength As System.Windows.Forms.Label
    Public WithEvents lblData As System.Windows.Forms.Label
    Public WithEvents lblOptions As System.Windows.Forms.Label
    Public WithEvents lblRegister As System.Windows.Forms.Label
    Public WithEvents lblSlaveAddress As System.Windows.Forms.Label
    Public WithEvents frmI2C As System.Windows.Forms.GroupBox
    Public WithEvents comboLDOLevelSelection As System.Windows.Forms.ComboBox
    Public WithEvents cmdLDOLevel As System.Windows.Forms.Button
    Public WithEvents comboLDOLevel As System.Windows.Forms.ComboBox
    Public WithEvents lblLDOLevelSelection As System.Windows.Forms.Label
    Public WithEvents lblLDOLevel As System.Windows.Forms.Label
    Public WithEvents frmLDOLevel As System.Windows.Forms.GroupBox
    Public WithEvents optLDOControlOff As System.Windows.Forms.RadioButton
    Public WithEvents optLDOControlOn As System.Windows.Forms.RadioButton
    Public WithEvents comboLDOControl As System.Windows.Forms.ComboBox
    Public WithEvents cmdLDOControl As System.Windows.Forms.Button
    Public WithEvents lblLDOControlSelection As System.Windows.Forms.Label
    Public WithEvents frmLDOControl As System.Windows.Forms.GroupBox
    Public WithEvents txtGPIOHexData As System.Windows.Forms.TextBox
    Public WithEvents optGpioConfigure As System.Windows.Forms.RadioButton
    Public WithEvents optGPIOHex As System.Windows.Forms.RadioButton
    Public WithEvents optGPIOBinary As System.Windows.Forms.RadioButton
    Public WithEvents frmGPIO_TESTFormat As System.Windows.Forms.GroupBox
    Public WithEvents txtGpioPinDirection As System.Windows.Forms.TextBox
    Public WithEvents cmdGpioExecute As System.Windows.Forms.Button
    Public WithEvents txtGpioPortData As System.Windows.Forms.TextBox
    Public WithEvents txtGpioPinValues As System.Windows.Forms.TextBox
    Public WithEvents txtGpioPinMask As System.Windows.Forms.TextBox
    Public WithEvents comboGpioPort As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonQFuseWrite As System.Windows.Forms.Button
    Public WithEvents ButtonQFuseRead As System.Windows.Forms.Button
    Public WithEvents TextBoxQFuse As System.Windows.Forms.TextBox

    ''' <summary>
    ''' HandoverFilePath starts as Nothing, so callers must set it before relying on it.
    ''' </summary>
    Public HandoverFilePath As String
    ''' <summary>
    ''' As a Short, NumberofColumns holds values from -32768 to 32767 and defaults to 0.
    ''' </summary>
    Public NumberofColumns As Short
    ''' <summary>
    ''' GetADCParam starts as the two-character string "00" rather than Nothing.
    ''' </summary>
    Public GetADCParam As String = "00"

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, or the read finds Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, not for finalization, and only then
        ' may managed objects such as the container be touched.
        If Disposing Then
            ' components can still be Nothing if nothing was ever added to it, so the check avoids
            ' a null reference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whatever the value of Disposing, so the Form's own handle is released
        ' in both paths.
        MyBase.Dispose(Disposing)
    End Sub
End Class
