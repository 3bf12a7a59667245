' Partial Windows Forms class that declares event-bound controls: a DSR start and stop group with
' a state text box, and high and low button pairs for several signals. It also holds a public
' Short named DSRCheck, and on disposal it releases its component container before the base form's
' cleanup.
Partial Friend Class FormCDMA_Tests
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that methods with Handles clauses can bind to these controls' events.
    ''' </summary>
    Public WithEvents cmdDSRStart As System.Windows.Forms.Button
    Public WithEvents cmdDSRStop As System.Windows.Forms.Button
    Public WithEvents txtDSRState As System.Windows.Forms.TextBox
    Public WithEvents lblDSRState As System.Windows.Forms.Label
    Public WithEvents frmDSRPoll As System.Windows.Forms.GroupBox
    Public WithEvents cmdAudioInHigh As System.Windows.Forms.Button
    Public WithEvents cmdOption2High As System.Windows.Forms.Button
    Public WithEvents cmdOption1High As System.Windows.Forms.Button
    Public WithEvents cmdDSRHigh As System.Windows.Forms.Button
    Public WithEvents cmdDTRHigh As System.Windows.Forms.Button
    Public WithEvents cmdRIHigh As System.Windows.Forms.Button
    Public WithEvents cmdAudioInLow As System.Windows.Forms.Button
    Public WithEvents cmdOption2Low As System.Windows.Forms.Button
    Public WithEvents cmdOption1Low As System.Windows.Forms.Button
    Public WithEvents cmdDSRLow As System.Windows.Forms.Button
    Public WithEvents cmdDTRLow As System.Windows.Forms.Button
    Public WithEvents cmdRILow As System.Windows.Forms.Button
    Public WithEvents cmdDCDLow As System.Windows.Forms.Button
    Public WithEvents cmdDCDHigh As System.Windows.Forms.Button
    Public WithEvents cmdCTSLow As System.Windows.Forms.Button
    Public WithEvents cmdCTSHigh As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Short field starts at zero until it is assigned.
    ''' </summary>
    Public DSRCheck As Short

    ''' <summary>
    ''' The constructor only calls InitializeComponent, so any setup of these controls happens
    ''' there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            ' components can be Nothing, so it is checked before it is disposed.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs in every case, whether Disposing is True or False.
        MyBase.Dispose(Disposing)
    End Sub

End Class
