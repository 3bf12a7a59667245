' Edits and sends a CDMA 1X CAGC table made of 36 Tx slopes with a Tx offset and 16 Rx slopes with
' an Rx offset, each held in its own text box. On load, the form records the boxes' starting text
' as the straight-line table. The two radio buttons switch between that locked table and an
' editable custom one, whose values are stored per box name through SaveSetting and GetSetting.
' Every handler reaches the boxes through the single index layout built by CAGCBoxes, and the load
' button packs them into one hex string for CommQC.
Partial Friend Class FormCDMA1X_LoadCAGC
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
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

	''' <summary>
	''' The slope and offset boxes by name: TxSlp0..35, TxOffset, RxSlp0..15, RxOffset.
	''' </summary>
	Private Function CAGCBoxes() As System.Windows.Forms.TextBox()
		' The layout is fixed: indices 0-35 are the Tx slopes, 36 the Tx offset, 37-52 the Rx
		' slopes and 53 the Rx offset; the load and option handlers index by these positions.
		Dim Boxes(53) As System.Windows.Forms.TextBox
		Dim i As Integer
		For i = 0 To 35
			' Find with True also searches nested containers; if a named box is absent, indexing
			' the empty result throws, and the caller's Try passes that to ErrorHandler.
			Boxes(i) = Me.Controls.Find("txtTxSlp" & i, True)(0)
		Next i
		Boxes(36) = txtTxOffset
		For i = 0 To 15
			Boxes(37 + i) = Me.Controls.Find("txtRxSlp" & i, True)(0)
		Next i
		Boxes(53) = txtRxOffset
		Return Boxes
	End Function
	
	Private Sub FormCDMA1X_LoadCAGC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			' The snapshot is taken before any custom values are restored, so it keeps the form's
			' starting text as the straight-line table.
			StraightLineValues = New String(53) {}
			Dim i As Integer
			For i = 0 To 53
				StraightLineValues(i) = CAGCBoxes()(i).Text
			Next i
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private StraightLineValues() As String
	
	Private Sub FormCDMA1X_LoadCAGC_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		' Drops the shared reference to this instance once the form has closed.
		FormCDMA1X_LoadCAGCPtr = Nothing
	End Sub
	
	''' <summary>
	''' Straight line shows the fixed table the form opens with, locked; Custom unlocks the boxes,
	''' fills them with the values last saved and shows Save/Restore.
	''' </summary>
	Private Sub optLoadStraightLine_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optLoadStraightLine.CheckedChanged, optLoadCustom.CheckedChanged
		Try
			' CheckedChanged fires for the button losing its check as well as the one gaining it,
			' so only the newly checked button acts. The Nothing test skips any event raised
			' before Load has built the snapshot.
			If Not eventSender.Checked Or StraightLineValues Is Nothing Then Exit Sub
			Dim Custom As Boolean = eventSender Is optLoadCustom
			Dim Boxes() As System.Windows.Forms.TextBox = CAGCBoxes()
			Dim i As Integer
			For i = 0 To 53
				Boxes(i).Enabled = Custom
				' In custom mode the texts are left alone here because the restore call below
				' replaces them.
				If Not Custom Then Boxes(i).Text = StraightLineValues(i)
			Next i
			cmdSaveValues.Visible = Custom
			cmdRestoreValues.Visible = Custom
			' Restore uses each box's current text as the default, so a box with no saved key
			' keeps its straight-line value.
			If Custom Then cmdRestoreValues_Click(cmdRestoreValues, New System.EventArgs())
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdSaveValues_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveValues.Click
		Try
			For Each Box As System.Windows.Forms.TextBox In CAGCBoxes()
				' Each box is stored under its own name, so a restore matches values by name
				' rather than by array position.
				SaveSetting("RadioComm", "LoadCAGC", Box.Name, Box.Text)
			Next
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdRestoreValues_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRestoreValues.Click
		Try
			For Each Box As System.Windows.Forms.TextBox In CAGCBoxes()
				Box.Text = GetSetting("RadioComm", "LoadCAGC", Box.Name, Box.Text)
			Next
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	''' <summary>
	''' Sends the Tx table (offset, two bytes low first, then the 36 slopes, a byte each) and the
	''' Rx table (offset, then the 16 slopes).
	''' </summary>
	Private Sub cmdLoadCAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLoadCAGC.Click
		Try
			Dim Boxes() As System.Windows.Forms.TextBox = CAGCBoxes()
			Dim i As Integer
			' Val reads only a leading number, and text without one gives 0. Per the summary, an
			' offset of 300 (0x012C) is sent as 2C then 01.
			HexIn = ByteSwap(Dec2Hex(Val(txtTxOffset.Text), 2))
			For i = 0 To 35
				HexIn = HexIn & Dec2Hex(Val(Boxes(i).Text), 1)
			Next i
			HexIn = HexIn & ByteSwap(Dec2Hex(Val(txtRxOffset.Text), 2))
			' The loop starts at 37 to skip the Tx offset, which is already written, and stops at
			' 52 because the Rx offset was added just above. The payload is 2 + 36 + 2 + 16 = 56
			' bytes.
			For i = 37 To 52
				HexIn = HexIn & Dec2Hex(Val(Boxes(i).Text), 1)
			Next i
			' The whole table goes out in a single call under the command name PhoneT_LoadCAGC.
			Call CommQC("PhoneT_LoadCAGC", AnsQC, HexIn, "", True)
		Catch ex As Exception
			Call ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	

End Class
