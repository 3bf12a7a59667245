' Sends P2K commands through CommP2K for four buttons and acts on the hex reply that the call
' leaves in the shared HexOut. The two IC handlers send a sub-selector (00 or 01) followed by the
' IC picked by radio button, then offer to save the reply to a text file. The probe handler maps
' the reply to a connection status. The CONFIG_ID handler either reads a value and shows it as a
' signed 32-bit number, or writes a number typed by the user. Each handler passes unexpected
' exceptions to ErrorHandler.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.Encoding


Partial Friend Class FormCommon_P2K_5
    Inherits System.Windows.Forms.Form

    Private Sub ButtonRD_ICUniqueID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRD_ICUniqueID.Click
        Try
            Dim SaveStuff As String
            ' IC stays empty when neither radio button is checked, so the payload sent is just
            ' "00" with no IC byte appended.
            Dim IC As String = ""

            If RadioButtonRD_ICBP.Checked Then
                IC = "00"
            ElseIf RadioButtonRD_ICAP.Checked Then
                IC = "01"
            End If

            CommP2K("RD_IC", AnsP2K, "00" & IC, HexOut, True)
            ' An empty reply skips the save dialog entirely, so nothing is written.
            If Len(HexOut) > 0 Then
                FormGeneralPtr.SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
                FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
                FormGeneralPtr.SaveFileDialog1.DefaultExt = ".txt"
                FormGeneralPtr.SaveFileDialog1.FileName = ""
                FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
                FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
                FormGeneralPtr.SaveFileDialog1.ShowDialog()
                SaveStuff = FormGeneralPtr.SaveFileDialog1.FileName
                ' Exit Try jumps past the file writing to the end of the outer Try, so cancelling
                ' ends the handler quietly.
                If SaveStuff = "" Then Exit Try 'Cancel pressed
                Try
                    ' File number 1 is fixed. If opening fails, the user sees the message and the
                    ' handler returns without calling ErrorHandler.
                    FileOpen(1, SaveStuff, OpenMode.Output)
                Catch
                    IntResponse = CShort(MsgBox("Error while attempting to save data: " & Err.Description, MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End Try
                PrintLine(1, "Full Response from test command:  0x" & HexOut)
                ' Splits the first 32 hex characters into 16 "0x"-prefixed pairs. Mid returns ""
                ' past the end, so a shorter reply gives trailing bare "0x" entries. Characters
                ' beyond 32 appear only in the full-response line above.
                PrintLine(1, "0x" & Mid(HexOut, 1, 2) & " 0x" & Mid(HexOut, 3, 2) & " 0x" & Mid(HexOut, 5, 2) & " 0x" & Mid(HexOut, 7, 2) & " 0x" & Mid(HexOut, 9, 2) & " 0x" & Mid(HexOut, 11, 2) & " 0x" & Mid(HexOut, 13, 2) & " 0x" & Mid(HexOut, 15, 2) _
                    & " 0x" & Mid(HexOut, 17, 2) & " 0x" & Mid(HexOut, 19, 2) & " 0x" & Mid(HexOut, 21, 2) & " 0x" & Mid(HexOut, 23, 2) & " 0x" & Mid(HexOut, 25, 2) & " 0x" & Mid(HexOut, 27, 2) & " 0x" & Mid(HexOut, 29, 2) & " 0x" & Mid(HexOut, 31, 2))
                FileClose(1)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    'Handles all the RF PROBE Button
    Private Sub ButtonRF_PROBE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRF_PROBE.Click
        Try
            ' The whole reply is compared, so only exactly "00" or "01" updates the text box. Any
            ' other reply leaves the previous text showing.
            CommP2K("RF_PROBE", AnsP2K, "0000", HexOut, True)
            'Parse out the fields
            Select Case HexOut
                Case "00"
                    TextBoxRF_PROBE.Text = "Disconnected"
                Case "01"
                    TextBoxRF_PROBE.Text = "Connected"
            End Select
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonRD_ICPublicID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRD_ICPublicID.Click
        Try
            Dim SaveStuff As String
            Dim IC As String = ""

            If RadioButtonRD_ICBP.Checked Then
                IC = "00"
            ElseIf RadioButtonRD_ICAP.Checked Then
                IC = "01"
            End If

            ' Same flow as the unique-ID handler; only the leading sub-selector differs, "01"
            ' instead of "00".
            CommP2K("RD_IC", AnsP2K, "01" & IC, HexOut, True)
            If Len(HexOut) > 0 Then
                FormGeneralPtr.SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
                FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
                FormGeneralPtr.SaveFileDialog1.DefaultExt = ".txt"
                FormGeneralPtr.SaveFileDialog1.FileName = ""
                FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
                FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
                FormGeneralPtr.SaveFileDialog1.ShowDialog()
                SaveStuff = FormGeneralPtr.SaveFileDialog1.FileName
                If SaveStuff = "" Then Exit Try 'Cancel pressed
                Try
                    FileOpen(1, SaveStuff, OpenMode.Output)
                Catch
                    IntResponse = CShort(MsgBox("Error while attempting to save data: " & Err.Description, MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End Try
                PrintLine(1, "Full Response from test command:  0x" & HexOut)
                PrintLine(1, "0x" & Mid(HexOut, 1, 2) & " 0x" & Mid(HexOut, 3, 2) & " 0x" & Mid(HexOut, 5, 2) & " 0x" & Mid(HexOut, 7, 2) & " 0x" & Mid(HexOut, 9, 2) & " 0x" & Mid(HexOut, 11, 2) & " 0x" & Mid(HexOut, 13, 2) & " 0x" & Mid(HexOut, 15, 2) _
                    & " 0x" & Mid(HexOut, 17, 2) & " 0x" & Mid(HexOut, 19, 2) & " 0x" & Mid(HexOut, 21, 2) & " 0x" & Mid(HexOut, 23, 2) & " 0x" & Mid(HexOut, 25, 2) & " 0x" & Mid(HexOut, 27, 2) & " 0x" & Mid(HexOut, 29, 2) & " 0x" & Mid(HexOut, 31, 2))
                FileClose(1)
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonCONFIG_ID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCONFIG_ID.Click
        Try
            ' If neither Read nor Write is checked, no command is sent.
            If RadioButtonCONFIG_IDRead.Checked Then
                ' A read sends an empty payload.
                CommP2K("CONFIG_ID", AnsP2K, "", HexOut, True)
                '00 result 4 byte CONFIG_ID of current phone.
                If Mid(HexOut, 1, 2) = "00" Then
                    ' The first two hex characters are the status, and the rest is read as
                    ' unsigned. Values above 2147483647 have 4294967296 subtracted to show the
                    ' two's-complement signed value. For example, "FFFFFFFE" gives 4294967294,
                    ' which is shown as -2.
                    If Hex2Dec(Mid(HexOut, 3), False) > 2147483647 Then
                        TextBoxCONFIG_ID.Text = CStr(Hex2Dec(Mid(HexOut, 3), False) - 4294967296)
                    Else
                        TextBoxCONFIG_ID.Text = CStr(Hex2Dec(Mid(HexOut, 3), False))
                    End If
                Else
                    TextBoxCONFIG_ID.Text = "Error - " & HexOut
                End If
            ElseIf RadioButtonCONFIG_IDWrite.Checked Then
                ' Val parses only the leading numeric part of the text, so non-numeric text
                ' becomes 0 before it is passed to Dec2Hex with argument 4.
                CommP2K("CONFIG_ID", AnsP2K, Dec2Hex(Val(TextBoxCONFIG_ID.Text), 4), HexOut, True)
                '00 success, phone will reboot.
                If Mid(HexOut, 1, 2) = "00" Then
                    TextBoxCONFIG_ID.Text = "Success, phone rebooting"
                Else
                    TextBoxCONFIG_ID.Text = "Error - " & HexOut
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
