' Declares a Windows Forms dialog whose buttons, group boxes, text boxes, labels and radio buttons
' are held as public WithEvents fields, so that handlers declared with Handles can bind to their
' events and other code can reach the controls directly. The constructor calls
' InitializeComponent. Dispose releases the components container before handing off to the base
' form.
Partial Friend Class FormTDMA_Tests
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves its Handles-bound
    ''' event subscriptions from the old control to the new one.
    ''' </summary>
    Public WithEvents cmdTxMute1 As System.Windows.Forms.Button
    Public WithEvents cmdTxMute2 As System.Windows.Forms.Button
    Public WithEvents frmSinad As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxDistortion As System.Windows.Forms.Button
    Public WithEvents frmTxDistortion As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxResponse As System.Windows.Forms.Button
    Public WithEvents cmdSinad As System.Windows.Forms.Button
    Public WithEvents frmTxResponse As System.Windows.Forms.GroupBox
    Public WithEvents cmdTxHum As System.Windows.Forms.Button
    Public WithEvents frmRXHum As System.Windows.Forms.GroupBox
    Public WithEvents frmTxHum As System.Windows.Forms.GroupBox
    Public WithEvents cmdRxHum As System.Windows.Forms.Button
    Public WithEvents cmdSetupRXAudio As System.Windows.Forms.Button
    Public WithEvents frmRXResponse As System.Windows.Forms.GroupBox
    Public WithEvents cmdRxResponse As System.Windows.Forms.Button
    Public WithEvents frmRxDistortion As System.Windows.Forms.GroupBox
    Public WithEvents frmRXAudio As System.Windows.Forms.GroupBox
    Public WithEvents cmdRxDistortion As System.Windows.Forms.Button
    Public WithEvents cmdSetupSATDev As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents frmSATDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupSTDev As System.Windows.Forms.Button
    Public WithEvents frmTxMute As System.Windows.Forms.GroupBox
    Public WithEvents frmSTDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupMicAudioDev As System.Windows.Forms.Button
    Public WithEvents frmMicAudioDev As System.Windows.Forms.GroupBox
    Public WithEvents cmdSetupMaxDev As System.Windows.Forms.Button
    Public WithEvents frmMaxDev As System.Windows.Forms.GroupBox
    Public WithEvents txtAudioChannel As System.Windows.Forms.TextBox
    Public WithEvents lblAudioChannel As System.Windows.Forms.Label
    Public WithEvents frmAudioTests As System.Windows.Forms.GroupBox
    Public WithEvents lblTxChan As System.Windows.Forms.Label
    Public WithEvents txtTxChan As System.Windows.Forms.TextBox
    Public WithEvents cmdTXOn As System.Windows.Forms.Button
    Public WithEvents optTx800 As System.Windows.Forms.RadioButton
    Public WithEvents optTx1900 As System.Windows.Forms.RadioButton
    Public WithEvents cmdBER As System.Windows.Forms.Button

    ''' <summary>
    ''' Defaults to Nothing, so Dispose checks it before disposing it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Public DSRCheck As Short

    ''' <summary>
    ''' Any further setup belongs after the InitializeComponent call so that it runs on the
    ''' initialized form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The container is released only when Disposing is True, meaning an explicit Dispose call
        ' rather than finalization, when managed objects may already have been collected.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's own resources are always released.
        MyBase.Dispose(Disposing)
    End Sub
End Class
