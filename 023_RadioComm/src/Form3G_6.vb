' Declares the designer half of a Windows Forms test form: its constructor, its disposal, and
' WithEvents fields for text boxes, buttons, radio buttons, labels and group boxes, plus one Short
' field. The constructor runs the base Form constructor first and then InitializeComponent, and
' the control fields stay Nothing until something assigns them, so that call must stay in the
' constructor. Dispose releases the components container only when disposing explicitly, and
' always passes the call on to the base form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Core
Imports System
Imports System.Drawing

Partial Friend Class Form3G_6
	Inherits System.Windows.Forms.Form
	#Region "Windows Form Designer generated code "
	Public Sub New()
		' The base Form must be constructed before InitializeComponent runs, so any control setup
		' works on a fully initialized form.
		MyBase.New()
        InitializeComponent()
    End Sub
	'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True for an explicit Dispose call and False during finalization. In the
        ' False case other managed objects such as components may already be finalized, so they
        ' are left alone.
        If Disposing Then
            ' components can be Nothing when no container-owned components were created; the check
            ' avoids a NullReferenceException in that case.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether Disposing is True or False, so the form's own resources are
        ' released either way.
        MyBase.Dispose(Disposing)
    End Sub
	'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls. If one of these
    ''' fields is assigned a new control, the handlers move to the new control and stop firing for
    ''' the old one.
    ''' </summary>
    Public WithEvents txtPollTime As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenPollOff As System.Windows.Forms.Button
    Public WithEvents cmdTouchScreenPollOn As System.Windows.Forms.Button
    Public WithEvents txtTouchScreenPositionY As System.Windows.Forms.TextBox
    Public WithEvents optTouchScreenPositionPixel As System.Windows.Forms.RadioButton
    Public WithEvents optTouchScreenPositionRaw As System.Windows.Forms.RadioButton
    Public WithEvents txtTouchScreenPositionX As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenPosition As System.Windows.Forms.Button
    Public WithEvents txtTouchScreenPressure As System.Windows.Forms.TextBox
    Public WithEvents cmdTouchScreenPressure As System.Windows.Forms.Button
    Public WithEvents lblPollTime As System.Windows.Forms.Label
    Public WithEvents lblTouchScreenPositionY As System.Windows.Forms.Label
    Public WithEvents lblTouchScreenPositionX As System.Windows.Forms.Label
    Public WithEvents frmTouchScreen As System.Windows.Forms.GroupBox
    Public WithEvents optCameraRotation As System.Windows.Forms.RadioButton
    Public WithEvents optCameraCapture As System.Windows.Forms.RadioButton
    Public WithEvents optCameraGetFramerate As System.Windows.Forms.RadioButton
    Public WithEvents optCameraStopVideoViewfinder As System.Windows.Forms.RadioButton
    Public WithEvents optCameraStartVideoViewfinder As System.Windows.Forms.RadioButton
    Public WithEvents optCameraTerminate As System.Windows.Forms.RadioButton
    Public WithEvents txtCamera As System.Windows.Forms.TextBox
    Public WithEvents cmdCamera As System.Windows.Forms.Button
    Public WithEvents optCameraInitBackend As System.Windows.Forms.RadioButton
    Public WithEvents optCameraEnabledWithBackend As System.Windows.Forms.RadioButton
    Public WithEvents optCameraEnabledNoBackend As System.Windows.Forms.RadioButton
    Public WithEvents optCameraStandby As System.Windows.Forms.RadioButton
    Public WithEvents optCameraBackend As System.Windows.Forms.RadioButton
    Public WithEvents optCameraImagerRevision As System.Windows.Forms.RadioButton
    Public WithEvents lblCamera As System.Windows.Forms.Label
    Public WithEvents frmCamera As System.Windows.Forms.GroupBox
    Public WithEvents frmTstCamera As System.Windows.Forms.GroupBox
    Public WithEvents optUserDefinedData As System.Windows.Forms.RadioButton
    Public WithEvents txtData As System.Windows.Forms.TextBox
    Public WithEvents cmdTstCamera As System.Windows.Forms.Button
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents optStartExternalVGAViewfinder As System.Windows.Forms.RadioButton
    Public WithEvents optStopViewfinder As System.Windows.Forms.RadioButton
    Public WithEvents optCaptureStore As System.Windows.Forms.RadioButton
    Public WithEvents lblData As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents frmRawTestCommand As System.Windows.Forms.GroupBox
    Public WithEvents cmdExecuteRawCommand As System.Windows.Forms.Button
    ''' <summary>
    ''' Friend fields like these can be reached only from within this assembly, while the Public
    ''' fields above can be reached from any code that can see this Friend class.
    ''' </summary>
    Friend WithEvents txtVERSION As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonTestCommand As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonATCommand As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents frmHOB As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonRetrieveHOBList As System.Windows.Forms.Button
    Friend WithEvents txtVerifyHOBRestore As System.Windows.Forms.TextBox
    Friend WithEvents cmdVerifyHOBRestore As System.Windows.Forms.Button
    Friend WithEvents txtHOBState As System.Windows.Forms.TextBox
    Friend WithEvents txtValidateBarker As System.Windows.Forms.TextBox
    Friend WithEvents txtSaveHOBToRFResults As System.Windows.Forms.TextBox
    Friend WithEvents txtSaveRFToHOBResults As System.Windows.Forms.TextBox
    Friend WithEvents cmdHOBState As System.Windows.Forms.Button
    Friend WithEvents cmdValidateBarker As System.Windows.Forms.Button
    Friend WithEvents cmdRestoreRFFromHOB As System.Windows.Forms.Button
    Friend WithEvents cmdSaveRFToHOB As System.Windows.Forms.Button
    Friend WithEvents TextBoxETMOutput As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxETMInput As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' TouchScreenPoll is a plain field, not a control, so nothing wires events to it. As a Short
    ''' it starts at 0 and holds values from -32768 to 32767.
    ''' </summary>
    Public TouchScreenPoll As Short
#End Region 
End Class
