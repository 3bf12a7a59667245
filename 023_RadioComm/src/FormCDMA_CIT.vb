Option Strict Off
Option Explicit On

Partial Friend Class FormCDMA_CIT
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 

	Private Sub ComboSBSDY_LCK_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboSBSDY_LCK.SelectedIndexChanged
		Dim SBFeature As String
		
		' SelectedIndex is -1 when the selection is cleared, so the field states are left as they
		' were.
		If ComboSBSDY_LCK.SelectedIndex = -1 Then Exit Sub
		' The first two characters of the item text give the lock type. Any code other than 00,
		' 01, 02 or 04 leaves both controls unchanged.
		SBFeature = Mid(ComboSBSDY_LCK.Text, 1, 2)
		If SBFeature = "00" Then
			lblSBSDY_LCK.Enabled = FALSE
			txtSBSDYData.Enabled = FALSE
		ElseIf SBFeature = "01" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		ElseIf SBFeature = "02" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		ElseIf SBFeature = "04" Then 
			lblSBSDY_LCK.Enabled = TRUE
			txtSBSDYData.Enabled = TRUE
		End If
	End Sub
	
	Private Sub opt1Freq_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt1Freq.CheckedChanged
		' Nothing is changed while FormCDMA_CITPtr is Nothing.
		If FormCDMA_CITPtr Is Nothing Then
            Exit Sub
        End If
		' CheckedChanged fires for the option being unchecked as well, so only the newly checked
		' one sets visibility. Reading Checked late-bound needs Option Strict Off.
		If CBool(eventSender.Checked) Then
			txtFirstFreq.Visible = True
			txtFirstLevel.Visible = True
			' Each time this option is chosen, the level is reset to 7FFF, overwriting any value
			' typed in. The frequency text is kept.
			txtFirstLevel.Text = "7FFF"
			txtSecondFreq.Visible = False
			txtSecondLevel.Visible = False
			txtThirdFreq.Visible = False
			txtThirdLevel.Visible = False
			Line2.Visible = FALSE
			Line3.Visible = FALSE
			lblFrequency2.Visible = FALSE
			lblLevel2.Visible = FALSE
			lblFrequency3.Visible = FALSE
			lblLevel3.Visible = FALSE
		End If
	End Sub
	
	Private Sub opt2Freqs_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt2Freqs.CheckedChanged
		If FormCDMA_CITPtr Is Nothing Then
            Exit Sub
        End If
		If CBool(eventSender.Checked) Then
			txtFirstFreq.Visible = True
			txtFirstLevel.Visible = True
			txtFirstLevel.Text = "7FFF"
			txtSecondFreq.Visible = True
			txtSecondLevel.Visible = True
			txtSecondLevel.Text = "7FFF"
			txtThirdFreq.Visible = False
			txtThirdLevel.Visible = False
			Line2.Visible = TRUE
			Line3.Visible = FALSE
			lblFrequency2.Visible = TRUE
			lblLevel2.Visible = TRUE
			lblFrequency3.Visible = FALSE
			lblLevel3.Visible = FALSE
		End If
	End Sub
	
	Private Sub opt3Freqs_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt3Freqs.CheckedChanged
		If FormCDMA_CITPtr Is Nothing Then
            Exit Sub
        End If
		If CBool(eventSender.Checked) Then
			' Every frequency row is shown here, so all three levels are reset.
			txtFirstFreq.Visible = True
			txtFirstLevel.Visible = True
			txtFirstLevel.Text = "7FFF"
			txtSecondFreq.Visible = True
			txtSecondLevel.Visible = True
			txtSecondLevel.Text = "7FFF"
			txtThirdFreq.Visible = True
			txtThirdLevel.Visible = True
			txtThirdLevel.Text = "7FFF"
			Line2.Visible = TRUE
			Line3.Visible = TRUE
			lblFrequency2.Visible = TRUE
			lblLevel2.Visible = TRUE
			lblFrequency3.Visible = TRUE
			lblLevel3.Visible = TRUE
		End If
	End Sub
	
    Private Sub cmdVibOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVibOff.Click
        ' After each click exactly one of the two buttons is green, marking the last state
        ' requested.
        CommP2K("AUD_CTRL", AnsP2K, "00", "", True)
        cmdVibOn.BackColor = ButtonColorOrig
        cmdVibOff.BackColor = ButtonColorGreen
    End Sub

    Private Sub cmdVibOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVibOn.Click
        CommP2K("AUD_CTRL", AnsP2K, "01", "", True)
        cmdVibOn.BackColor = ButtonColorGreen
        cmdVibOff.BackColor = ButtonColorOrig
    End Sub
End Class
