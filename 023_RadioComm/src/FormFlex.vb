' Runs a flex pass on a chosen flex file. The user either browses for the file or converts a test
' command script into one, and both routes set the shared FlexName. cmdFLEX turns three checkboxes
' into flags and the shared DisableResultsDisplay, then calls General.Flex. Any text left in
' txtFails after that call counts as failures and enables saving them. Closing the form clears
' FormFlexPtr.
Option Explicit On
Friend Class FormFlex
	Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The convert button has no Handles clause, so this AddHandler is its only subscription.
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

        General.Flex(IgnoreFails, LogFails)


        ' txtFails was cleared before the run, so empty text here means the run added no failures;
        ' otherwise the header is put above whatever the run wrote.
        If txtFails.Text = "" Then
            txtFails.Text = "Flexing Complete.  No failures found."
            cmdSavetoFile.Enabled = False
        Else
            txtFails.Text = "Flexing Failed.  Failures listed below." & vbCrLf & vbCrLf & txtFails.Text
            cmdSavetoFile.Enabled = True
        End If

        ' The reset turns the results display back on for later operations, whatever the checkbox
        ' said.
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
        ' This drops the shared reference so it no longer points at a closed form.
        FormFlexPtr = Nothing
    End Sub

    Private Sub cmdConverttcstohs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Writes the P2K lines ("P2K,Cmd,HexIn") of a test command script as a flex file beside it.
        Dim Fields() As String
        Dim OutLines As String = ""
        Try
            FormGeneralPtr.OpenFileDialog1.Filter = "Test Command Script Files (*.tcs)|*.tcs"
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.ShowDialog()
            ' FileName was cleared before the dialog, so an empty value here means the user
            ' cancelled.
            If FormGeneralPtr.OpenFileDialog1.FileName = "" Then Exit Sub
            For Each Line As String In IO.File.ReadAllLines(FormGeneralPtr.OpenFileDialog1.FileName)
                ' The two extra commas make sure Fields(1) and Fields(2) exist for short lines;
                ' "P2K,0A,FF" gives "0AFF", while a bare "P2K" gives an empty line.
                Fields = Split(Line & ",,", ",")
                If UCase(Trim(Fields(0))) = "P2K" Then OutLines = OutLines & Trim(Fields(1)) & Trim(Fields(2)) & vbCrLf
            Next
            ' The output keeps the script's folder and name with a .hs extension, overwrites any
            ' existing file and becomes the current flex file.
            FlexName = IO.Path.ChangeExtension(FormGeneralPtr.OpenFileDialog1.FileName, ".hs")
            IO.File.WriteAllText(FlexName, OutLines)
            txtFlex.Text = FlexName
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
