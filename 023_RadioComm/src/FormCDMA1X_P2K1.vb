Imports System.ComponentModel
Partial Friend Class FormCDMA1X_P2K1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The class is Friend, so these Public fields reach no further than the Friend ones; outside
    ''' the assembly both are out of reach. WithEvents lets Handles clauses bind event handlers to
    ''' each field. Assigning a different control to the field detaches the handlers from the old
    ''' control and attaches them to the new one.
    ''' </summary>
    Public WithEvents cmdRdelemExecute As System.Windows.Forms.Button
    Public WithEvents cmdStelemExecute As System.Windows.Forms.Button
    Public WithEvents txtDataLength As System.Windows.Forms.TextBox
    Public WithEvents txtELEMStatus As System.Windows.Forms.TextBox
    Public WithEvents txtElemData As System.Windows.Forms.TextBox
    Public WithEvents txtElemLength As System.Windows.Forms.TextBox
    Public WithEvents txtElemRecordOffset As System.Windows.Forms.TextBox
    Friend WithEvents txtElemRecordNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtElemElementID As System.Windows.Forms.TextBox
    Friend WithEvents optELEMHex As System.Windows.Forms.RadioButton
    Friend WithEvents optELEMDec As System.Windows.Forms.RadioButton
    Friend WithEvents lblDataLength As System.Windows.Forms.Label
    Friend WithEvents lblELEMStatus As System.Windows.Forms.Label
    Friend WithEvents lblElemData As System.Windows.Forms.Label
    Friend WithEvents lblElemLength As System.Windows.Forms.Label
    Friend WithEvents lblElemRecordOffset As System.Windows.Forms.Label
    Friend WithEvents lblElemRecordNumber As System.Windows.Forms.Label
    Friend WithEvents lblElemElementID As System.Windows.Forms.Label
    Friend WithEvents frmStelemRdelem As System.Windows.Forms.GroupBox
    Friend WithEvents cmdStopGeneratingTone As System.Windows.Forms.Button
    Friend WithEvents cmdGenerateTone As System.Windows.Forms.Button
    Friend WithEvents txtSecondFreq As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstFreq As System.Windows.Forms.TextBox
    Friend WithEvents opt2Freqs As System.Windows.Forms.RadioButton
    Friend WithEvents opt1Freq As System.Windows.Forms.RadioButton
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents lblFrequency2 As System.Windows.Forms.Label
    Friend WithEvents lblFrequency1 As System.Windows.Forms.Label
    Friend WithEvents LineAUDTNGEN As System.Windows.Forms.Label
    Friend WithEvents lblAUDTNGEN As System.Windows.Forms.Label
    Friend WithEvents frmAUDTNGEN As System.Windows.Forms.GroupBox
    Friend WithEvents cmd115200 As System.Windows.Forms.Button
    Friend WithEvents cmdRestart As System.Windows.Forms.Button
    Friend WithEvents frmMisc As System.Windows.Forms.GroupBox
    Friend WithEvents cmdVibOff As System.Windows.Forms.Button
    Friend WithEvents cmdVibOn As System.Windows.Forms.Button
    Friend WithEvents frmAudCtrl As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAlertDisable As System.Windows.Forms.Button
    Friend WithEvents optAlertClassic As System.Windows.Forms.RadioButton
    Friend WithEvents cmdAlertEnable As System.Windows.Forms.Button
    Friend WithEvents optAlertBeep As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertBITS As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertSnaggle As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertPathAlert As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertPathSpkrPhone As System.Windows.Forms.RadioButton
    Friend WithEvents optAlertPathPolyInternal As System.Windows.Forms.RadioButton
    Friend WithEvents frmAlertPath As System.Windows.Forms.GroupBox
    Friend WithEvents frmAlert As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGetAudLvl As System.Windows.Forms.Button
    Friend WithEvents cmdSetAudLvl As System.Windows.Forms.Button
    Friend WithEvents frmAudLvl As System.Windows.Forms.GroupBox
    Friend WithEvents chkRightChanMute As System.Windows.Forms.CheckBox
    Friend WithEvents chkLeftChanMute As System.Windows.Forms.CheckBox
    Friend WithEvents txtAudPath As System.Windows.Forms.TextBox
    Friend WithEvents cmdSetAudPath As System.Windows.Forms.Button
    Friend WithEvents chkMuteInputPath As System.Windows.Forms.CheckBox
    Friend WithEvents comboAudPathOutput As System.Windows.Forms.ComboBox
    Friend WithEvents frmAudPath As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSetTstDispCLI As System.Windows.Forms.Button
    Friend WithEvents txtGetDisplayConfig As System.Windows.Forms.TextBox
    Friend WithEvents cmdGetDisplayConfig As System.Windows.Forms.Button
    Friend WithEvents cmdSetTstDispMain As System.Windows.Forms.Button
    Friend WithEvents ComboTstDisp As System.Windows.Forms.ComboBox
    Friend WithEvents cmdTstDispPreset As System.Windows.Forms.Button
    Friend WithEvents frmTstDispPixels As System.Windows.Forms.GroupBox
    Friend WithEvents frmTstDisp As System.Windows.Forms.GroupBox
    Friend WithEvents txtRQ As System.Windows.Forms.TextBox
    Friend WithEvents cmdRQ As System.Windows.Forms.Button
    Friend WithEvents ComboRQ As System.Windows.Forms.ComboBox
    Friend WithEvents lblRQ As System.Windows.Forms.Label
    Friend WithEvents frmRQ As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAudLpbkDisable As System.Windows.Forms.Button
    Friend WithEvents cmdAudLpbkVocoder13K As System.Windows.Forms.Button
    Friend WithEvents frmAudLpbk As System.Windows.Forms.GroupBox
    Friend WithEvents optGpioRead As System.Windows.Forms.RadioButton
    Friend WithEvents optGpioWrite As System.Windows.Forms.RadioButton

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Until assigned, each of these brightness limits is 0, the Int32 default. Anything that
    ''' scales a level against one of them must run after a real limit is stored, or it works
    ''' against a maximum of zero.
    ''' </summary>
    Public PM6050GP1MaxBrightness As Int32
    Public PM6050GP2MaxBrightness As Int32
    Public PM6050KYBDMaxBrightness As Int32
    Public PM6050LCDMaxBrightness As Int32
#End Region
    ''' <summary>
    ''' The ADC read parameter starts as the two-character text "00". It is kept as a string, so it
    ''' is passed on as text, with no numeric check here.
    ''' </summary>
    Public ReadAdcParam As String = "00"
    ''' <summary>
    ''' The three audio path values start as four-character "0000" strings. They are plain public
    ''' strings, so nothing here checks or pads what replaces them. Any code holding the form can
    ''' overwrite them, and a shorter or longer text changes the width of whatever is built from it.
    ''' </summary>
    Public AudPathNonWinPath As String = "0000"
    Public AudInputPathWinPath As String = "0000"
    Public AudOutputPathWinPath As String = "0000"

    ''' <summary>
    ''' InitializeComponent must stay the first statement. Every control field is Nothing until it
    ''' runs, so any control access placed above it throws NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed objects are released only when Disposing is True, meaning Dispose was called
        ' from code. On the finalizer path the container may already have been finalized, so it is
        ' left alone there.
        If Disposing Then
            ' components stays Nothing when the form holds no container-owned components, and this
            ' check prevents a NullReferenceException in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base cleanup runs on both paths and after the container, so the form's own handle and
        ' child controls are released last.
        MyBase.Dispose(Disposing)
    End Sub
End Class
