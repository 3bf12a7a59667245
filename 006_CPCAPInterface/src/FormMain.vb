' Written for this build: the part shipped without its FormMain. It does what its callers leave to
' it: fetch COMMP2K, fill MaskLookupCollection, run ClassTorlalioInterface.MainSocket on
' SocketThread until the form closes, then stop the listener.
Imports System.Threading

Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The mask table is read from CPCAPMaskLookup.txt beside the applet, one line per register:
    ''' "RRRR,writeMask,readMask". Lines starting with ' are skipped.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Version = StripVersion()
            FormMainPtr.Text = "CPCAP Interface v" & Version

            CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
            If Found = 0 Then
                IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                FormMainPtr.Close()
                Return
            End If

            ' Status goes to the engine window when running in RadioComm.
            txtStatus.Visible = (RunAs <> "RADIOCOMM")

            MaskLookupCollection = New Collection
            Dim MaskFile As String = IO.Path.Combine(IO.Path.Combine(AppPath, "Applications"), "CPCAPMaskLookup.txt")
            If IO.File.Exists(MaskFile) Then
                For Each Line As String In IO.File.ReadAllLines(MaskFile)
                    Dim Fields() As String = Split(Trim(Line), ",", 2)
                    If UBound(Fields) = 1 And Not Line.StartsWith("'") Then
                        MaskLookupCollection.Add(Trim(Fields(1)), UCase(Trim(Fields(0))))
                    End If
                Next
            End If

            SocketThreadClassPointer = New ClassTorlalioInterface
            SocketThread = New Thread(AddressOf SocketLoop)
            SocketThread.IsBackground = True
            SocketThread.Start()
            PrintStatus("Listening for the CPCAP control program...")

        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' One request per MainSocket call; a call that returns unfinished means the listener was
    ''' stopped, so the loop ends.
    ''' </summary>
    Private Sub SocketLoop()
        Try
            Do
                SocketThreadClassPointer.MainSocket()
            Loop While SocketThreadClassPointer.Finished
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

    Private Sub FormMain_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Try
            If Listener IsNot Nothing Then SocketThreadClassPointer.StopListener()
        Catch ex As Exception
            ErrorHandler(ex, "")
        End Try
    End Sub

End Class
