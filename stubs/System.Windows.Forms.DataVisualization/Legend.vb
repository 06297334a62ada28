' Stand-in for System.Windows.Forms.DataVisualization, written for this suite because Mono's copy
' throws NotImplementedException. Legends, titles, hit-test results, the border skin and printing.

Imports System.Drawing.Printing

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>A box at the right of the chart listing the series shown in it (the first legend
    ''' lists the series) and its custom items.</summary>
    Public Class Legend
        Inherits ChartNamedElement

        Public Property Title As String = ""
        Public Property TitleForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Black
        Public Property Font As Font = Chart.StandardFont
        Public ReadOnly Property CustomItems As New LegendItemsCollection()

        ' Set by the chart's layout.
        Friend Bounds As RectangleF

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class LegendItem
        Public Property Name As String = ""
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property ImageStyle As LegendImageStyle = LegendImageStyle.Rectangle
        Public ReadOnly Property Cells As New LegendCellCollection()
    End Class

    ''' <summary>One cell of a legend item: its symbol, or a text.</summary>
    Public Class LegendCell
        Public Property CellType As LegendCellType
        Public Property Text As String = ""
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
    End Class

    ''' <summary>A line of text above the chart areas, or below them when aligned at the bottom.</summary>
    Public Class Title
        Inherits ChartNamedElement

        Public Property Text As String = ""
        Public Property Font As Font = New Font(Chart.StandardFont.FontFamily, 10.0F)
        Public Property ForeColor As Color = Color.Black
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public ReadOnly Property Position As New ElementPosition()

        ' Set by the chart's layout.
        Friend Bounds As RectangleF

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub
    End Class

    ''' <summary>What lies under a pixel of the chart.</summary>
    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType = ChartElementType.Nothing
        ''' <summary>Index of the point hit in its series; -1 when no point was hit.</summary>
        Public Property PointIndex As Integer = -1
        Public Property Series As Series
        Public Property ChartArea As ChartArea
    End Class

    Public Class BorderSkin
        Public Property BackSecondaryColor As Color = Color.Empty
    End Class

    ''' <summary>Printing of a chart. The document prints what its own PrintPage handlers draw;
    ''' PrintPaint draws the chart into a rectangle of any Graphics.</summary>
    Public Class PrintingManager
        Private ReadOnly _chart As Chart
        Private _document As PrintDocument

        Public Property PrintDocument As PrintDocument
            Get
                If _document Is Nothing Then _document = New PrintDocument()
                Return _document
            End Get
            Set(ByVal value As PrintDocument)
                _document = value
            End Set
        End Property

        Friend Sub New(ByVal chart As Chart)
            _chart = chart
        End Sub

        ''' <summary>Mono's preview needs an installed printer: without one the document is printed,
        ''' which a printer stand-in set as PrintDocument shows as a preview.</summary>
        Public Sub PrintPreview()
            If Not PrintDocument.PrinterSettings.IsValid Then
                PrintDocument.Print()
                Return
            End If
            Using dialog As New PrintPreviewDialog()
                dialog.Document = PrintDocument
                dialog.ShowDialog()
            End Using
        End Sub

        Public Sub PrintPaint(ByVal graphics As Graphics, ByVal position As Rectangle)
            _chart.PaintChart(graphics, position)
        End Sub
    End Class

End Namespace
