' The 3G (all others) tab strip; it shows the family's pages the way Form3G_6246_Tab does.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class Form3G_Tab
    Inherits System.Windows.Forms.Form

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    Friend WithEvents TabMain As System.Windows.Forms.TabControl

    Private Sub InitializeComponent()
        Me.TabMain = New System.Windows.Forms.TabControl
        For Each Caption As String In New String() {"FTM Common 1", "FTM GSM", "FTM Audio", "FTM 10", "FTM GSM BER", "FTM WCDMA", "FTM WCDMA BER", "FTM Polar", "FTM BT", "FTM AGPS", "3G 1", "3G 2", "3G 3", "3G 4", "3G 5", "3G 6", "Diag GSM", "Diag Memory", "Updates"}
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
        Me.Name = "Form3G_Tab"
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
            For Each Other In New System.Windows.Forms.Form() {FormCDMA1X_FTM2Ptr, FormCDMA1X_FTM3Ptr, FormCDMA1X_FTM4Ptr, FormCDMA1X_FTM10Ptr, FormCDMA1X_FTM11Ptr, FormCDMA1X_FTM12Ptr, FormCDMA1X_FTM13Ptr, FormCDMA1X_FTM14Ptr, FormCDMA1X_FTM16Ptr, FormCDMA1X_FTM17Ptr, Form3G_1Ptr, Form3G_2Ptr, Form3G_3Ptr, Form3G_4Ptr, Form3G_5Ptr, Form3G_6Ptr, FormCDMA1X_Diag2Ptr, FormCDMA1X_Diag3Ptr, FormRCUpdatesPtr}
                Other.Hide()
            Next
            Select Case sender.SelectedTab.Text
                Case "FTM Common 1"
                    Page = FormCDMA1X_FTM2Ptr
                    MasterMode = "QC"
                    If NV_Selections_Loaded = False Then LoadNVDropDowns()
                Case "FTM GSM"
                    Page = FormCDMA1X_FTM3Ptr
                    MasterMode = "QC"
                Case "FTM Audio"
                    Page = FormCDMA1X_FTM4Ptr
                    MasterMode = "QC"
                Case "FTM 10"
                    Page = FormCDMA1X_FTM10Ptr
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
                Case "FTM Polar"
                    Page = FormCDMA1X_FTM14Ptr
                    MasterMode = "QC"
                Case "FTM BT"
                    Page = FormCDMA1X_FTM16Ptr
                    MasterMode = "QC"
                Case "FTM AGPS"
                    Page = FormCDMA1X_FTM17Ptr
                    MasterMode = "QC"
                Case "3G 1"
                    Page = Form3G_1Ptr
                    MasterMode = "P2K"
                Case "3G 2"
                    Page = Form3G_2Ptr
                    MasterMode = "P2K"
                Case "3G 3"
                    Page = Form3G_3Ptr
                    MasterMode = "P2K"
                Case "3G 4"
                    Page = Form3G_4Ptr
                    MasterMode = "P2K"
                Case "3G 5"
                    Page = Form3G_5Ptr
                    MasterMode = "P2K"
                Case "3G 6"
                    Page = Form3G_6Ptr
                    MasterMode = "P2K"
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
                Case "Updates"
                    Page = FormRCUpdatesPtr
                    MasterMode = "QC"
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
