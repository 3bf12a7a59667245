' Stand-in for Gigasoft ProEssentials (the Pego chart control of RadioComm's FormGraphing), a renderer
' that can't be had here: a plain Control with only the members FormGraphing calls. It keeps the
' titles, settings and data it is given; it draws no chart.
Namespace Gigasoft.ProEssentials

    Public Class Pego
        Inherits System.Windows.Forms.Control
        Public ReadOnly PeString As New PeStringItems
        Public ReadOnly PeFont As New PeFontItems
        Public ReadOnly PeFunction As New PeFunctionItems(Me)
        Public ReadOnly PeConfigure As New PeConfigureItems
        Public ReadOnly PePlot As New PePlotItems
        Public ReadOnly PeColor As New PeColorItems
        Public ReadOnly PeGrid As New PeGridItems
        Public ReadOnly PeLegend As New PeLegendItems
        Public ReadOnly PeData As New PeDataItems
    End Class

    ''' <summary>Values kept by index, as the chart's indexed properties (SubsetLabels(i), Y(i, j)).</summary>
    Public Class IndexedValues(Of T)
        Private ReadOnly Values As New Dictionary(Of String, T)
        Default Public Property Item(ByVal i As Integer, Optional ByVal j As Integer = 0) As T
            Get
                Dim Value As T = Nothing
                Values.TryGetValue(i & "," & j, Value)
                Return Value
            End Get
            Set(ByVal Value As T)
                Values(i & "," & j) = Value
            End Set
        End Property
        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Public Class PeStringItems
        Public MainTitle As String = ""
        Public SubTitle As String = ""
        Public XAxisLabel As String = ""
        Public YAxisLabel As String = ""
        Public ReadOnly SubsetLabels As New IndexedValues(Of String)
        Public ReadOnly PointLabels As New IndexedValues(Of String)
    End Class

    Public Class PeFontItems
        Public ReadOnly MainTitle As New PeFontStyle
        Public FontSize As Enums.FontSize
    End Class

    Public Class PeFontStyle
        Public Bold As Boolean
    End Class

    Public Class PeFunctionItems
        Private ReadOnly Owner As Pego
        Public Sub New(ByVal Chart As Pego)
            Owner = Chart
        End Sub
        ''' <summary>Clears the data and labels the chart was given.</summary>
        Public Sub Reset()
            Owner.PeData.Y.Clear()
            Owner.PeData.Subsets = 0
            Owner.PeData.Points = 0
            Owner.PeString.SubsetLabels.Clear()
            Owner.PeString.PointLabels.Clear()
        End Sub
        Public Sub Reinitialize()
            Owner.Invalidate()
        End Sub
        Public Sub ReinitializeResetImage()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class PeConfigureItems
        Public PrepareImages As Boolean
    End Class

    Public Class PePlotItems
        Public DataShadows As Enums.DataShadows
        Public MarkDataPoints As Boolean
        Public Method As Enums.GraphPlottingMethod
        Public ReadOnly [Option] As New PePlotOptions
    End Class

    Public Class PePlotOptions
        Public LineShadows As Boolean
    End Class

    Public Class PeColorItems
        Public BitmapGradientMode As Boolean
        Public QuickStyle As Enums.QuickStyle
    End Class

    Public Class PeGridItems
        Public LineControl As Enums.GridLineControl
        Public Style As Enums.GridStyle
    End Class

    Public Class PeLegendItems
        Public SimplePoint As Boolean
        Public SimpleLine As Boolean
        Public Style As Enums.LegendStyle
        Public Show As Boolean = True
        Public ReadOnly SubsetLineTypes As New IndexedValues(Of Enums.LineType)
    End Class

    Public Class PeDataItems
        Public NullDataValue As Double
        Public Subsets As Integer
        Public Points As Integer
        Public ReadOnly Y As New IndexedValues(Of Double)
    End Class

End Namespace

Namespace Gigasoft.ProEssentials.Enums
    Public Enum DataShadows
        None
    End Enum
    Public Enum FontSize
        Medium
    End Enum
    Public Enum QuickStyle
        LightShadow
    End Enum
    Public Enum GridLineControl
        Both
    End Enum
    Public Enum GridStyle
        Dot
    End Enum
    Public Enum LegendStyle
        OneLine
    End Enum
    Public Enum LineType
        ExtraThickSolid
    End Enum
    Public Enum GraphPlottingMethod
        Line
        Bar
    End Enum
End Namespace
