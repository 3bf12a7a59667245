Imports System.Windows.Forms

' Runs UI steps on one long-lived STA thread, inside the modal loop of the form a start shows,
' and answers (closes) message boxes and dialogs that pop up meanwhile, keeping their texts.
Public Module ModalUi

    Private ReadOnly Queue As New Concurrent.BlockingCollection(Of Action)
    Private UiThread As Threading.Thread
    Public Messages As New List(Of String)
    ' True: message boxes are answered OK / Yes, else closed.
    Public Confirm As Boolean
    ' Dialogs other than message boxes, answered by their form's type name.
    Public Answers As New Dictionary(Of String, Action(Of Form))

    Public Sub Run(ByVal Work As Action)
        If UiThread Is Nothing Then
            UiThread = New Threading.Thread(Sub()
                                                For Each A As Action In Queue.GetConsumingEnumerable()
                                                    A()
                                                Next
                                            End Sub) With {.IsBackground = True}
            UiThread.SetApartmentState(Threading.ApartmentState.STA)
            UiThread.Start()
        End If
        Dim Failure As Exception = Nothing
        Dim Done As New Threading.ManualResetEvent(False)
        Queue.Add(Sub()
                      Try
                          Work()
                      Catch ex As Exception
                          Failure = ex
                      Finally
                          Done.Set()
                      End Try
                  End Sub)
        Assert.True(Done.WaitOne(120000), "UI work timed out")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ' Answers the message boxes and dialogs open on this thread (a UI thread's timer calls it).
    Public Sub AnswerBoxes()
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If F.GetType().Name.Contains("MessageBox") Then
                Messages.Add(CStr(GetMember(F, "msgbox_text")))
                Dim Yes As Button = F.Controls.OfType(Of Button).FirstOrDefault(Function(B) B.Text.Replace("&", "") = "OK" OrElse B.Text.Replace("&", "") = "Yes")
                If Confirm AndAlso Yes IsNot Nothing Then Yes.PerformClick() Else F.Close()
            End If
            If Answers.ContainsKey(F.GetType().Name) AndAlso F.Visible Then Answers(F.GetType().Name)(F)
        Next
    End Sub

    ' Start shows a modal form; Steps run once it is up, then every open form is closed.
    Public Sub WhileModal(ByVal Start As Action, ByVal Steps As Action)
        Dim Failure As Exception = Nothing
        Messages.Clear()
        Confirm = False
        Dim Boxes As New Timer With {.Interval = 100}
        AddHandler Boxes.Tick, Sub() AnswerBoxes()
        Dim Go As New Timer With {.Interval = 200}
        AddHandler Go.Tick, Sub()
                                If Application.OpenForms.Count <> 1 OrElse Not Application.OpenForms(0).Visible Then Return ' not yet up, or a box open
                                Go.Stop()
                                Try
                                    Steps()
                                Catch ex As Exception
                                    Failure = ex
                                End Try
                                For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    F.Close()
                                Next
                            End Sub
        Boxes.Start()
        Go.Start()
        Start()
        Boxes.Stop()
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

End Module
