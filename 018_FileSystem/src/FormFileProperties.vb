''' <summary>
''' Lets the user tick three boxes and reports the choice as a bit sum in Mode, along with the
''' closing button in FormResponse, both set just before the form closes. OK adds 1, 2 and 4 for the
''' ticked boxes, so Read plus Execute gives 5, while Cancel resets Mode to 0. On load, the box
''' captions depend on TargetProcess.
''' </summary>
Public Class FormFileProperties
    Dim ModeValue As Short
    Dim Response As MsgBoxResult

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Try
            ModeValue = 0
            Response = MsgBoxResult.Ok
            If CheckBoxRead.Checked = True Then
                ModeValue += 1
            End If
            If CheckBoxWrite.Checked = True Then
                ModeValue += 2
            End If
            If CheckBoxExecute.Checked = True Then
                ModeValue += 4
            End If
            Me.Close()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Try
            ModeValue = 0
            Response = MsgBoxResult.Cancel
            Me.Close()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Public Property Mode() As Short
        Get
            Mode = ModeValue
        End Get
        Set(ByVal Value As Short)

        End Set
    End Property
    Public Property FormResponse() As MsgBoxResult
        Get
            ' Closing the form any other way leaves Response at its default 0, which matches
            ' neither Ok nor Cancel.
            FormResponse = Response
        End Get
        Set(ByVal Value As MsgBoxResult)

        End Set
    End Property

    Private Sub FormFileProperties_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With "FSAC", the same bits 1, 2 and 4 stand for the read-only, hidden and preload/system
        ' captions instead.
        If TargetProcess = "FSAC" Then
            CheckBoxRead.Text = "Read Only"
            CheckBoxWrite.Text = "Hidden"
            CheckBoxExecute.Text = "Preload/ System"
        Else
            CheckBoxRead.Text = "Read"
            CheckBoxWrite.Text = "Write"
            CheckBoxExecute.Text = "Execute"
        End If
    End Sub

End Class
