' Drives a ProEssentials chart control, Pego1, through a small set of calls made from elsewhere
' via the shared FormGraphingPtr reference. NewGraph resets the control and applies a fixed style.
' The type, title, label and data setters then fill it, and ShowGraph rebuilds the image. Every
' method routes any exception to ErrorHandler instead of raising it. Closing the form disposes the
' chart and clears FormGraphingPtr.
Imports Gigasoft.ProEssentials.Enums
Public Class FormGraphing

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clears the subtitle as well, so a subtitle set earlier does not survive a retitle.
    ''' </summary>
    Public Function SetGraphTitles(ByVal MainTitle As String, ByVal XAxis As String, ByVal YAxis As String) As Integer
        Try
            Pego1.PeString.MainTitle = MainTitle
            Pego1.PeString.SubTitle = ""
            Pego1.PeString.XAxisLabel = XAxis
            Pego1.PeString.YAxisLabel = YAxis
            Pego1.PeFont.MainTitle.Bold = True
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    Public Function NewGraph() As Integer
        Try
            ' Reset runs before the style settings below, so this routine is meant to start a
            ' graph and to run before the setters.
            Pego1.PeFunction.Reset()
            Pego1.PeFunction.Reinitialize()
            Pego1.PeConfigure.PrepareImages = True
            Pego1.PePlot.DataShadows = Gigasoft.ProEssentials.Enums.DataShadows.None
            Pego1.PeFont.FontSize = Gigasoft.ProEssentials.Enums.FontSize.Medium
            Pego1.PeColor.BitmapGradientMode = True
            Pego1.PeColor.QuickStyle = Gigasoft.ProEssentials.Enums.QuickStyle.LightShadow
            Pego1.PeGrid.LineControl = Gigasoft.ProEssentials.Enums.GridLineControl.Both
            Pego1.PeLegend.SimplePoint = True
            Pego1.PeLegend.SimpleLine = True
            Pego1.PeLegend.Style = LegendStyle.OneLine
            Pego1.PePlot.MarkDataPoints = True
            ' Any Y value of -999 passed to SetGraphData is drawn by the control as a missing
            ' point rather than as a value.
            Pego1.PeData.NullDataValue = -999
            Pego1.PeGrid.Style = GridStyle.Dot
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function
    Public Function ShowGraph() As Integer
        Try
            ' Settings and data take effect on screen only after this rebuild, so callers run it
            ' after the other setters.
            Pego1.PeFunction.ReinitializeResetImage()
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function
    Public Function ShowLegend(ByVal State As Boolean) As Integer
        Try
            Pego1.PeLegend.Show = State
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function
    Public Function SetGraphType(ByVal Type As String) As Integer
        Try
            ' UCase makes the match case-insensitive, so "line" selects Line. Any other string
            ' leaves the plot method unchanged, but line shadows are still switched off.
            Select Case UCase(Type)
                Case "BAR"
                    Pego1.PePlot.Method = Gigasoft.ProEssentials.Enums.GraphPlottingMethod.Bar
                Case "LINE"
                    Pego1.PePlot.Method = Gigasoft.ProEssentials.Enums.GraphPlottingMethod.Line
            End Select
            Pego1.PePlot.Option.LineShadows = False
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function
    Private Sub FormGraphing_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            ' With no form reference there is nothing to size against, so the chart keeps its
            ' current size.
            If (FormGraphingPtr Is Nothing) Then Exit Sub

            ' Trims the chart below the form's outer size: a 600 by 400 form gives a 592 by 376
            ' chart.
            Pego1.Width = FormGraphingPtr.Width - 8
            Pego1.Height = FormGraphingPtr.Height - 24
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Public Function SetGraphSubsetLabels(ByVal Names As String) As Integer
        Dim NamesArray() As String
        Dim i As Integer
        Try
            ' "A|B|C" splits into three labels for subsets 0 to 2, each given an extra-thick solid
            ' legend line. An empty string still yields one empty label for subset 0.
            NamesArray = Split(Names, "|")
            For i = 0 To UBound(NamesArray)
                Pego1.PeString.SubsetLabels(i) = NamesArray(i)
                Pego1.PeLegend.SubsetLineTypes(i) = LineType.ExtraThickSolid
            Next
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function
    Public Function SetGraphXAxisLabels(ByVal Names As String) As Integer
        Dim NamesArray() As String
        Dim i As Integer
        Try
            NamesArray = Split(Names, "|")
            For i = 0 To UBound(NamesArray)
                Pego1.PeString.PointLabels(i) = NamesArray(i)
            Next
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function
    Public Function SetGraphData(ByVal DataArray(,) As Double) As Integer
        Dim i As Integer
        Dim j As Integer
        Try
            ' The first dimension counts subsets and the second counts points: an array declared
            ' (0 To 2, 0 To 9) gives 3 subsets of 10 points, with Y(i, j) as point j of subset i.
            Pego1.PeData.Subsets = UBound(DataArray, 1) + 1
            Pego1.PeData.Points = UBound(DataArray, 2) + 1
            For i = 0 To UBound(DataArray, 1)
                For j = 0 To UBound(DataArray, 2)
                    Pego1.PeData.Y(i, j) = DataArray(i, j)
                Next
            Next
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    Private Sub FormGraphing_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Reads the icon through both shared references, so FormGraphingPtr and FormMDIMainPtr
            ' must be set before this form loads.
            FormGraphingPtr.Icon = FormMDIMainPtr.Icon
            SetGraphTitles("Title not set yet", "Axis not set yet", "Axis not set yet")
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub FormGraphing_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Try
            Pego1.Dispose()
            ' Clearing the shared reference lets the Resize guard and other callers see that no
            ' graph window is open.
            FormGraphingPtr = Nothing
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
