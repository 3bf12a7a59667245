' Declares the controls of a Windows Forms window as public WithEvents fields: a column of status
' labels, and a group box of numbered default-file items with value, start, end and status text
' boxes plus a read-and-save button. The class is Partial and holds only field declarations, so
' each field is Nothing until another part of the class assigns it a control. WithEvents lets
' Handles clauses anywhere in the class bind to whichever control is currently assigned to the
' field. Because the fields are Public, code outside the form can read or change every control
' directly.
Partial Class FormGSM_4
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    ''' <summary>
    ''' Status labels whose text and placement come from whatever code assigns and fills them.
    ''' Assigning a new Label to one of these WithEvents fields moves any Handles-bound event
    ''' handlers from the old label to the new one.
    ''' </summary>
    Public WithEvents lblInitComplete As System.Windows.Forms.Label
    Public WithEvents lblFrequencyHopping As System.Windows.Forms.Label
    Public WithEvents lblLongstatchannel As System.Windows.Forms.Label
    Public WithEvents lblSDBit As System.Windows.Forms.Label
    Public WithEvents lblBCBit As System.Windows.Forms.Label
    Public WithEvents lblIdleMode As System.Windows.Forms.Label
    Public WithEvents lblScanMode As System.Windows.Forms.Label
    Public WithEvents lblCampStatus As System.Windows.Forms.Label
    Public WithEvents lblIR3 As System.Windows.Forms.Label
    Public WithEvents lblIR2 As System.Windows.Forms.Label
    Public WithEvents lblIR1 As System.Windows.Forms.Label
    Public WithEvents lblIR0 As System.Windows.Forms.Label
    Public WithEvents lblTestMode As System.Windows.Forms.Label
    Public WithEvents lblCallStatus As System.Windows.Forms.Label
    Public WithEvents lblBT0 As System.Windows.Forms.Label
    Public WithEvents lblHeadset As System.Windows.Forms.Label
    Public WithEvents lblTBFStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Container for the default-file item boxes. Which controls sit inside it is set when controls
    ''' are added to it, not by this declaration.
    ''' </summary>
    Public WithEvents GroupBoxDefaultFileCreator As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The order of these field declarations has no effect on layout or tab order, so the mixed
    ''' numbering below does not matter at run time.
    ''' </summary>
    Public WithEvents TextBoxDefaultFileItem1End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem1Start As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Click handler for this button can only attach through a Handles clause that names this
    ''' field, because the field is declared WithEvents.
    ''' </summary>
    Public WithEvents ButtonDefaultFileReadandSave As System.Windows.Forms.Button
    Public WithEvents TextBoxDefaultFileItem6End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem6Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem5End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem5Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem4End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem4Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem3End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem3Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem2End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem2Start As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Value boxes for items 1 to 6. Each one is tied to its Start, End and Status boxes only by
    ''' the shared number in its name, since no array or collection groups them.
    ''' </summary>
    Public WithEvents TextBoxDefaultFileItem1 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem2 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem3 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem4 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem5 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Status boxes for items 6 down to 1, declared in reverse order.
    ''' </summary>
    Public WithEvents TextBoxDefaultFileItem6Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem5Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem4Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem3Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem2Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem1Status As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Status boxes for items 12 down to 7, the second half of the numbered set.
    ''' </summary>
    Public WithEvents TextBoxDefaultFileItem12Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem11Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem10Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem9Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem8Status As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem7Status As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Value boxes for items 12 down to 7. They pair with the status boxes above by number only.
    ''' </summary>
    Public WithEvents TextBoxDefaultFileItem12 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem11 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem10 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem9 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem8 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Start and End pairs for items 12 down to 8. A pair is matched to its item only through the
    ''' number in the field name.
    ''' </summary>
    Public WithEvents TextBoxDefaultFileItem12End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem12Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem11End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem11Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem10End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem10Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem9End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem9Start As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem8End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem8Start As System.Windows.Forms.TextBox
#End Region

End Class
