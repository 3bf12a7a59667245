Partial Public Class FormCDMA1X_P2K4
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	''' <summary>
	''' Every control field stays Nothing until InitializeComponent has run. Code added to this
	''' constructor that uses a control must come after that call.
	''' </summary>
	Public Sub New()
		' The base Form must be constructed before InitializeComponent runs, because the
		' controls are added onto it.
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' When disposing is False the call comes from finalization, so other managed objects
		' may already be gone and must not be touched here.
		If disposing Then
			' components can be Nothing, so this check is needed before calling Dispose on it.
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		' The base call runs whether or not disposing is True, so the form and its child
		' controls are released on both paths. Keep it after the components cleanup and
		' outside both If blocks.
		MyBase.Dispose(disposing)
	End Sub

#End Region

End Class
