Imports System.Windows.Forms

' RadioComm as its users start it: Start.Main runs once on its own STA thread into the program's
' message loop; tests act on the real windows through OnUi. Message boxes are closed and kept
' (ModalUi.AnswerBoxes).
Public Module RadioCommApp

    Public AtStart As String ' status bar, saved keys and menu checks right after the start
    Private UiThread As Threading.Thread, Failure As Exception, Ready As New Threading.ManualResetEvent(False)

    Public ReadOnly Property G As Type
        Get
            If UiThread Is Nothing Then Dim Started As Form = Main
            Return Engine.GetType().Assembly.GetType("RadioComm.ModuleGlobalVariables")
        End Get
    End Property

    Private Sub RunProgram()
        Try
            Dim Boxes As New Timer With {.Interval = 100}
            AddHandler Boxes.Tick, Sub() AnswerBoxes()
            Boxes.Start()
            ' the globals module (and its forms) starts on this thread, not beside it on the test's
            Dim RC As Reflection.Assembly = Engine.GetType().Assembly
            Ready.Set()
            RC.GetType("RadioComm.Start").GetMethod("Main").Invoke(Nothing, Nothing)
        Catch ex As Exception
            Failure = ex
            Ready.Set()
        End Try
    End Sub

    ' The main window, once Start.Main has shown it (a first run: no saved settings).
    Public ReadOnly Property Main As Form
        Get
            If UiThread Is Nothing Then
                Try
                    DeleteSetting("RadioComm")
                Catch
                End Try
                UiThread = New Threading.Thread(AddressOf RunProgram) With {.IsBackground = True}
                UiThread.SetApartmentState(Threading.ApartmentState.STA)
                UiThread.Start()
                Ready.WaitOne()
                ' Mono shows the window and runs its Load inside the handle's creation, and only then ties the
                ' handle to the thread: until that, Invoke would run the test's work on the test's own thread
                Dim W As Form = GetMember(G, "FormMDIMainPtr")
                Threading.SpinWait.SpinUntil(Function() Failure IsNot Nothing OrElse W.InvokeRequired, 180000)
                If Failure IsNot Nothing Then Throw New Exception("Start.Main failed", Failure)
                AtStart = CStr(W.Invoke(Function() String.Join("|", {"StatusBarCM", "StatusBarCT", "StatusBarCR", "StatusBarCF"}.Select(Function(N) Ctl(W, N).Text)) & "|" & Ctl(W, "MenuPSTUSB").Checked & Ctl(W, "MenuCmdTimeout15").Checked)) & "|" & Setting("CommMode") & "|" & Setting("CommandTimeout")
            End If
            Return CType(GetMember(G, "FormMDIMainPtr"), Form)
        End Get
    End Property

    ' Runs Work on the program's UI thread; its exception comes back here. Finalizers are run first:
    ' libgdiplus is not safe against them freeing fonts while a form is being built.
    Public Sub OnUi(ByVal Work As Action)
        Dim Err As Exception = Nothing
        Main.Invoke(Sub()
                        Try
                            GC.Collect()
                            GC.WaitForPendingFinalizers()
                            Work()
                        Catch ex As Exception
                            Err = ex
                        End Try
                    End Sub)
        If Err IsNot Nothing Then Throw New Exception(Err.Message, Err)
    End Sub

    ' Reads a control's value on the UI thread (text boxes and grids lay out text when read).
    Public Function UiText(ByVal Read As Func(Of Object)) As String
        Dim Value As String = Nothing
        OnUi(Sub() Value = CStr(Read()))
        Return Value
    End Function

    Public Sub Menu(ByVal Name As String)
        OnUi(Sub() Ctl(Main, Name).PerformClick())
    End Sub

    Public Function Panel(ByVal Name As String) As String
        Return CStr(Ctl(Main, Name).Text)
    End Function

    Public Function Setting(ByVal Key As String) As String
        Return GetSetting("RadioComm", "Settings", Key, "")
    End Function

    Public Function Log() As String
        Return String.Join(vbLf, Sent())
    End Function

End Module
