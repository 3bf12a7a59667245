' Declares the fields for a Windows Forms window's radio buttons, text boxes, buttons, labels,
' combo boxes, group boxes, dialogs, a progress bar, a picture box and a main menu, all held
' WithEvents so event handlers can bind to them by field. The constructor runs the base Form setup
' and then InitializeComponent, which must happen before any of these fields is used. Dispose
' releases the components container, but only on an explicit dispose, and then always hands off to
' the base Form.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public Sub New()
        ' The base Form constructor has to finish before InitializeComponent can place controls on
        ' the form.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call; on the finalizer path other managed
        ' objects may already be finalized, so the container is left alone.
        If Disposing Then
            ' The components field stays Nothing until something assigns it, so this guard avoids
            ' a NullReferenceException.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Runs whatever the value of Disposing, so the Form always releases its own window
        ' resources.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public fields can be reached from other assemblies, while the Friend fields below are
    ''' visible only inside this assembly.
    ''' </summary>
    Public WithEvents optBatch As System.Windows.Forms.RadioButton
    Public WithEvents optViewSingle As System.Windows.Forms.RadioButton
    Public WithEvents optAll As System.Windows.Forms.RadioButton
    Public WithEvents optOnlyBin As System.Windows.Forms.RadioButton
    Public WithEvents txtDest As System.Windows.Forms.TextBox
    Public WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Public WithEvents frmOperation As System.Windows.Forms.GroupBox
    Public WithEvents frmBatchOptions As System.Windows.Forms.GroupBox
    Public WithEvents cmdConvert As System.Windows.Forms.Button
    Public WithEvents cmdSourceBrowse As System.Windows.Forms.Button
    Public WithEvents cmdDestBrowse As System.Windows.Forms.Button
    Public WithEvents lblDestDir As System.Windows.Forms.Label
    Public WithEvents lblSourceFile As System.Windows.Forms.Label
    Public WithEvents optOnlyCpb As System.Windows.Forms.RadioButton
    Public WithEvents lblParsefromComputerFile As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents lblParsefromPhoneFile As System.Windows.Forms.Label
    Public WithEvents cmdDownloadandConvert As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuGNPOUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPSTUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuCmdFormatP2K As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdFormatP2K05 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuGNPOBLAN As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPSTBLAN As System.Windows.Forms.MenuItem
    Friend WithEvents MenuSettings As System.Windows.Forms.MenuItem
    Friend WithEvents LabelNotice As System.Windows.Forms.Label
    Friend WithEvents lblRadioConnection As System.Windows.Forms.Label
    Friend WithEvents PictureBoxRadioConnection As System.Windows.Forms.PictureBox
    Friend WithEvents MenuMLinkUSB As System.Windows.Forms.MenuItem
    Friend WithEvents Cb_FileName As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdConvertLJ As System.Windows.Forms.Button
    Friend WithEvents Cb_FileType As System.Windows.Forms.ComboBox
    Friend WithEvents MenuMLinkBLAN As System.Windows.Forms.MenuItem
#End Region
End Class
