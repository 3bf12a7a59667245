' Declares the captions and text boxes for a grid of numbered transmit and receive slope entries,
' plus a caption for each offset, as fields of a partial form class. Each field is Public and
' WithEvents, so code anywhere in the program can reach the controls, and a Handles clause in any
' part of this class can bind to their events. The fields are Nothing until something assigns them
' a control, and assigning a new control moves any Handles-bound handlers to it. With Option
' Strict Off, code in this file can convert text box strings to numbers implicitly and use late
' binding.
Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA1X_LoadCAGC
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Eleven transmit slope captions, numbered 10 down to 0. A caption and a text box are linked
	''' only by the number in their field names, because no code here pairs them.
	''' </summary>
	Public WithEvents lblTxSlp10 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp9 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp8 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp7 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp6 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp5 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp4 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp3 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp2 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp1 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp0 As System.Windows.Forms.Label
	''' <summary>
	''' Caption for the transmit offset, declared apart from the numbered slope captions.
	''' </summary>
	Public WithEvents lblTxOffset As System.Windows.Forms.Label
	''' <summary>
	''' Sixteen receive slope captions, numbered 15 down to 0. Each matches by number one of the
	''' sixteen receive text boxes below.
	''' </summary>
	Public WithEvents lblRxSlp15 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp14 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp13 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp12 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp11 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp10 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp9 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp8 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp7 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp6 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp5 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp4 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp3 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp2 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp1 As System.Windows.Forms.Label
	Public WithEvents lblRxSlp0 As System.Windows.Forms.Label
	''' <summary>
	''' Caption for the receive offset, declared apart from the numbered receive captions.
	''' </summary>
	Public WithEvents lblRxOffset As System.Windows.Forms.Label
	''' <summary>
	''' Sixteen receive slope entry boxes, numbered 0 to 15. Code that builds these names from an
	''' index must stay within that range, or it will name a field that does not exist.
	''' </summary>
	Public WithEvents txtRxSlp15 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp14 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp13 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp12 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp11 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp10 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp9 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp8 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp7 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp6 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp5 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp4 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp3 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp2 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp1 As System.Windows.Forms.TextBox
	Public WithEvents txtRxSlp0 As System.Windows.Forms.TextBox
	''' <summary>
	''' Thirty-six transmit slope entry boxes, numbered 35 down to 0. There are more boxes than the
	''' eleven transmit captions, so only boxes 0 to 10 share a number with a caption. For example,
	''' txtTxSlp10 pairs with lblTxSlp10, but no caption carries the number of txtTxSlp11.
	''' </summary>
	Public WithEvents txtTxSlp35 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp34 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp33 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp32 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp31 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp30 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp29 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp28 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp27 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp26 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp25 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp24 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp23 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp22 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp21 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp20 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp19 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp18 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp17 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp16 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp15 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp14 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp13 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp12 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp11 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp10 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp9 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp8 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp7 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp6 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp5 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp4 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp3 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp2 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp1 As System.Windows.Forms.TextBox
	Public WithEvents txtTxSlp0 As System.Windows.Forms.TextBox
#End Region 
End Class
