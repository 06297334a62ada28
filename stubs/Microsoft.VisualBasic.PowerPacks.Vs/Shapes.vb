' Stand-in for the Visual Basic Power Packs shapes (Microsoft.VisualBasic.PowerPacks.Vs), which
' cannot be had here: a ShapeContainer control that paints the lines, rectangles and ovals put
' in its Shapes collection. No member of a shape is called by the program's code; these are the
' members a form layout sets.
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum FillStyle
        Transparent = 0
        Solid = 1
    End Enum

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Private _parent As ShapeContainer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1
        Public Property BorderStyle As DashStyle = DashStyle.Solid
        Public Property Cursor As Cursor

        Public Property Parent As ShapeContainer
            Get
                Return _parent
            End Get
            Set(value As ShapeContainer)
                If _parent Is value Then Return
                If _parent IsNot Nothing Then _parent.Shapes.Remove(Me)
                _parent = value
                If value IsNot Nothing AndAlso Not value.Shapes.Contains(Me) Then value.Shapes.Add(Me)
            End Set
        End Property

        Friend Sub SetParent(value As ShapeContainer)
            _parent = value
        End Sub

        Public Sub Invalidate()
            If _parent IsNot Nothing Then _parent.Invalidate()
        End Sub

        Public Sub BringToFront()
            If _parent Is Nothing Then Return
            _parent.Shapes.Remove(Me) : _parent.Shapes.Add(Me)
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)

        Protected Function MakePen() As Pen
            Return New Pen(BorderColor, BorderWidth) With {.DashStyle = BorderStyle}
        End Function
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Public Sub New()
        End Sub

        Public Sub New(x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
            Me.X1 = x1 : Me.Y1 = y1 : Me.X2 = x2 : Me.Y2 = y2
        End Sub

        Public Property StartPoint As Point
            Get
                Return New Point(X1, Y1)
            End Get
            Set(value As Point)
                X1 = value.X : Y1 = value.Y
            End Set
        End Property

        Public Property EndPoint As Point
            Get
                Return New Point(X2, Y2)
            End Get
            Set(value As Point)
                X2 = value.X : Y2 = value.Y
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Using p = MakePen()
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public MustInherit Class SimpleShape
        Inherits Shape

        Public Property Location As Point
        Public Property Size As Size = New Size(75, 23)
        Public Property FillColor As Color = Color.Black
        Public Property FillStyle As FillStyle = FillStyle.Transparent
        Public Property BackColor As Color = SystemColors.Control
        Public Property BackStyle As BackStyle = BackStyle.Transparent
        Public Property CornerRadius As Integer

        Public Property Left As Integer
            Get
                Return Location.X
            End Get
            Set(value As Integer)
                Location = New Point(value, Location.Y)
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return Location.Y
            End Get
            Set(value As Integer)
                Location = New Point(Location.X, value)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        Protected Function Bounds() As Rectangle
            Return New Rectangle(Location, Size)
        End Function

        Protected Function Fill() As Color
            If FillStyle = FillStyle.Solid Then Return FillColor
            If BackStyle = BackStyle.Opaque Then Return BackColor
            Return Color.Empty
        End Function
    End Class

    Public Class RectangleShape
        Inherits SimpleShape

        Friend Overrides Sub Draw(g As Graphics)
            Dim r = Bounds()
            If Fill() <> Color.Empty Then
                Using b As New SolidBrush(Fill())
                    g.FillRectangle(b, r)
                End Using
            End If
            Using p = MakePen()
                g.DrawRectangle(p, r)
            End Using
        End Sub
    End Class

    Public Class OvalShape
        Inherits SimpleShape

        Friend Overrides Sub Draw(g As Graphics)
            Dim r = Bounds()
            If Fill() <> Color.Empty Then
                Using b As New SolidBrush(Fill())
                    g.FillEllipse(b, r)
                End Using
            End If
            Using p = MakePen()
                g.DrawEllipse(p, r)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.SetParent(_owner)
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Item(index).SetParent(Nothing)
            MyBase.RemoveItem(index)
            _owner.Invalidate()
        End Sub
    End Class

    ''' <summary>A transparent control covering its parent, on which the shapes are painted.</summary>
    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            Dock = DockStyle.Fill
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s In Shapes
                If s.Visible Then s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    ''' <summary>Prints a form's image; the program declares one and calls none of its members.</summary>
    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Property Form As Form
        Public Property DocumentName As String = ""
    End Class

End Namespace
