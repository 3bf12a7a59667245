' Declares a Windows Forms window holding a keypad of buttons (digits, star, pound, volume,
' joystick and labelled keys), two radio buttons for choosing a command set, and a key-test group
' with start and stop buttons and a text box. The constructor builds the controls, and Dispose
' releases the components container before disposing the base form.
Partial Friend Class FormKeys
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because every control field stays Nothing until it is
    ''' created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The container is released only on an explicit Dispose, not from finalization, while the
        ' base form is disposed in both cases.
        If Disposing Then
            ' The container can be Nothing when no component was added to it, so this check avoids
            ' a NullReferenceException.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these controls' events through Handles clauses.
    ''' </summary>
    Public WithEvents CmdKeyTestStop As System.Windows.Forms.Button
    Public WithEvents cmdKeyTestStart As System.Windows.Forms.Button
    Public WithEvents txtKEY_TEST As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents frmKEY_TEST As System.Windows.Forms.GroupBox
    Public WithEvents cmdKeysCarrier2 As System.Windows.Forms.Button
    Public WithEvents optQCCommands As System.Windows.Forms.RadioButton
    Public WithEvents optMotorolaCommands As System.Windows.Forms.RadioButton
    Public WithEvents cmdKeysClear As System.Windows.Forms.Button
    Public WithEvents cmdKeysHeadsetSP As System.Windows.Forms.Button
    Public WithEvents cmdKeysHeadsetDP As System.Windows.Forms.Button
    Public WithEvents cmdKeysCarrier1 As System.Windows.Forms.Button
    Public WithEvents cmdKeysMessages As System.Windows.Forms.Button
    Public WithEvents cmdKeysJoyOK As System.Windows.Forms.Button
    Public WithEvents cmdKeysPound As System.Windows.Forms.Button
    Public WithEvents cmdKeys0 As System.Windows.Forms.Button
    Public WithEvents cmdKeysAsterik As System.Windows.Forms.Button
    Public WithEvents cmdKeys9 As System.Windows.Forms.Button
    Public WithEvents cmdKeys8 As System.Windows.Forms.Button
    Public WithEvents cmdKeys7 As System.Windows.Forms.Button
    Public WithEvents cmdKeys6 As System.Windows.Forms.Button
    Public WithEvents cmdKeys5 As System.Windows.Forms.Button
    Public WithEvents cmdKeys4 As System.Windows.Forms.Button
    Public WithEvents cmdKeys3 As System.Windows.Forms.Button
    Public WithEvents cmdKeys2 As System.Windows.Forms.Button
    Public WithEvents cmdKeys1 As System.Windows.Forms.Button
    Public WithEvents cmdKeysSmart As System.Windows.Forms.Button
    Public WithEvents cmdKeysVolDown As System.Windows.Forms.Button
    Public WithEvents cmdKeysVolUp As System.Windows.Forms.Button
    Public WithEvents cmdKeysJoyRight As System.Windows.Forms.Button
    Public WithEvents cmdKeysJoyLeft As System.Windows.Forms.Button

    Private KeyPolling As Short
    ''' <summary>
    ''' The bound 255 gives 256 strings, indices 0 through 255, each Nothing until assigned.
    ''' </summary>
    Private ButtonArray(255) As String
End Class
