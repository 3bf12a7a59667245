Friend Class FormFactoryInfo
    Inherits System.Windows.Forms.Form

Private Sub formFactoryInfo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    '-> Change Icon
    FormFactoryInfoPtr.Icon = FormMDIMainPtr.Icon
End Sub

Private Sub Formfactoryinfo_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
    ' Clear the shared reference so later code cannot reach this closed window.
    FormFactoryInfoPtr = Nothing
End Sub

    Private Sub cmdFactoryInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reads the factory ID element (or takes the typed hex) and shows it as text.
        Try
            If optFromPhone.Checked Then
                txtFactoryInfo.Text = ""
                CommP2K("SUSPEND", AnsP2K, "00", HexOut, True)
                CommP2K("RDELEM", AnsP2K, "0016000100000080", HexOut, True)
                txtFactoryInfo.Text = Mid(HexOut, 3)
            End If
            txtFactoryData.Text = Hex2Ascii(txtFactoryInfo.Text)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdDefFileInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reads the default file element (or takes the typed hex) and shows it as text.
        Try
            If optFromPhoneDefFile.Checked Then
                txtDefFileInfo.Text = ""
                CommP2K("SUSPEND", AnsP2K, "00", HexOut, True)
                CommP2K("RDELEM", AnsP2K, "023A000100000008", HexOut, True)
                txtDefFileInfo.Text = Mid(HexOut, 3)
            End If
            txtDefFileData.Text = Hex2Ascii(txtDefFileInfo.Text)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
