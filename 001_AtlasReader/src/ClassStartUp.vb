Option Explicit On 
Option Strict Off

Public Class ClassStartUp

    ''' <summary>
    ''' Returns "title|description". If no chip flag is set, it returns Nothing.
    ''' </summary>
    Public Function GetApplicationDetails() As String
        ' Call GetApplicationDetails to return the application title, and its description
        ' The items should be separated by the pipe symbol (|).

        If (_ATLAS) Then
            GetApplicationDetails = "ATLAS Reader|Tool for read/write ATLAS."
        ElseIf (_AUL) Then
            GetApplicationDetails = "AUL Reader|Tool for read/write AUL."
        ElseIf (_PCAP2) Then
            GetApplicationDetails = "PCAP2 Reader|Tool for read/write PCAP2."
        End If

    End Function


    ''' <summary>
    ''' The return value is never assigned, so it is always 0.
    ''' </summary>
    Public Function Initialize(ByVal EnginePointer As Object) As Double
        ' This function is the entry point of the applet.
        ' EnginePointer is a reference to multiple global variables within the engine.
        '
        ' The function returns a value, but it is not used.

        Dim CommP2KPointer As Integer

        Engine = EnginePointer

        AppPath = CStr(Engine.GetEngineAppPath)
        CommP2KPtr = Engine.GetObjectReference("COMMP2K", CommP2KPointer)

        ' Zero means the engine returned no COMMP2K reference, so no form is shown.
        If CommP2KPointer = 0 Then
            MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Error")
            If Not MainFormPtr Is Nothing Then MainFormPtr.Close()
        Else
            RunAs = UCase(Engine.RunningAs())
            Version = StripVersion()

            ' The chip must be initialized before the form is built, because the form takes its
            ' chipset.
            If (_ATLAS) Then
                ATLAS.Initialize()
                MainFormPtr = New MainForm(ATLAS.MyChipset)
            ElseIf (_AUL) Then
                AUL.Initialize()
                MainFormPtr = New MainForm(AUL.MyChipset)
            ElseIf (_PCAP2) Then
                PCAP2.Initialize()
                MainFormPtr = New MainForm(PCAP2.MyChipset)
            End If

            'call main form
            MainFormPtr.ShowDialog()
        End If
    End Function

End Class
