''' <summary>
''' Lets the user choose a product type. Load fills the combo box with a fixed list, and each
''' selection change copies the combo text into the shared Model variable. OK just closes the form,
''' so Model keeps the last selection made, or its earlier value if nothing was picked.
''' </summary>
Public Class FormProductSelection

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub FormProductSelection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ErrString As String
        Try

            'initialize combo box
            With ComboBoxProductSelection
                ' Clearing first keeps the list to exactly these entries.
                .Items.Clear()
                .Items.Add("CDMA1X5100")
                .Items.Add("CDMA1X6xx0")
                .Items.Add("GSM")
                .Items.Add("3G")
                .Items.Add("3G_NORMAN")
                .Items.Add("3G_SUMBA")
                .Items.Add("LinuxJava")
                .Items.Add("Symbian")
                .Items.Add("TI Neptune")
                ' Blank text means no product appears preselected.
                .Text = ""
            End With

        Catch Ex As Exception
            ErrString = ""
            ErrorHandler(Ex, ErrString, Nothing, Nothing)
        End Try
    End Sub

    Private Sub ComboBoxProductSelection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxProductSelection.SelectedIndexChanged
        Dim ErrString As String
        Try
            Model = ComboBoxProductSelection.Text
        Catch Ex As Exception
            ErrString = ""
            ErrorHandler(Ex, ErrString, Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Dim ErrString As String
        Try
            ' Closing does not check that a product was chosen.
            Me.Close()
        Catch Ex As Exception
            ErrString = ""
            ErrorHandler(Ex, ErrString, Nothing, Nothing)
        End Try
    End Sub
End Class
