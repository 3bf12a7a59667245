' Sends an E_IQ command built from the text box contents, and keeps the calibration band list in
' step with the chosen radio access technology. The click handler puts the typed text between a
' fixed hex prefix and a fixed hex suffix, then hands it to CommP2K along with AnsP2K and HexOut.
' Any exception from that goes to ErrorHandler. The RAT combo handler rebuilds the band combo from
' scratch on each selection change. The first two characters of every band entry carry its number
' in hex.
Option Strict Off
Option Explicit On
Partial Friend Class FormCommon_P2K_2
	Inherits System.Windows.Forms.Form
	

	''' <summary>
	''' Only the text box varies between clicks; the command name, the prefix, the suffix and the
	''' final True argument are fixed.
	''' </summary>
	Private Sub ButtonE_IQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE_IQ.Click
		
        Try
						
            ' The payload is "0002", then the text as converted by Ascii2UnicodeHex, then "0000",
            ' joined in that order with no separators.
            CommP2K("E_IQ", AnsP2K, "0002" & Ascii2UnicodeHex(TextBoxE_IQ.Text) & "0000", HexOut, True)
				
        Catch ex As Exception
            ' Exceptions from building the payload and exceptions from CommP2K both end up here,
            ' so neither escapes the event handler.
            ErrorHandler(ex)
        End Try
	End Sub

    Private Sub ComboBoxE_CALRAT_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxE_CALRAT.SelectedIndexChanged

        ' SelectedIndex is -1 when nothing is selected, such as after the selection is cleared.
        ' Exiting here leaves the current band list as it is instead of emptying it.
        If ComboBoxE_CALRAT.SelectedIndex = -1 Then Exit Sub

        ' Clearing first stops bands from the previous RAT from piling up. It also drops any band
        ' selection, so a band must be picked again after each RAT change.
        ComboBoxE_CALBand.Items.Clear()

        ' The indexes follow the RAT combo's item order: 0 is GSM, 1 is WCDMA, 2 is LTE and 3 is
        ' CDMA. Any other index leaves the band list empty.
        Select Case ComboBoxE_CALRAT.SelectedIndex

            Case 0
                'GSM

                ComboBoxE_CALBand.Items.Add("01 - GSM 850")
                ComboBoxE_CALBand.Items.Add("02 - EGSM 900")
                ComboBoxE_CALBand.Items.Add("03 - DCS 1800")
                ComboBoxE_CALBand.Items.Add("04 - PCS 1900")

            Case 1
                'WCDMA

                ComboBoxE_CALBand.Items.Add("01 - Band 1")
                ComboBoxE_CALBand.Items.Add("02 - Band 2")
                ComboBoxE_CALBand.Items.Add("03 - Band 3")
                ComboBoxE_CALBand.Items.Add("04 - Band 4")
                ComboBoxE_CALBand.Items.Add("05 - Band 5")
                ComboBoxE_CALBand.Items.Add("06 - Band 6")
                ComboBoxE_CALBand.Items.Add("07 - Band 7")
                ComboBoxE_CALBand.Items.Add("08 - Band 8")
                ComboBoxE_CALBand.Items.Add("09 - Band 9")
                ' Codes are hex, so 0A is band 10, 0F is band 15 and 13 is band 19.
                ComboBoxE_CALBand.Items.Add("0A - Band 10")
                ComboBoxE_CALBand.Items.Add("0B - Band 11")
                ComboBoxE_CALBand.Items.Add("0C - Band 12")
                ComboBoxE_CALBand.Items.Add("0D - Band 13")
                ComboBoxE_CALBand.Items.Add("0E - Band 14")
                ComboBoxE_CALBand.Items.Add("0F - Band 15")
                ComboBoxE_CALBand.Items.Add("10 - Band 16")
                ComboBoxE_CALBand.Items.Add("11 - Band 17")
                ComboBoxE_CALBand.Items.Add("12 - Band 18")
                ComboBoxE_CALBand.Items.Add("13 - Band 19")

            Case 2
                'LTE


                ComboBoxE_CALBand.Items.Add("01 - Band 1")
                ComboBoxE_CALBand.Items.Add("02 - Band 2")
                ComboBoxE_CALBand.Items.Add("03 - Band 3")
                ComboBoxE_CALBand.Items.Add("04 - Band 4")
                ComboBoxE_CALBand.Items.Add("05 - Band 5")
                ComboBoxE_CALBand.Items.Add("06 - Band 6")
                ComboBoxE_CALBand.Items.Add("07 - Band 7")
                ComboBoxE_CALBand.Items.Add("08 - Band 8")
                ComboBoxE_CALBand.Items.Add("09 - Band 9")
                ComboBoxE_CALBand.Items.Add("0A - Band 10")
                ComboBoxE_CALBand.Items.Add("0B - Band 11")
                ComboBoxE_CALBand.Items.Add("0C - Band 12")
                ComboBoxE_CALBand.Items.Add("0D - Band 13")
                ComboBoxE_CALBand.Items.Add("0E - Band 14")
                ComboBoxE_CALBand.Items.Add("0F - Band 15")
                ComboBoxE_CALBand.Items.Add("10 - Band 16")
                ComboBoxE_CALBand.Items.Add("11 - Band 17")
                ComboBoxE_CALBand.Items.Add("12 - Band 18")
                ComboBoxE_CALBand.Items.Add("13 - Band 19")

                ' LTE jumps from band 19 to band 33, and the codes follow it. Hex 21 is 2×16+1 =
                ' 33, and the codes run up to 28 for band 40.
                ComboBoxE_CALBand.Items.Add("21 - Band 33")
                ComboBoxE_CALBand.Items.Add("22 - Band 34")
                ComboBoxE_CALBand.Items.Add("23 - Band 35")
                ComboBoxE_CALBand.Items.Add("24 - Band 36")
                ComboBoxE_CALBand.Items.Add("25 - Band 37")
                ComboBoxE_CALBand.Items.Add("26 - Band 38")
                ComboBoxE_CALBand.Items.Add("27 - Band 39")
                ComboBoxE_CALBand.Items.Add("28 - Band 40")

            ' CDMA numbering starts at 00 for band class 0, while the other RATs start at 01.
            Case 3
                'CDMA

                ComboBoxE_CALBand.Items.Add("00 - Band Class 0")
                ComboBoxE_CALBand.Items.Add("01 - Band Class 1")
                ComboBoxE_CALBand.Items.Add("02 - Band Class 2")
                ComboBoxE_CALBand.Items.Add("03 - Band Class 3")
                ComboBoxE_CALBand.Items.Add("04 - Band Class 4")
                ComboBoxE_CALBand.Items.Add("05 - Band Class 5")
                ComboBoxE_CALBand.Items.Add("06 - Band Class 6")
                ComboBoxE_CALBand.Items.Add("07 - Band Class 7")
                ComboBoxE_CALBand.Items.Add("08 - Band Class 8")
                ComboBoxE_CALBand.Items.Add("09 - Band Class 9")
                ComboBoxE_CALBand.Items.Add("0A - Band Class 10")
                ComboBoxE_CALBand.Items.Add("0B - Band Class 11")
                ComboBoxE_CALBand.Items.Add("0C - Band Class 12")
                ComboBoxE_CALBand.Items.Add("0D - Band Class 13")
                ComboBoxE_CALBand.Items.Add("0E - Band Class 14")
                ComboBoxE_CALBand.Items.Add("0F - Band Class 15")
                ComboBoxE_CALBand.Items.Add("10 - Band Class 16")
                ComboBoxE_CALBand.Items.Add("11 - Band Class 17")
                ComboBoxE_CALBand.Items.Add("12 - Band Class 18")
                ComboBoxE_CALBand.Items.Add("13 - Band Class 19")
        End Select
    End Sub

End Class
