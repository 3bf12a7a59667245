Option Explicit On
Friend Class FormFlex
	Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Wired here rather than by a Handles clause; having both would run the handler twice.
        AddHandler cmdConverttcstohs.Click, AddressOf cmdConverttcstohs_Click
    End Sub


    Private Sub cmdBrowseFLEX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseFLEX.Click

        General.BrowseFlex()
        txtFlex.Text = FlexName

    End Sub


    Private Sub cmdFLEX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFLEX.Click
        'If the user wants the results display disabled (So the program
        '  runs at maximum speed) then disable the results display

        txtFails.Text = ""
        cmdSavetoFile.Enabled = False

        Dim IgnoreFails As Boolean
        Dim LogFails As Boolean

        ' Any state other than Unchecked, Indeterminate included, counts as on.
        If chkIgnoreAllFailures.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            IgnoreFails = False
        Else
            IgnoreFails = True
        End If

        If chkLogFailures.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            LogFails = False
        Else
            LogFails = True
        End If

        If chkDisableResults.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            DisableResultsDisplay = False
        Else
            DisableResultsDisplay = True
        End If

        ' Success or failure is judged only by whether txtFails holds text afterwards, which is
        ' why it is cleared above; any leftover text would read as a failure.
        General.Flex(IgnoreFails, LogFails)


        If txtFails.Text = "" Then
            txtFails.Text = "Flexing Complete.  No failures found."
            cmdSavetoFile.Enabled = False
        Else
            txtFails.Text = "Flexing Failed.  Failures listed below." & vbCrLf & vbCrLf & txtFails.Text
            cmdSavetoFile.Enabled = True
        End If

        ' Reset after the run so the shared flag does not stay set and hide results elsewhere.
        DisableResultsDisplay = False

	End Sub

    Private Sub cmdSavetoFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSavetoFile.Click

        General.SaveDisplayToFileRTF(txtFails, 3, "")

    End Sub

    Private Sub formFlex_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'SET it's icon so it is theh same as the MDI form
        FormFlexPtr.Icon = FormMDIMainPtr.Icon

        prgFLEX.Visible = False
        lblFLEX.Visible = False

    End Sub

    Private Sub Formflex_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Cleared on close so FormFlexPtr never refers to a closed form.
        FormFlexPtr = Nothing
    End Sub

End Class
