Imports System.Threading

Public Class ClassStartUp

    ' The GetApplicationDetails function returns the application details with the pieces
    ' separated by "|" (Pipe) characters.  The information is used by the host executable.
    ' The first part identifies the application.
    ' The Description section will appear in tool tips and on the application's
    '   startup screen.
    Public Function GetApplicationDetails() As String
        Try
            ' The host splits on "|", so the description must not contain one.
            GetApplicationDetails = "TCMD_Batch_ApplicationTool" & "|" & _
                                    "This is a test common application to be used by RadioComm and Anthem."
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            GetApplicationDetails = ""
        End Try
    End Function

    ' This Sub is the entry point for in-process TCommon Application DLLS. As such 'Sub Main()' 
    ' or 'Public Sub Main()' will have no effect.
    Public Function Initialize(ByVal EnginePointer As Object) As Double
        Try
            Dim ptr As Short = -1

            ' Populate the global Enginepointer variable with the EnginePointer object passed in.
            Engine = EnginePointer

            ' Checked case-insensitively and before Engine is used, so a matching startup path
            ' wins even when a host engine is passed. This path loads the libraries locally but
            ' neither sets the USB mode nor shows the form modally.
            If InStr(UCase(Windows.Forms.Application.StartupPath), "ANTHEM") <> 0 Then
                RunAs = "ANTHEM"
                FileSystem_Application_ToolAppPath = Windows.Forms.Application.StartupPath

                ' Setup the CommP2KPtr and CommQCPtr by pointing to the dlls locally
                CommP2KPtr = LoadDll(FileSystem_Application_ToolAppPath, "PhoneComm.dll", "CommP2K")
                CommQCPtr = LoadDll(FileSystem_Application_ToolAppPath, "PhoneComm.dll", "CommQC")
                ' The call to show the form
                FormMainPtr.Initialize_App()
                ' Nothing converts to 0 for a Double, the same value as falling off the end of the
                ' function.
                Return Nothing
            End If


            'Depending on how you are running the application (RadioComm, Anthem, Standalone, etc.) 
            'Engine can have different properties and methods
            If Not Engine Is Nothing Then

                'Some of the basic common properties
                RunAs = UCase(Engine.RunningAs)
                FileSystem_Application_ToolAppPath = Engine.GetEngineAppPath

                CommP2KPtr = Engine.GetObjectReference("COMMP2K", ptr)
                CommQCPtr = Engine.GetObjectReference("COMMQC", ptr)

                ' The call to show the form
                FormMainPtr.Initialize_App()
            Else
                ' This else block is to allow application to run as a standalone application as well,
                ' without the engine being involved.
                RunAs = "STANDALONE"
                FileSystem_Application_ToolAppPath = Windows.Forms.Application.StartupPath
                ' Setup the CommP2KPtr and CommQCPtr by pointing to the dlls locally
                CommP2KPtr = LoadDll(FileSystem_Application_ToolAppPath, "PhoneComm.dll", "CommP2K")
                CommQCPtr = LoadDll(FileSystem_Application_ToolAppPath, "PhoneComm.dll", "CommQC")
                SetupUSBMode("PSTUSB", "")
                ' The call to show the form
                FormMainPtr.Initialize_App()
                ' Blocks until the form closes, since there is no host to keep the process alive.
                FormMainPtr.ShowDialog()
            End If


        Catch ex As System.Threading.ThreadAbortException
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Function

    Public Function WaitForEnumeration(ByRef USBMode As String, ByRef CommType As String, _
    ByVal bRestart As Boolean) As Short
        Try
            Dim QCEnumCount As Short
            QCEnumCount = 0

            Cursor.Current = Cursors.WaitCursor

            PrintStatus("NEW", 1)
            PrintStatus("Waiting for USB Enumeration", 3)

            ' Set only while Unknown, so later calls keep the first detected family. Any mode
            ' containing "PST", such as "PSTUSBMODEM", counts as PSTUSB.
            If CommMode = CommModeType.Unknown Then
                If InStr(CommP2KPtr.Com_Mode, "PST") Then
                    CommMode = CommModeType.PSTUSB
                Else
                    CommMode = CommModeType.MLINKUSB
                End If
            End If

            ' A mismatch between CommType and the phone's current mode returns 0 at once, without
            ' polling for enumeration.
            If CommType = "QC" And CommP2KPtr.Com_Mode <> "PSTUSBMODEM" Then
                PrintStatus("NEW", 1)
                PrintStatus("Please restart the phone in MODEM mode", 2)
                MsgBox("Please restart the phone in MODEM mode", MsgBoxStyle.Critical)
                Return 0

            ElseIf Not CommType = "QC" And CommP2KPtr.Com_Mode = "PSTUSBMODEM" Then
                PrintStatus("NEW", 1)
                PrintStatus("Please restart the phone in TEST mode", 2)
                MsgBox("Please restart the phone in TEST mode", MsgBoxStyle.Critical)
                Return 0
            End If

            Do Until CommP2KPtr.USB_GetInterfaceHandle(True) = 1
                ' The argument True makes the call wait for the interface handle,
                ' otherwise it will return immediately
                PrintStatus("Waiting for USB Enumeration", 3)

                Select Case CommType
                    Case "QC"

                        ' At most two SetupUSBMode attempts per call; after that the enumeration
                        ' has failed and the function returns 0.
                        If QCEnumCount >= 2 Then
                            PrintStatus("NEW", 2)
                            PrintStatus("Failed - USB Enumeration", 2)
                            Return 0
                        End If

                        QCEnumCount += 1

                        ' A retry is made only when the requested mode belongs to the family
                        ' recorded in CommMode; any other pairing fails with 0.
                        If USBMode = "PSTUSBMODEM" And CommMode = CommModeType.PSTUSB Then
                            SetupUSBMode(USBMode, CommType)
                            Continue Do
                        ElseIf USBMode = "MLINKUSBMODEM" And CommMode = CommModeType.MLINKUSB Then
                            SetupUSBMode(USBMode, CommType)
                            Continue Do
                        Else
                            PrintStatus("NEW", 2)
                            PrintStatus("Failed - USB Enumeration", 2)
                            Return 0
                        End If


                    Case Else
                        If QCEnumCount >= 2 Then
                            PrintStatus("NEW", 2)
                            PrintStatus("Failed - USB Enumeration", 2)
                            Return 0
                        End If

                        QCEnumCount += 1

                        If USBMode = "PSTUSB" And CommMode = CommModeType.PSTUSB Then
                            SetupUSBMode(USBMode, CommType)
                        ElseIf USBMode = "MLINKUSB" And CommMode = CommModeType.MLINKUSB Then
                            SetupUSBMode(USBMode, CommType)
                        Else

                            PrintStatus("NEW", 2)
                            PrintStatus("Failed - USB Enumeration", 2)
                            Return 0
                        End If
                End Select

            Loop

            ' With bRestart the caller gets the restart call's result instead of 1.
            If bRestart Then
                If CommType = "QC" Then
                    Return QCPtr.QCModeSet
                Else
                    Return SuspendPhone
                End If
            End If

            Return 1
        Catch ex As Exception
            ' After an exception the function returns the Short default, 0.
            ErrorHandler(ex, "", Nothing, Nothing)
        Finally
            ' Runs on every exit, including the early returns, so the wait cursor set above never
            ' stays on.
            Cursor.Current = Cursors.Default
        End Try

    End Function



End Class
