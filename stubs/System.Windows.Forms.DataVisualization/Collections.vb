' Stand-in for System.Windows.Forms.DataVisualization, written for this suite because Mono's copy
' throws NotImplementedException. The collections of a Chart: by index or by name, and every
' change repaints the chart that holds them.

Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>An element with a name that a chart holds in one of its collections.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
        Friend Owner As Chart

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Friend ReadOnly Owner As Chart

        Friend Sub New(ByVal owner As Chart)
            Me.Owner = owner
        End Sub

        ''' <summary>The element of that name; an ArgumentException when there is none.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each element As T In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("No chart element is named '" & name & "'.")
            End Get
        End Property

        ''' <summary>True when no element has that name.</summary>
        Public Function IsUniqueName(ByVal name As String) As Boolean
            For Each element As T In Me
                If element.Name = name Then Return False
            Next
            Return True
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            item.Owner = Owner
            MyBase.InsertItem(index, item)
            Owner.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            item.Owner = Owner
            MyBase.SetItem(index, item)
            Owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)

        Friend Sub New(ByVal owner As Chart)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)

        Friend Sub New(ByVal owner As Chart)
            MyBase.New(owner)
        End Sub

        ''' <summary>Adds a new series of that name and returns it.</summary>
        Public Overloads Function Add(ByVal name As String) As Series
            Dim s As New Series(name)
            Add(s)
            Return s
        End Function
    End Class

    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)

        Friend Sub New(ByVal owner As Chart)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class TitleCollection
        Inherits ChartNamedElementCollection(Of Title)

        Friend Sub New(ByVal owner As Chart)
            MyBase.New(owner)
        End Sub

        ''' <summary>Adds a new title with that text and returns it.</summary>
        Public Overloads Function Add(ByVal text As String) As Title
            Dim t As New Title(text)
            Add(t)
            Return t
        End Function
    End Class

    ''' <summary>The points of one series, in the order added.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(ByVal series As Series)
            _series = series
        End Sub

        ''' <summary>Adds a point (x, y) and returns its index. A date X is stored as its OLE
        ''' automation value, as a time axis reads it back.</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Add(New DataPoint(ToValue(xValue, Count + 1), ToValue(yValue, Double.NaN)))
            Return Count - 1
        End Function

        Private Shared Function ToValue(ByVal value As Object, ByVal fallback As Double) As Double
            If TypeOf value Is DateTime Then Return CType(value, DateTime).ToOADate()
            If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value) Then Return CDbl(value)
            Return fallback
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            _series.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _series.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _series.Changed()
        End Sub
    End Class

    Public Class LegendItemsCollection
        Inherits Collection(Of LegendItem)
    End Class

    Public Class LegendCellCollection
        Inherits Collection(Of LegendCell)

        ''' <summary>Adds a cell and returns its index.</summary>
        Public Overloads Function Add(ByVal cellType As LegendCellType, ByVal text As String, ByVal alignment As ContentAlignment) As Integer
            Add(New LegendCell With {.CellType = cellType, .Text = text, .Alignment = alignment})
            Return Count - 1
        End Function
    End Class

End Namespace
