' Sends BT commands through CommQC from the FTM16 form's button handlers and shows each outcome as
' a button colour or a text field. Each handler builds a hex command string, calls CommQC, then
' reads the shared AnsQC flag to pick the outcome. Paired buttons are both reset to
' ButtonColorOrig before the call, so a failed command leaves neither one green, and several
' handlers mark failure with ButtonColorRed. Readback handlers take the reply from the shared
' HexOut string, cut fixed-length prefixes and suffixes from it and byte-swap it before showing
' it. Exceptions in any handler go to ErrorHandler instead of leaving the event.
Option Strict Off
Option Explicit On
Partial Public Class FormCDMA1X_FTM16
  Inherits System.Windows.Forms.Form
  Private Sub cmdBTOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBTOn.Click
    Try
      ' Both buttons are reset before sending, so a failed call shows no stale green from an
      ' earlier click.
      cmdBTOn.BackColor = ButtonColorOrig
      cmdBTOff.BackColor = ButtonColorOrig
      ' The On and Off handlers differ only in this argument: "01" here and "00" in
      ' cmdBTOff_Click.
      CommQC("FTM_BT", AnsQC, "01", "", True)
      If AnsQC = True Then
        cmdBTOn.BackColor = ButtonColorGreen
        cmdBTOff.BackColor = ButtonColorOrig
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub cmdBTOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBTOff.Click
    Try
      cmdBTOn.BackColor = ButtonColorOrig
      cmdBTOff.BackColor = ButtonColorOrig
      CommQC("FTM_BT", AnsQC, "00", "", True)
      If AnsQC = True Then
        cmdBTOn.BackColor = ButtonColorOrig
        cmdBTOff.BackColor = ButtonColorGreen
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub cmdBTISEnabled_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBTISEnabled.Click
    Try
      cmdBTISEnabled.BackColor = ButtonColorOrig
      cmdBTISDisabled.BackColor = ButtonColorOrig
      ' This string matches the one in cmdBTISDisabled_Click except for its last byte, which is 03
      ' here and 00 there.
      CommQC("RawData", AnsQC, "4B0B0400000005000000011A0C0103", "", True)
      If AnsQC = True Then
        cmdBTISEnabled.BackColor = ButtonColorGreen
        cmdBTISDisabled.BackColor = ButtonColorOrig
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub cmdBTISDisabled_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBTISDisabled.Click
    Try
      cmdBTISEnabled.BackColor = ButtonColorOrig
      cmdBTISDisabled.BackColor = ButtonColorOrig
      CommQC("RawData", AnsQC, "4B0B0400000005000000011A0C0100", "", True)
      If AnsQC = True Then
        cmdBTISEnabled.BackColor = ButtonColorOrig
        cmdBTISDisabled.BackColor = ButtonColorGreen
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonEnableHoppedTX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonEnableHoppedTX.Click
    Try
      ButtonEnableHoppedTX.BackColor = ButtonColorOrig
      ' This button has no partner, so only its own colour is reset, and it stays at
      ' ButtonColorOrig on failure.
      CommQC("RawData", AnsQC, "4B0B0400000007000000011DFC01010000", "", True)
      If AnsQC = True Then
        ButtonEnableHoppedTX.BackColor = ButtonColorGreen
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub cmdSetBTADDR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetBTADDR.Click
    Try
      ' Only the length is checked, as 12 characters for 6 bytes; the characters themselves are
      ' spliced in as typed.
      If Len(txtBTADDR.Text) <> 12 Then
        IntResponse = MsgBox("Address must be 6 bytes of hex data.", MsgBoxStyle.Critical, "Error")
        Exit Sub
      End If
      ' The six two-character pairs are appended last pair first, so the text "112233445566" is
      ' sent as "665544332211".
      CommQC("RawData", AnsQC, "4B0B040000000A000000010BFC06" & Mid(txtBTADDR.Text, 11, 2) & Mid(txtBTADDR.Text, 9, 2) & Mid(txtBTADDR.Text, 7, 2) & Mid(txtBTADDR.Text, 5, 2) & Mid(txtBTADDR.Text, 3, 2) & Mid(txtBTADDR.Text, 1, 2), "", True)
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonEnableContTX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonEnableContTX.Click
    Try
      ButtonEnableContTX.BackColor = ButtonColorOrig
      ' Val turns non-numeric text into 0, so such input selects channel 0, and CInt rounds a
      ' fractional entry before the range check.
      Dim intx As Integer = CInt(Val(txtBTContTxChannel.Text))
      If intx < 0 Or intx > 78 Then
        IntResponse = MsgBox("Channel out of range.  Valid channels are 0 to 78.", MsgBoxStyle.Critical, "Error")
        Exit Sub
      End If
      Dim strx As String
      strx = Hex(intx)
      ' Pads the hex text to two characters: channel 5 gives "5", which becomes "05", and 78 gives
      ' "4E", which is left unchanged.
      strx = New String("0"c, 2 - Len(strx)) & strx
      ' Nothing else is read from the reply; only AnsQC is checked.
      CommQC("RawData", AnsQC, "4B0B0400000005000000011EFC01" & strx, "", True)
      If AnsQC = True Then
        ButtonEnableContTX.BackColor = ButtonColorGreen
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonBTHCIReset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBTHCIReset.Click
    Try
      ButtonBTHCIReset.BackColor = ButtonColorOrig
      ' A fixed command string with no parameters; success only turns this button green.
      CommQC("RawData", AnsQC, "4B0B040000000400000001030C00", "", True)
      If AnsQC = True Then
        ButtonBTHCIReset.BackColor = ButtonColorGreen
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonLocalLoopbackEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonLocalLoopbackEnable.Click
    Try
      ButtonLocalLoopbackEnable.BackColor = ButtonColorOrig
      ButtonLocalLoopbackDisable.BackColor = ButtonColorOrig
      ' The enable and disable strings differ only in the final byte, 01 versus 00; only the
      ' clicked button turns green on success.
      CommQC("RawData", AnsQC, "4B0B04000000050000000102180101", "", True)
      If AnsQC = True Then
        ButtonLocalLoopbackEnable.BackColor = ButtonColorGreen
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonLocalLoopbackDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonLocalLoopbackDisable.Click
    Try
      ButtonLocalLoopbackEnable.BackColor = ButtonColorOrig
      ButtonLocalLoopbackDisable.BackColor = ButtonColorOrig

      ' Both buttons were already reset above, so after a successful disable only this button
      ' shows green.
      CommQC("RawData", AnsQC, "4B0B04000000050000000102180100", "", True)
      If AnsQC = True Then
        ButtonLocalLoopbackDisable.BackColor = ButtonColorGreen
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub


  Private Sub cmdGetBTADDR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetBTADDR.Click
    Try
      ' HexOut is passed to receive the reply, and it is parsed only when AnsQC reports success.
      CommQC("RawData", AnsQC, "4B0B040000000400000001091000", HexOut, True)
      If AnsQC = True Then
        ' Drops the last 6 hex characters (3 bytes), then the next line drops the first 22 (11
        ' bytes), leaving only the address bytes.
        HexOut = Mid(HexOut, 1, Len(HexOut) - 6)
        HexOut = Mid(HexOut, 23)
        ' The reply holds the address bytes in reverse order, the same order cmdSetBTADDR_Click
        ' sends them in, so ByteSwap restores the typed order.
        TextBoxBTAddress.Text = ByteSwap(HexOut)
      Else
        TextBoxBTAddress.Text = "Unable to read"
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonDeepSleepEnable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDeepSleepEnable.Click
    Try
      ButtonDeepSleepEnable.BackColor = ButtonColorOrig
      ButtonDeepSleepDisable.BackColor = ButtonColorOrig
      ' This string and the one in the disable handler differ only in the final byte, 01 versus
      ' 00.
      CommQC("RawData", AnsQC, "4B0B0400000008000000010BFC04011B0101", "", True)
      If AnsQC = True Then
        ButtonDeepSleepEnable.BackColor = ButtonColorGreen
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonDeepSleepDisable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonDeepSleepDisable.Click
    Try
      ButtonDeepSleepEnable.BackColor = ButtonColorOrig
      ButtonDeepSleepDisable.BackColor = ButtonColorOrig
      CommQC("RawData", AnsQC, "4B0B0400000008000000010BFC04011B0100", "", True)
      If AnsQC = True Then
        ButtonDeepSleepDisable.BackColor = ButtonColorGreen
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonBTS4020EnableCWTrans_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBTS4020EnableCWTrans.Click
    Try
      ButtonBTS4020EnableCWTrans.BackColor = ButtonColorOrig
      ' The channel from TextBoxBTS4020BTChannel is converted by Val and Dec2Hex and spliced into
      ' the middle of an otherwise fixed string.
      CommQC("RawData", AnsQC, "4B0B040000000D0000000104FC0905" & Dec2Hex(Val(TextBoxBTS4020BTChannel.Text), 1) & "07040100000000", HexOut, True)
      If AnsQC = True Then
        ButtonBTS4020EnableCWTrans.BackColor = ButtonColorGreen
      Else
        ButtonBTS4020EnableCWTrans.BackColor = ButtonColorRed
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonBTS4020NVGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBTS4020NVGet.Click
    Try
      ButtonBTS4020NVGet.BackColor = ButtonColorOrig
      ' The tag number is appended after the fixed prefix. The reply is then cut by 6 characters
      ' at the end and 30 characters (15 bytes) at the start, and the rest is shown as the tag's
      ' parameters.
      CommQC("RawData", AnsQC, "4B0B0400000006000000010BFC0200" & Dec2Hex(Val(TextBoxBTS4020NVTag.Text), 1), HexOut, True)
      If AnsQC = True Then
        HexOut = Mid(HexOut, 1, Len(HexOut) - 6)
        HexOut = Mid(HexOut, 31)
        TextBoxBTS4020NVTagParameters.Text = HexOut
        ButtonBTS4020NVGet.BackColor = ButtonColorGreen
      Else
        ButtonBTS4020NVGet.BackColor = ButtonColorRed
        TextBoxBTS4020NVTagParameters.Text = "Error during read"
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonBTS4020NVSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBTS4020NVSet.Click
    Try
      Dim numParamBytes As Integer
      ButtonBTS4020NVSet.BackColor = ButtonColorOrig

      ' An odd-length hex string gets a leading "0" so it splits into whole bytes. For example,
      ' "ABC" becomes "0ABC", so numParamBytes is 2.
      numParamBytes = Len(TextBoxBTS4020NVTagParameters.Text)
      If numParamBytes Mod 2 <> 0 Then
        TextBoxBTS4020NVTagParameters.Text = "0" & TextBoxBTS4020NVTagParameters.Text
        numParamBytes = Len(TextBoxBTS4020NVTagParameters.Text) / 2
      Else
        numParamBytes = Len(TextBoxBTS4020NVTagParameters.Text) / 2
      End If
      ' Three byte counts come from numParamBytes. With 2 parameter bytes they are 9 (plus 7), 5
      ' (plus 3) and 2, each passed through Dec2Hex ahead of the tag and the parameter text.
      CommQC("RawData", AnsQC, "4B0B04000000" & Dec2Hex(numParamBytes + 7, 1) & "000000010BFC" & Dec2Hex(numParamBytes + 3, 1) & "01" & Dec2Hex(Val(TextBoxBTS4020NVTag.Text), 1) & Dec2Hex(numParamBytes, 1) & TextBoxBTS4020NVTagParameters.Text, HexOut, True)
      If AnsQC = True Then
        ButtonBTS4020NVSet.BackColor = ButtonColorGreen
      Else
        ButtonBTS4020NVSet.BackColor = ButtonColorRed
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonAuxPCMLoopbackStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAuxPCMLoopbackStart.Click
    Try
      ButtonAuxPCMLoopbackStart.BackColor = ButtonColorOrig
      ' InputBox returns an empty string on Cancel, and the next line treats that as a silent
      ' exit.
      InputAnswer = InputBox("Enter the 2 byte pattern you wish to use.  Must be 2 bytes in length.", _
                "Pattern Input Entry", "")
      If InputAnswer = "" Then Exit Sub
      ' Four hex characters make the required 2 bytes; the characters themselves are not checked.
      If Len(InputAnswer) <> 4 Then
        IntResponse = MsgBox("Pattern entered was not 2 bytes in length.", MsgBoxStyle.Critical, "Error")
        Exit Sub
      End If
      CommQC("RawData", AnsQC, "4B0B0000068101" & InputAnswer, HexOut, True)
      If AnsQC = True Then
        ButtonAuxPCMLoopbackStart.BackColor = ButtonColorGreen
      Else
        ButtonAuxPCMLoopbackStart.BackColor = ButtonColorRed
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub

  Private Sub ButtonAuxPCMLoopbackStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonAuxPCMLoopbackStop.Click
    Try
      ButtonAuxPCMLoopbackStop.BackColor = ButtonColorOrig

      ' The reply carries the counters that this handler prints below.
      CommQC("RawData", AnsQC, "4B0B00000681000000000000000000000000000000", HexOut, True)
      If AnsQC = True Then
        ButtonAuxPCMLoopbackStop.BackColor = ButtonColorGreen
        ' Keeps only the text after the 18-character echo of the command prefix, so the counters
        ' start at position 1.
        HexOut = Mid(HexOut, InStr(1, HexOut, "4B0B00000681000000") + 18)

        'Line 1 shows the total number of test groups sent
        PrintStatus("NEW", 0)
        ' Each counter is 8 hex characters (4 bytes) in reverse byte order. ByteSwap reorders it
        ' before Hex2Dec converts it; for example, "05000000" becomes "00000005", which is 5.
        PrintStatus(CStr(Hex2Dec(ByteSwap(Mid(HexOut, 1, 8)), False)) & " Groups Sent.", 0)

        'Line 2 shows the total number of test groups that were actually transmitted
        PrintStatus(CStr(Hex2Dec(ByteSwap(Mid(HexOut, 9, 8)), False)) & " Transmitted.", 0)

        'Line 3 shows the total number of test groups found to be a match by the BTS4020
        PrintStatus(CStr(Hex2Dec(ByteSwap(Mid(HexOut, 17, 8)), False)) & " Matches.", 0)

        ' The verdict uses only the third counter: any match count above zero prints PASS, and
        ' zero prints FAIL.
        If Hex2Dec(ByteSwap(Mid(HexOut, 17, 8)), False) > 0 Then
          PrintStatus("PASS", 0)
        Else
          PrintStatus("FAIL", 0)
        End If

      Else
        ButtonAuxPCMLoopbackStop.BackColor = ButtonColorRed
      End If
    Catch excep As Exception
      ErrorHandler(excep, "", Nothing, Nothing)
    End Try
  End Sub


End Class
