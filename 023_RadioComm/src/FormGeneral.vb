Friend Class FormGeneral

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs on each 2000 ms timer tick, so the menus can trail a scenario starting or stopping by
    ''' up to two seconds.
    ''' </summary>
    Private Sub ScenarioRunningTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScenarioRunningTimer.Tick
        Try
            If (PTEEngine.CheckScenarioStatus = False) Then
                ' High-lighted when scenario is not running 
                FormMDIMainPtr.mnuSetting.Enabled = True
                FormMDIMainPtr.mnuMain.Enabled = True
            Else
                ' Not high-lighted when scenario is running 
                FormMDIMainPtr.mnuSetting.Enabled = False
                FormMDIMainPtr.mnuMain.Enabled = False
            End If
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub FlashTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlashTimer.Tick
        'flashing progress: a dot a second on the Flash window's status
        Try
            FormFlashPtr.lblStatus.Text = FormFlashPtr.lblStatus.Text & "."
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
