Friend Class FormFactoryInfo
    Inherits System.Windows.Forms.Form

Private Sub formFactoryInfo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    '-> Change Icon
    FormFactoryInfoPtr.Icon = FormMDIMainPtr.Icon
End Sub

Private Sub Formfactoryinfo_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
    ' Clear the shared reference so later code cannot reach this closed window.
    FormFactoryInfoPtr = Nothing
End Sub

End Class
