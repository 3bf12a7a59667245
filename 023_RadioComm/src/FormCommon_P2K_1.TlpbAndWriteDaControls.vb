' Declares the form's control fields for two groups: one has channel and time-slot text boxes with
' start and stop buttons, and the other has a combo box, a data text box and a write button.
' Declaring them WithEvents lets event handlers bind to them through Handles clauses.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class FormCommon_P2K_1
	Inherits System.Windows.Forms.Form

    Public WithEvents LabelSET_RF_PWRPALevel As System.Windows.Forms.Label
    Public WithEvents GroupBoxTLPB As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Because these fields are public, code outside the form can read or replace the entered
    ''' values directly.
    ''' </summary>
    Public WithEvents TextBoxTLPBTimeSlot As System.Windows.Forms.TextBox
    Public WithEvents TextBoxTLPBChannel As System.Windows.Forms.TextBox
    Public WithEvents ButtonTLPBStop As System.Windows.Forms.Button
    Public WithEvents ButtonTLPBStart As System.Windows.Forms.Button
    Public WithEvents LabelTLPBTimeSlot As System.Windows.Forms.Label
    Public WithEvents LabelTLPBPALevel As System.Windows.Forms.Label
    Public WithEvents LabelTLPBChannel As System.Windows.Forms.Label
    Public WithEvents GroupBoxWRITE_DA As System.Windows.Forms.GroupBox
    Public WithEvents ButtonWRITE_DA As System.Windows.Forms.Button
    Public WithEvents TextBoxWRITE_DAData As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Being WithEvents, its selection events can be handled without wiring them up by hand.
    ''' </summary>
    Public WithEvents ComboBoxWRITE_DA As System.Windows.Forms.ComboBox
    Public WithEvents LabelWRITE_DAData As System.Windows.Forms.Label
End Class
