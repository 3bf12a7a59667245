' Declares the controls and per-instance state of a Windows Forms form: buttons, option groups, a
' data grid and a progress bar, each held in a WithEvents field so handlers in the class can bind
' to it with Handles clauses. The constructor builds the controls before these fields are used,
' and Dispose releases the component container. Option Strict Off allows late binding and implicit
' narrowing conversions throughout the file.
Option Strict Off
Option Explicit On 
Imports System
Imports System.Convert
Imports Microsoft.VisualBasic

Partial Friend Class FormSeem
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields detaches Handles-bound
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Public WithEvents optSeemCommQC As System.Windows.Forms.RadioButton
    Public WithEvents optSeemCommP2K As System.Windows.Forms.RadioButton
    Public WithEvents frmSeemCommType As System.Windows.Forms.GroupBox
    Public WithEvents cmdGraphData As System.Windows.Forms.Button
    Public WithEvents checkATMode As System.Windows.Forms.CheckBox
    Public WithEvents optReadWithZeros As System.Windows.Forms.RadioButton
    Public WithEvents optReadWithTable As System.Windows.Forms.RadioButton
    Public WithEvents frmseemreadoptions As System.Windows.Forms.GroupBox
    Public WithEvents comboSeem As System.Windows.Forms.ComboBox
    Public WithEvents cmdDeleteRow As System.Windows.Forms.Button
    Public WithEvents cmdInsertRow As System.Windows.Forms.Button
    Public WithEvents cmdSEEMStop As System.Windows.Forms.Button
    Public WithEvents cmdSEEMWrite As System.Windows.Forms.Button
    Public WithEvents cmdSEEMRead As System.Windows.Forms.Button
    Public WithEvents frmNVMAction As System.Windows.Forms.GroupBox
    Public WithEvents cmdTableClear As System.Windows.Forms.Button
    Public WithEvents cmdTableSave As System.Windows.Forms.Button
    Public WithEvents cmdTableOpen As System.Windows.Forms.Button
    Public WithEvents frmTable As System.Windows.Forms.GroupBox
    Public WithEvents optSEEMContOnFail As System.Windows.Forms.RadioButton
    Public WithEvents optSEEMStopOnFail As System.Windows.Forms.RadioButton
    Public WithEvents frmNVMOptions As System.Windows.Forms.GroupBox
    Public WithEvents optCompareColumn As System.Windows.Forms.RadioButton
    Public WithEvents optReadColumn As System.Windows.Forms.RadioButton
    Public WithEvents cmdCompare As System.Windows.Forms.Button
    Public WithEvents frmCompare As System.Windows.Forms.GroupBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents lblSeem As System.Windows.Forms.Label
    Friend WithEvents prgSEEM As System.Windows.Forms.ProgressBar
    Friend WithEvents DataGridSEEM As System.Windows.Forms.DataGrid
    Friend WithEvents ButtonRename As System.Windows.Forms.Button
    Public WithEvents CheckBoxDisableIndividualResults As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPhasingChecksum As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonPhasingChecksumUpdate As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonPhasingChecksumNoUpdate As System.Windows.Forms.RadioButton
    Public WithEvents ButtonConverttoHS As System.Windows.Forms.Button
    Friend WithEvents LabelSPCCode As System.Windows.Forms.Label
    Friend WithEvents TextBoxSPCCode As System.Windows.Forms.TextBox
    Public WithEvents cmdFindItem As System.Windows.Forms.Button

    ''' <summary>
    ''' Public fields can be read and written by any code holding the form, while the Dim fields are
    ''' private to the class.
    ''' </summary>
    Public State As Short
    Dim NumRows As Integer
    Dim StopFlag As Integer
    Dim ValidTable As Boolean
    ''' <summary>
    ''' This two-dimensional array stays Nothing until it is sized, so a bounds query such as UBound
    ''' on it before then throws.
    ''' </summary>
    Dim arraySEEMTempData(,) As String
    Dim AllowNameChange As Boolean
    Dim ReadESN As String
    Dim ReadHWMB As String
    Public ModeatEntry As String
    ''' <summary>
    ''' These initializers run after MyBase.New() returns and before InitializeComponent, so both
    ''' values are already set when the constructor continues.
    ''' </summary>
    Public LastRowFound As Integer = 0
    Public LastFindRequest As String = ""

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose; on the finalizer path,
        ' where Disposing is False, they may already be finalized, so they are left alone.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths, so the base Form always releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub
End Class
