' The GSM tab strip; it shows the family's pages the way Form3GSM_Tab does.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class FormGSM_Tab
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabMain As System.Windows.Forms.TabControl

    Private Sub InitializeComponent()
        Me.TabMain = New System.Windows.Forms.TabControl
        For Each Caption As String In New String() {"GSM 1", "GSM 2", "GSM 3", "GSM 4", "CIT", "Tests", "Updates"}
            Me.TabMain.TabPages.Add(Caption)
        Next
        Me.TabMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabMain.Location = New System.Drawing.Point(0, 0)
        Me.TabMain.Name = "TabMain"
        Me.TabMain.Size = New System.Drawing.Size(920, 564)
        Me.ClientSize = New System.Drawing.Size(920, 569)
        Me.Controls.Add(Me.TabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 145)
        Me.Name = "FormGSM_Tab"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    End Sub

    Public Sub TabMain_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles TabMain.SelectedIndexChanged
        Dim Page As System.Windows.Forms.Form = Nothing
        Dim Other As System.Windows.Forms.Form
        Try
            For Each Other In New System.Windows.Forms.Form() {FormGSM_1Ptr, FormGSM_2Ptr, FormGSM_3Ptr, FormGSM_4Ptr, FormGSM_CITPtr, FormGSM_TestsPtr, FormRCUpdatesPtr}
                Other.Hide()
            Next
            Select Case sender.SelectedTab.Text
                Case "GSM 1"
                    Page = FormGSM_1Ptr
                    MasterMode = "P2K"
                Case "GSM 2"
                    Page = FormGSM_2Ptr
                    MasterMode = "P2K"
                Case "GSM 3"
                    Page = FormGSM_3Ptr
                    MasterMode = "P2K"
                Case "GSM 4"
                    Page = FormGSM_4Ptr
                    MasterMode = "P2K"
                Case "CIT"
                    Page = FormGSM_CITPtr
                    MasterMode = "P2K"
                Case "Tests"
                    Page = FormGSM_TestsPtr
                    MasterMode = "P2K"
                Case "Updates"
                    Page = FormRCUpdatesPtr
                    MasterMode = "P2K"
            End Select
            Page.Top = Me.Top + 28
            Page.Left = Me.Left + 3
            Page.Show()
            UpdateCommModePostTabChange()
            TabMain.Focus()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
