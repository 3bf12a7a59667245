' The CDMA1X MSM 6300 tab strip; it shows the family's pages the way FormCDMA1X_6100_Tab does.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class FormCDMA1X_6300_Tab
    Inherits System.Windows.Forms.Form

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    Friend WithEvents TabMain As System.Windows.Forms.TabControl

    Private Sub InitializeComponent()
        Me.TabMain = New System.Windows.Forms.TabControl
        For Each Caption As String In New String() {"FTM CDMA", "FTM Common 1", "FTM Audio", "FTM SER", "FTM BT", "Tests (FTM)", "P2K 1", "P2K 2", "P2K 3", "Tests (P2K)", "Diag CDMA", "Diag Memory", "Updates"}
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
        Me.Name = "FormCDMA1X_6300_Tab"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    End Sub

    Public Sub TabMain_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles TabMain.SelectedIndexChanged
        Dim Page As System.Windows.Forms.Form = Nothing
        Dim Other As System.Windows.Forms.Form
        Dim i As Integer
        Try
            'keep the Diag Memory addresses
            If MemoryAddressesLoaded Then
            For i = 1 To 20
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS" & i, CallByName(FormCDMA1X_Diag3Ptr, "txtAddress" & i, CallType.Get).Text)
            Next i
            End If
            For Each Other In New System.Windows.Forms.Form() {FormCDMA1X_FTM1Ptr, FormCDMA1X_FTM2Ptr, FormCDMA1X_FTM4Ptr, FormCDMA1X_FTM5Ptr, FormCDMA1X_FTM16Ptr, FormCDMA1X_FTM_Tests1Ptr, FormCDMA1X_P2K1Ptr, FormCDMA1X_P2K2Ptr, FormCDMA1X_P2K3Ptr, FormCDMA1X_P2K_Tests1Ptr, FormCDMA1X_Diag1Ptr, FormCDMA1X_Diag3Ptr, FormRCUpdatesPtr}
                Other.Hide()
            Next
            Select Case sender.SelectedTab.Text
                Case "FTM CDMA"
                    Page = FormCDMA1X_FTM1Ptr
                    MasterMode = "QC"
                Case "FTM Common 1"
                    Page = FormCDMA1X_FTM2Ptr
                    MasterMode = "QC"
                    If NV_Selections_Loaded = False Then LoadNVDropDowns()
                Case "FTM Audio"
                    Page = FormCDMA1X_FTM4Ptr
                    MasterMode = "QC"
                Case "FTM SER"
                    Page = FormCDMA1X_FTM5Ptr
                    MasterMode = "QC"
                Case "FTM BT"
                    Page = FormCDMA1X_FTM16Ptr
                    MasterMode = "QC"
                Case "Tests (FTM)"
                    Page = FormCDMA1X_FTM_Tests1Ptr
                    MasterMode = "QC"
                Case "P2K 1"
                    Page = FormCDMA1X_P2K1Ptr
                    MasterMode = "P2K"
                Case "P2K 2"
                    Page = FormCDMA1X_P2K2Ptr
                    MasterMode = "P2K"
                Case "P2K 3"
                    Page = FormCDMA1X_P2K3Ptr
                    MasterMode = "P2K"
                Case "Tests (P2K)"
                    Page = FormCDMA1X_P2K_Tests1Ptr
                    MasterMode = "P2K"
                Case "Diag CDMA"
                    Page = FormCDMA1X_Diag1Ptr
                    MasterMode = "QC"
                Case "Diag Memory"
                    Page = FormCDMA1X_Diag3Ptr
                    MasterMode = "QC"
                    For i = 1 To 20
                        CallByName(FormCDMA1X_Diag3Ptr, "txtAddress" & i, CallType.Get).Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS" & i, "")
                    Next i
                    MemoryAddressesLoaded = True
                Case "Updates"
                    Page = FormRCUpdatesPtr
                    MasterMode = "QC"
            End Select
            Page.Top = Me.Top + 28
            Page.Left = Me.Left + 3
            Page.Show()
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            UpdateCommModePostTabChange()
            TabMain.Focus()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
