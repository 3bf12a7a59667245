' Declares the form's labels as public WithEvents fields, so code outside the form can reach each
' label and handlers can bind to its events through Handles clauses.
Imports VB = Microsoft.VisualBasic
Partial Public Class Form3GSM_GSM_4
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Each field stays Nothing until a label is assigned to it.
	''' </summary>
	Public WithEvents LabelLONG_STATIR2 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATIR1 As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATIR0 As System.Windows.Forms.Label
	Public WithEvents LabelLONG_STATTestMode As System.Windows.Forms.Label
	Public WithEvents LabelLONG_STATCallStatus As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATBT0 As System.Windows.Forms.Label
	Public WithEvents LabelLONG_STATHeadset As System.Windows.Forms.Label
    Public WithEvents LabelLONG_STATTBFStatus As System.Windows.Forms.Label

#End Region 
End Class
