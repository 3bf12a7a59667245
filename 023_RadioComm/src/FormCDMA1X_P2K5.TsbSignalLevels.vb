Imports Gigasoft.ProEssentials.Enums


Partial Public Class FormCDMA1X_P2K5
    Inherits System.Windows.Forms.Form
#Region "TSB Signal Level Setup"

    ''' <summary>
    ''' After a reply of the expected size, HexOut holds N setting words and then N data words, four
    ''' hex characters each. Boxes 1 to N of each row are filled and boxes N+1 to 24 stay blank, so
    ''' N can be from 1 to 24.
    ''' </summary>
    Private Sub ButtonTSBSignalLevelRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTSBSignalLevelRead.Click

        '*****************************************************************************************
        '* Name: ButtonTSBSignalLevelRead_Click
        '* Abstract: Reads the TSB signal level points from the radio and displays them
        '*****************************************************************************************

        Dim NumDataPoints1 As Double

        'note P2K05 and P2K12 use different numbers
        Dim NumBytesP2K05 As Integer = 8
        ' The test is an exact string match on CmdFormat. Any format other than "P2K05" keeps the
        ' expected value of 8.
        If CmdFormat = "P2K05" Then
            ' Under P2K05 the reply is accepted only when AnsP2K comes back as 6. A P2K05 reply
            ' checked against 8 would never be displayed.
            NumBytesP2K05 = 6
        End If

        ' Both rows are blanked before the radio is asked. A rejected reply, a length that matches
        ' no branch, or a table shorter than the previous one then leaves no numbers from an
        ' earlier click on screen.
        TextBoxTSBSignalLevelS1.Text = ""
        ' The whole clear runs before the radio is asked, so if the CommP2K call raises an
        ' exception the handler leaves with the setting row already empty. It never leaves a mix
        ' of old and new values.
        TextBoxTSBSignalLevelS2.Text = ""
        TextBoxTSBSignalLevelS3.Text = ""
        TextBoxTSBSignalLevelS4.Text = ""
        TextBoxTSBSignalLevelS5.Text = ""
        TextBoxTSBSignalLevelS6.Text = ""
        ' Each box is cleared by its own statement, with no loop over a collection of controls. A
        ' box added to this row has to be added here by name, and also to every branch below that
        ' should fill it.
        TextBoxTSBSignalLevelS7.Text = ""
        TextBoxTSBSignalLevelS8.Text = ""
        TextBoxTSBSignalLevelS9.Text = ""
        TextBoxTSBSignalLevelS10.Text = ""
        TextBoxTSBSignalLevelS11.Text = ""
        TextBoxTSBSignalLevelS12.Text = ""
        ' Box Sk is written only by the branches whose point count N is k or more, which is 25-k
        ' branches. S12, for example, is filled by the 13 branches from twelve to twenty-four
        ' points, and this clear is the only thing that blanks it for the other eleven.
        TextBoxTSBSignalLevelS13.Text = ""
        TextBoxTSBSignalLevelS14.Text = ""
        TextBoxTSBSignalLevelS15.Text = ""
        TextBoxTSBSignalLevelS16.Text = ""
        TextBoxTSBSignalLevelS17.Text = ""
        ' These statements only assign Text and read nothing back. Their order among themselves
        ' has no effect on the result, as long as all of them come before the branch that fills
        ' the rows.
        TextBoxTSBSignalLevelS18.Text = ""
        TextBoxTSBSignalLevelS19.Text = ""
        TextBoxTSBSignalLevelS20.Text = ""
        TextBoxTSBSignalLevelS21.Text = ""
        TextBoxTSBSignalLevelS22.Text = ""
        TextBoxTSBSignalLevelS23.Text = ""
        ' S24 is written by one branch only, the twenty-four-point one. So for every shorter table
        ' this is the line that keeps the last setting box empty.
        TextBoxTSBSignalLevelS24.Text = ""

        ' The data row is cleared for the same reason as the setting row. Each branch below writes
        ' only boxes 1 to N, so without this a shorter table would leave old data values past N.
        TextBoxTSBSignalLevelD1.Text = ""
        ' The data row uses the same one-statement-per-box pattern as the setting row. Keep the
        ' two lists matched box for box. A data box left out here could show a stale value beside
        ' a blank setting box, and the pair would no longer describe the same point.
        TextBoxTSBSignalLevelD2.Text = ""
        TextBoxTSBSignalLevelD3.Text = ""
        TextBoxTSBSignalLevelD4.Text = ""
        TextBoxTSBSignalLevelD5.Text = ""
        TextBoxTSBSignalLevelD6.Text = ""
        TextBoxTSBSignalLevelD7.Text = ""
        ' Data boxes follow the same rule as setting boxes: Dk is filled only when N is at least
        ' k. After an eight-point read, D9 and every box after it keep the blank set here.
        TextBoxTSBSignalLevelD8.Text = ""
        TextBoxTSBSignalLevelD9.Text = ""
        TextBoxTSBSignalLevelD10.Text = ""
        TextBoxTSBSignalLevelD11.Text = ""
        TextBoxTSBSignalLevelD12.Text = ""
        ' Suppose an eleven-point read follows a twelve-point one. D12 keeps the empty text from
        ' this line while D11 gets the new last value, so the row visibly ends at the table
        ' length.
        TextBoxTSBSignalLevelD13.Text = ""
        TextBoxTSBSignalLevelD14.Text = ""
        TextBoxTSBSignalLevelD15.Text = ""
        TextBoxTSBSignalLevelD16.Text = ""
        TextBoxTSBSignalLevelD17.Text = ""
        TextBoxTSBSignalLevelD18.Text = ""
        ' A maintainer renaming a data box has to change it here and in each of the 25-k branches
        ' that write it. D19, for example, appears in the six branches from nineteen to
        ' twenty-four points.
        TextBoxTSBSignalLevelD19.Text = ""
        TextBoxTSBSignalLevelD20.Text = ""
        TextBoxTSBSignalLevelD21.Text = ""
        TextBoxTSBSignalLevelD22.Text = ""
        TextBoxTSBSignalLevelD23.Text = ""
        ' After this statement all 48 boxes are empty. Nothing below blanks a box again, so every
        ' box the chosen branch does not write stays empty.
        TextBoxTSBSignalLevelD24.Text = ""

        'the following code is written to display the TSB signal level defaults
        Comm_P2K.CommP2K("TSB_SIGNAL_LEVEL", AnsP2K, "01", HexOut, True)

        ' HexOut is parsed only when AnsP2K equals the value chosen for the current format.
        ' Otherwise the method ends silently with both rows blank and no message.
        If AnsP2K = NumBytesP2K05 Then
            ' This is a byte count, not a point count. Two hex characters make a byte, and each
            ' point uses four bytes: two for its setting word and two for its data word. For
            ' example, a 40-character HexOut gives 20 here, which is five points.
            NumDataPoints1 = Len(HexOut) / 2
            ' Only the exact multiples of 4 from 4 to 96 match a branch. The division is done in
            ' Double, so an odd-length HexOut gives a fraction such as 4.5. That, an empty string
            ' (0), or more than 96 bytes (over 24 points) falls through every branch and leaves
            ' the rows blank.
            If NumDataPoints1 = 4 Then
                'one data point
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)

                ' One point: the setting takes characters 1 to 4 and the data word takes 5 to 8,
                ' which is the whole 8-character string. The setting fields pass False to Hex2Dec
                ' and the data fields pass True, and every branch keeps that pairing.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 5, 4), True)
            ElseIf NumDataPoints1 = 8 Then
                'two data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Every field is four characters wide, so field k of a row starts at 1 + 4*(k-1).
                ' Setting 2 therefore starts at 5.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)

                ' The data row begins right after all N settings, at 4N+1. With two points that is
                ' character 9, and D2 ends at 16, the full length.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 9, 4), True)
                ' This is the general data formula at work: field k of the data row starts at
                ' 4N+4k-3. With N=2 and k=2 that is 8+8-3 = 13, which is also S2 at 5 plus the
                ' 8-character setting block.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 13, 4), True)
            ElseIf NumDataPoints1 = 12 Then
                'three data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Three points: the settings sit at 1, 5 and 9 and fill characters 1 to 12.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Setting positions follow 4k-3 and never involve N. S3 therefore reads characters
                ' 9 to 12 in this branch and in every larger one.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)

                ' Data starts at 4*3+1 = 13. D3 at 21 runs to 24, the last character of a 12-byte
                ' reply.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 13, 4), True)
                ' D2 here is 4*3+4*2-3 = 17. That is exactly 12 characters after S2 at 5, the
                ' width of the three-word setting block, so S2 and D2 describe the same point.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 17, 4), True)
                ' This branch makes six Hex2Dec calls, two per point. The 24 characters consumed
                ' equal twice the 12 bytes in NumDataPoints1, so no character is skipped or read
                ' twice.
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 21, 4), True)
            ElseIf NumDataPoints1 = 16 Then
                'four data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Four points: the settings fill characters 1 to 16.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' S3 starts at 9 in this branch as in the three-point branch. Only the data
                ' offsets move when N grows; the setting fields stay where they are.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                ' S4 at 13 is the last setting word. Its four characters end at 16, which is 4N
                ' for N=4, the boundary between the two halves of HexOut.
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)

                ' Data starts at 17, and D4 at 29 ends exactly at character 32.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 17, 4), True)
                ' D2 = 4*4+8-3 = 21, which is 16 characters after S2 at 5. In every branch the gap
                ' between a setting and its data word is 4N characters.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 21, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 25, 4), True)
                ' The last data field always starts at 8N-3. Here 8*4-3 = 29, and reading four
                ' characters from there reaches 32, the full length of a 16-byte reply.
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 29, 4), True)
            ElseIf NumDataPoints1 = 20 Then
                'five data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Five points: the settings fill characters 1 to 20.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' None of these statements changes HexOut, and each one reads its own slice. The
                ' order of the assignments inside a branch therefore does not affect what is
                ' displayed.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                ' S5 at 4*5-3 = 17 runs to 20. Since the data block of a five-point table starts
                ' at 21, the halves meet with no gap and no overlap.
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)

                ' Data starts at 21, and D5 at 37 ends at character 40.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 21, 4), True)
                ' D2 = 20+8-3 = 25, which is S2 at 5 plus the 20-character setting half. The same
                ' 4N step pairs Sk and Dk for every k in this branch.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 25, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 29, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 33, 4), True)
                ' Ten Hex2Dec calls cover 40 characters. This agrees with NumDataPoints1 = 20
                ' bytes for the five points.
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 37, 4), True)
            ElseIf NumDataPoints1 = 24 Then
                'six data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Six points: the settings fill characters 1 to 24.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' From three points upward every branch repeats S3 at 9 unchanged. Changing the
                ' width of a setting field would mean editing this position in each of them.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                ' S6 is the final setting here, at 4*6-3 = 21. Its slice ends at 24, which equals
                ' 4N for N=6.
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)

                ' Data starts at 25, and D6 at 45 ends at character 48.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 25, 4), True)
                ' D1 starts at 4N+1, so it moves with each branch: 5, 9, 13 and so on, reaching 25
                ' here. D2 follows at 29, which is S2 at 5 plus 24.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 29, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 33, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 37, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 41, 4), True)
                ' D6 is the last field, at 8N-3 = 45. Four characters from 45 reach 48, the full
                ' length when NumDataPoints1 is 24.
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 45, 4), True)
            ElseIf NumDataPoints1 = 28 Then
                'seven data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Seven points: the settings fill characters 1 to 28.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' The branch conditions are tested in order, so a seven-point reply is matched
                ' only after the six smaller byte counts 4 to 24 have failed. Each value can equal
                ' just one literal, so at most one branch ever runs.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                ' S7 at 25 ends at 28. That is half of the 56 characters a 28-byte reply holds.
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)

                ' Data starts at 29, and D7 at 53 ends at character 56.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 29, 4), True)
                ' D2 = 28+8-3 = 33, which is S2 at 5 plus 28.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 33, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 37, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 41, 4), True)
                ' As a middle check, D5 = 4*7+4*5-3 = 45, and S5 at 17 plus the 28-character
                ' offset also gives 45.
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 45, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 49, 4), True)
                ' This branch makes fourteen calls: seven with False for the settings and seven
                ' with True for the data. The pairing counts match the point count.
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 53, 4), True)
            ElseIf NumDataPoints1 = 32 Then
                'eight data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Eight points: the settings fill characters 1 to 32.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' S3 at 9 again. The first N statements of each branch are identical from one
                ' branch to the next, and only how many of them appear changes.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                ' S5 at 17 is the same slice that S5 reads in every branch from five points up.
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                ' S8 at 29 is the last setting and ends at 32, which is 4N for N=8. The next
                ' character is where the data half begins.
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)

                ' Data starts at 33, and D8 at 61 ends at character 64.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 33, 4), True)
                ' D2 = 32+8-3 = 37, which is S2 at 5 plus 32.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 37, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 41, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 45, 4), True)
                ' D5 = 32+20-3 = 49, which is also S5 at 17 plus 32. This agreement is what keeps
                ' each setting box above the data box of the same point.
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 49, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 53, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 57, 4), True)
                ' The last data slice, 61 to 64, closes a 64-character reply, and 64 characters
                ' halve to the 32 bytes that select this branch.
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 61, 4), True)
            ElseIf NumDataPoints1 = 36 Then
                'nine data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Nine points: the settings fill characters 1 to 36.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' In the nine-point branch the settings occupy 36 characters. Each one still
                ' starts at 4k-3 regardless of N.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                ' S9 at 4*9-3 = 33 ends at 36. Because 36 is 4N, the very next character begins
                ' the data half.
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)

                ' Data starts at 37, and D9 at 69 ends at character 72.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 37, 4), True)
                ' D2 = 36+8-3 = 41, which is 36 past S2 at 5.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 41, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 45, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 49, 4), True)
                ' As a worked middle value, D5 = 36+4*5-3 = 53, which equals S5 at 17 plus 36.
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 53, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 57, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 61, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 65, 4), True)
                ' Eighteen Hex2Dec calls consume 72 characters, which is twice the 36 bytes of
                ' this branch.
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 69, 4), True)
            ElseIf NumDataPoints1 = 40 Then
                'ten data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Ten points: the settings fill characters 1 to 40.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' From here on a branch has at least twenty statements. Each one can be checked
                ' against the 4k-3 setting formula and the 4N+4k-3 data formula.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                ' S10 at 37 is the last setting for ten points. Its slice ends at 40, the middle
                ' of an 80-character reply.
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)

                ' Data starts at 41, and D10 at 77 ends at character 80.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 41, 4), True)
                ' D2 = 40+8-3 = 45, which is S2 at 5 plus the 40-character setting half.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 45, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 49, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 53, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 57, 4), True)
                ' D6 = 40+24-3 = 61, and S6 at 21 plus 40 gives the same 61.
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 61, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 65, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 69, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 73, 4), True)
                ' D10 starts at 8N-3 = 77 for N=10. Reading four characters reaches 80, which is
                ' the full string when NumDataPoints1 is 40.
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
            ElseIf NumDataPoints1 = 44 Then
                'eleven data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Eleven points: the settings fill characters 1 to 44.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' The eleven-point branch is reached only when HexOut is exactly 88 characters
                ' long, because Len/2 must equal 44.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                ' S11 at 4*11-3 = 41 runs to 44, which is 4N, and the data begins at the following
                ' character.
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)

                ' Data starts at 45, and D11 at 85 ends at character 88.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 45, 4), True)
                ' D2 = 44+8-3 = 49, which is S2 at 5 plus 44.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 49, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 53, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 57, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 61, 4), True)
                ' D6 = 44+24-3 = 65, which is S6 at 21 plus 44.
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 65, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 69, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 73, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                ' Twenty-two calls are made in this branch, and the final slice 85 to 88 exactly
                ' reaches the string length.
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
            ElseIf NumDataPoints1 = 48 Then
                'twelve data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Twelve points: the settings fill characters 1 to 48.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' For twelve points the settings span 48 characters, which is half of a
                ' 96-character reply.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                ' S5 at 17 keeps the same position here as in every branch that has a fifth point.
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                ' S12 at 45 is the last setting and ends at 48, one character before the data
                ' half.
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)

                ' Data starts at 49, and D12 at 93 ends at character 96.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 49, 4), True)
                ' D2 = 48+8-3 = 53, which is 48 past S2 at 5.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 53, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 57, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 61, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 65, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 69, 4), True)
                ' D7 = 48+28-3 = 73, and S7 at 25 plus 48 also gives 73.
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 73, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                ' Twenty-four calls cover all 96 characters, which matches NumDataPoints1 = 48.
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
            ElseIf NumDataPoints1 = 52 Then
                'thirteen data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Thirteen points: the settings fill characters 1 to 52.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Thirteen points take 104 characters. The setting slices fill the first 52 of
                ' them.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                ' S13 at 4*13-3 = 49 ends at 52, which is 4N for this branch.
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)

                ' Data starts at 53, and D13 at 101 ends at character 104.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 53, 4), True)
                ' D2 = 52+8-3 = 57, which is S2 at 5 plus 52.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 57, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 61, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 65, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 69, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 73, 4), True)
                ' D7 = 52+28-3 = 77, which is S7 at 25 plus 52.
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                ' D13 at 8N-3 = 101 ends at 104, the full length that gives 52 bytes.
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
            ElseIf NumDataPoints1 = 56 Then
                'fourteen data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Fourteen points: the settings fill characters 1 to 56.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' S3 at 9 again. The setting statements are character-for-character the same in
                ' every branch that has a third point.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                ' S14 at 53 ends at 56, which is 4N for fourteen points.
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)

                ' Data starts at 57, and D14 at 109 ends at character 112.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 57, 4), True)
                ' D2 = 56+8-3 = 61, which is 56 past S2 at 5.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 61, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 65, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 69, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 73, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
                ' D7 = 56+28-3 = 81, and S7 at 25 plus 56 agrees.
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                ' Twenty-eight calls in total. The last slice, 109 to 112, closes a 112-character
                ' reply.
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
            ElseIf NumDataPoints1 = 60 Then
                'fifteen data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Fifteen points: the settings fill characters 1 to 60.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Fifteen points take 120 characters, and the settings fill the first 60 of them.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                ' S15 at 4*15-3 = 57 ends at 60, which is 4N for N=15.
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)

                ' Data starts at 61, and D15 at 117 ends at character 120.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 61, 4), True)
                ' D2 = 60+8-3 = 65, which is S2 at 5 plus 60.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 65, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 69, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 73, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                ' D8 = 60+32-3 = 89, and S8 at 29 plus 60 also gives 89.
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                ' D15 at 8N-3 = 117 runs to 120, which is the full length when NumDataPoints1 is
                ' 60.
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
            ElseIf NumDataPoints1 = 64 Then
                'sixteen data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Sixteen points: the settings fill characters 1 to 64.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' The sixteen-point branch needs HexOut to be exactly 128 characters long.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)
                ' S16 at 61 ends at 64. The setting half closes exactly at the midpoint of the
                ' reply.
                TextBoxTSBSignalLevelS16.Text = Hex2Dec(Mid(HexOut, 61, 4), False)

                ' Data starts at 65, and D16 at 125 ends at character 128.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 65, 4), True)
                ' D2 = 64+8-3 = 69, which is S2 at 5 plus 64.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 69, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 73, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                ' D8 = 64+32-3 = 93, which is S8 at 29 plus 64.
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 121, 4), True)
                ' Thirty-two Hex2Dec calls consume all 128 characters, twice the 64 bytes.
                TextBoxTSBSignalLevelD16.Text = Hex2Dec(Mid(HexOut, 125, 4), True)
            ElseIf NumDataPoints1 = 68 Then
                'seventeen data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Seventeen points: the settings fill characters 1 to 68.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Seventeen points take 136 characters. The setting slices use the first 68.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)
                TextBoxTSBSignalLevelS16.Text = Hex2Dec(Mid(HexOut, 61, 4), False)
                ' S17 at 4*17-3 = 65 ends at 68, which is 4N for seventeen points.
                TextBoxTSBSignalLevelS17.Text = Hex2Dec(Mid(HexOut, 65, 4), False)

                ' Data starts at 69, and D17 at 133 ends at character 136.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 69, 4), True)
                ' D2 = 68+8-3 = 73, which is 68 past S2 at 5.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 73, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                ' D9 = 68+36-3 = 101, and S9 at 33 plus 68 gives the same value.
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 121, 4), True)
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 125, 4), True)
                TextBoxTSBSignalLevelD16.Text = Hex2Dec(Mid(HexOut, 129, 4), True)
                ' D17 at 8N-3 = 133 ends at 136, which is the full length for 68 bytes.
                TextBoxTSBSignalLevelD17.Text = Hex2Dec(Mid(HexOut, 133, 4), True)
            ElseIf NumDataPoints1 = 72 Then
                'eighteen data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Eighteen points: the settings fill characters 1 to 72.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Eighteen points take 144 characters, and the settings fill the first 72.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)
                TextBoxTSBSignalLevelS16.Text = Hex2Dec(Mid(HexOut, 61, 4), False)
                TextBoxTSBSignalLevelS17.Text = Hex2Dec(Mid(HexOut, 65, 4), False)
                ' S18 at 69 ends at 72, which is 4N for N=18.
                TextBoxTSBSignalLevelS18.Text = Hex2Dec(Mid(HexOut, 69, 4), False)

                ' Data starts at 73, and D18 at 141 ends at character 144.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 73, 4), True)
                ' D2 = 72+8-3 = 77, which is S2 at 5 plus 72.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                ' D9 = 72+36-3 = 105, which is S9 at 33 plus 72.
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 121, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 125, 4), True)
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 129, 4), True)
                TextBoxTSBSignalLevelD16.Text = Hex2Dec(Mid(HexOut, 133, 4), True)
                TextBoxTSBSignalLevelD17.Text = Hex2Dec(Mid(HexOut, 137, 4), True)
                ' Thirty-six calls are made in this branch. The last slice, 141 to 144, reaches
                ' the end of the string.
                TextBoxTSBSignalLevelD18.Text = Hex2Dec(Mid(HexOut, 141, 4), True)
            ElseIf NumDataPoints1 = 76 Then
                'nineteen data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Nineteen points: the settings fill characters 1 to 76.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Nineteen points need exactly 152 characters, so Len/2 gives 76.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)
                TextBoxTSBSignalLevelS16.Text = Hex2Dec(Mid(HexOut, 61, 4), False)
                TextBoxTSBSignalLevelS17.Text = Hex2Dec(Mid(HexOut, 65, 4), False)
                TextBoxTSBSignalLevelS18.Text = Hex2Dec(Mid(HexOut, 69, 4), False)
                ' S19 at 4*19-3 = 73 ends at 76, the boundary before the data half.
                TextBoxTSBSignalLevelS19.Text = Hex2Dec(Mid(HexOut, 73, 4), False)

                ' Data starts at 77, and D19 at 149 ends at character 152.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 77, 4), True)
                ' D2 = 76+8-3 = 81, which is 76 past S2 at 5.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                ' D11 = 76+44-3 = 117, and S11 at 41 plus 76 agrees.
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 121, 4), True)
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 125, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 129, 4), True)
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 133, 4), True)
                TextBoxTSBSignalLevelD16.Text = Hex2Dec(Mid(HexOut, 137, 4), True)
                TextBoxTSBSignalLevelD17.Text = Hex2Dec(Mid(HexOut, 141, 4), True)
                TextBoxTSBSignalLevelD18.Text = Hex2Dec(Mid(HexOut, 145, 4), True)
                ' D19 at 8N-3 = 149 ends at 152, which is the full length for 76 bytes.
                TextBoxTSBSignalLevelD19.Text = Hex2Dec(Mid(HexOut, 149, 4), True)
            ElseIf NumDataPoints1 = 80 Then
                'twenty data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Twenty points: the settings fill characters 1 to 80.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Twenty points take 160 characters, and the settings fill the first 80.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)
                TextBoxTSBSignalLevelS16.Text = Hex2Dec(Mid(HexOut, 61, 4), False)
                TextBoxTSBSignalLevelS17.Text = Hex2Dec(Mid(HexOut, 65, 4), False)
                TextBoxTSBSignalLevelS18.Text = Hex2Dec(Mid(HexOut, 69, 4), False)
                TextBoxTSBSignalLevelS19.Text = Hex2Dec(Mid(HexOut, 73, 4), False)
                ' S20 at 77 ends at 80, which is 4N for twenty points.
                TextBoxTSBSignalLevelS20.Text = Hex2Dec(Mid(HexOut, 77, 4), False)

                ' Data starts at 81, and D20 at 157 ends at character 160.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 81, 4), True)
                ' D2 = 80+8-3 = 85, which is S2 at 5 plus 80.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                ' D10 = 80+40-3 = 117, which is S10 at 37 plus 80.
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 121, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 125, 4), True)
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 129, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 133, 4), True)
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 137, 4), True)
                TextBoxTSBSignalLevelD16.Text = Hex2Dec(Mid(HexOut, 141, 4), True)
                TextBoxTSBSignalLevelD17.Text = Hex2Dec(Mid(HexOut, 145, 4), True)
                TextBoxTSBSignalLevelD18.Text = Hex2Dec(Mid(HexOut, 149, 4), True)
                TextBoxTSBSignalLevelD19.Text = Hex2Dec(Mid(HexOut, 153, 4), True)
                ' Forty calls cover all 160 characters, twice the 80 bytes that select this
                ' branch.
                TextBoxTSBSignalLevelD20.Text = Hex2Dec(Mid(HexOut, 157, 4), True)
            ElseIf NumDataPoints1 = 84 Then
                'twenty-one data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Twenty-one points: the settings fill characters 1 to 84.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Twenty-one points take 168 characters. The first 84 of them are setting words.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)
                TextBoxTSBSignalLevelS16.Text = Hex2Dec(Mid(HexOut, 61, 4), False)
                TextBoxTSBSignalLevelS17.Text = Hex2Dec(Mid(HexOut, 65, 4), False)
                TextBoxTSBSignalLevelS18.Text = Hex2Dec(Mid(HexOut, 69, 4), False)
                TextBoxTSBSignalLevelS19.Text = Hex2Dec(Mid(HexOut, 73, 4), False)
                TextBoxTSBSignalLevelS20.Text = Hex2Dec(Mid(HexOut, 77, 4), False)
                ' S21 at 4*21-3 = 81 ends at 84, which is 4N for N=21.
                TextBoxTSBSignalLevelS21.Text = Hex2Dec(Mid(HexOut, 81, 4), False)

                ' Data starts at 85, and D21 at 165 ends at character 168.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 85, 4), True)
                ' D2 = 84+8-3 = 89, which is 84 past S2 at 5.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 121, 4), True)
                ' D11 = 84+44-3 = 125, and S11 at 41 plus 84 gives the same value.
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 125, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 129, 4), True)
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 133, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 137, 4), True)
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 141, 4), True)
                TextBoxTSBSignalLevelD16.Text = Hex2Dec(Mid(HexOut, 145, 4), True)
                TextBoxTSBSignalLevelD17.Text = Hex2Dec(Mid(HexOut, 149, 4), True)
                TextBoxTSBSignalLevelD18.Text = Hex2Dec(Mid(HexOut, 153, 4), True)
                TextBoxTSBSignalLevelD19.Text = Hex2Dec(Mid(HexOut, 157, 4), True)
                TextBoxTSBSignalLevelD20.Text = Hex2Dec(Mid(HexOut, 161, 4), True)
                ' D21 at 8N-3 = 165 runs to 168, the full length for 84 bytes.
                TextBoxTSBSignalLevelD21.Text = Hex2Dec(Mid(HexOut, 165, 4), True)
            ElseIf NumDataPoints1 = 88 Then
                'twenty-two data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Twenty-two points: the settings fill characters 1 to 88.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Twenty-two points need a 176-character HexOut, so Len/2 gives 88.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)
                TextBoxTSBSignalLevelS16.Text = Hex2Dec(Mid(HexOut, 61, 4), False)
                TextBoxTSBSignalLevelS17.Text = Hex2Dec(Mid(HexOut, 65, 4), False)
                TextBoxTSBSignalLevelS18.Text = Hex2Dec(Mid(HexOut, 69, 4), False)
                TextBoxTSBSignalLevelS19.Text = Hex2Dec(Mid(HexOut, 73, 4), False)
                TextBoxTSBSignalLevelS20.Text = Hex2Dec(Mid(HexOut, 77, 4), False)
                TextBoxTSBSignalLevelS21.Text = Hex2Dec(Mid(HexOut, 81, 4), False)
                ' S22 at 85 ends at 88, which is 4N, and the data starts at the next character.
                TextBoxTSBSignalLevelS22.Text = Hex2Dec(Mid(HexOut, 85, 4), False)

                ' Data starts at 89, and D22 at 173 ends at character 176.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 89, 4), True)
                ' D2 = 88+8-3 = 93, which is S2 at 5 plus 88.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 121, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 125, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 129, 4), True)
                ' D12 = 88+48-3 = 133, which is S12 at 45 plus 88.
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 133, 4), True)
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 137, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 141, 4), True)
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 145, 4), True)
                TextBoxTSBSignalLevelD16.Text = Hex2Dec(Mid(HexOut, 149, 4), True)
                TextBoxTSBSignalLevelD17.Text = Hex2Dec(Mid(HexOut, 153, 4), True)
                TextBoxTSBSignalLevelD18.Text = Hex2Dec(Mid(HexOut, 157, 4), True)
                TextBoxTSBSignalLevelD19.Text = Hex2Dec(Mid(HexOut, 161, 4), True)
                TextBoxTSBSignalLevelD20.Text = Hex2Dec(Mid(HexOut, 165, 4), True)
                TextBoxTSBSignalLevelD21.Text = Hex2Dec(Mid(HexOut, 169, 4), True)
                ' Forty-four calls are made here, and the last slice, 173 to 176, closes the
                ' reply.
                TextBoxTSBSignalLevelD22.Text = Hex2Dec(Mid(HexOut, 173, 4), True)
            ElseIf NumDataPoints1 = 92 Then
                'twenty-three data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Twenty-three points: the settings fill characters 1 to 92.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' Twenty-three points take 184 characters. The settings use the first 92.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)
                TextBoxTSBSignalLevelS16.Text = Hex2Dec(Mid(HexOut, 61, 4), False)
                TextBoxTSBSignalLevelS17.Text = Hex2Dec(Mid(HexOut, 65, 4), False)
                TextBoxTSBSignalLevelS18.Text = Hex2Dec(Mid(HexOut, 69, 4), False)
                TextBoxTSBSignalLevelS19.Text = Hex2Dec(Mid(HexOut, 73, 4), False)
                TextBoxTSBSignalLevelS20.Text = Hex2Dec(Mid(HexOut, 77, 4), False)
                TextBoxTSBSignalLevelS21.Text = Hex2Dec(Mid(HexOut, 81, 4), False)
                TextBoxTSBSignalLevelS22.Text = Hex2Dec(Mid(HexOut, 85, 4), False)
                ' S23 at 4*23-3 = 89 ends at 92, which is 4N for this branch.
                TextBoxTSBSignalLevelS23.Text = Hex2Dec(Mid(HexOut, 89, 4), False)

                ' Data starts at 93, and D23 at 181 ends at character 184.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 93, 4), True)
                ' D2 = 92+8-3 = 97, which is 92 past S2 at 5.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 121, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 125, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 129, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 133, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 137, 4), True)
                ' D13 = 92+52-3 = 141, and S13 at 49 plus 92 agrees.
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 141, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 145, 4), True)
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 149, 4), True)
                TextBoxTSBSignalLevelD16.Text = Hex2Dec(Mid(HexOut, 153, 4), True)
                TextBoxTSBSignalLevelD17.Text = Hex2Dec(Mid(HexOut, 157, 4), True)
                TextBoxTSBSignalLevelD18.Text = Hex2Dec(Mid(HexOut, 161, 4), True)
                TextBoxTSBSignalLevelD19.Text = Hex2Dec(Mid(HexOut, 165, 4), True)
                TextBoxTSBSignalLevelD20.Text = Hex2Dec(Mid(HexOut, 169, 4), True)
                TextBoxTSBSignalLevelD21.Text = Hex2Dec(Mid(HexOut, 173, 4), True)
                TextBoxTSBSignalLevelD22.Text = Hex2Dec(Mid(HexOut, 177, 4), True)
                ' D23 at 8N-3 = 181 ends at 184, which is the full length for 92 bytes.
                TextBoxTSBSignalLevelD23.Text = Hex2Dec(Mid(HexOut, 181, 4), True)
            ElseIf NumDataPoints1 = 96 Then
                'twenty-four data points
                TextBoxTSBSignalLevelS1.Text = Hex2Dec(Mid(HexOut, 1, 4), False)
                ' Twenty-four points is the most this screen shows, because each row has 24 boxes.
                ' The settings fill characters 1 to 96.
                TextBoxTSBSignalLevelS2.Text = Hex2Dec(Mid(HexOut, 5, 4), False)
                ' The last branch requires HexOut to be exactly 192 characters long, which gives
                ' NumDataPoints1 = 96.
                TextBoxTSBSignalLevelS3.Text = Hex2Dec(Mid(HexOut, 9, 4), False)
                TextBoxTSBSignalLevelS4.Text = Hex2Dec(Mid(HexOut, 13, 4), False)
                TextBoxTSBSignalLevelS5.Text = Hex2Dec(Mid(HexOut, 17, 4), False)
                TextBoxTSBSignalLevelS6.Text = Hex2Dec(Mid(HexOut, 21, 4), False)
                TextBoxTSBSignalLevelS7.Text = Hex2Dec(Mid(HexOut, 25, 4), False)
                TextBoxTSBSignalLevelS8.Text = Hex2Dec(Mid(HexOut, 29, 4), False)
                TextBoxTSBSignalLevelS9.Text = Hex2Dec(Mid(HexOut, 33, 4), False)
                TextBoxTSBSignalLevelS10.Text = Hex2Dec(Mid(HexOut, 37, 4), False)
                TextBoxTSBSignalLevelS11.Text = Hex2Dec(Mid(HexOut, 41, 4), False)
                TextBoxTSBSignalLevelS12.Text = Hex2Dec(Mid(HexOut, 45, 4), False)
                TextBoxTSBSignalLevelS13.Text = Hex2Dec(Mid(HexOut, 49, 4), False)
                TextBoxTSBSignalLevelS14.Text = Hex2Dec(Mid(HexOut, 53, 4), False)
                TextBoxTSBSignalLevelS15.Text = Hex2Dec(Mid(HexOut, 57, 4), False)
                TextBoxTSBSignalLevelS16.Text = Hex2Dec(Mid(HexOut, 61, 4), False)
                TextBoxTSBSignalLevelS17.Text = Hex2Dec(Mid(HexOut, 65, 4), False)
                TextBoxTSBSignalLevelS18.Text = Hex2Dec(Mid(HexOut, 69, 4), False)
                TextBoxTSBSignalLevelS19.Text = Hex2Dec(Mid(HexOut, 73, 4), False)
                TextBoxTSBSignalLevelS20.Text = Hex2Dec(Mid(HexOut, 77, 4), False)
                TextBoxTSBSignalLevelS21.Text = Hex2Dec(Mid(HexOut, 81, 4), False)
                TextBoxTSBSignalLevelS22.Text = Hex2Dec(Mid(HexOut, 85, 4), False)
                TextBoxTSBSignalLevelS23.Text = Hex2Dec(Mid(HexOut, 89, 4), False)
                ' S24 at 4*24-3 = 93 runs to 96. This is the only statement in the method that
                ' fills S24.
                TextBoxTSBSignalLevelS24.Text = Hex2Dec(Mid(HexOut, 93, 4), False)

                ' Data starts at 4*24+1 = 97, and D24 at 189 ends at character 192. Because each
                ' branch is reached only when the length is exactly 8N characters, the last Mid in
                ' every branch reads a full four characters.
                TextBoxTSBSignalLevelD1.Text = Hex2Dec(Mid(HexOut, 97, 4), True)
                ' D2 = 96+8-3 = 101, which is S2 at 5 plus the 96-character setting half.
                TextBoxTSBSignalLevelD2.Text = Hex2Dec(Mid(HexOut, 101, 4), True)
                TextBoxTSBSignalLevelD3.Text = Hex2Dec(Mid(HexOut, 105, 4), True)
                TextBoxTSBSignalLevelD4.Text = Hex2Dec(Mid(HexOut, 109, 4), True)
                TextBoxTSBSignalLevelD5.Text = Hex2Dec(Mid(HexOut, 113, 4), True)
                TextBoxTSBSignalLevelD6.Text = Hex2Dec(Mid(HexOut, 117, 4), True)
                TextBoxTSBSignalLevelD7.Text = Hex2Dec(Mid(HexOut, 121, 4), True)
                TextBoxTSBSignalLevelD8.Text = Hex2Dec(Mid(HexOut, 125, 4), True)
                TextBoxTSBSignalLevelD9.Text = Hex2Dec(Mid(HexOut, 129, 4), True)
                TextBoxTSBSignalLevelD10.Text = Hex2Dec(Mid(HexOut, 133, 4), True)
                TextBoxTSBSignalLevelD11.Text = Hex2Dec(Mid(HexOut, 137, 4), True)
                TextBoxTSBSignalLevelD12.Text = Hex2Dec(Mid(HexOut, 141, 4), True)
                ' D13 = 96+52-3 = 145, which is S13 at 49 plus 96.
                TextBoxTSBSignalLevelD13.Text = Hex2Dec(Mid(HexOut, 145, 4), True)
                TextBoxTSBSignalLevelD14.Text = Hex2Dec(Mid(HexOut, 149, 4), True)
                TextBoxTSBSignalLevelD15.Text = Hex2Dec(Mid(HexOut, 153, 4), True)
                TextBoxTSBSignalLevelD16.Text = Hex2Dec(Mid(HexOut, 157, 4), True)
                TextBoxTSBSignalLevelD17.Text = Hex2Dec(Mid(HexOut, 161, 4), True)
                TextBoxTSBSignalLevelD18.Text = Hex2Dec(Mid(HexOut, 165, 4), True)
                TextBoxTSBSignalLevelD19.Text = Hex2Dec(Mid(HexOut, 169, 4), True)
                TextBoxTSBSignalLevelD20.Text = Hex2Dec(Mid(HexOut, 173, 4), True)
                TextBoxTSBSignalLevelD21.Text = Hex2Dec(Mid(HexOut, 177, 4), True)
                TextBoxTSBSignalLevelD22.Text = Hex2Dec(Mid(HexOut, 181, 4), True)
                TextBoxTSBSignalLevelD23.Text = Hex2Dec(Mid(HexOut, 185, 4), True)
                ' D24 is the only data box written by a single branch. This branch makes 48
                ' Hex2Dec calls in total, the largest number the method ever makes.
                TextBoxTSBSignalLevelD24.Text = Hex2Dec(Mid(HexOut, 189, 4), True)
            End If
        End If
    End Sub

#End Region

End Class
