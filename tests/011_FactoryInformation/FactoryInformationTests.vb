Imports System.Windows.Forms

' 011_FactoryInformation started as RadioComm starts it; its two Execute buttons read the phone.
Public Class FactoryInformationTests

    Private Boxes As New List(Of String)

    ' Runs Act on the applet's form while Initialize holds it open (ShowDialog), then closes it.
    ' A message box that opens meanwhile is closed and its text kept in Boxes.
    Private Sub WhileShown(ByVal Act As Action(Of Form))
        Dim Failure As Exception = Nothing
        Dim Ran As Boolean = False
        Dim Ticker As New Timer With {.Interval = 50}
        AddHandler Ticker.Tick,
            Sub()
                Dim Open As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
                Dim Box As Form = Open.FirstOrDefault(Function(F) F.GetType().Name = "MessageBoxForm")
                If Box IsNot Nothing Then Boxes.Add(CStr(GetMember(Box, "msgbox_text"))) : Box.Close() : Return
                If Ran Or Open.Count = 0 Then Return
                Ran = True
                Try
                    Act(Open.Last())
                Catch ex As Exception
                    Failure = ex
                End Try
                Open.Last().Close()
            End Sub
        Ticker.Start()
        StartApplet("FactoryInformation.dll")
        Ticker.Dispose()
        If Failure IsNot Nothing Then Throw New Exception("In the form", Failure)
        Assert.True(Ran)
    End Sub

    Private Function Globals(ByVal F As Form) As Type
        Return ModuleType(F.GetType().Assembly, "ModuleGlobalVariables")
    End Function

    <Fact>
    Public Sub FactoryInformationIsReadAndDecoded()
        WhileShown(
            Sub(F)
                SetMember(Globals(F), "MA", 4) : SetMember(Globals(F), "SubMA", 1)
                Reply("SUSPEND", "00", 6, "")
                Reply("RDELEM", "03FE", 8, "00" & Hex("PART000001") & New String("0"c, 236))
                ClearLog()
                Click(F, "cmdFactoryInfo")
                Assert.Equal({"P2K|SUSPEND|00", "P2K|RDELEM|03FE000100000080"}, Sent().Where(Function(L) L.StartsWith("P2K|") And L.Contains("|0")).ToArray())
                Assert.StartsWith("Radio Assembly Part #:  PART000001", Ctl(F, "txtFactoryData").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DefaultFileInformationIsReadAndDecoded()
        WhileShown(
            Sub(F)
                Reply("SUSPEND", "00", 6, "")
                Reply("RDELEM", "023A", 8, "00" & Hex("CAAAX012"))
                ClearLog()
                Click(F, "cmdDefFileInfo")
                Assert.Contains("P2K|RDELEM|023A000100000008", Sent())
                Assert.Equal("4341414158303132", Ctl(F, "txtDefFileInfo").Text)
                Assert.Equal(Join({"CA = MSM6500 chipset - E815", "A = All Carriers", "A = Full File", "X = Reserved", "012 = File Version"}, vbNewLine), Ctl(F, "txtDefFileData").Text)
            End Sub)
    End Sub

    ' The element read follows the phone family; the QC radio button reads NV item 2627 instead.
    <Fact>
    Public Sub TheRecordReadFollowsThePhoneFamilyAndCommandType()
        WhileShown(
            Sub(F)
                Reply("SUSPEND", "00", 6, "")
                ClearLog()
                SetMember(Globals(F), "MA", 4) : SetMember(Globals(F), "SubMA", 4)
                Click(F, "cmdFactoryInfo")
                SetMember(Globals(F), "MA", 2)
                Click(F, "cmdFactoryInfo")
                SetMember(Globals(F), "MA", 4)
                Ctl(F, "RadioButtonCommandTypeQC").Checked = True
                PhoneQC.AddReply("NVRead", "2627", 8, "2627" & Hex("QCPART0001") & New String("0"c, 236))
                Click(F, "cmdFactoryInfo")
                Dim Reads As String() = Sent().Where(Function(L) L.Contains("RDELEM") Or L.Contains("NVRead")).Select(Function(L) Left(L, 21)).ToArray()
                Assert.Equal({"P2K|RDELEM|2726000100", "P2K|RDELEM|0016000100", "QC|NVRead|26270000000"}, Reads)
                Assert.Contains("Radio Assembly Part #:  QCPART0001", Ctl(F, "txtFactoryData").Text)
                Ctl(F, "RadioButtonCommandTypeTorlalio").Checked = True
            End Sub)
    End Sub

    ' Typed data is decoded without the phone; a GSM record without "46" at byte 125 is the old layout.
    <Fact>
    Public Sub TypedGsmRecordUsesTheOldLayout()
        WhileShown(
            Sub(F)
                SetMember(Globals(F), "MA", 2)
                Ctl(F, "optFromUser").Checked = True
                ' The default-file section keeps its own choice.
                Assert.True(Ctl(F, "optFromPhoneDefFile").Checked)
                Ctl(F, "txtFactoryInfo").Text = Hex("V001") & New String("0"c, 248)
                ClearLog()
                Click(F, "cmdFactoryInfo")
                Assert.Empty(Sent().Where(Function(L) L.StartsWith("P2K|RDELEM")))
                Assert.StartsWith(vbNewLine & "Assembly Version:  V001", Ctl(F, "txtFactoryData").Text)
                Ctl(F, "optFromPhone").Checked = True
            End Sub)
    End Sub

    <Fact>
    Public Sub FailedOrShortAnswersAreReported()
        WhileShown(
            Sub(F)
                SetMember(Globals(F), "MA", 2)
                Reply("SUSPEND", "00", 8, "")
                Click(F, "cmdFactoryInfo")
                Assert.Equal("Error During Suspend Command", Ctl(F, "txtFactoryData").Text)
                Reply("SUSPEND", "00", 6, "")
                Reply("RDELEM", "0016", 6, "")
                Click(F, "cmdFactoryInfo")
                Assert.Equal("Error During Read Element Command", Ctl(F, "txtFactoryData").Text)
                Reply("RDELEM", "0016", 8, "00" & Hex("SHORT"))
                Click(F, "cmdFactoryInfo")
                Assert.Equal("Incorrect Data in Factory Information: SHORT", Ctl(F, "txtFactoryData").Text)
            End Sub)
    End Sub

    Private Shared Function Hex(ByVal Text As String) As String
        Return String.Concat(Text.Select(Function(C) AscW(C).ToString("X2")))
    End Function

End Class
