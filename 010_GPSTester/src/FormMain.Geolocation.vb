' Button handlers on the main form that turn text-box values into hex command strings, send them
' through ModuleGeneral.CommP2K with the "GPS" target, and show what comes back. Each handler
' first checks its inputs with IsNumeric and a range test, then encodes them with Dec2Hex and
' appends them to a fixed prefix. The prefix's first byte picks the command family and its second
' byte the variant. HexIn and HexOut are not local, so every handler overwrites them and they only
' ever hold the latest exchange. Simple commands colour their button from a one-byte reply, while
' the four geolocation requests slice HexOut by character position into result boxes.
Imports System.Math
Imports System.Array
Imports System.Convert

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Sets the logging mode from an update rate and a number of updates, and sends them as one
    ''' frame.
    ''' </summary>
    Private Sub cmdGPSLoggingModeMMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSLoggingModeMMC.Click
        ' Both mode buttons go back to the original colour before anything else, so a rejected
        ' input or an unrecognised reply leaves neither showing a result from an earlier click.
        cmdGPSLoggingModeSEEM.BackColor = ButtonColorOrig
        cmdGPSLoggingModeMMC.BackColor = ButtonColorOrig

        ' A blank or non-numeric rate is rejected before CDbl converts it. Each range check
        ' returns before the frame is built, so nothing is sent on bad input.
        If (Not IsNumeric(txtGPSLoggingModeUpdateRate.Text) OrElse (CDbl(txtGPSLoggingModeUpdateRate.Text) < 0 Or CDbl(txtGPSLoggingModeUpdateRate.Text) > 30)) Then
            IntResponse = MsgBox("Incorrect Update Rate.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Dim StrUR As String
        ' Val is used here only after the text has passed IsNumeric, so it sees the same number
        ' that the range check tested.
        StrUR = ModuleGeneral.Dec2Hex(Val(txtGPSLoggingModeUpdateRate.Text), 1)
        ' The count must lie from 1 to 600. This is checked only after the rate has been accepted,
        ' so the user sees at most one error per click.
        If (Not IsNumeric(txtGPSLoggingModeNumberUpdates.Text) OrElse (CDbl(txtGPSLoggingModeNumberUpdates.Text) < 1 Or CDbl(txtGPSLoggingModeNumberUpdates.Text) > 600)) Then
            IntResponse = MsgBox("Incorrect Number of Updates", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Dim StrNU As String
        ' The count is encoded with a width argument of 2, while the rate uses 1.
        StrNU = ModuleGeneral.Dec2Hex(Val(txtGPSLoggingModeNumberUpdates.Text), 2)
        ' The frame is the fixed prefix "0201", then the rate field, then the count field.
        HexIn = "0201" & StrUR & StrNU
        ModuleGeneral.CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        ' Only the replies "00" and "01" change the colour. Any other reply, including an empty
        ' one, leaves the original colour set above.
        If (HexOut = "00") Then cmdGPSLoggingModeMMC.BackColor = ButtonColorGreen
        If (HexOut = "01") Then cmdGPSLoggingModeMMC.BackColor = ButtonColorRed
    End Sub

    ''' <summary>
    ''' Sends the one-byte command "0A" with no parameters and colours the button from the reply,
    ''' using the same "00"/"01" rule as the logging handler.
    ''' </summary>
    Private Sub cmdGAMGPSReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGAMGPSReset.Click
        cmdGAMGPSReset.BackColor = ButtonColorOrig
        ModuleGeneral.CommP2K("GPS", AnsP2K, "0A", HexOut, True)
        If (HexOut = "00") Then cmdGAMGPSReset.BackColor = ButtonColorGreen
        If (HexOut = "01") Then cmdGAMGPSReset.BackColor = ButtonColorRed
    End Sub

    ''' <summary>
    ''' Requests a minimal position, which holds only latitude and longitude, and fills the
    ''' geolocation result boxes.
    ''' </summary>
    Private Sub cmdGPSGeolocationMinimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSGeolocationMinimal.Click
        Dim StrAccuracy As String = ""
        Dim IntAccuracy As Integer
        Dim StrRespTime As String = ""

        ' Accuracy must be numeric and from 0 to 127 whichever unit option is chosen. The check
        ' runs before the option is read.
        If (Not IsNumeric(txtGPSGeolocationAccuracy.Text) OrElse (CDbl(txtGPSGeolocationAccuracy.Text) < 0 Or CDbl(txtGPSGeolocationAccuracy.Text) > 127)) Then
            IntResponse = MsgBox("Incorrect Accuracy.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' With the 3GPP option, the entered number is sent unchanged as a one-byte-width field.
        If (optGeolocation3GPP.Checked = True) Then
            StrAccuracy = ModuleGeneral.Dec2Hex(Val(txtGPSGeolocationAccuracy.Text), 1)
        End If
        ' With the M option, the entered value is turned into a logarithmic code k = ln(r/10 + 1)
        ' / ln(1.1). Assigning the Double to an Integer rounds to the nearest whole number. For
        ' example, r = 100 gives ln 11 / ln 1.1 ≈ 25.16, so k = 25. The value 0 gives 0, and 127
        ' gives about 27.46, so k = 27. This keeps every code from 0 to 27. If neither option is
        ' checked, StrAccuracy stays empty and the frame goes out with no accuracy field.
        If (optGeolocationM.Checked = True) Then
            IntAccuracy = Log(Val(txtGPSGeolocationAccuracy.Text) / 10 + 1) / Log(1.1)
            StrAccuracy = ModuleGeneral.Dec2Hex((IntAccuracy), 1)
        End If
        ' The response time must be from 1 to 255. Accuracy is validated first, so an accuracy
        ' error hides a response-time error on the same click.
        If (Not IsNumeric(txtGPSGeolocationResponseTime.Text) OrElse (CDbl(txtGPSGeolocationResponseTime.Text) < 1 Or CDbl(txtGPSGeolocationResponseTime.Text) > 255)) Then
            IntResponse = MsgBox("Incorrect Response Time", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrRespTime = ModuleGeneral.Dec2Hex(Val(txtGPSGeolocationResponseTime.Text), 1)
        End If

        ' The second prefix byte tells the variants apart: "00" here, "01" for basic, "02" for
        ' minimal CS and "03" for basic CS. All four then send accuracy followed by response time.
        HexIn = "0100" & StrAccuracy & StrRespTime
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)


        ' Mid is 1-based. Characters 1–2 are the status, 3–4 the hemisphere code, 5–12 the
        ' latitude and 13–20 the longitude, each as hex digits passed to Hex2Dec.
        If (Mid(HexOut, 1, 2) = "00") Then
            txtGPSGeolocationResult.Text = "Success"
            ' Only codes "00" and "01" set the hemisphere. Any other code leaves the box's
            ' previous text in place.
            If (Mid(hexOut, 3, 2) = "00") Then txtGPSGeolocationDirection.Text = "North"
            If (Mid(hexOut, 3, 2) = "01") Then txtGPSGeolocationDirection.Text = "South"
            txtGPSGeolocationLatitude.Text = Hex2Dec(Mid(hexOut, 5, 8))
            txtGPSGeolocationLongitude.Text = Hex2Dec(Mid(hexOut, 13, 8))
            ' The minimal reply carries no altitude, uncertainty, speed, bearing or time, so these
            ' boxes are cleared to stop values from an earlier basic request staying on screen.
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        Else
            ' On failure the status byte is shown after "Fail w/: ", and every output box is
            ' emptied.
            txtGPSGeolocationResult.Text = "Fail w/: " & Mid(hexOut, 1, 2)
            txtGPSGeolocationDirection.Text = ""
            txtGPSGeolocationLatitude.Text = ""
            txtGPSGeolocationLongitude.Text = ""
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Requests a basic position. Input handling is the same as in the minimal handler, but the
    ''' full reply layout is decoded.
    ''' </summary>
    Private Sub cmdGPSGeolocationBasic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSGeolocationBasic.Click
        Dim StrAccuracy As String = ""
        Dim IntAccuracy As Integer
        Dim StrRespTime As String = ""

        If (Not IsNumeric(txtGPSGeolocationAccuracy.Text) OrElse (CDbl(txtGPSGeolocationAccuracy.Text) < 0 Or CDbl(txtGPSGeolocationAccuracy.Text) > 127)) Then
            IntResponse = MsgBox("Incorrect Accuracy.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        If (optGeolocation3GPP.Checked = True) Then
            StrAccuracy = ModuleGeneral.Dec2Hex(Val(txtGPSGeolocationAccuracy.Text), 1)
        End If
        If (optGeolocationM.Checked = True) Then
            ' Uses the same logarithmic accuracy code as the minimal handler. For example, 50
            ' gives ln 6 / ln 1.1 ≈ 18.8, which rounds to 19.
            IntAccuracy = Log(Val(txtGPSGeolocationAccuracy.Text) / 10 + 1) / Log(1.1)
            StrAccuracy = ModuleGeneral.Dec2Hex((IntAccuracy), 1)
        End If
        If (Not IsNumeric(txtGPSGeolocationResponseTime.Text) OrElse (CDbl(txtGPSGeolocationResponseTime.Text) < 1 Or CDbl(txtGPSGeolocationResponseTime.Text) > 255)) Then
            IntResponse = MsgBox("Incorrect Response Time", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrRespTime = ModuleGeneral.Dec2Hex(Val(txtGPSGeolocationResponseTime.Text), 1)
        End If

        ' The "0101" prefix selects the basic variant. The rest of the frame is built as in the
        ' minimal request.
        HexIn = "0101" & StrAccuracy & StrRespTime
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)


        If (Mid(HexOut, 1, 2) = "00") Then
            txtGPSGeolocationResult.Text = "Success"
            If (Mid(hexOut, 3, 2) = "00") Then txtGPSGeolocationDirection.Text = "North"
            If (Mid(hexOut, 3, 2) = "01") Then txtGPSGeolocationDirection.Text = "South"
            txtGPSGeolocationLatitude.Text = Hex2Dec(Mid(hexOut, 5, 8))
            txtGPSGeolocationLongitude.Text = Hex2Dec(Mid(hexOut, 13, 8))
            ' After the 20 characters shared with the minimal layout come the altitude direction
            ' at 21–22 and the altitude at 23–26. Then come one-byte fields at 27–36 for the major
            ' and minor uncertainty, the orientation, the altitude uncertainty and the confidence.
            ' Two-byte fields at 37–48 hold the horizontal speed, the bearing and the GPS time, so
            ' a complete success reply is 48 hex characters.
            If (Mid(hexOut, 21, 2) = "00") Then txtGPSGeolocationDirectionofAltitude.Text = "Height"
            If (Mid(hexOut, 21, 2) = "01") Then txtGPSGeolocationDirectionofAltitude.Text = "Depth"
            ' Altitude is shown as an unsigned magnitude. Its sign is carried separately by the
            ' Height/Depth code just above.
            txtGPSGeolocationAltitude.Text = Hex2Dec(Mid(hexOut, 23, 4))
            txtGPSGeolocationUncertMajor.Text = Hex2Dec(Mid(hexOut, 27, 2))
            txtGPSGeolocationUncertMinor.Text = Hex2Dec(Mid(hexOut, 29, 2))
            txtGPSGeolocationOrientMajor.Text = Hex2Dec(Mid(hexOut, 31, 2))
            txtGPSGeolocationUncertAltitude.Text = Hex2Dec(Mid(hexOut, 33, 2))
            txtGPSGeolocationConfidence.Text = Hex2Dec(Mid(hexOut, 35, 2))
            txtGPSGeolocationHorizSpeed.Text = Hex2Dec(Mid(hexOut, 37, 4))
            txtGPSGeolocationBearing.Text = Hex2Dec(Mid(hexOut, 41, 4))
            txtGPSGeolocationGPSTime.Text = Hex2Dec(Mid(hexOut, 45, 4))
        Else
            ' On failure the reply is decoded no further than its status byte, and every field is
            ' cleared.
            txtGPSGeolocationResult.Text = "Fail w/: " & Mid(hexOut, 1, 2)
            txtGPSGeolocationDirection.Text = ""
            txtGPSGeolocationLatitude.Text = ""
            txtGPSGeolocationLongitude.Text = ""
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same as the minimal request except for the "0102" prefix. It fills and clears the same
    ''' boxes.
    ''' </summary>
    Private Sub cmdGPSGeolocationMinimalCS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSGeolocationMinimalCS.Click
        Dim StrAccuracy As String = ""
        Dim IntAccuracy As Integer
        Dim StrRespTime As String = ""

        If (Not IsNumeric(txtGPSGeolocationAccuracy.Text) OrElse (CDbl(txtGPSGeolocationAccuracy.Text) < 0 Or CDbl(txtGPSGeolocationAccuracy.Text) > 127)) Then
            IntResponse = MsgBox("Incorrect Accuracy.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        If (optGeolocation3GPP.Checked = True) Then
            StrAccuracy = ModuleGeneral.Dec2Hex(Val(txtGPSGeolocationAccuracy.Text), 1)
        End If
        If (optGeolocationM.Checked = True) Then
            IntAccuracy = Log(Val(txtGPSGeolocationAccuracy.Text) / 10 + 1) / Log(1.1)
            StrAccuracy = ModuleGeneral.Dec2Hex((IntAccuracy), 1)
        End If
        If (Not IsNumeric(txtGPSGeolocationResponseTime.Text) OrElse (CDbl(txtGPSGeolocationResponseTime.Text) < 1 Or CDbl(txtGPSGeolocationResponseTime.Text) > 255)) Then
            IntResponse = MsgBox("Incorrect Response Time", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrRespTime = ModuleGeneral.Dec2Hex(Val(txtGPSGeolocationResponseTime.Text), 1)
        End If

        ' The second prefix byte "02" is the only difference from the minimal frame.
        HexIn = "0102" & StrAccuracy & StrRespTime
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)


        ' The reply uses the same 20-character layout as the minimal request, so the extended
        ' boxes are cleared here as well.
        If (Mid(HexOut, 1, 2) = "00") Then
            txtGPSGeolocationResult.Text = "Success"
            If (Mid(hexOut, 3, 2) = "00") Then txtGPSGeolocationDirection.Text = "North"
            If (Mid(hexOut, 3, 2) = "01") Then txtGPSGeolocationDirection.Text = "South"
            txtGPSGeolocationLatitude.Text = Hex2Dec(Mid(hexOut, 5, 8))
            txtGPSGeolocationLongitude.Text = Hex2Dec(Mid(hexOut, 13, 8))
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        Else
            txtGPSGeolocationResult.Text = "Fail w/: " & Mid(hexOut, 1, 2)
            txtGPSGeolocationDirection.Text = ""
            txtGPSGeolocationLatitude.Text = ""
            txtGPSGeolocationLongitude.Text = ""
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same as the basic request except for the "0103" prefix, and it decodes the same 48-character
    ''' reply layout.
    ''' </summary>
    Private Sub cmdGPSGeolocationBasicCS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSGeolocationBasicCS.Click
        Dim StrAccuracy As String = ""
        Dim IntAccuracy As Integer
        Dim StrRespTime As String = ""

        If (Not IsNumeric(txtGPSGeolocationAccuracy.Text) OrElse (CDbl(txtGPSGeolocationAccuracy.Text) < 0 Or CDbl(txtGPSGeolocationAccuracy.Text) > 127)) Then
            IntResponse = MsgBox("Incorrect Accuracy.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        If (optGeolocation3GPP.Checked = True) Then
            StrAccuracy = ModuleGeneral.Dec2Hex(Val(txtGPSGeolocationAccuracy.Text), 1)
        End If
        If (optGeolocationM.Checked = True) Then
            IntAccuracy = Log(Val(txtGPSGeolocationAccuracy.Text) / 10 + 1) / Log(1.1)
            StrAccuracy = ModuleGeneral.Dec2Hex((IntAccuracy), 1)
        End If
        If (Not IsNumeric(txtGPSGeolocationResponseTime.Text) OrElse (CDbl(txtGPSGeolocationResponseTime.Text) < 1 Or CDbl(txtGPSGeolocationResponseTime.Text) > 255)) Then
            IntResponse = MsgBox("Incorrect Response Time", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrRespTime = ModuleGeneral.Dec2Hex(Val(txtGPSGeolocationResponseTime.Text), 1)
        End If

        ' The second prefix byte "03" is the only difference from the basic frame.
        HexIn = "0103" & StrAccuracy & StrRespTime
        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)


        ' The field offsets match the basic handler exactly. A change to the reply layout has to
        ' be made in both places.
        If (Mid(HexOut, 1, 2) = "00") Then
            txtGPSGeolocationResult.Text = "Success"
            If (Mid(hexOut, 3, 2) = "00") Then txtGPSGeolocationDirection.Text = "North"
            If (Mid(hexOut, 3, 2) = "01") Then txtGPSGeolocationDirection.Text = "South"
            txtGPSGeolocationLatitude.Text = Hex2Dec(Mid(hexOut, 5, 8))
            txtGPSGeolocationLongitude.Text = Hex2Dec(Mid(hexOut, 13, 8))
            If (Mid(hexOut, 21, 2) = "00") Then txtGPSGeolocationDirectionofAltitude.Text = "Height"
            If (Mid(hexOut, 21, 2) = "01") Then txtGPSGeolocationDirectionofAltitude.Text = "Depth"
            txtGPSGeolocationAltitude.Text = Hex2Dec(Mid(hexOut, 23, 4))
            txtGPSGeolocationUncertMajor.Text = Hex2Dec(Mid(hexOut, 27, 2))
            txtGPSGeolocationUncertMinor.Text = Hex2Dec(Mid(hexOut, 29, 2))
            txtGPSGeolocationOrientMajor.Text = Hex2Dec(Mid(hexOut, 31, 2))
            txtGPSGeolocationUncertAltitude.Text = Hex2Dec(Mid(hexOut, 33, 2))
            txtGPSGeolocationConfidence.Text = Hex2Dec(Mid(hexOut, 35, 2))
            txtGPSGeolocationHorizSpeed.Text = Hex2Dec(Mid(hexOut, 37, 4))
            txtGPSGeolocationBearing.Text = Hex2Dec(Mid(hexOut, 41, 4))
            txtGPSGeolocationGPSTime.Text = Hex2Dec(Mid(hexOut, 45, 4))
        Else
            txtGPSGeolocationResult.Text = "Fail w/: " & Mid(hexOut, 1, 2)
            txtGPSGeolocationDirection.Text = ""
            txtGPSGeolocationLatitude.Text = ""
            txtGPSGeolocationLongitude.Text = ""
            txtGPSGeolocationDirectionofAltitude.Text = ""
            txtGPSGeolocationAltitude.Text = ""
            txtGPSGeolocationUncertMajor.Text = ""
            txtGPSGeolocationUncertMinor.Text = ""
            txtGPSGeolocationOrientMajor.Text = ""
            txtGPSGeolocationUncertAltitude.Text = ""
            txtGPSGeolocationConfidence.Text = ""
            txtGPSGeolocationHorizSpeed.Text = ""
            txtGPSGeolocationBearing.Text = ""
            txtGPSGeolocationGPSTime.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sends a CNO tracking command in normal mode with a reporting frequency from 1 to 30.
    ''' </summary>
    Private Sub cmdGPSCNOTrackingNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGPSCNOTrackingNormal.Click
        Dim StrFreq As String

        ' A rejected frequency exits before the button colours are reset, so both tracking buttons
        ' keep whatever colour they showed before.
        If (Not IsNumeric(txtGPSCNOTrackingFrequency.Text) OrElse (CDbl(txtGPSCNOTrackingFrequency.Text) < 1 Or CDbl(txtGPSCNOTrackingFrequency.Text) > 30)) Then
            IntResponse = MsgBox("Incorrect Frequency.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            StrFreq = ModuleGeneral.Dec2Hex(Val(txtGPSCNOTrackingFrequency.Text), 1)
        End If
        ' The frame is "0700", then the frequency field, then a fixed trailing "00" byte.
        HexIn = "0700" & StrFreq & "00"
        ' The test-mode button is reset as well, so at most one of the pair shows a result after
        ' this call.
        cmdGPSCNOTrackingNormal.BackColor = ButtonColorOrig
        cmdGPSCNOTrackingTest.BackColor = ButtonColorOrig
        ModuleGeneral.CommP2K("GPS", AnsP2K, HexIn, HexOut, True)
        ' As with the other simple commands, only "00" and "01" change the colour, and any other
        ' reply leaves both buttons at the original colour.
        If (HexOut = "00") Then cmdGPSCNOTrackingNormal.BackColor = ButtonColorGreen
        If (HexOut = "01") Then cmdGPSCNOTrackingNormal.BackColor = ButtonColorRed
    End Sub

#End Region


End Class
