' Partial form class that declares the menu, status box, radio connection indicator and key test
' controls as WithEvents fields so handlers can bind to them, plus two fields for key polling, and
' handles creation and disposal of the form.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblRadioConnection As System.Windows.Forms.Label
    Friend WithEvents PictureBoxRadioConnection As System.Windows.Forms.PictureBox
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
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
    Friend WithEvents MenuMLinkUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMLinkBLAN As System.Windows.Forms.MenuItem
    Public WithEvents frmKEY_TEST As System.Windows.Forms.GroupBox
    Public WithEvents CmdKeyTestStop As System.Windows.Forms.Button
    Public WithEvents cmdKeyTestStart As System.Windows.Forms.Button
    Friend WithEvents TextBox3GSMKeyCode As System.Windows.Forms.TextBox

    Dim KeyPolling As Int16
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 256 strings indexed 0 to 255, one slot for each
    ''' value a byte can take.
    ''' </summary>
    Dim ButtonArray(255) As String

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose call, not on the
        ' finalizer path.
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases.
        MyBase.Dispose(disposing)
    End Sub
End Class
