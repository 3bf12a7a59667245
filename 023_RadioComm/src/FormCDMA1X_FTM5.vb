Partial Public Class FormCDMA1X_FTM5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so any handler with a Handles clause on these controls follows the
    ''' field. Assigning a new control to a field moves its handlers to that control, and assigning
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents cmdAcquireSyncChan As System.Windows.Forms.Button
    ''' <summary>
    ''' The acquisition mode is held in a ComboBox, so code reading it sees a selected item or its
    ''' text, not a typed setting.
    ''' </summary>
    Friend WithEvents comboACQMode As System.Windows.Forms.ComboBox
    Friend WithEvents cmdDeassignAll As System.Windows.Forms.Button
    ''' <summary>
    ''' These three loopback buttons share one prefix and differ only by their final suffix, so any
    ''' handler must name the exact field it listens to.
    ''' </summary>
    Friend WithEvents cmdLoopbackFC As System.Windows.Forms.Button
    Friend WithEvents cmdLoopbackSC As System.Windows.Forms.Button
    Friend WithEvents cmdLoopbackDCC As System.Windows.Forms.Button
    ''' <summary>
    ''' Each lbl field pairs with the txt field of the same suffix. Only the names tie them
    ''' together, so rename both together.
    ''' </summary>
    Friend WithEvents lblFFCWalsh As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox holds its value as a String, so every txt field that stands for a number has to be
    ''' parsed by whatever code reads it.
    ''' </summary>
    Friend WithEvents txtFFCWalsh As System.Windows.Forms.TextBox
    Friend WithEvents comboRadioCFGFFC As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Despite the frm prefix, these fields are GroupBox containers, not forms.
    ''' </summary>
    Friend WithEvents frmAssignRFC As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Declaring a field right after a GroupBox field does not put that control inside the group. A
    ''' control's parent is set only when it is added to a Controls collection.
    ''' </summary>
    Friend WithEvents comboRadioCFGRFC As System.Windows.Forms.ComboBox
    Friend WithEvents lblFrameOffsetFFC As System.Windows.Forms.Label
    ''' <summary>
    ''' The FFC, RFC and FDCC frame offsets are three separate TextBox fields, so filling one leaves
    ''' the other two unchanged.
    ''' </summary>
    Friend WithEvents txtFrameOffsetFFC As System.Windows.Forms.TextBox
    Friend WithEvents lblEnableRpc As System.Windows.Forms.Label
    Friend WithEvents txtEnableRpc As System.Windows.Forms.TextBox
    Friend WithEvents lblFchRate As System.Windows.Forms.Label
    Friend WithEvents txtFchRate As System.Windows.Forms.TextBox
    Friend WithEvents lblFrameOffsetRFC As System.Windows.Forms.Label
    Friend WithEvents txtFrameOffsetRFC As System.Windows.Forms.TextBox
    Friend WithEvents cmdAssignRFC As System.Windows.Forms.Button
    ''' <summary>
    ''' The suffix after comboRadioCFG, lbl or txt tells which assignment group a control belongs
    ''' to. Similar names such as txtMinSetPtFFC and txtMinSetPtFSC are separate inputs and are easy
    ''' to mix up.
    ''' </summary>
    Friend WithEvents frmAssignFSC As System.Windows.Forms.GroupBox
    Friend WithEvents comboRadioCFGFSC As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Although declared after frmAssignFSC, this FFC label and the text box after it belong to the
    ''' FFC group by their suffix, not to the FSC group.
    ''' </summary>
    Friend WithEvents lblQofMaskIdFFC As System.Windows.Forms.Label
    Friend WithEvents txtQofMaskIdFFC As System.Windows.Forms.TextBox
    Friend WithEvents lblQofMaskIdFSC As System.Windows.Forms.Label
    Friend WithEvents txtQofMaskIdFSC As System.Windows.Forms.TextBox
    Friend WithEvents lblFSCWalsh As System.Windows.Forms.Label
    Friend WithEvents txtFSCWalsh As System.Windows.Forms.TextBox
    Friend WithEvents lblFFPCEnableFFC As System.Windows.Forms.Label
    ''' <summary>
    ''' The FFC power-control fields from here on have FSC twins with matching names further down.
    ''' Changing one set does not change the other.
    ''' </summary>
    Friend WithEvents txtFFPCEnableFFC As System.Windows.Forms.TextBox
    Friend WithEvents lblFpcModeFFC As System.Windows.Forms.Label
    Friend WithEvents txtFpcModeFFC As System.Windows.Forms.TextBox
    Friend WithEvents lblInitSetPtFFC As System.Windows.Forms.Label
    Friend WithEvents txtInitSetPtFFC As System.Windows.Forms.TextBox
    Friend WithEvents lblTargetFerFFC As System.Windows.Forms.Label
    Friend WithEvents txtTargetFerFFC As System.Windows.Forms.TextBox
    Friend WithEvents lblMinSetPtFFC As System.Windows.Forms.Label
    Friend WithEvents txtMinSetPtFFC As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxSetPtFFC As System.Windows.Forms.Label
    Friend WithEvents txtMaxSetPtFFC As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The FSC set-point fields are declared with Max before Min, the reverse of the FFC order.
    ''' Declaration order has no effect on layout or on tab order.
    ''' </summary>
    Friend WithEvents lblMaxSetPtFSC As System.Windows.Forms.Label
    Friend WithEvents txtMaxSetPtFSC As System.Windows.Forms.TextBox
    Friend WithEvents lblMinSetPtFSC As System.Windows.Forms.Label
    Friend WithEvents txtMinSetPtFSC As System.Windows.Forms.TextBox
    Friend WithEvents lblTargetFerFSC As System.Windows.Forms.Label
    Friend WithEvents txtTargetFerFSC As System.Windows.Forms.TextBox
    Friend WithEvents lblInitSetPtFSC As System.Windows.Forms.Label
    Friend WithEvents txtInitSetPtFSC As System.Windows.Forms.TextBox
    Friend WithEvents lblFpcModeFSC As System.Windows.Forms.Label
    Friend WithEvents txtFpcModeFSC As System.Windows.Forms.TextBox
    Friend WithEvents lblFFPCEnableFSC As System.Windows.Forms.Label
    Friend WithEvents txtFFPCEnableFSC As System.Windows.Forms.TextBox
    Friend WithEvents cmdAssignFSC As System.Windows.Forms.Button
    Friend WithEvents lblSchRateFSC As System.Windows.Forms.Label
    Friend WithEvents txtSchRateFSC As System.Windows.Forms.TextBox
    Friend WithEvents frmAssignRSC As System.Windows.Forms.GroupBox
    Friend WithEvents lblSchRateRSC As System.Windows.Forms.Label
    Friend WithEvents txtSchRateRSC As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The RFC transmit-pattern field is declared among the RSC fields, so use its suffix, not its
    ''' position, to tell which input it is.
    ''' </summary>
    Friend WithEvents lblTxPatternRFC As System.Windows.Forms.Label
    Friend WithEvents txtTxPatternRFC As System.Windows.Forms.TextBox
    Friend WithEvents lblCodingTypeFSC As System.Windows.Forms.Label
    Friend WithEvents txtCodingTypeFSC As System.Windows.Forms.TextBox
    Friend WithEvents lblTxPatternRSC As System.Windows.Forms.Label
    Friend WithEvents txtTxPatternRSC As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Coding type exists for both FSC and RSC as two separate inputs, in the same way as schedule
    ''' rate above.
    ''' </summary>
    Friend WithEvents lblCodingTypeRSC As System.Windows.Forms.Label
    Friend WithEvents txtCodingTypeRSC As System.Windows.Forms.TextBox
    Friend WithEvents cmdAssignRSC As System.Windows.Forms.Button
    Friend WithEvents comboRadioCFGRSC As System.Windows.Forms.ComboBox
    Friend WithEvents frmAssignFDCC As System.Windows.Forms.GroupBox
    Friend WithEvents comboRadioCFGFDCC As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This BypassLc field carries the FFC suffix even though it sits among the FDCC declarations,
    ''' and txtBypassLcFDCC further down is a separate input.
    ''' </summary>
    Friend WithEvents lblBypassLcFFC As System.Windows.Forms.Label
    Friend WithEvents txtBypassLcFFC As System.Windows.Forms.TextBox
    Friend WithEvents lblFrameOffsetFDCC As System.Windows.Forms.Label
    Friend WithEvents txtFrameOffsetFDCC As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The SOSec and SOPri fields carry no group suffix, so their names do not tie them to any one
    ''' assignment group.
    ''' </summary>
    Friend WithEvents lblSOSec As System.Windows.Forms.Label
    Friend WithEvents txtSOSec As System.Windows.Forms.TextBox
    Friend WithEvents lblSOPri As System.Windows.Forms.Label
    Friend WithEvents txtSOPri As System.Windows.Forms.TextBox
    Friend WithEvents lblBypassLcFDCC As System.Windows.Forms.Label
    ''' <summary>
    ''' Like every field here, this one is Nothing until a control is assigned to it. Any access
    ''' before that assignment throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents txtBypassLcFDCC As System.Windows.Forms.TextBox

End Class
