' Stand-in for the charting library System.Windows.Forms.DataVisualization: the parts of a chart
' that Graficos2 and Graficos3 set, which Chart draws.
Imports System.Collections.ObjectModel
Imports System.Globalization

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    ''' <summary>Elements of a chart, by index or by name; adding one redraws the chart.</summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Private ReadOnly owner As Control

        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Return Me.First(Function(element) element.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)

        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Public Overloads Function Add(name As String) As Series
            Dim series As New Series With {.Name = name}
            Add(series)
            Return series
        End Function
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Arial", 8)
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property Title As String = ""
    End Class

    Public Class Grid
        Public Property LineWidth As Integer = 1
    End Class

    Public Class Axis
        Public Property Title As String = ""
        Public Property TitleFont As Font = New Font("Arial", 8)
        Public Property TitleForeColor As Color = Color.Black
        ''' <summary>NaN: the largest value shown.</summary>
        Public Property Maximum As Double = Double.NaN
        ''' <summary>0: no gridlines or labels at set steps.</summary>
        Public Property Interval As Double
        Public ReadOnly Property MajorGrid As New Grid
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ''' <summary>Adds a point at the next X position, labelled with xValue; the Y values are
        ''' converted with the current culture, so text is read as the user's locale writes it.</summary>
        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Add(New DataPoint With {
                .AxisLabel = Convert.ToString(xValue, CultureInfo.CurrentCulture),
                .YValues = yValue.Select(Function(y) Convert.ToDouble(y, CultureInfo.CurrentCulture)).ToArray()})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property BorderWidth As Integer = 1
        Public Property Color As Color = Color.SteelBlue
        Public Property LegendText As String = ""
        Public ReadOnly Property Points As New DataPointCollection
    End Class

End Namespace
