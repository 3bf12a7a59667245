' Builds a registry read or write request from this form's controls, sends it as one hex string
' through Comm_P2K.CommP2K, and shows the reply in the same controls. The request is a fixed
' "000000" prefix, then an action code, a handle and a data type cut from combo item text, then
' the path and key as Unicode hex each followed by "000D", then the data. The button colour
' reports the outcome, and the reply's first byte is a status code.
Imports VB = Microsoft.VisualBasic
Imports System
Partial Friend Class FormGSM_4
    Inherits System.Windows.Forms.Form

    Private Sub ButtonRDWR_REG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRDWR_REG.Click
        Try
            Dim REG_Action As String = ""
            Dim REG_Handle As String = ""
            Dim REG_DT As String = ""
            Dim REG_Path As String = ""
            Dim REG_Key As String = ""
            Dim REG_Data As String = ""
            ' AnsP2K must equal this value for the reply to count as acknowledged: 8 normally, 6
            ' when CmdFormat is "P2K05".
            Dim ExpectedLength As Integer = 8

            If CmdFormat = "P2K05" Then
                ExpectedLength = 6
            End If

            ' Resets the colour before validation, so an early exit leaves neither green nor red
            ' from an earlier run.
            ButtonRDWR_REG.BackColor = ButtonColorOrig

            'RDWR_REGRegistryHandle
            If ComboBoxRDWR_REGRegistryHandle.SelectedIndex = -1 Then
                IntResponse = CInt(VB.MsgBox("Not a Valid Selection for Registry Handle.", VB.MsgBoxStyle.Critical + VB.MsgBoxStyle.OkOnly, "Error"))
                Exit Sub
            End If

            'RDWR_REGAction
            If RadioButtonRDWR_REGActionRead.Checked Then
                ' A read sends action "10" with "00" for both data type and data, and learns the
                ' real type from the reply.
                REG_Action = "10"
                REG_DT = "00"
                REG_Data = "00"
            ElseIf RadioButtonRDWR_REGActionWrite.Checked Then
                If ComboBoxRDWR_REGDataType.SelectedIndex = -1 Then
                    IntResponse = CInt(VB.MsgBox("Not a Valid Selection for Data Type.", VB.MsgBoxStyle.Critical + VB.MsgBoxStyle.OkOnly, "Error"))
                    Exit Sub
                End If

                'RDWR_REGSubAction
                If RadioButtonRDWR_REGSubActionNew.Checked Then
                    ' A write sends "01" when creating a new entry and "11" when writing an
                    ' existing one.
                    REG_Action = "01"
                ElseIf RadioButtonRDWR_REGSubActionExisting.Checked Then
                    REG_Action = "11"
                End If

                ' The first two characters of the selected item text are sent as the data type
                ' code.
                REG_DT = Mid(Me.ComboBoxRDWR_REGDataType.Text, 1, 2)

                Select Case ComboBoxRDWR_REGDataType.SelectedIndex
                ' These indices send the text box content unchanged as hex; every other index
                ' converts the text to Unicode hex. The same index list decodes replies below, so
                ' the two lists must stay matched.
                Case 0, 1, 2, 3, 5, 8
                    REG_Data = Me.TextBoxRDWR_REGData.Text
                Case Else
                    REG_Data = Conversions.Ascii2UnicodeHex(Me.TextBoxRDWR_REGData.Text)
                End Select
            End If

            'RDWR_REGRegistryHandle
            REG_Handle = Mid(Me.ComboBoxRDWR_REGRegistryHandle.Text, 1, 2)

            REG_Path = Conversions.Ascii2UnicodeHex(Me.TextBoxRDWR_REGPath.Text)
            REG_Key = Conversions.Ascii2UnicodeHex(Me.TextBoxRDWR_REGKey.Text)

            ' For a read with handle "01", the payload is "000000" & "10" & "01" & "00" & path hex
            ' & "000D" & key hex & "000D" & "00".
            Comm_P2K.CommP2K("RDWR_REG", AnsP2K, "000000" & REG_Action & REG_Handle & REG_DT & REG_Path & "000D" & REG_Key & "000D" & REG_Data, HexOut, True)

            ' Any other AnsP2K value leaves the button in its original colour and the fields
            ' unchanged.
            If AnsP2K = ExpectedLength Then 'Acknowledged
                If Mid(HexOut, 1, 2) = "00" Then
                    ButtonRDWR_REG.BackColor = ButtonColorGreen
                    If RadioButtonRDWR_REGActionRead.Checked Then
                        ' Characters 3–4 of the reply select the data type, and that selection
                        ' picks how the data from character 5 onward is shown.
                        Me.ComboBoxRDWR_REGDataType.SelectedIndex = CInt(Conversions.Hex2Dec(Mid(HexOut, 3, 2), False))

                        Select Case ComboBoxRDWR_REGDataType.SelectedIndex
                        Case 0, 1, 2, 3, 5, 8
                            Me.TextBoxRDWR_REGData.Text = Mid(HexOut, 5)
                        Case Else
                            Me.TextBoxRDWR_REGData.Text = Conversions.Hex2Ascii(Mid(HexOut, 5), False)
                        End Select
                    End If
                Else
                    ButtonRDWR_REG.BackColor = ButtonColorRed
                    ' A status code not listed here turns the button red but leaves the data text
                    ' as it was.
                    Select Case Mid(HexOut, 1, 2)
                    Case "01" : TextBoxRDWR_REGData.Text = "Internal error"
                    Case "02" : TextBoxRDWR_REGData.Text = "Read error"
                    Case "03" : TextBoxRDWR_REGData.Text = "Write error"
                    Case "04" : TextBoxRDWR_REGData.Text = "Invalid Create Action"
                    Case "05" : TextBoxRDWR_REGData.Text = "Invalid Read Action"
                    Case "06" : TextBoxRDWR_REGData.Text = "Invalid Registry Handle"
                    Case "07" : TextBoxRDWR_REGData.Text = "Invalid Verification Type"
                    Case "08" : TextBoxRDWR_REGData.Text = "Invalid length (path and key)"
                    Case "09" : TextBoxRDWR_REGData.Text = "Invalid REG Path"
                    Case "0A" : TextBoxRDWR_REGData.Text = "Invalid REG Name"
                    End Select
                End If
            End If
        Catch ex As Exception
            General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
