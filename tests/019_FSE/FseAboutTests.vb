Imports System.Windows.Forms

' FSE's Help > About in FSE as RadioComm starts it.
Public Class FseAboutTests

    <Fact>
    Public Sub AboutShowsVersionAndCopyrightAndClosesBackToFse()
        Dim Shown As String = Nothing
        ModalUi.Answers("FormAbout") = Sub(A)
                                           Shown = Ctl(A, "lblVersion").Text & "|" & Ctl(A, "lblCopyright").Text
                                           Click(A, "btnOK")
                                       End Sub
        Try
            FseTests.WithFse(Sub(F)
                                 Click(F, "MenuItemAboutFSE")
                                 Assert.True(F.Visible)
                             End Sub)
        Finally
            ModalUi.Answers.Remove("FormAbout")
        End Try
        Assert.Matches("^Version (?!0\.0\.0 )\d+\.\d+\.\d+ \|Copyright .", Shown)
        Assert.Empty(ModalUi.Messages)
    End Sub

End Class
