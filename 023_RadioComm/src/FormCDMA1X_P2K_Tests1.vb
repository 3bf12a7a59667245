Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
#Const EnableQMSL = 1
Partial Friend Class FormCDMA1X_P2K_Tests1
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' The controls declared below stay Nothing until InitializeComponent runs, so any setup that
    ''' touches them must come after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False on the finalizer path, where other managed objects may already be
        ' gone, so the component container is released only on an explicit Dispose.
        If Disposing Then
            ' The container may never have been created, and calling Dispose on Nothing would
            ' throw.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not Disposing is set, so the form's own window and child
        ' controls are still released when disposal comes from finalization.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one detaches its
    ''' Handles methods from the old control and attaches them to the new one.
    ''' </summary>
    Public WithEvents cmdPart2 As System.Windows.Forms.Button
    Public WithEvents cmdPart1 As System.Windows.Forms.Button
    Public WithEvents cmdGetAnt As System.Windows.Forms.Button
    Public WithEvents cmdGetRFConn As System.Windows.Forms.Button
    Public WithEvents cmdOption2Low6x00 As System.Windows.Forms.Button
    Public WithEvents cmdOption1Low6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDSRLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDTRLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdRILow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDCDLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdCTSLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdSWBLow6x00 As System.Windows.Forms.Button
    Public WithEvents cmdOption2High6x00 As System.Windows.Forms.Button
    Public WithEvents cmdOption1High6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDSRHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDTRHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdRIHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdDCDHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdCTSHigh6x00 As System.Windows.Forms.Button
    Public WithEvents cmdAntDown As System.Windows.Forms.Button
    Public WithEvents cmdAntUp As System.Windows.Forms.Button
    Public WithEvents cmdRFConnDisengaged As System.Windows.Forms.Button
    Public WithEvents cmdRFConnEngaged As System.Windows.Forms.Button
    Public WithEvents cmdSWBHigh6x00 As System.Windows.Forms.Button
    Public WithEvents lblNotice As System.Windows.Forms.Label
    Public WithEvents frm6100GPIO As System.Windows.Forms.GroupBox
    Public WithEvents cmdUninitHarness As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' DSRCheck is Public and starts at 0 until assigned. Code outside the form can change it at
    ''' any time, and as a Short it holds only values from -32768 to 32767.
    ''' </summary>
    Public DSRCheck As Short
End Class
