' Declares one group box, one combo box, four text boxes and one button as public WithEvents
' fields of the form, so methods can bind to their events with Handles clauses; each field stays
' Nothing until a control is assigned.
Partial Friend Class Form3GSM_GSM_1
    Inherits System.Windows.Forms.Form
    Public WithEvents GroupBoxRSSI_RSCP As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxRSSI_RSCP As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxRSSI_RSCP As System.Windows.Forms.TextBox
    Public WithEvents TextBoxCarrierSynAttnPALevel As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDynamicPowerPALevel As System.Windows.Forms.TextBox
    Public WithEvents TextBoxSetRFPowerPALevel As System.Windows.Forms.TextBox
    Public WithEvents ButtonRSSI_RSCP As System.Windows.Forms.Button
End Class
