''' <summary>
''' Turns three checkboxes into a bit-summed mode value and records whether the user confirmed or
''' cancelled. The OK and Cancel handlers set both values and close the form, and callers read them
''' afterward through Mode and FormResponse. On load, a TargetProcess of "FSAC" relabels the boxes
''' without changing their bit weights.
''' </summary>
Public Class FormFileProperties

    Private ModeValue As Short
    Private Response As MsgBoxResult

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Try
            ' Reset first so the sum starts clean each time; for example, Read and Execute checked
            ' gives 1 + 4 = 5.
            ModeValue = 0
            Response = MsgBoxResult.Ok

            If CheckBoxRead.Checked = True Then
                ModeValue = ModeValue + 1
            End If

            If CheckBoxWrite.Checked = True Then
                ModeValue = ModeValue + 2
            End If

            If CheckBoxExecute.Checked = True Then
                ModeValue = ModeValue + 4
            End If

            Me.Close()

        Catch ex As Exception
            Dim Proc As String = ""
            ErrorHandler(ex, Proc, Nothing, Nothing)
        End Try

    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Try
            ' Cancel always reports a mode of zero.
            ModeValue = 0
            Response = MsgBoxResult.Cancel
            Me.Close()

        Catch ex As Exception
            Dim Proc As String = ""
            ErrorHandler(ex, Proc, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The setter discards its value, so callers can only read the mode.
    ''' </summary>
    Public Property Mode() As Short
        Get
            Return ModeValue
        End Get
        Set(ByVal Value As Short)

        End Set
    End Property

    ''' <summary>
    ''' Like Mode, the setter discards its value.
    ''' </summary>
    Public Property FormResponse() As MsgBoxResult
        Get
            Return Response
        End Get
        Set(ByVal Value As MsgBoxResult)

        End Set
    End Property

    Private Sub FormFileProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the captions change; the boxes still add 1, 2 and 4.
        If (TargetProcess = "FSAC") Then
            CheckBoxRead.Text = "Read Only"
            CheckBoxWrite.Text = "Hidden"
            CheckBoxExecute.Text = "Preload/ System"
        End If

    End Sub
End Class
