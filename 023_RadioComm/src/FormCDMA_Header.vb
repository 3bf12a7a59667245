' A form whose buttons send commands to a connected phone through CommP2K, then show the replies
' in text boxes or mark the confirmed state by turning a button green. Handlers pass data through
' the shared variables HexIn, HexOut and AnsP2K, so each handler reads HexOut right after its own
' CommP2K call. CDMA_Cpmode is set when cmdGetCPMODE_Click reads a mode of 0, 1 or 2, and
' cmdSetChannel_Click uses it to choose the band for its frequency display. The three mode-button
' groups (CP mode, suspend/normal/data, UPID) each keep one green button for the last state read
' or set.
Partial Friend Class FormCDMA_Header
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' cmdSetUpid_Click has no Handles clause, so this line is its only wiring; adding Handles
        ' as well would make each click write twice.
        AddHandler cmdSetUpid.Click, AddressOf cmdSetUpid_Click
    End Sub

    Private Sub cmdClearStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearStatus.Click
        'Clear the status window
        General.PrintStatus("CLEAR", 0)
    End Sub
    Public Sub cmdCpmodeAmps_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCpmodeAmps.Click
        General.CDMA_CPModeAMPS()
    End Sub
    Public Sub cmdCpmodeCDMA1900_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCpmodeCDMA1900.Click
        General.CDMA_CPMode1900()
    End Sub
    Public Sub cmdCpmodeCDMA800_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCpmodeCDMA800.Click
        General.CDMA_CPMode800()
    End Sub


    Private Sub cmdDataMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDataMode.Click
        Dim Ans As Integer
        'Expected answer
        Ans = TCStatusP2K.TCSuccess_DataP2K
        ' A data-mode request counts as successful only when the status code matches:
        ' TCSuccess_DataP2K normally, or TCSuccess_NoDataP2K when CmdFormat is "P2K05".
        If CmdFormat = "P2K05" Then Ans = TCStatusP2K.TCSuccess_NoDataP2K
        HexIn = "41542B4D4F44453D310D0A"
        CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut, True)
        ' Success depends only on the status code; HexOut is not examined. On failure all three
        ' buttons go back to the original colour, so none shows green.
        If AnsP2K = Ans Then
            'data mode on
            cmdDataMode.BackColor = ButtonColorGreen
            cmdSuspend.BackColor = ButtonColorOrig
            cmdNormalMode.BackColor = ButtonColorOrig
        Else
            cmdDataMode.BackColor = ButtonColorOrig
            cmdSuspend.BackColor = ButtonColorOrig
            cmdNormalMode.BackColor = ButtonColorOrig
        End If
    End Sub

    Private Sub cmdESN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdESN.Click
        CommP2K("RDELEM", AnsP2K, "0079000100000004", HexOut, True)
        ' A 10-character reply has its first byte (two hex characters) dropped, so "0A1B2C3D4E"
        ' becomes "1B2C3D4E". A reply of any other length is shown unchanged.
        If Len(HexOut) = 10 Then HexOut = Mid(HexOut, 3, 8)
        txtESN.Text = HexOut
    End Sub
    Private Sub cmdGetCPMODE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetCPMODE.Click
        Dim CP_Mode As Integer
        'Get the current mode
        CP_Mode = -1
        CommP2K("CP_MODE", AnsP2K, "80", HexOut, True)
        ' Val with an "&H" prefix parses the reply as hex, so "02" gives 2. An empty reply leaves
        ' -1, and -1 or any value above 2 matches no case, so CDMA_Cpmode and the button colours
        ' stay as they were.
        If Not (HexOut = "") Then CP_Mode = CInt(Val("&H" & HexOut))
        Select Case CP_Mode
            Case 0
                'AMPS mode
                CDMA_Cpmode = 0
                cmdCpmodeAmps.BackColor = ButtonColorGreen
                cmdCpmodeCDMA800.BackColor = ButtonColorOrig
                cmdCpmodeCDMA1900.BackColor = ButtonColorOrig
            Case 1
                'CDMA 800 mode
                CDMA_Cpmode = 1
                cmdCpmodeAmps.BackColor = ButtonColorOrig
                cmdCpmodeCDMA800.BackColor = ButtonColorGreen
                cmdCpmodeCDMA1900.BackColor = ButtonColorOrig
            Case 2
                'CDMA 1900 mode
                CDMA_Cpmode = 2
                cmdCpmodeAmps.BackColor = ButtonColorOrig
                cmdCpmodeCDMA800.BackColor = ButtonColorOrig
                cmdCpmodeCDMA1900.BackColor = ButtonColorGreen
        End Select
    End Sub
    Private Sub cmdGetFLEXVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetFLEXVersion.Click
        CommP2K("RDELEM", AnsP2K, "017F000100000028", HexOut, True)
        ' The first byte of the reply is removed before the ASCII conversion; a reply of two
        ' characters or fewer is kept whole.
        If Len(HexOut) > 2 Then HexOut = Mid(HexOut, 3, Len(HexOut) - 2)
        txtFLEXVersion.Text = ""
        If Not (HexOut = "") Then
            txtFLEXVersion.Text = Hex2Ascii(HexOut, False)
        End If
    End Sub
    Private Sub cmdGetMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetMode.Click
        Dim SuspendStatus As Integer
        'Get the current mode
        SuspendStatus = -1
        CommP2K("SUSPEND", AnsP2K, "80", HexOut, True)
        ' After parsing, 0 means suspended and 1 means normal. Empty or other values fall through
        ' the Select and leave all three buttons unchanged.
        If Not (HexOut = "") Then SuspendStatus = CInt(Val("&H" & HexOut))
        Select Case SuspendStatus
            Case 0
                'SUSPEND ON
                cmdDataMode.BackColor = ButtonColorOrig
                cmdSuspend.BackColor = ButtonColorGreen
                cmdNormalMode.BackColor = ButtonColorOrig
            Case 1
                'SUSPEND OFF
                cmdDataMode.BackColor = ButtonColorOrig
                cmdSuspend.BackColor = ButtonColorOrig
                cmdNormalMode.BackColor = ButtonColorGreen
        End Select
    End Sub
    Private Sub cmdGetUpid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetUpid.Click
        Dim Data50 As String
        Dim Data59 As String
        'Get UPID Data from 0x59 and 0x5A data items
        CommP2K("PHASE", AnsP2K, "005940", Data59, True)
        CommP2K("PHASE", AnsP2K, "005A40", Data50, True)
        'put data in text box
        txtUpidData.Text = Trim(Mid(Data50, 3, 2) & Mid(Data59, 3, 2))
    End Sub
    Private Sub cmdSetUpid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim UpidData As String
        'Write UPID Data to 0x5A (first byte) and 0x59 (second byte) data items
        UpidData = Trim(txtUpidData.Text)
        ' Pads the entry with leading zeros to four hex characters, so "7" becomes "0007".
        UpidData = New String("0"c, 4 - Len(UpidData)) & UpidData
        ' The first two characters go to item 0x5A and the last two to 0x59; "0007" writes "00"
        ' and "07".
        CommP2K("PHASE", AnsP2K, "005A00" & Mid(UpidData, 1, 2), "", True)
        CommP2K("PHASE", AnsP2K, "005900" & Mid(UpidData, 3, 2), "", True)
    End Sub
    Private Sub cmdGetVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetVersion.Click
        txtVersion.Text = ""
        CommP2K("VERSION", AnsP2K, "FFFF", HexOut, True)
        If Not (HexOut = "") Then txtVersion.Text = Hex2Ascii(HexOut, False)
    End Sub
    Private Sub cmdNormalMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNormalMode.Click
        'unsuspend from AT+SUSPEND command
        CommP2K("SUSPEND", AnsP2K, "01", "", True)
        cmdDataMode.BackColor = ButtonColorOrig
        cmdSuspend.BackColor = ButtonColorOrig
        cmdNormalMode.BackColor = ButtonColorGreen
    End Sub
    Private Sub cmdRESTART_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRestart.Click
        CommP2K("RESTART", AnsP2K, "", "", True)
        'wait for the phone to restart
        Wait_Monitor(6)
    End Sub
    Private Sub cmdSaveHistory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveHistory.Click
        'save history
        SaveDisplayToFileRTF(FormCDMA_HeaderPtr.txtStatus, 3, "")
    End Sub
    Private Sub cmdSetChannel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetChannel.Click
        Dim Channel As Short
        Dim Txfreq1900, Rxfreq1900 As Single
        'load synth
        Channel = CShort(Val(txtLoadSyn.Text))
        HexIn = Hex(Channel)
        'put in 4 length
        HexIn = New String("0"c, 4 - Len(HexIn)) & HexIn
        'add tuning value of 00 (unused)
        HexIn = HexIn & "00"
        CommP2K("LOAD_SYN", AnsP2K, HexIn, "", True)
        'calculate frequencies
        Rxfreq1900 = 0 : Txfreq1900 = 0
        ' Modes 0 and 1 both use the 800 band table. Any other value, such as a CDMA_Cpmode that
        ' was never set by a mode read, displays -1 for both frequencies.
        Select Case CDMA_Cpmode
            Case 0, 1
                'CDMA800
                CDMAChan2Freq("800", Channel, Rxfreq1900, Txfreq1900, 1)
            Case 2
                'CDMA1900
                CDMAChan2Freq("1900", Channel, Rxfreq1900, Txfreq1900, 1)
            Case Else
                'error
                Rxfreq1900 = -1 : Txfreq1900 = -1
        End Select
        'update display
        txtFreqRX.Text = CStr(Rxfreq1900)
        txtFreqTX.Text = CStr(Txfreq1900)
    End Sub
    Private Sub cmdSuspend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSuspend.Click
        'suspend from AT+SUSPEND command
        CommP2K("SUSPEND", AnsP2K, "00", "", True)
        cmdDataMode.BackColor = ButtonColorOrig
        cmdSuspend.BackColor = ButtonColorGreen
        cmdNormalMode.BackColor = ButtonColorOrig
    End Sub
    Private Sub formCDMA_Header_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'reset CP_MODE buttons
        cmdCpmodeAmps.BackColor = ButtonColorOrig
        cmdCpmodeCDMA800.BackColor = ButtonColorOrig
        cmdCpmodeCDMA1900.BackColor = ButtonColorOrig
    End Sub

    Private Sub cmdFindDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFindDevice.Click
        'Find usb device
        FindDevice(False, Nothing)
    End Sub

End Class
