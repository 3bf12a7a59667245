' The Common (all others, Keystone) tab strip; it shows the family's pages the way
' FormCommon_6x00_Tab does, with the NAM and ETS pages.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class FormCommon_Tab
    Inherits System.Windows.Forms.Form

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    Friend WithEvents TabMain As System.Windows.Forms.TabControl

    Private Sub InitializeComponent()
        Me.TabMain = New System.Windows.Forms.TabControl
        For Each Caption As String In New String() {"FTM CDMA", "FTM Common 1", "FTM Common 2", "FTM Common 3", "FTM GSM 1", "FTM GSM 2", "FTM GSM BER", "FTM WCDMA", "FTM WCDMA BER", "FTM 10", "FTM Audio", "FTM SER", "FTM EVDO", "FTM WLAN", "FTM Intelli", "FTM MediaFlo", "FTM MediaFlo NS", "FTM BT", "FTM Polar", "FTM AGPS", "Tests (FTM)", "P2K 1", "P2K 2", "P2K 3", "P2K 4", "P2K 5", "P2K 6", "NAM 1", "ETS 1", "Diag CDMA", "Diag GSM", "Diag Memory", "Diag MediaFlo", "Updates"}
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
        Me.Name = "FormCommon_Tab"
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
            For Each Other In New System.Windows.Forms.Form() {FormCDMA1X_FTM1Ptr, FormCDMA1X_FTM2Ptr, FormCDMA1X_FTM18Ptr, FormCDMA1X_FTM19Ptr, FormCDMA1X_FTM3Ptr, FormCDMA1X_FTM21Ptr, FormCDMA1X_FTM11Ptr, FormCDMA1X_FTM12Ptr, FormCDMA1X_FTM13Ptr, FormCDMA1X_FTM10Ptr, FormCDMA1X_FTM4Ptr, FormCDMA1X_FTM5Ptr, FormCDMA1X_FTM6Ptr, FormCDMA1X_FTM7Ptr, FormCDMA1X_FTM8Ptr, FormCDMA1X_FTM9Ptr, FormCDMA1X_FTM15Ptr, FormCDMA1X_FTM16Ptr, FormCDMA1X_FTM14Ptr, FormCDMA1X_FTM17Ptr, FormCDMA1X_FTM_Tests1Ptr, FormCommon_P2K_1Ptr, FormCommon_P2K_2Ptr, FormCommon_P2K_3Ptr, FormCommon_P2K_4Ptr, FormCommon_P2K_5Ptr, FormCommon_P2K_6Ptr, FormCommon_NAM_1Ptr, FormCommon_ETS_1Ptr, FormCDMA1X_Diag1Ptr, FormCDMA1X_Diag2Ptr, FormCDMA1X_Diag3Ptr, FormCDMA1X_Diag4Ptr, FormRCUpdatesPtr}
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
                Case "FTM Common 2"
                    Page = FormCDMA1X_FTM18Ptr
                    MasterMode = "QC"
                Case "FTM Common 3"
                    Page = FormCDMA1X_FTM19Ptr
                    MasterMode = "QC"
                Case "FTM GSM 1"
                    Page = FormCDMA1X_FTM3Ptr
                    MasterMode = "QC"
                Case "FTM GSM 2"
                    Page = FormCDMA1X_FTM21Ptr
                    MasterMode = "QC"
                Case "FTM GSM BER"
                    Page = FormCDMA1X_FTM11Ptr
                    MasterMode = "QC"
                Case "FTM WCDMA"
                    Page = FormCDMA1X_FTM12Ptr
                    MasterMode = "QC"
                Case "FTM WCDMA BER"
                    Page = FormCDMA1X_FTM13Ptr
                    MasterMode = "QC"
                Case "FTM 10"
                    Page = FormCDMA1X_FTM10Ptr
                    MasterMode = "QC"
                Case "FTM Audio"
                    Page = FormCDMA1X_FTM4Ptr
                    MasterMode = "QC"
                Case "FTM SER"
                    Page = FormCDMA1X_FTM5Ptr
                    MasterMode = "QC"
                Case "FTM EVDO"
                    Page = FormCDMA1X_FTM6Ptr
                    MasterMode = "QC"
                Case "FTM WLAN"
                    Page = FormCDMA1X_FTM7Ptr
                    MasterMode = "QC"
                Case "FTM Intelli"
                    Page = FormCDMA1X_FTM8Ptr
                    MasterMode = "QC"
                Case "FTM MediaFlo"
                    Page = FormCDMA1X_FTM9Ptr
                    MasterMode = "QC"
                Case "FTM MediaFlo NS"
                    Page = FormCDMA1X_FTM15Ptr
                    MasterMode = "QC"
                Case "FTM BT"
                    Page = FormCDMA1X_FTM16Ptr
                    MasterMode = "QC"
                Case "FTM Polar"
                    Page = FormCDMA1X_FTM14Ptr
                    MasterMode = "QC"
                Case "FTM AGPS"
                    Page = FormCDMA1X_FTM17Ptr
                    MasterMode = "QC"
                Case "Tests (FTM)"
                    Page = FormCDMA1X_FTM_Tests1Ptr
                    MasterMode = "QC"
                Case "P2K 1"
                    Page = FormCommon_P2K_1Ptr
                    MasterMode = "P2K"
                Case "P2K 2"
                    Page = FormCommon_P2K_2Ptr
                    MasterMode = "P2K"
                Case "P2K 3"
                    Page = FormCommon_P2K_3Ptr
                    MasterMode = "P2K"
                Case "P2K 4"
                    Page = FormCommon_P2K_4Ptr
                    MasterMode = "P2K"
                Case "P2K 5"
                    Page = FormCommon_P2K_5Ptr
                    MasterMode = "P2K"
                Case "P2K 6"
                    Page = FormCommon_P2K_6Ptr
                    MasterMode = "P2K"
                Case "NAM 1"
                    Page = FormCommon_NAM_1Ptr
                    MasterMode = "P2K"
                Case "ETS 1"
                    Page = FormCommon_ETS_1Ptr
                    MasterMode = "P2K"
                Case "Diag CDMA"
                    Page = FormCDMA1X_Diag1Ptr
                    MasterMode = "QC"
                Case "Diag GSM"
                    Page = FormCDMA1X_Diag2Ptr
                    MasterMode = "QC"
                Case "Diag Memory"
                    Page = FormCDMA1X_Diag3Ptr
                    MasterMode = "QC"
                    For i = 1 To 20
                        CallByName(FormCDMA1X_Diag3Ptr, "txtAddress" & i, CallType.Get).Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS" & i, "")
                    Next i
                    MemoryAddressesLoaded = True
                Case "Diag MediaFlo"
                    Page = FormCDMA1X_Diag4Ptr
                    MasterMode = "QC"
                Case "Updates"
                    Page = FormRCUpdatesPtr
                    MasterMode = "QC"
            End Select
            Page.Top = Me.Top + 28
            Page.Left = Me.Left + 3
            Page.Show()
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            If FormCDMA1X_FTM6Ptr.Timer1.Enabled = True Then FormCDMA1X_FTM6Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            UpdateCommModePostTabChange()
            TabMain.Focus()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
