' Backs the scan setup screen of the form: owner-drawn colour combo boxes that show a swatch
' beside each item's text, startup selections for those boxes, opening and closing a Modbus link
' through one of two communication controls chosen by the protocol box, and loading per-section
' data files into DataGrid. Loading reads every section file into DataGrid and tags each row with
' its section number in column 13. It then averages a list of values from DataGridView3 and
' matches each row to a SecondGrid row by name and section. Each row's columns 2 and 3 go through
' Analysis.CompressorSolver before columns 14 and 15 are filled. ConnectionStatusLabel is state
' shared by connect and disconnect, which both set its colour and text.
Namespace CaldeZo
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Draws one ComboBox47 item as a colour swatch followed by its text; every item must be a
    ''' Color, or the cast throws InvalidCastException. For bounds at (0,0) with height 16, the
    ''' swatch is 28×14 at (1,1) and the text box runs from x=31 to the right edge over the full
    ''' height.
    ''' </summary>
    Public Sub combobox47_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        ' Index is -1 when there is no item to paint, so only the background is drawn and no cast
        ' is attempted.
        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox47.GetItemText(ComboBox47.Items(e.Index))
        Dim theColor As Color = CType(ComboBox47.Items(e.Index), Color)

        ' The swatch is inset 1 px and is always twice as wide as it is tall.
        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        ' The outline is drawn after the fill so the black border stays visible on top of the
        ' colour.
        e.Graphics.DrawRectangle(Pens.Black, rect1)

        ' Uses the control's own font and fore colour rather than e.ForeColor, so the text colour
        ' stays the same when the item is highlighted.
        TextRenderer.DrawText(e.Graphics, itemText, ComboBox47.Font, rect2, ComboBox47.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    ''' <summary>
    ''' Same swatch drawing as ComboBox47, applied to ComboBox46's items.
    ''' </summary>
    Public Sub combobox46_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox46.GetItemText(ComboBox46.Items(e.Index))
        Dim theColor As Color = CType(ComboBox46.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox46.Font, rect2, ComboBox46.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    ''' <summary>
    ''' Same swatch drawing, applied to ComboBox32's items.
    ''' </summary>
    Public Sub combobox32_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox32.GetItemText(ComboBox32.Items(e.Index))
        Dim theColor As Color = CType(ComboBox32.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox32.Font, rect2, ComboBox32.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    ''' <summary>
    ''' The handler draws ItemComboBox's items with the same swatch layout.
    ''' </summary>
    Public Sub combobox35_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ItemComboBox.GetItemText(ItemComboBox.Items(e.Index))
        Dim theColor As Color = CType(ItemComboBox.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ItemComboBox.Font, rect2, ItemComboBox.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    ''' <summary>
    ''' Draws ComboBox39's items with the same layout; the item text is formatted through
    ''' ComboBox32.GetItemText.
    ''' </summary>
    Public Sub combobox39_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox32.GetItemText(ComboBox39.Items(e.Index))
        Dim theColor As Color = CType(ComboBox39.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox39.Font, rect2, ComboBox39.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    ''' <summary>
    ''' Draws ComboBox36's items; as with ComboBox39, the text comes from ComboBox32.GetItemText.
    ''' </summary>
    Public Sub combobox36_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox32.GetItemText(ComboBox36.Items(e.Index))
        Dim theColor As Color = CType(ComboBox36.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox36.Font, rect2, ComboBox36.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    ''' <summary>
    ''' Draws ComboBox40's items, with text formatted through ComboBox32.GetItemText.
    ''' </summary>
    Public Sub combobox40_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox32.GetItemText(ComboBox40.Items(e.Index))
        Dim theColor As Color = CType(ComboBox40.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox40.Font, rect2, ComboBox40.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub

    ''' <summary>
    ''' Draws ComboBox41's items, with text formatted through ComboBox32.GetItemText.
    ''' </summary>
    Public Sub combobox41_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox32.GetItemText(ComboBox41.Items(e.Index))
        Dim theColor As Color = CType(ComboBox41.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox41.Font, rect2, ComboBox41.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    ''' <summary>
    ''' Draws ComboBox42's items, with text formatted through ComboBox32.GetItemText.
    ''' </summary>
    Public Sub combobox42_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox32.GetItemText(ComboBox42.Items(e.Index))
        Dim theColor As Color = CType(ComboBox42.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox42.Font, rect2, ComboBox42.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub

    ''' <summary>
    ''' Draws ComboBox43's items, with text formatted through ComboBox32.GetItemText.
    ''' </summary>
    Public Sub combobox43_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox32.GetItemText(ComboBox43.Items(e.Index))
        Dim theColor As Color = CType(ComboBox43.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox43.Font, rect2, ComboBox43.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    ''' <summary>
    ''' Draws ComboBox44's items, with text formatted through ComboBox32.GetItemText.
    ''' </summary>
    Public Sub combobox44_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox32.GetItemText(ComboBox44.Items(e.Index))
        Dim theColor As Color = CType(ComboBox44.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox44.Font, rect2, ComboBox44.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    ''' <summary>
    ''' Draws ComboBox45's items, with text formatted through ComboBox32.GetItemText.
    ''' </summary>
    Public Sub combobox45_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()

        If e.Index < 0 Then Exit Sub

        Dim itemText As String = ComboBox32.GetItemText(ComboBox45.Items(e.Index))
        Dim theColor As Color = CType(ComboBox45.Items(e.Index), Color)

        Dim rect1 As New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)

        Dim rect2 As Rectangle = Rectangle.FromLTRB(rect1.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)

        Using brush As New SolidBrush(theColor)
            e.Graphics.FillRectangle(brush, rect1)
        End Using

        e.Graphics.DrawRectangle(Pens.Black, rect1)

        TextRenderer.DrawText(e.Graphics, itemText, ComboBox45.Font, rect2, ComboBox45.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub

    ''' <summary>
    ''' Sets the startup choice of each box by position. Each index must be below that box's item
    ''' count, or setting SelectedIndex throws ArgumentOutOfRangeException, so the lists must be
    ''' filled first. Each assignment also raises that box's SelectedIndexChanged.
    ''' </summary>
    Private Sub ApplyDefaultSelections()
        ComboBox59.SelectedIndex = 3
        ComboBox58.SelectedIndex = 137
        ComboBox48.SelectedIndex = 77
        ComboBox47.SelectedIndex = 74
        ComboBox46.SelectedIndex = 57
        comboxToutColor.SelectedIndex = 101
        ComboBox32.SelectedIndex = 103
        ItemComboBox.SelectedIndex = 112
        ComboBox39.SelectedIndex = 140
        ComboBox36.SelectedIndex = 20
        ComboBox45.SelectedIndex = 49
        ComboBox43.SelectedIndex = 122
        ComboBox42.SelectedIndex = 120
        ComboBox41.SelectedIndex = 102
        ComboBox40.SelectedIndex = 129
        ComboBox44.SelectedIndex = 93
    End Sub

    ''' <summary>
    ''' One-way mirror: the menu item's check state is copied to the checkbox, never the reverse.
    ''' </summary>
    Private Sub SyncCheckedState(ByVal sender As Object, ByVal e As EventArgs) Handles RESTOREFLOWToolStripMenuItem.CheckedChanged
        CheckBox25RestoreFlow.Checked = RESTOREFLOWToolStripMenuItem.Checked
    End Sub
    Private Sub RunExternalAction(ByVal sender As Object, ByVal e As EventArgs)
        Analysis.AppActions.Run()
    End Sub

    ''' <summary>
    ''' Reads the protocol, timeout and link settings from the form and opens the matching control,
    ''' reporting the outcome on ConnectionStatusLabel.
    ''' </summary>
    Public Sub connectModbus()
        Dim timeout As Integer
        ' The boxes hold seconds and the controls take milliseconds, so "5" becomes 5000. EndBox
        ' is used only when TimeoutBox holds the no-value text. CInt throws on non-numeric text.
        If TimeoutBox.Text = AppText.UiStrings.NoValueText() Then
            timeout = CInt(EndBox.Text) * 1000
        Else
            timeout = CInt(TimeoutBox.Text) * 1000
        End If
        ' Protocol indexes 0–3 use WsmbtControl1 and 4–5 use WsmbsControl1. Any other index,
        ' including -1 when nothing is selected, opens nothing and leaves the label unchanged.
        If ComboBoxModbusProtocol.SelectedIndex <= 3 Then
            ' The index-to-mode mapping is not one to one in order: 0→0, 1→3, 2→1, 3→2.
            If ComboBoxModbusProtocol.SelectedIndex = 0 Then WsmbtControl1.Mode = CType(0, WSMBT.Mode)
            If ComboBoxModbusProtocol.SelectedIndex = 1 Then WsmbtControl1.Mode = CType(3, WSMBT.Mode)
            If ComboBoxModbusProtocol.SelectedIndex = 2 Then WsmbtControl1.Mode = CType(1, WSMBT.Mode)
            If ComboBoxModbusProtocol.SelectedIndex = 3 Then WsmbtControl1.Mode = CType(2, WSMBT.Mode)
            WsmbtControl1.ConnectTimeout = timeout
            WsmbtControl1.ResponseTimeout = timeout
            ' Connect takes its two arguments from TextBox105 and TextBox116. Any result other
            ' than SUCCESS shows the control's last error text on a red label.
            If WsmbtControl1.Connect(TextBox105.Text, TextBox116.Text) <> WSMBT.Result.SUCCESS Then
                ConnectionStatusLabel.BackColor = Color.Red
                ConnectionStatusLabel.Text = WsmbtControl1.GetLastErrorString
            Else
                ConnectionStatusLabel.BackColor = Color.Green
                ConnectionStatusLabel.Text = AppText.UiStrings.ConnectedText()
            End If
        End If
        If ComboBoxModbusProtocol.SelectedIndex = 4 Or ComboBoxModbusProtocol.SelectedIndex = 5 Then
            If ComboBoxModbusProtocol.SelectedIndex = 4 Then WsmbsControl1.Mode = CType(0, WSMBS.Mode)
            If ComboBoxModbusProtocol.SelectedIndex = 5 Then WsmbsControl1.Mode = CType(1, WSMBS.Mode)
            ' The port name is the fixed prefix followed by whatever is typed in TextBox179.
            WsmbsControl1.PortName = AppText.UiStrings.PortNamePrefix() & TextBox179.Text
            WsmbsControl1.BaudRate = TextBox178.Text
            WsmbsControl1.StopBits = TextBox171.Text
            ' A parity index outside 0–2 leaves the control's previous parity in place.
            If ComboBoxParity.SelectedIndex = 0 Then WsmbsControl1.Parity = CType(0, WSMBS.Parity)
            If ComboBoxParity.SelectedIndex = 1 Then WsmbsControl1.Parity = CType(1, WSMBS.Parity)
            If ComboBoxParity.SelectedIndex = 2 Then WsmbsControl1.Parity = CType(2, WSMBS.Parity)
            ' On this path only the response timeout is set from the boxes.
            WsmbsControl1.ResponseTimeout = timeout
            If WsmbsControl1.Open <> WSMBS.Result.SUCCESS Then
                ConnectionStatusLabel.BackColor = Color.Red
                ConnectionStatusLabel.Text = WsmbsControl1.GetLastErrorString
                Exit Sub
            Else
                ConnectionStatusLabel.BackColor = Color.Green
                ConnectionStatusLabel.Text = AppText.UiStrings.ConnectedText()
            End If
        End If
    End Sub

    Private Sub ConnectClick(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton12.Click
        connectModbus()
    End Sub

    ''' <summary>
    ''' Closes both controls whichever one was opened, then marks the link as disconnected.
    ''' </summary>
    Public Sub disconnectModbus()
        WsmbtControl1.Close()
        WsmbsControl1.Close()
        ConnectionStatusLabel.BackColor = Color.Red
        ConnectionStatusLabel.Text = AppText.UiStrings.DisconnectedText()
    End Sub

    Private Sub DisconnectClick(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton17.Click
        disconnectModbus()
    End Sub

    Private Sub TreeNodeSelected(ByVal sender As Object, ByVal e As EventArgs) Handles TreeView1.AfterSelect
        ' Assumes a node is selected; SelectedNode is Nothing when none is. The selected case is the
        ' current case that the calculation reads.
        TextBoxGas.Text = TreeView1.SelectedNode.Text
        Analysis.medie_rand.VERZD = TreeView1.SelectedNode.Text
    End Sub

    ''' <summary>
    ''' Rebuilds DataGrid from all section files and fills the derived columns 14 and 15 for every
    ''' loaded row.
    ''' </summary>
    Public Sub LOAD_ALL_SECTION_MAPS()
        Dim valueCount As Integer
        Dim M, K3 As Double
        ' With CheckBox10 unchecked nothing is loaded and DataGrid keeps its current rows.
        If CheckBox10.Checked Then
            Dim sectionNumber As Integer
            For sectionNumber = 1 To Drag_Drop.N_PS
                Dim sectionFile As String
                ' The path joins cells (4,0) and (1,0) of DataGridView2 with fixed parts and the
                ' section number, so each section has its own file.
                sectionFile = DataGridView2(4, 0).Value & AppText.UiStrings.SectionPathPart() & DataGridView2(1, 0).Value & AppText.UiStrings.SectionFilePart() & sectionNumber & AppText.UiStrings.SectionFileExtension()
                ' A missing file for any section empties DataGrid, including rows already read
                ' from earlier sections, and stops the load.
                If System.IO.File.Exists(sectionFile) = False Then DataGrid.Rows.Clear() : Exit Sub
                ' Clearing only before the first section lets later sections append their rows.
                If sectionNumber = 1 Then DataGrid.Rows.Clear()
                Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(sectionFile)
                    MyReader.TextFieldType = FileIO.FieldType.Delimited
                    MyReader.SetDelimiters(AppText.UiStrings.FieldDelimiter())
                    MyReader.HasFieldsEnclosedInQuotes = True
                    Dim fieldIndex As Integer
                    Dim rowIndex As Integer
                    ' rowIndex is declared without an initializer inside the loop, so in VB it
                    ' keeps its value across iterations. Later sections therefore continue
                    ' numbering after the previous section's last row, and only section 1 starts
                    ' at -1 so its first row is 0.
                    If sectionNumber = 1 Then rowIndex = -1
                    Do While Not MyReader.EndOfData
                        ' fieldIndex restarts for each line so each field lands in the column
                        ' matching its position.
                        fieldIndex = -1
                        Try
                            For Each currentField In MyReader.ReadFields
                                fieldIndex = fieldIndex + 1
                                ' A new row is added only when a line's first field carries data,
                                ' not the no-value or end-marker text.
                                If fieldIndex = 0 And currentField <> AppText.UiStrings.NoValueText() And currentField <> AppText.UiStrings.EndMarkerText() Then
                                    rowIndex = rowIndex + 1
                                    DataGrid.Rows.Add()
                                End If
                                ' And binds tighter than Or, so an end marker in any field stops
                                ' the line, while the no-value text stops it only in the first
                                ' field.
                                If fieldIndex = 0 And currentField = AppText.UiStrings.NoValueText() Or currentField = AppText.UiStrings.EndMarkerText() Then
                                    Exit For
                                Else
                                    DataGrid(fieldIndex, rowIndex).Value = currentField
                                    ' Column 13 keeps the section number so the lookup below can
                                    ' match SecondGrid rows by section.
                                    DataGrid(13, rowIndex).Value = sectionNumber
                                End If
                            Next
                        Catch currentException As Microsoft.VisualBasic.FileIO.MalformedLineException
                            ' A malformed line is reported and skipped; reading continues with the
                            ' next line.
                            MsgBox(AppText.UiStrings.MalformedLinePrefix() & currentException.Message & AppText.UiStrings.MalformedLineSuffix())
                        End Try
30:
                    Loop
                End Using
            Next
            ' Nothing as an Integer is 0, so this checks that at least one row was loaded.
            If DataGrid.Rows.Count <> Nothing Then
                Dim column As Integer
                ' valueCount becomes the number of cells before the list-end marker in the first
                ' 11 columns of DataGridView3's row 0. For values in columns 0–2 and the marker in
                ' column 3, it is 3. With no marker it stays 0, the Double average becomes NaN,
                ' and that NaN reaches column 15.
                For column = 1 To 11
                    If CStr(DataGridView3(column - 1, 0).Value) = AppText.UiStrings.ListEndMarker() Then
                        valueCount = column - 1
                        Exit For
                    End If
                Next

5:
                Dim averageValue, correctionFactor As Double
                ' Values are stored from index 1, so index 0 is never used.
                Dim values(100) As Double
                For i = 1 To valueCount
                    values(i) = DataGridView3(i - 1, 0).Value
                    averageValue += values(i)
                Next
                ' For values 2, 4 and 6 the average is 4.
                averageValue = averageValue / (valueCount)

                ' Any index other than 1, including -1, leaves the flow uncorrected.
                If ComboBox2.SelectedIndex <> 1 Then correctionFactor = 1
                ' The box holds a percentage, so 5 gives a factor of 1.05.
                If ComboBox2.SelectedIndex = 1 Then correctionFactor = TextBox51.Text / 100 + 1

                'calculations
                Dim Ki(21), T, P, Iv As Double
                Dim k As Integer
                ' Each loaded row is computed independently from its own T (column 2) and P
                ' (column 3).
                For i = 0 To DataGrid.Rows.Count - 1
                    T = DataGrid(2, i).Value
                    P = DataGrid(3, i).Value

                    ' a1 starts at 0, so a row with no matching SecondGrid row takes its
                    ' coefficients from SecondGrid's first row.
                    Dim a1 As Integer = 0
                    Dim correlation As String
                    Dim db_name As String
                    Dim trend_section_number As String
                    Dim drag_drop_section_number As String
                    ' Any exception in the search, such as CInt on an empty cell, is swallowed and
                    ' ends the search with a1 as it stood.
                    Try
                        For a2 = 0 To SecondGrid.Rows.Count - 1
                            db_name = CStr(DataGrid(0, i).Value).ToUpper
                            correlation = CStr(SecondGrid(36, a2).Value).ToUpper
                            drag_drop_section_number = CInt(DataGrid(13, i).Value)
                            trend_section_number = CInt(SecondGrid(37, a2).Value)

                            ' Names match regardless of case through ToUpper. Section numbers are
                            ' compared as text after CInt conversion.
                            If db_name = correlation And drag_drop_section_number = trend_section_number Then
                                a1 = a2
                                Exit For
                            End If
                        Next
                    Catch ex As Exception
                    End Try

                    ' Ki(1) to Ki(21) come from SecondGrid columns 15–35 of the matched row.
                    For k = 1 To 21
                        Ki(k) = SecondGrid(k + 14, a1).Value
                    Next
                    ' Iv comes from column 9 of the same matched row and divides both formulas
                    ' below.
                    Iv = SecondGrid(9, a1).Value

                    ' The formulas below read M and K3, which in this method are passed to these
                    ' calls and assigned nowhere else.
                    Call Analysis.CompressorSolver.SubAuto(T, P, Ki(1))
                    Call Analysis.CompressorSolver.Zotpx(T, P, M, Ki(1))
                    Call Analysis.CompressorSolver.Dotpx(T, P, K3, Ki(1))

                    Call Analysis.CompressorSolver.SubAuto(T, P, Ki(1))
                    Call Analysis.CompressorSolver.Zotpx(T, P, M, Ki(1))
                    Call Analysis.CompressorSolver.Dotpx(T, P, K3, Ki(1))

                    ' Column 14 is column 6 × K3 × √((8.3145/Iv)·P·M) / (T·1000). With column 6 =
                    ' 2, K3 = 1, Iv = 8.3145, P = 4, M = 1 and T = 1, it gives 2·1·2/1000 = 0.004.
                    DataGrid(14, i).Value = CDbl(DataGrid(6, i).Value) * K3 * (((8.3145 / Iv) * P * M) ^ 0.5) / (T * 1000)

                    ' A row whose flow cell holds the no-value text gets 0 in column 15 instead of
                    ' running the formula.
                    If CStr(DataGrid(1, i).Value) = AppText.UiStrings.NoValueText() Then
                        DataGrid(15, i).Value = 0
                    Else
                        ' The corrected flow is column 1 ÷ √P ÷ correctionFactor, so column 1 =
                        ' 21, P = 4 and factor 1.05 give 10. Column 15 is then M·8.314472·1000/Iv
                        ' × massFlow divided by (35.53057584392169 · average³ · correctedFlow /
                        ' 240).
                        Dim correctedFlow, massFlow As Double
                        'corrected Q
                        correctedFlow = CDbl(DataGrid(1, i).Value) / Math.Sqrt(P) / correctionFactor

                        'mass flow rate
                        massFlow = CDbl(DataGrid(6, i).Value) * K3 * Math.Sqrt(P) / T

                        'thermal power
                        DataGrid(15, i).Value = M * 8.314472 * 1000 / Iv * massFlow / (35.53057584392169 * averageValue * averageValue * averageValue * correctedFlow / 240)
                    End If
8:
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts the trend when triggered.
    ''' </summary>
    Private Sub StartTrendClick(ByVal sender As Object, ByVal e As EventArgs)
        start_trend()
    End Sub

End Class

End Namespace
