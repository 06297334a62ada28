' Event handlers for the main form. At start-up, ten colour combo boxes are filled with the static
' Color values and set to be owner-drawn. Tree-node selection and clicks are routed to tab pages,
' detail forms or an operating-case index. On tab 1, Ctrl+V pastes into the grid and Delete blanks
' the selected cells. The Calculate button runs the calculation for each operating case held in
' the grid columns, or for the current case only, and case names typed into grid row 0 are copied
' to the tree, the design combos and the labels. Each change to a power or cost input recomputes
' the cost estimate straight away.
Imports App.Resources
Imports App.Calculation
Imports App.Calculation.Forms2

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


#Region "Form Actions"

#Region "Tool Box And Menu Item"

    ''' <summary>
    ''' Each of the ten boxes gets its own list from a separate ToList call, so their selected
    ''' positions are not tied together through a shared binding. Each box is wired to its own
    ''' DrawItem handler. Calling this method a second time would attach every handler again, and
    ''' each entry would then be painted more than once.
    ''' </summary>
    Private Sub InitializeComboBoxes()
        'combo box Color
        With GetComboBox1()
            ' The list holds the values of the static Color properties, which the DrawItem
            ' handler and the map's band colours read as Color.
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        ' With IntegralHeight off, the drop-down keeps the height set for ten visible entries
        ' instead of snapping to whole-item multiples.
        GetComboBox1().MaxDropDownItems = 10
        GetComboBox1().IntegralHeight = False
        ' In OwnerDrawFixed mode the entries show nothing unless the DrawItem handler attached
        ' below paints them. DropDownList stops the user typing a value that is not in the colour
        ' list.
        GetComboBox1().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox1().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox1().DrawItem, AddressOf ComboBox1_DrawItem

        'combo box Color
        With GetComboBox2()
            ' This is the same colour list and setup as the first box, repeated for boxes two to
            ' ten, each with its own numbered DrawItem handler.
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        GetComboBox2().MaxDropDownItems = 10
        GetComboBox2().IntegralHeight = False
        GetComboBox2().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox2().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox2().DrawItem, AddressOf ComboBox2_DrawItem

        'combo box Color
        With GetComboBox3()
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        GetComboBox3().MaxDropDownItems = 10
        GetComboBox3().IntegralHeight = False
        GetComboBox3().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox3().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox3().DrawItem, AddressOf ComboBox3_DrawItem

        'combo box Color
        With GetComboBox4()
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        GetComboBox4().MaxDropDownItems = 10
        GetComboBox4().IntegralHeight = False
        GetComboBox4().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox4().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox4().DrawItem, AddressOf ComboBox4_DrawItem

        'combo box Color
        With GetComboBox5()
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        GetComboBox5().MaxDropDownItems = 10
        GetComboBox5().IntegralHeight = False
        GetComboBox5().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox5().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox5().DrawItem, AddressOf ComboBox5_DrawItem

        'combo box Color
        With GetComboBox6()
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        GetComboBox6().MaxDropDownItems = 10
        GetComboBox6().IntegralHeight = False
        GetComboBox6().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox6().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox6().DrawItem, AddressOf ComboBox6_DrawItem

        'combo box Color
        With GetComboBox7()
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        GetComboBox7().MaxDropDownItems = 10
        GetComboBox7().IntegralHeight = False
        GetComboBox7().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox7().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox7().DrawItem, AddressOf ComboBox7_DrawItem

        'combo box Color
        With GetComboBox8()
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        GetComboBox8().MaxDropDownItems = 10
        GetComboBox8().IntegralHeight = False
        GetComboBox8().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox8().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox8().DrawItem, AddressOf ComboBox8_DrawItem

        'combo box Color
        With GetComboBox9()
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        GetComboBox9().MaxDropDownItems = 10
        GetComboBox9().IntegralHeight = False
        GetComboBox9().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox9().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox9().DrawItem, AddressOf ComboBox9_DrawItem

        'combo box Color
        With GetComboBox10()
            .DataSource = (GetType(Color).GetProperties.Where(Function(p) (p.PropertyType.Equals(GetType(Color)))).[Select](Function(x) x.GetValue(Nothing)).ToList())
        End With

        GetComboBox10().MaxDropDownItems = 10
        GetComboBox10().IntegralHeight = False
        GetComboBox10().DrawMode = DrawMode.OwnerDrawFixed
        GetComboBox10().DropDownStyle = ComboBoxStyle.DropDownList
        AddHandler GetComboBox10().DrawItem, AddressOf ComboBox10_DrawItem
    End Sub

    Private Sub OnLoadPanelShown(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OnSettingsPanelShown(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The menu options act as a mutually exclusive choice, but only when this one ends up checked:
    ''' it then unchecks the contour-colour and iso-temperature options and rebuilds the chart.
    ''' Unchecking it changes nothing else and does not rebuild.
    ''' </summary>
    Private Sub OnOptionOneChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowIsoPowerMenuItem.Click
        If GetShowIsoPowerMenuItem().Checked = True Then
            GetShowContourColorsToolStripMenuItem().Checked = False
            GetShowIsoTemperaturesMenuItem().Checked = False
            ChartBuilder.BuildChart()
        End If

    End Sub

    Private Sub OnPanelPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub OnResultsPanelShown(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This mirrors the iso-power handler. Checking iso-temperatures clears the other two display
    ''' options and rebuilds the chart, while unchecking it does nothing.
    ''' </summary>
    Private Sub OnOptionTwoChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowIsoTemperaturesMenuItem.Click
        If GetShowIsoTemperaturesMenuItem().Checked = True Then
            GetShowContourColorsToolStripMenuItem().Checked = False
            GetShowIsoPowerMenuItem().Checked = False
            ChartBuilder.BuildChart()
        End If

    End Sub

#Region "Model Tree Click"

    ''' <summary>
    ''' The node's Name is matched against fixed StringTable names with separate If tests, not
    ''' ElseIf, so every test runs. The names select tab pages 0 to 4, open one of five detail forms
    ''' kept on top, or pick an operating case. TreeNodeMouseClicked repeats the same mapping, so
    ''' any change here must be made there too.
    ''' </summary>
    Private Sub TreeViewNodeSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        If e.Node.Name = StringTable.CachedText641() Or e.Node.Name = StringTable.CachedText642() Then
            GetTabControl1().SelectedIndex = 0
        End If

        If e.Node.Name = StringTable.CachedText643() Then
            GetTabControl1().SelectedIndex = 1
        End If

        If e.Node.Name = StringTable.CachedText644() Then
            GetTabControl1().SelectedIndex = 2
        End If

        If e.Node.Name = StringTable.CachedText645() Then
            GetTabControl1().SelectedIndex = 3
        End If

        If e.Node.Name = StringTable.CachedText646() Then
            GetTabControl1().SelectedIndex = 4
        End If

        If e.Node.Name = StringTable.CachedText647() Then
            ' TopMost is set after Show so the detail form stays above the main form while it is
            ' open.
            FormFactory.GetDetailForm1().Show()
            FormFactory.GetDetailForm1().TopMost = True
        End If

        If e.Node.Name = StringTable.CachedText648() Then
            FormFactory.GetDetailForm2().Show()
            FormFactory.GetDetailForm2().TopMost = True
        End If

        If e.Node.Name = StringTable.CachedText649() Then
            FormFactory.GetDetailForm3().Show()
            FormFactory.GetDetailForm3().TopMost = True
        End If

        If e.Node.Name = StringTable.CachedText650() Then
            FormFactory.GetDetailForm4().Show()
            FormFactory.GetDetailForm4().TopMost = True
        End If

        If e.Node.Name = StringTable.CachedText651() Then
            FormFactory.GetDetailForm5().Show()
            FormFactory.GetDetailForm5().TopMost = True
        End If

        Dim ctr As Integer

        ' Case nodes are named CachedText643 followed by a digit from 1 to 9, which maps to combo
        ' index digit minus one. For example, the name with "3" selects index 2. The tenth case
        ' uses its own name, checked below.
        For ctr = 1 To 9

            If e.Node.Name = StringTable.CachedText643() + CStr(ctr) Then
                GetOperatingCaseCbox().SelectedIndex = ctr - 1
            End If

        Next ctr

        If e.Node.Name = StringTable.CachedText652() Then
            GetOperatingCaseCbox().SelectedIndex = 9
        End If

    End Sub

    ''' <summary>
    ''' This handler is attached to the form's KeyDown and acts only while tab page 1 is selected.
    ''' Failures in the paste or the delete are swallowed, so a half-finished edit stays in the grid
    ''' with no message.
    ''' </summary>
    Private Sub OnGridKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        If GetTabControl1().SelectedIndex = 1 Then
            If e.KeyCode = Keys.V AndAlso e.Control = True Then
                Try
                    PasteUnboundRecords()
                Catch ex As Exception
                End Try
            End If
            If e.KeyCode = Keys.Delete Then
                Try
                    ' The loop variable is untyped, so each cell is set late-bound by property
                    ' name instead of through the DataGridViewCell type.
                    For Each i In GetDataGridView1().SelectedCells
                        ' This is a late-bound set of the property named by CachedText605 on each
                        ' selected cell.
                        CallByName(i, StringTable.CachedText605(), CallType.Let, StringTable.Blank())
                    Next
                Catch ex As Exception
                End Try
            End If

        End If
    End Sub

    ''' <summary>
    ''' This handler repeats the AfterSelect mapping so that clicking a node that is already
    ''' selected, which raises no AfterSelect, still acts. A click on a new node raises both events,
    ''' so its action runs twice.
    ''' </summary>
    Private Sub TreeNodeMouseClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick

        If e.Node.Name = StringTable.CachedText641() Or e.Node.Name = StringTable.CachedText642() Then
            GetTabControl1().SelectedIndex = 0
        End If

        If e.Node.Name = StringTable.CachedText643() Then
            GetTabControl1().SelectedIndex = 1
        End If

        If e.Node.Name = StringTable.CachedText644() Then
            GetTabControl1().SelectedIndex = 2
        End If

        If e.Node.Name = StringTable.CachedText645() Then
            GetTabControl1().SelectedIndex = 3
        End If

        If e.Node.Name = StringTable.CachedText646() Then
            GetTabControl1().SelectedIndex = 4
        End If

        If e.Node.Name = StringTable.CachedText647() Then
            FormFactory.GetDetailForm1().Show()
            FormFactory.GetDetailForm1().TopMost = True
        End If

        If e.Node.Name = StringTable.CachedText648() Then
            FormFactory.GetDetailForm2().Show()
            FormFactory.GetDetailForm2().TopMost = True
        End If

        If e.Node.Name = StringTable.CachedText649() Then
            FormFactory.GetDetailForm3().Show()
            FormFactory.GetDetailForm3().TopMost = True
        End If

        If e.Node.Name = StringTable.CachedText650() Then
            FormFactory.GetDetailForm4().Show()
            FormFactory.GetDetailForm4().TopMost = True
        End If

        If e.Node.Name = StringTable.CachedText651() Then
            FormFactory.GetDetailForm5().Show()
            FormFactory.GetDetailForm5().TopMost = True
        End If

        Dim ctr As Integer

        For ctr = 1 To 9

            If e.Node.Name = StringTable.CachedText643() + CStr(ctr) Then
                GetOperatingCaseCbox().SelectedIndex = ctr - 1
            End If
        Next ctr

        If e.Node.Name = StringTable.CachedText652() Then
            GetOperatingCaseCbox().SelectedIndex = 9

        End If

    End Sub

#End Region

    ''' <summary>
    ''' On tab 1 this runs a batch over every case column, then puts back the case that was selected
    ''' before. On other tabs it calculates only the current case and rebuilds the chart if the
    ''' chart button is enabled.
    ''' </summary>
    Private Sub OnCalculateClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateCalcBtn.Click
        Dim PrevSelectedIndex As Integer = GetOperatingCaseCbox().SelectedIndex
        If GetTabControl1().SelectedIndex = 1 Then

            GetOperatingCaseCbox().SelectedIndex = 0

            ' Grid column 0 is not a case, so column ctr is handled as case index ctr - 1. With 11
            ' columns, ctr runs 1 to 10 and the indices run 0 to 9.
            For ctr = 1 To GetDataGridView1().ColumnCount - 1

                GetOperatingCaseCbox().SelectedIndex = ctr - 1

                ' RefreshSelection runs after each index change, before the case is checked and
                ' calculated.
                RefreshSelection()

                ' Case index 9 is never calculated in the batch, and neither is any case whose
                ' Label57 text equals CachedText585. Skipped cases still had their selection
                ' changed and refreshed.
                If GetOperatingCaseCbox().SelectedIndex < 9 And GetLabel57().Text <> StringTable.CachedText585() Then

                    Calculate()

                    ' The results are saved back to the grid row before the status label and the
                    ' column highlighting are refreshed, and the same order is used in the
                    ' single-case branch.
                    SaveFieldsToRow()

                    UpdateStatusLabel()

                    ApplyColumnHighlighting()

                End If

            Next ctr

            ' Putting back the earlier index leaves the form on the case the user was viewing, not
            ' on the last case the loop handled.
            GetOperatingCaseCbox().SelectedIndex = PrevSelectedIndex

        Else

            Calculate()

            SaveFieldsToRow()

            UpdateStatusLabel()

            ApplyColumnHighlighting()


            ' In the single-case branch the chart is rebuilt only when the chart button is
            ' enabled.
            If GetQHmapBtn().Enabled = True Then
                ChartBuilder.BuildChart()

            End If



        End If


  End Sub

#Region "Datagridview"


    ''' <summary>
    ''' This runs only for a change in row 0, which holds the case names, or in the header row. It
    ''' requires the tree's second root node to have at least ten children, each design combo to
    ''' have ten items, the grid to have eleven columns, and a control named CachedText653 &amp; n
    ''' &amp; CachedText654 to exist for n from 1 to 10. Otherwise an indexing call throws.
    ''' </summary>
    Private Sub OnGridCellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged

        If e.RowIndex <= 0 Then
            If GetDataGridView1().Rows.Count <> 0 And GetOperatingCaseCbox().Items.Count > 0 Then

                For ctr = 1 To 10


                    ' A case with a name in row 0 shows that name in black everywhere. A blank
                    ' name falls back to the default entry at the same index in the operating-case
                    ' combo, shown in dark grey.
                    If CStr(GetDataGridView1().Item(ctr, 0).Value) <> StringTable.Blank() Then
                        GetTreeView1().Nodes.Item(1).Nodes.Item(ctr - 1).Text = GetDataGridView1().Item(ctr, 0).Value
                        GetTreeView1().Nodes.Item(1).Nodes.Item(ctr - 1).ForeColor = Color.Black
                        GetDesign1Cbox().Items(ctr - 1) = GetDataGridView1().Item(ctr, 0).Value
                        GetDesign2Cbox().Items(ctr - 1) = GetDataGridView1().Item(ctr, 0).Value
                        GetDesign3Cbox().Items(ctr - 1) = GetDataGridView1().Item(ctr, 0).Value

                        ' Controls.Find searches nested containers because of the True argument,
                        ' and the first match found is the one updated.
                        Controls.Find(StringTable.CachedText653() + CStr(ctr) + StringTable.CachedText654(), True)(0).Text = GetDataGridView1().Item(ctr, 0).Value
                        Controls.Find(StringTable.CachedText653() + CStr(ctr) + StringTable.CachedText654(), True)(0).ForeColor = Color.Black


                    Else

                        GetTreeView1().Nodes.Item(1).Nodes.Item(ctr - 1).Text = GetOperatingCaseCbox().Items.Item(ctr - 1)
                        GetTreeView1().Nodes.Item(1).Nodes.Item(ctr - 1).ForeColor = Color.FromKnownColor(KnownColor.DarkGray)
                        GetDesign1Cbox().Items(ctr - 1) = GetOperatingCaseCbox().Items.Item(ctr - 1)
                        GetDesign2Cbox().Items(ctr - 1) = GetOperatingCaseCbox().Items.Item(ctr - 1)
                        GetDesign3Cbox().Items(ctr - 1) = GetOperatingCaseCbox().Items.Item(ctr - 1)


                        Controls.Find(StringTable.CachedText653() + CStr(ctr) + StringTable.CachedText654(), True)(0).Text = GetOperatingCaseCbox().Items.Item(ctr - 1)
                        Controls.Find(StringTable.CachedText653() + CStr(ctr) + StringTable.CachedText654(), True)(0).ForeColor = Color.DarkGray

                    End If

                Next ctr

            End If

            ' Label117 shows the name of the selected case, read from grid column SelectedIndex +
            ' 1. For example, index 2 reads column 3. If that cell is blank, the combo's own item
            ' text is used.
            If GetDataGridView1().Rows.Count <> 0 And GetOperatingCaseCbox().Items.Count > 0 Then
                If CStr(GetDataGridView1().Item(GetOperatingCaseCbox().SelectedIndex + 1, 0).Value) <> StringTable.Blank() Then
                    GetLabel117().Text = GetDataGridView1().Item(GetOperatingCaseCbox().SelectedIndex + 1, 0).Value

                Else



                    GetLabel117().Text = GetOperatingCaseCbox().SelectedItem.ToString


                End If

            End If
        End If

    End Sub

    Private Sub OnGridCellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick


    End Sub

#End Region


#Region "Power"


    ''' <summary>
    ''' Each power and cost input calls Calculate_Cost on every change, so the outputs follow each
    ''' keystroke or selection.
    ''' </summary>
    Sub TxtPower_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPower.TextChanged

        Calculate_Cost()

    End Sub

    ''' <summary>
    ''' Changing the driver first hides the type selectors and Label01. Only driver 0 shows the ST
    ''' type list again, reset to index 0, which adds no extra term. That reset can raise the ST
    ''' type handler's own Calculate_Cost before the call below.
    ''' </summary>
    Sub ddlDriver_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DdlDriver.SelectedIndexChanged

        GetDdlEmType().Visible = False
        GetDdlStType().Visible = False
        GetLabel01().Visible = False

        If GetDdlDriver().SelectedIndex = 0 Then

            GetDdlStType().Visible = True
            GetDdlStType().SelectedIndex = 0

        End If

        Calculate_Cost()

    End Sub

    Sub ddlLoad_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DdlLoad.SelectedIndexChanged

        Calculate_Cost()

    End Sub

    Sub ddlEMtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DdlEmType.SelectedIndexChanged

        Calculate_Cost()

    End Sub

    Sub ddlSTtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DdlStType.SelectedIndexChanged

        Calculate_Cost()

    End Sub

    Sub ddlCoupling_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DdlCoupling.SelectedIndexChanged

        Calculate_Cost()

    End Sub

    Sub TxtInflation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtInflation.TextChanged

        Calculate_Cost()

    End Sub

    Sub TxtExtra_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtExtra.TextChanged

        Calculate_Cost()

    End Sub

    Sub TxtInstFact_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtInstFact.TextChanged

        Calculate_Cost()

    End Sub


    ''' <summary>
    ''' Both outputs are cleared first, so a blank inflation field, or text in any cost field that
    ''' is not a number, leaves them empty.
    ''' </summary>
    Sub Calculate_Cost()

        GetTxtECost().Text = StringTable.Blank()
        GetTxtICost().Text = StringTable.Blank()


        ' The inflation value must be present and numeric. Power, extra and install factor may
        ' each be blank or numeric, so one bad field leaves both outputs empty.
        If GetTxtInflation().Text <> StringTable.Blank() AndAlso IsNumeric(GetTxtInflation().Text) AndAlso
           {GetTxtPower().Text, GetTxtExtra().Text, GetTxtInstFact().Text}.All(Function(t) t = StringTable.Blank() OrElse IsNumeric(t)) Then
            ' Each Text is converted to Double implicitly, and the IsNumeric checks above stop
            ' these conversions from throwing.
            Dim dia As Double = GetTxtInflation().Text
            Dim MtoI As Double
            Dim Capex As Double
            Dim PPY As Double

            If GetTxtPower().Text = StringTable.Blank() Then
                MtoI = 0
            Else
                ' The power is scaled by 1.34102209. The driver terms below divide by the same
                ' factor, so there they work on the entered power again.
                MtoI = GetTxtPower().Text * 1.34102209
            End If

            ' The base term always applies. Example: power 1000 gives MtoI = 1341.02209, and
            ' 1341.02^0.62 is about 86.9, so Capex is about 686.5 times the inflation value.
            Capex = 7.9 * MtoI ^ 0.62 * dia

            ' Driver indices 0 to 3 each add their own terms. For driver 0, only ST type 1 or 2
            ' adds a term, and ST type 0 adds nothing. Any other driver index leaves just the base
            ' term.
            If GetDdlDriver().SelectedIndex = 0 Then
                If GetDdlStType().SelectedIndex = 1 Then
                    Capex += 0.378 * MtoI ^ 0.81 * dia
                End If

                If GetDdlStType().SelectedIndex = 2 Then
                    Capex += 1.1 * MtoI ^ 0.81 * dia
                End If
            End If

            If GetDdlDriver().SelectedIndex = 1 Then
                ' With P the entered power, this adds 1044.16 × (P/1000)^-0.22 × P/1000. For P =
                ' 1000 that is 1044.16 × 1 × 1 = 1044.16.
                Capex += 1044.16 * (MtoI / 1000 / 1.34102209) ^ -0.22 * (MtoI / 1.34102209) / 1000
            End If

            If GetDdlDriver().SelectedIndex = 2 Then
                ' Both driver 2 terms are linear in P/1000 and scaled by 1.2. For P = 1000 they
                ' add (7.31 + 96.3) × 1.2 = 124.332 and (61.5 + 115.18) × 1.2 = 212.016.
                Capex += (7.31 * (MtoI / 1000 / 1.34102209) + 96.3) * 1.2
                Capex += (61.5 * (MtoI / 1000 / 1.34102209) + 115.18) * 1.2

            End If

            If GetDdlDriver().SelectedIndex = 3 Then
                ' Driver 3 shares the first linear term with driver 2 but has a larger second
                ' term. For P = 1000 that term is (126.52 + 596) × 1.2 = 867.024.
                Capex += (7.31 * (MtoI / 1000 / 1.34102209) + 96.3) * 1.2
                Capex += (126.52 * (MtoI / 1000 / 1.34102209) + 596) * 1.2
            End If

            If GetTxtExtra().Text <> StringTable.Blank() Then
                ' Extra is multiplied by 1000 here and the total is divided by 1000 for display,
                ' so an extra of 5 raises the shown cost by exactly 5.
                Capex += CDbl(GetTxtExtra().Text) * 1000
            End If

            ' The displayed cost is Capex / 1000, formatted with CostSummaryFormat.
            GetTxtECost().Text = Format(Capex / 1000, StringTable.CostSummaryFormat())

            If GetTxtInstFact().Text <> StringTable.Blank() Then
                ' The second output is the displayed cost multiplied by the install factor. When
                ' the factor is blank, it stays empty from the clearing at the top.
                PPY = Capex / 1000 * CDbl(GetTxtInstFact().Text)
                GetTxtICost().Text = Format(PPY, StringTable.CostSummaryFormat())
            End If

        End If

    End Sub

#End Region

#End Region

#End Region


End Class
