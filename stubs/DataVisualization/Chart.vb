' Replacement for System.Windows.Forms.DataVisualization.Charting, whose Mono assembly is an empty
' shell: only the members that frmBerechnung uses. ZedGraph draws the chart and its print preview.
Imports System.Collections.ObjectModel

Public Enum SeriesChartType
    Spline
End Enum

Public Enum Docking
    Bottom
End Enum

Public Enum LegendSeparatorStyle
    DoubleLine
End Enum

Public MustInherit Class ChartNamedElement
    Public Property Name As String
End Class

''' <summary>Elements looked up by their Name.</summary>
Public Class NamedCollection(Of T As {ChartNamedElement, New})
    Inherits KeyedCollection(Of String, T)

    Public Overloads Function Add(ByVal name As String) As T
        Dim element As New T
        element.Name = name
        Add(element)
        Return element
    End Function

    Protected Overrides Function GetKeyForItem(ByVal item As T) As String
        Return item.Name
    End Function
End Class

Public Class Axis
    Public Property Title As String
    Public Property TitleFont As Font
    Public Property TitleForeColor As Color = Color.Black
End Class

Public Class ChartArea
    Inherits ChartNamedElement
    Public ReadOnly Property AxisX As New Axis
    Public ReadOnly Property AxisY As New Axis
End Class

Public Class Legend
    Inherits ChartNamedElement
    Public Property Title As String
    Public Property ForeColor As Color = Color.Black
    Public Property Font As Font
    Public Property TitleSeparator As LegendSeparatorStyle
    Public Property Docking As Docking
    Public Property Alignment As StringAlignment
End Class

Public Class DataPointCollection
    Inherits ZedGraph.PointPairList

    Public Sub AddXY(ByVal x As Double, ByVal y As Double)
        Add(x, y)
    End Sub
End Class

Public Class Series
    Inherits ChartNamedElement
    Public Property ChartArea As String
    Public Property Legend As String
    Public Property ChartType As SeriesChartType
    Public Property Color As Color = Color.Black
    Public Property BorderWidth As Integer = 1
    Public ReadOnly Property Points As New DataPointCollection
End Class

Public Class PrintingManager
    Private ReadOnly owner As Chart

    Friend Sub New(ByVal chart As Chart)
        owner = chart
    End Sub

    Public Sub PrintPreview()
        owner.Zeichnen()
        owner.DoPrintPreview()
    End Sub
End Class

Public Class Chart
    Inherits ZedGraph.ZedGraphControl
    Implements System.ComponentModel.ISupportInitialize

    Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)
    Public ReadOnly Property Legends As New NamedCollection(Of Legend)
    Public ReadOnly Property Series As New NamedCollection(Of Series)
    Public ReadOnly Property Printing As PrintingManager

    Public Sub New()
        Printing = New PrintingManager(Me)
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    ''' <summary>Hands the areas, legend and series on to ZedGraph's pane.</summary>
    Friend Sub Zeichnen()
        Dim pane As ZedGraph.GraphPane = GraphPane
        pane.IsFontsScaled = False
        pane.Title.IsVisible = False
        pane.CurveList.Clear()
        If ChartAreas.Count > 0 Then
            Achse(pane.XAxis, ChartAreas(0).AxisX)
            Achse(pane.YAxis, ChartAreas(0).AxisY)
        End If
        pane.Legend.IsVisible = Legends.Count > 0
        If Legends.Count > 0 Then
            Dim legend As Legend = Legends(0)
            pane.Legend.Position = ZedGraph.LegendPos.Bottom
            Schrift(pane.Legend.FontSpec, legend.Font, legend.ForeColor)
            ' ZedGraph's legend has no title: an entry with neither line nor points carries it.
            If legend.Title <> "" Then pane.AddCurve(legend.Title, New ZedGraph.PointPairList, legend.ForeColor, ZedGraph.SymbolType.None).Line.IsVisible = False
        End If
        For Each s As Series In Series
            Dim kurve As ZedGraph.LineItem = pane.AddCurve(s.Name, s.Points, s.Color, ZedGraph.SymbolType.None)
            kurve.Line.Width = s.BorderWidth
            kurve.Line.IsSmooth = s.ChartType = SeriesChartType.Spline
        Next
        AxisChange()
    End Sub

    Private Sub Achse(ByVal ziel As ZedGraph.Axis, ByVal quelle As Axis)
        ziel.Title.Text = quelle.Title
        Schrift(ziel.Title.FontSpec, quelle.TitleFont, quelle.TitleForeColor)
    End Sub

    Private Sub Schrift(ByVal ziel As ZedGraph.FontSpec, ByVal font As Font, ByVal farbe As Color)
        ziel.FontColor = farbe
        If font Is Nothing Then Return
        ziel.Family = font.Name
        ziel.Size = font.SizeInPoints
        ziel.IsBold = font.Bold
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Zeichnen()
        MyBase.OnPaint(e)
    End Sub
End Class
