Imports RadioComm.General
Imports RadioComm.Comm_QC
Imports System.IO
Imports System.Math
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic
Imports Gigasoft.ProEssentials
Imports Gigasoft.ProEssentials.Enums

Partial Friend Module General

#Region " Common Modules available to all threads "

    ''Used to retrieve the IP and Port from Registry, and update the StatusBar.
    Function GetIPandPort() As Integer
        Try
            Dim IPPortString As String = ""
            IPPortString = CommP2KPtr.COM_IP_PORT
            Dim IPPortText() As String = Split(IPPortString, "|")

            If UBound(IPPortText) = 1 Then
                FormMDIMainPtr.StatusBarNetworkSocketsIP.Text = " IP: " & IPPortText(0) & " "
                FormMDIMainPtr.StatusBarNetworkSocketsPort.Text = " Port: " & IPPortText(1) & " "
            Else
                FormMDIMainPtr.StatusBarNetworkSocketsIP.Text = " IP: "
                FormMDIMainPtr.StatusBarNetworkSocketsPort.Text = " Port: "
            End If

        Catch ex As Exception
            FormMDIMainPtr.StatusBarNetworkSocketsIP.Text = " IP: "
            FormMDIMainPtr.StatusBarNetworkSocketsPort.Text = " Port: "
        End Try

    End Function

    ''Used to populate the Application menu with the list of available dll applications
    Function PopulateAppsList() As Integer
        Dim intItem As Integer
        Dim strFilename As String
        Dim AppPathName As String
        Dim RetString As String
        Dim RetStringArray() As String

        Try
            ''Load the internal apps
            intItem = -1

            While FormMDIMainPtr.MainMenu1.MenuItems.Item(3).MenuItems.Count > 0
                FormMDIMainPtr.MainMenu1.MenuItems.Item(3).MenuItems.RemoveAt(0)
            End While
            ThirdPartyAppDetails = ""

            strFilename = Dir$(RCAppPath & "\Applications\*.dll")

            Do While strFilename <> ""
                If Mid$(strFilename, 1, 8) = "Interop." Then
                    strFilename = Dir$()
                    Continue Do
                End If
                AppPathName = RCAppPath & "\Applications\" & strFilename

                intItem = intItem + 1
                ApplicationThreadDllPointer(intItem) = EnginePtr.LoadDll(IO.Path.Combine(RCAppPath, "Applications"), strFilename, "ClassStartUp")

                If Not ApplicationThreadDllPointer(intItem) Is Nothing Then
                    Try
                        RetString = ApplicationThreadDllPointer(intItem).GetApplicationDetails
                        RetStringArray = Split(RetString, "|")

                        If intItem = 0 Then
                            ThirdPartyAppDetails = ThirdPartyAppDetails & RetStringArray(0) & " - " & RetStringArray(1)
                        Else
                            ThirdPartyAppDetails = ThirdPartyAppDetails & vbCrLf & vbCrLf & RetStringArray(0) & " - " & RetStringArray(1)
                        End If

                        FormMDIMainPtr.MainMenu1.MenuItems.Item(3).MenuItems.Add(RetStringArray(0), AddressOf RunApp_Click)
                    Catch ex As Exception
                        intItem = intItem - 1
                    End Try
                Else
                    intItem = intItem - 1
                End If
                strFilename = Dir$()
            Loop

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

    End Function

    ''Used to read the USB device descriptor
    Function UpdateConnectedDeviceName() As Integer
        Dim DevDescriptor As String

        Try
            DevDescriptor = "???"
            Wait_Monitor(2)
            AnsGeneral = CommP2KPtr.USB_GetDeviceDescriptor(DevDescriptor)

            If AnsGeneral = 1 Then
                FormMDIMainPtr.StatusBarUSB.Text = " USB: " & DevDescriptor & " "
            Else
                FormMDIMainPtr.StatusBarUSB.Text = " USB: Device Found "
            End If
        Catch ex As Exception
            FormMDIMainPtr.StatusBarUSB.Text = " USB: ???"
        End Try

    End Function

    ''Used to parse errors and optionally send them via email
    Function ErrorHandler(ByVal ex As Exception, Optional ByVal DataIn As Object = "", Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer
        Dim VersionDetails As String
        Dim Ans As Integer

        Try
            If ErrorHandlerPtr Is Nothing Then
                MsgBox("Missing pointer to ERRORHANDLER object" & vbCrLf & _
                    " in ModuleGeneral.ErrorHandler function" & vbCrLf, vbCritical, "ClassUtilities.ErrorHandler Function Error")
                Return 0
            End If

            'Check to see if error message is already in collection
            If ErrorCollection.Contains(ex.Message) = False Then

                VersionDetails = ""
                VersionDetails = Application.ProductVersion()
                Ans = ErrorHandlerPtr.Initialize("AppName=RadioComm|AppVersion=" & RCVersion & "|RecipientList=user01", "")
                If ErrorHandlerEmailSetup = False Then
                    If InStr(1, RCAppPath, "\\view\", vbTextCompare) Or InStr(1, RCAppPath, "pteg_test", vbTextCompare) Or RCUpdatesAvailable Then
                        Ans = ErrorHandlerPtr.SetEmailNotificationState(EmailNotifierPtr, "EmailState=OFF", "")
                    Else
                        Ans = ErrorHandlerPtr.SetEmailNotificationState(EmailNotifierPtr, "EmailState=ON", "")
                    End If
                    If Ans Then ErrorHandlerEmailSetup = True
                End If
                ErrorCollection.Add(ex.Message, ex.Message, Nothing, Nothing)
                Return ErrorHandlerPtr.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
            End If

        Catch eh As Exception
            MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbCrLf _
                        & If(eh.InnerException IsNot Nothing, eh.InnerException.Message, eh.Message), vbCritical, "ClassUtilities.ErrorHandler Function Error")
        End Try
        Return Nothing
    End Function

#End Region

#Region " Module General functions "

    'Initialize EmailNotifier and ErrorHandler objects
    Sub InitializeObjects()
        Try
            If InStr(1, RCAppPath, "\\view\") Or InStr(1, RCAppPath, "pteg_test") Then
                EmailNotifierPtr = EnginePtr.LoadDll("D:\vault_working_folder\.net\PTE\Releases", "EmailNotifier.dll", "ClassSendEmail")
                ErrorHandlerPtr = EnginePtr.LoadDll("D:\vault_working_folder\.net\PTE\Releases", "ErrorHandler.dll", "ClassErrorHandler")
            Else
                EmailNotifierPtr = EnginePtr.LoadDll(RCAppPath, "EmailNotifier.dll", "ClassSendEmail")
                ErrorHandlerPtr = EnginePtr.LoadDll(RCAppPath, "ErrorHandler.dll", "ClassErrorHandler")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    'Used to determine if RSDLite is installed
    Function RSDLiteInstalled() As Boolean
        Dim AnsVersion As Integer
        Dim ReadStr() As String

        Dim VersionString As String
        VersionString = ""
        Dim is64bit As Boolean = False

        Try
            Try
                'First check if the ini file exists.
                If Not (File.Exists("C:\Program Files\Pritatro\RSD Lite\RSDLite.ini")) Then

                    If Not (File.Exists("C:\Program Files (x86)\Pritatro\RSD Lite\RSDLite.ini")) Then

                        VersionString = "0.0.0"
                    Else
                        is64bit = True
                        Dim RSDini As New StreamReader("C:\Program Files (x86)\Pritatro\RSD Lite\RSDLite.ini")
                        Dim RSDText As String
                        RSDText = RSDini.ReadToEnd()
                        RSDini.Close()
                        Dim pos1 As Integer
                        pos1 = InStr(1, UCase(RSDText), UCase("[General]"))
                        Dim pos2 As Integer
                        pos2 = InStr(pos1, UCase(RSDText), UCase("RSD Lite v"))
                        Dim pos3 As Integer
                        pos3 = InStr(pos2 + 10, RSDText, " ")
                        VersionString = Mid$(RSDText, pos2 + 10, pos3 - pos2 - 10)
                    End If
                Else
                    is64bit = False
                    Dim RSDini As New StreamReader("C:\Program Files\Pritatro\RSD Lite\RSDLite.ini")
                    Dim RSDText As String
                    RSDText = RSDini.ReadToEnd()
                    RSDini.Close()
                    Dim pos1 As Integer
                    pos1 = InStr(1, UCase(RSDText), UCase("[General]"))
                    Dim pos2 As Integer
                    pos2 = InStr(pos1, UCase(RSDText), UCase("RSD Lite v"))
                    Dim pos3 As Integer
                    pos3 = InStr(pos2 + 10, RSDText, " ")
                    VersionString = Mid$(RSDText, pos2 + 10, pos3 - pos2 - 10)
                End If
            Catch ex As Exception
                RSDLiteInstalled = False
                RSDLitePath = ""
            End Try

            ReadStr = Split(VersionString, ".")

            If UBound(ReadStr) = 2 Then
                AnsVersion = CInt(Val(ReadStr(0)) * 10000) + CInt(Val(ReadStr(1)) * 100) + CInt(Val(ReadStr(2)) * 1)
            ElseIf UBound(ReadStr) = 1 Then
                AnsVersion = CInt(Val(ReadStr(0)) * 10000) + CInt(Val(ReadStr(1)) * 100)
            ElseIf UBound(ReadStr) = 0 Then
                AnsVersion = CInt(Val(ReadStr(0)) * 10000)
            End If

            If AnsVersion >= 40000 Then
                RSDLiteInstalled = True
                If Not is64bit Then
                    RSDLitePath = "C:\Program Files\Pritatro\RSD Lite\"
                Else
                    RSDLitePath = "C:\Program Files (x86)\Pritatro\RSD Lite\"
                End If
            Else
                RSDLiteInstalled = False
                RSDLitePath = ""
            End If
        Catch ex As Exception
            RSDLiteInstalled = False
            RSDLitePath = ""
        End Try

    End Function

    'Helper function used to strip spaces from a string
    Function StripSpaces(ByVal StringIn As String) As String
        Dim StringOut As String
        StringOut = ""

        Try
            StringOut = ""
            Do
                If InStr(1, StringIn, " ") > 0 Then
                    StringOut = StringOut & Mid$(StringIn, 1, InStr(1, StringIn, " ") - 1)
                    StringIn = Mid$(StringIn, InStr(1, StringIn, " ") + 1)
                Else
                    StringOut = StringOut & StringIn
                    Exit Do
                End If
            Loop
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

        StripSpaces = StringOut
    End Function

    'Helper function used to unprotect the SPC for QC testing
    Function UnlockQCSPC(ByRef SPCCode As String) As Boolean
        If SPCCode = "" Then
EnterSPC:
            ' Enter SPC
            InputAnswer = InputBox("Enter the SPC code of the phone. (Must be 6 numeric digits)", "SPC code Entry", "000000")
            If (InputAnswer = "") Then
                UnlockQCSPC = False
                SPCCode = ""
                Exit Function
            End If

            If Not (InputAnswer Like "######") Then
                GoTo EnterSPC
            End If
        Else
            InputAnswer = SPCCode
        End If

        InputAnswer = "3" & Mid(InputAnswer, 1, 1) & "3" & Mid(InputAnswer, 2, 1) & "3" & Mid(InputAnswer, 3, 1) & "3" & Mid(InputAnswer, 4, 1) & "3" & Mid(InputAnswer, 5, 1) & "3" & Mid(InputAnswer, 6, 1)

        Call CommQC("RawData", AnsQC, "41" & InputAnswer, HexOut, True)

        If AnsQC And Mid(HexOut, 3, 2) = "01" Then
            UnlockQCSPC = True
        Else
            UnlockQCSPC = False
        End If

        SPCCode = InputAnswer

    End Function

    ''Helper function to uncompress a .gz or .zip file
    Function UncompressFile(ByRef Filename As String) As String
        Dim ErrorDescription As String
        ErrorDescription = "ERROR"

        If Filename.EndsWith(".gz") Then
            Dim FSTarGz As FileStream = Nothing
            Dim FSTar As FileStream = Nothing
            Try
                FSTarGz = New FileStream(Filename, FileMode.Open, FileAccess.Read, FileShare.Read)
                FSTar = New FileStream(Mid(FSTarGz.Name, 1, Len(FSTarGz.Name) - 3), FileMode.Create)
                Dim BufferSizeData As Byte() = New Byte(3) {0, 0, 0, 0}
                FSTarGz.Position = FSTarGz.Length - 4
                FSTarGz.Read(BufferSizeData, 0, 4)

                FSTarGz.Position = 0

                Dim ByteArraySize As Integer = BitConverter.ToInt32(BufferSizeData, 0)
                Dim Z As System.IO.Compression.GZipStream = New System.IO.Compression.GZipStream(FSTarGz, System.IO.Compression.CompressionMode.Decompress)
                Dim ArrayData As Byte() = New Byte((ByteArraySize + 100)) {}
                Dim TotalSize As Integer = ReadAllBytesFromStream(Z, ArrayData)
                FSTar.Write(ArrayData, 0, TotalSize)

                FSTarGz.Close()
                Z.Close()
                FSTar.Close()
                ErrorDescription = FSTar.Name
            Catch ex As Exception
                ErrorDescription = "ERROR"
            Finally
                If FSTar IsNot Nothing Then FSTar.Close()
                If FSTarGz IsNot Nothing Then FSTarGz.Close()
            End Try
        ElseIf Filename.EndsWith(".zip") Then
            Dim fis As java.io.FileInputStream = Nothing
            Dim zis As java.util.zip.ZipInputStream = Nothing
            Try
                fis = New java.io.FileInputStream(Filename)
                zis = New java.util.zip.ZipInputStream(fis)
                Dim entry As java.util.zip.ZipEntry
                Dim buf(1024) As SByte
                Dim n As Int32
                Dim fos As java.io.FileOutputStream

                Dim Outputfolder As String
                Outputfolder = Mid$(Filename, 1, Filename.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)

                Dim BaseFolder As String = Path.GetFullPath(If(Outputfolder = "", ".", Outputfolder))
                If Not BaseFolder.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                    BaseFolder = BaseFolder & Path.DirectorySeparatorChar
                End If

                Do
                    entry = zis.getNextEntry
                    If entry Is Nothing Then Exit Do

                    If entry.isDirectory() Then
                    Else
                        Dim EntryPath As String = Path.GetFullPath(Outputfolder & entry.getName())
                        If Not EntryPath.StartsWith(BaseFolder, StringComparison.OrdinalIgnoreCase) Then
                            Continue Do
                        End If
                        fos = New java.io.FileOutputStream(Outputfolder & entry.getName())
                        ErrorDescription = Outputfolder & entry.getName()
                        Try
                            Do
                                n = zis.read(buf)
                                If n < 0 Then Exit Do
                                fos.write(buf, 0, n)
                            Loop
                        Finally
                            fos.close()
                        End Try
                    End If
                Loop

                zis.close()
                fis.close()

            Catch ex As Exception
                ErrorDescription = "ERROR"
            Finally
                If zis IsNot Nothing Then zis.close()
                If fis IsNot Nothing Then fis.close()
            End Try
        Else
            ErrorDescription = Filename
        End If

        UncompressFile = ErrorDescription
    End Function

    ''Helper function to support UncompressFile function.
    Function ReadAllBytesFromStream(stream As Stream, buffer As Byte()) As Int32
        ' Use this method is used to read all bytes from a stream.
        Dim offset As Int32 = 0
        Dim totalCount As Int32 = 0
        Do
            Dim bytesRead As Int32 = stream.Read(buffer, offset, 100)
            If bytesRead = 0 Then Exit Do
            offset += bytesRead
            totalCount += bytesRead
        Loop
        Return totalCount
    End Function

#End Region

End Module
