Partial Friend Class FormCDMA1X_LoadCAGC
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		' The base constructor runs first, and every control field stays Nothing until
		' InitializeComponent returns, so nothing may read a control before that call.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False when the call comes from the finalizer, and other managed objects
		' must not be touched then, so the component list is released only on an explicit Dispose.
		If Disposing Then
			' components stays Nothing when the designer added no component that needs a
			' container, so this check avoids a null reference when the form closes.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs on both paths, so the window handle and child controls are released
		' even when Disposing is False.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Controls are declared WithEvents so Handles clauses in the rest of this partial class can
	''' bind to them; removing WithEvents makes any Handles clause that names the field fail to
	''' compile.
	''' </summary>
	Public WithEvents cmdRestoreValues As System.Windows.Forms.Button
	Public WithEvents cmdSaveValues As System.Windows.Forms.Button
	Public WithEvents cmdLoadCAGC As System.Windows.Forms.Button
	Public WithEvents optLoadCustom As System.Windows.Forms.RadioButton
	Public WithEvents optLoadStraightLine As System.Windows.Forms.RadioButton
	Public WithEvents txtTxOffset As System.Windows.Forms.TextBox
	Public WithEvents txtRxOffset As System.Windows.Forms.TextBox
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp35 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp34 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp33 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp32 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp31 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp30 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp29 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp28 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp27 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp26 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp25 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp24 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp23 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp22 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp21 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp20 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp19 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp18 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp17 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp16 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp15 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp14 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp13 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp12 As System.Windows.Forms.Label
	Public WithEvents lblTxSlp11 As System.Windows.Forms.Label
#End Region
End Class
