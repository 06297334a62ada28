' Fills a set of the form's combo boxes with every Color-typed static property of
' System.Drawing.Color and makes each combo draw its rows as a color swatch followed by the item
' text. InitializeColorComboBoxes binds each combo to its own color list, switches it to
' fixed-height owner drawing with a non-editable list, and attaches a DrawItem handler. The four
' handlers shown all use the same layout: paint the row background, fill and outline a swatch
' twice as wide as it is tall, then draw the item text to the right of it. Each handler reads its
' combo through the form field rather than through sender, so a handler only draws correctly for
' the combo it was attached to.
Imports System.Data.SqlClient
Imports System.Web.HttpUtility
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net.Sockets
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Management
Imports System.Reflection
Namespace CaldeZo
Partial Public Class Form1
    Inherits Form


    ''' <summary>
    ''' Sets up every color combo in the same way. Call it only once, because each call runs
    ''' AddHandler again and a second call would attach a second DrawItem handler to every combo, so
    ''' each row would be drawn twice.
    ''' </summary>
    Private Sub InitializeColorComboBoxes()
        ' Reflection keeps only properties whose type is Color, which on Color are the static
        ' named colors such as Red, so the list holds Color values in declaration order. For a
        ' static property GetValue ignores its instance argument, so passing the PropertyInfo
        ' itself does no harm. Each combo gets a fresh list from its own ToList call, because
        ' combos bound to the same list object through one BindingContext would share a position
        ' and move their selections together.
        comboxToutColor.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ' Limits the open drop-down to about ten visible rows.
        comboxToutColor.MaxDropDownItems = 10
        comboxToutColor.IntegralHeight = False
        ' OwnerDrawFixed gives all rows the same height and raises DrawItem once per visible row,
        ' so nothing is painted unless a handler is attached below.
        comboxToutColor.DrawMode = DrawMode.OwnerDrawFixed
        ' DropDownList blocks typed entries, so the selected item is always one of the bound Color
        ' values, which the handlers' CType to Color depends on.
        comboxToutColor.DropDownStyle = ComboBoxStyle.DropDownList
        ' The handler named here must read the same combo it is attached to, since the handlers
        ' look up items by field rather than through sender.
        AddHandler comboxToutColor.DrawItem, AddressOf comboxToutColor_DrawItem

        ComboBox59.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox59.MaxDropDownItems = 10
        ComboBox59.IntegralHeight = False
        ComboBox59.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox59.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox59.DrawItem, AddressOf ComboBox59_DrawItem

        ComboBox58.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox58.MaxDropDownItems = 10
        ComboBox58.IntegralHeight = False
        ComboBox58.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox58.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox58.DrawItem, AddressOf combobox58_DrawItem

        ComboBox48.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox48.MaxDropDownItems = 10
        ComboBox48.IntegralHeight = False
        ComboBox48.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox48.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox48.DrawItem, AddressOf combobox48_DrawItem

        ComboBox47.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox47.MaxDropDownItems = 10
        ComboBox47.IntegralHeight = False
        ComboBox47.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox47.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox47.DrawItem, AddressOf combobox47_DrawItem

        ComboBox46.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox46.MaxDropDownItems = 10
        ComboBox46.IntegralHeight = False
        ComboBox46.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox46.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox46.DrawItem, AddressOf combobox46_DrawItem

        ComboBox32.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox32.MaxDropDownItems = 10
        ComboBox32.IntegralHeight = False
        ComboBox32.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox32.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox32.DrawItem, AddressOf combobox32_DrawItem

        ItemComboBox.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ItemComboBox.MaxDropDownItems = 10
        ItemComboBox.IntegralHeight = False
        ItemComboBox.DrawMode = DrawMode.OwnerDrawFixed
        ItemComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        ' This combo is drawn by combobox35_DrawItem, not by a handler named after ItemComboBox,
        ' so a change to that handler also changes how this combo looks.
        AddHandler ItemComboBox.DrawItem, AddressOf combobox35_DrawItem

        ComboBox39.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox39.MaxDropDownItems = 10
        ComboBox39.IntegralHeight = False
        ComboBox39.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox39.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox39.DrawItem, AddressOf combobox39_DrawItem

        ComboBox36.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox36.MaxDropDownItems = 10
        ComboBox36.IntegralHeight = False
        ComboBox36.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox36.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox36.DrawItem, AddressOf combobox36_DrawItem

        ComboBox45.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox45.MaxDropDownItems = 10
        ComboBox45.IntegralHeight = False
        ComboBox45.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox45.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox45.DrawItem, AddressOf combobox45_DrawItem

        ComboBox43.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox43.MaxDropDownItems = 10
        ComboBox43.IntegralHeight = False
        ComboBox43.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox43.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox43.DrawItem, AddressOf combobox43_DrawItem

        ComboBox42.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox42.MaxDropDownItems = 10
        ComboBox42.IntegralHeight = False
        ComboBox42.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox42.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox42.DrawItem, AddressOf combobox42_DrawItem

        ComboBox41.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox41.MaxDropDownItems = 10
        ComboBox41.IntegralHeight = False
        ComboBox41.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox41.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox41.DrawItem, AddressOf combobox41_DrawItem

        ComboBox40.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox40.MaxDropDownItems = 10
        ComboBox40.IntegralHeight = False
        ComboBox40.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox40.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox40.DrawItem, AddressOf combobox40_DrawItem

        ComboBox44.DataSource = GetType(Drawing.Color).GetProperties.Where(Function(prop As PropertyInfo) prop.PropertyType Is GetType(Drawing.Color)).Select(Function(Prop As PropertyInfo) Prop.GetValue(Prop)).ToList()

        ComboBox44.MaxDropDownItems = 10
        ComboBox44.IntegralHeight = False
        ComboBox44.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox44.DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler ComboBox44.DrawItem, AddressOf combobox44_DrawItem

    End Sub

    ''' <summary>
    ''' Draws one row of comboxToutColor. The later handlers repeat this body exactly for their own
    ''' combos, so a layout change has to be made in each of them.
    ''' </summary>
    Public Sub comboxToutColor_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)

        ' Painting the background first gives the selection highlight on the hovered or selected
        ' row and clears the row before the swatch is drawn.
        e.DrawBackground()
        ' Index is -1 when there is no item to draw, for example when the combo has no selection,
        ' and only the background is painted.
        If e.Index >= 0 Then
            ' GetItemText gives the text the combo itself would show for this Color, so the drawn
            ' label matches the combo's own formatting.
            Dim text As String = comboxToutColor.GetItemText(comboxToutColor.Items(e.Index))
            Dim color__1 As Color = CType(comboxToutColor.Items(e.Index), Color)
            ' The swatch keeps a 1-pixel inset from the row and is twice as wide as it is tall.
            ' For a row at (0,0) with height 16 it is Rectangle(1, 1, 28, 14), whose Right is 29.
            Dim rect As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            ' Text space starts two pixels past the swatch and runs to the row's right edge at
            ' full row height. With the 16-pixel row above, it spans x 31 to Bounds.Right.
            Dim rest As Rectangle = Rectangle.FromLTRB(rect.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

            ' A brush is created and disposed for each drawn row because the color changes from
            ' row to row.
            Using brush As SolidBrush = New SolidBrush(color__1)
                e.Graphics.FillRectangle(brush, rect)
            End Using

            ' DrawRectangle covers one pixel more than the rectangle's width and height, so the
            ' outline reaches x 29 in the example and leaves a one-pixel gap before the text at x
            ' 31. Pens.Black is a shared system pen and is not disposed here.
            e.Graphics.DrawRectangle(Pens.Black, rect)

            ' The text uses the combo's Font and ForeColor instead of e.Font and e.ForeColor, and
            ' VerticalCenter centers it in the text space beside the swatch.
            TextRenderer.DrawText(e.Graphics, text, comboxToutColor.Font, rest, comboxToutColor.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub

    ''' <summary>
    ''' Same drawing as comboxToutColor_DrawItem, but it reads items, font and color from
    ''' ComboBox59, so it is only correct when attached to ComboBox59.
    ''' </summary>
    Public Sub ComboBox59_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)

        e.DrawBackground()
        If e.Index >= 0 Then
            Dim text As String = ComboBox59.GetItemText(ComboBox59.Items(e.Index))
            Dim color__1 As Color = CType(ComboBox59.Items(e.Index), Color)
            ' Same swatch geometry as the first handler: a 1-pixel inset and a width of twice the
            ' row height minus 2.
            Dim rect As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim rest As Rectangle = Rectangle.FromLTRB(rect.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

            Using brush As SolidBrush = New SolidBrush(color__1)
                e.Graphics.FillRectangle(brush, rect)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, rect)

            TextRenderer.DrawText(e.Graphics, text, ComboBox59.Font, rest, ComboBox59.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    ''' <summary>
    ''' Same drawing for ComboBox58. It reads ComboBox58's Items directly, so an index from another
    ''' combo would pick the wrong color or go out of range.
    ''' </summary>
    Public Sub combobox58_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)

        e.DrawBackground()
        If e.Index >= 0 Then
            Dim text As String = ComboBox58.GetItemText(ComboBox58.Items(e.Index))
            Dim color__1 As Color = CType(ComboBox58.Items(e.Index), Color)
            ' A row of height 20 gives a 36 by 18 swatch at a 1-pixel inset, with the text
            ' starting 39 pixels from the row's left edge.
            Dim rect As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim rest As Rectangle = Rectangle.FromLTRB(rect.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

            Using brush As SolidBrush = New SolidBrush(color__1)
                e.Graphics.FillRectangle(brush, rect)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, rect)

            TextRenderer.DrawText(e.Graphics, text, ComboBox58.Font, rest, ComboBox58.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub

    ''' <summary>
    ''' Same drawing for ComboBox48, with the same early exit when Index is -1.
    ''' </summary>
    Public Sub combobox48_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)

        e.DrawBackground()
        If e.Index >= 0 Then
            Dim text As String = ComboBox48.GetItemText(ComboBox48.Items(e.Index))
            ' The cast holds because the bound list contains only Color values and DropDownList
            ' lets the user select nothing else.
            Dim color__1 As Color = CType(ComboBox48.Items(e.Index), Color)
            Dim rect As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim rest As Rectangle = Rectangle.FromLTRB(rect.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

            Using brush As SolidBrush = New SolidBrush(color__1)
                e.Graphics.FillRectangle(brush, rect)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, rect)

            ' The label uses ComboBox48's ForeColor on every row, including the highlighted one.
            TextRenderer.DrawText(e.Graphics, text, ComboBox48.Font, rest, ComboBox48.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
End Class
End Namespace
