Option Strict Off
Option Explicit On
Partial Friend Class FormGSM_Tests
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Handles clauses attach through these WithEvents fields, so assigning a different control
    ''' here moves the event handlers to it, and setting one to Nothing silently unhooks them.
    ''' </summary>
    Public WithEvents cmdDSRStop As System.Windows.Forms.Button
    ''' <summary>
    ''' txtDSRState is the only TextBox among these fields, so its Text is the one value here that
    ''' code can both write and read back.
    ''' </summary>
    Public WithEvents txtDSRState As System.Windows.Forms.TextBox
    Public WithEvents lblDSRState As System.Windows.Forms.Label
    ''' <summary>
    ''' frmDSRPoll is a GroupBox, so any controls placed inside it are hidden or disabled whenever
    ''' the group itself is.
    ''' </summary>
    Public WithEvents frmDSRPoll As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each signal gets two independent Button fields, one Low and one High, so renaming or
    ''' removing one leaves its partner and that partner's handlers untouched.
    ''' </summary>
    Public WithEvents cmdURTS1High As System.Windows.Forms.Button
    Public WithEvents cmdURTS1Low As System.Windows.Forms.Button
    ''' <summary>
    ''' These two radio buttons exclude each other only while they share the same parent container;
    ''' moving one into another group lets both be checked.
    ''' </summary>
    Public WithEvents optTriplets As System.Windows.Forms.RadioButton
    Public WithEvents optGSM As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The nine Low buttons declared here line up one for one, in the same order, with the nine
    ''' High buttons declared from cmdAudioInHigh through cmdSWBPHigh, so a name added to one run
    ''' needs its partner added at the same place in the other.
    ''' </summary>
    Public WithEvents cmdAudioInLow As System.Windows.Forms.Button
    Public WithEvents cmdINT5Low As System.Windows.Forms.Button
    Public WithEvents cmdINT4Low As System.Windows.Forms.Button
    Public WithEvents cmdUDSRLow As System.Windows.Forms.Button
    Public WithEvents cmdUDTRLow As System.Windows.Forms.Button
    Public WithEvents cmdURILow As System.Windows.Forms.Button
    Public WithEvents cmdUDCDLow As System.Windows.Forms.Button
    Public WithEvents cmdUCTSLow As System.Windows.Forms.Button
    Public WithEvents cmdSWBPLow As System.Windows.Forms.Button
    Public WithEvents cmdAudioInHigh As System.Windows.Forms.Button
    Public WithEvents cmdINT5High As System.Windows.Forms.Button
    Public WithEvents cmdINT4High As System.Windows.Forms.Button
    Public WithEvents cmdUDSRHigh As System.Windows.Forms.Button
    Public WithEvents cmdUDTRHigh As System.Windows.Forms.Button
    Public WithEvents cmdURIHigh As System.Windows.Forms.Button
    Public WithEvents cmdUDCDHigh As System.Windows.Forms.Button
    Public WithEvents cmdUCTSHigh As System.Windows.Forms.Button
    Public WithEvents cmdSWBPHigh As System.Windows.Forms.Button
    ''' <summary>
    ''' frmCEBUS is another GroupBox; its position in this list does not decide what it contains,
    ''' because a control belongs to a group only once it is added to that group's Controls
    ''' collection.
    ''' </summary>
    Public WithEvents frmCEBUS As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The SPICS7 through URXD2 Low buttons follow the same order as their High partners starting
    ''' at cmdSPICS7High.
    ''' </summary>
    Public WithEvents cmdSPICS7Low As System.Windows.Forms.Button
    Public WithEvents cmdSPICS6Low As System.Windows.Forms.Button
    Public WithEvents cmdINT3Low As System.Windows.Forms.Button
    Public WithEvents cmdSPICS8Low As System.Windows.Forms.Button
    Public WithEvents cmdVSIMENLow As System.Windows.Forms.Button
    Public WithEvents cmdSIMPD1Low As System.Windows.Forms.Button
    Public WithEvents cmdUCTS2Low As System.Windows.Forms.Button
    Public WithEvents cmdURTS2Low As System.Windows.Forms.Button
    Public WithEvents cmdURXD2Low As System.Windows.Forms.Button
    Public WithEvents cmdSPICS7High As System.Windows.Forms.Button
    Public WithEvents cmdSPICS6High As System.Windows.Forms.Button
    Public WithEvents cmdINT3High As System.Windows.Forms.Button
    Public WithEvents cmdSPICS8High As System.Windows.Forms.Button
    Public WithEvents cmdVSIMENHigh As System.Windows.Forms.Button
    Public WithEvents cmdSIMPD1High As System.Windows.Forms.Button
    Public WithEvents cmdUCTS2High As System.Windows.Forms.Button
    Public WithEvents cmdURTS2High As System.Windows.Forms.Button
    Public WithEvents cmdURXD2High As System.Windows.Forms.Button
    ''' <summary>
    ''' UTXD2 is declared as an adjacent Low and High pair rather than inside the runs above.
    ''' </summary>
    Public WithEvents cmdUTXD2Low As System.Windows.Forms.Button
    Public WithEvents cmdUTXD2High As System.Windows.Forms.Button
    ''' <summary>
    ''' Frame1 is a third GroupBox, declared last.
    ''' </summary>
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
End Class
