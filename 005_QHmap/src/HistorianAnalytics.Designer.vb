Imports App.Resources

Partial Class HistorianAnalytics
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private Components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HistorianAnalytics))
        Me.LayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextField32 = New System.Windows.Forms.TextBox()
        Me.Caption17 = New System.Windows.Forms.Label()
        Me.CommandButton5 = New System.Windows.Forms.Button()
        Me.TextField23 = New System.Windows.Forms.TextBox()
        Me.TextField24 = New System.Windows.Forms.TextBox()
        Me.TextField25 = New System.Windows.Forms.TextBox()
        Me.TextField26 = New System.Windows.Forms.TextBox()
        Me.TextField27 = New System.Windows.Forms.TextBox()
        Me.LayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextField28 = New System.Windows.Forms.TextBox()
        Me.Caption9 = New System.Windows.Forms.Label()
        Me.SelectorCombo1 = New System.Windows.Forms.ComboBox()
        Me.LayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Caption18 = New System.Windows.Forms.Label()
        Me.TextField10 = New System.Windows.Forms.TextBox()
        Me.Caption5 = New System.Windows.Forms.Label()
        Me.CommandButton4 = New System.Windows.Forms.Button()
        Me.LayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.ItemList2 = New System.Windows.Forms.ListBox()
        Me.LayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.CommandButton2 = New System.Windows.Forms.Button()
        Me.CommandButton3 = New System.Windows.Forms.Button()
        Me.Caption8 = New System.Windows.Forms.Label()
        Me.ItemList1 = New System.Windows.Forms.ListBox()
        Me.LayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.LayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Caption7 = New System.Windows.Forms.Label()
        Me.Caption6 = New System.Windows.Forms.Label()
        Me.LayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Caption4 = New System.Windows.Forms.Label()
        Me.TextField9 = New System.Windows.Forms.TextBox()
        Me.OptionCheck1 = New System.Windows.Forms.CheckBox()
        Me.TextField31 = New System.Windows.Forms.TextBox()
        Me.TextField30 = New System.Windows.Forms.TextBox()
        Me.FolderDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Caption15 = New System.Windows.Forms.Label()
        Me.RefreshTimer1 = New System.Windows.Forms.Timer(Me.Components)
        Me.TextField11 = New System.Windows.Forms.TextBox()
        Me.TextField12 = New System.Windows.Forms.TextBox()
        Me.TextField21 = New System.Windows.Forms.TextBox()
        Me.TextField13 = New System.Windows.Forms.TextBox()
        Me.TextField22 = New System.Windows.Forms.TextBox()
        Me.LayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.OptionCheck2 = New System.Windows.Forms.CheckBox()
        Me.Caption16 = New System.Windows.Forms.Label()
        Me.CommandButton1 = New System.Windows.Forms.Button()
        Me.TextField14 = New System.Windows.Forms.TextBox()
        Me.TextField15 = New System.Windows.Forms.TextBox()
        Me.TextField16 = New System.Windows.Forms.TextBox()
        Me.TextField17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.Components)
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.Components)
        Me.ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.Components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.Components)
        Me.DisplayLogDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReloadFileListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZoomXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshPlotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FreezeRangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewValidRangesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewTrainingDatasetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewDatasetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoadExistingNeuralNetworkConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMinMaxRangesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewNetworkConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.NetworkSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrainNetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.StartLogDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EndLogDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AlternateVariableMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PinMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TinMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeedMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrificeDpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrificeSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PowerMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MolWeightMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EfficiencyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolumeFlowMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolumeFlowSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.AnnTemperatureMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.MapPredictedPowerMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapPredictedEfficiencyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapPredictedTemperatureMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapDeviationTemperatureMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapDeviationEfficiencyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapDeviationSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.NewWindowSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.NewWindowMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportTextBox = New System.Windows.Forms.TextBox()
        Me.LayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.StartLabel = New System.Windows.Forms.Label()
        Me.InputTextBox6 = New System.Windows.Forms.TextBox()
        Me.SecondLabel = New System.Windows.Forms.Label()
        Me.InputTextBox2 = New System.Windows.Forms.TextBox()
        Me.FirstLabel = New System.Windows.Forms.Label()
        Me.InputTextBox7 = New System.Windows.Forms.TextBox()
        Me.InputTextBox1 = New System.Windows.Forms.TextBox()
        Me.InputTextBox4 = New System.Windows.Forms.TextBox()
        Me.InputTextBox3 = New System.Windows.Forms.TextBox()
        Me.InputTextBox5 = New System.Windows.Forms.TextBox()
        Me.TrainButton = New System.Windows.Forms.Button()
        Me.ThirdLabel = New System.Windows.Forms.Label()
        Me.LayoutPanel12.SuspendLayout()
        Me.LayoutPanel11.SuspendLayout()
        Me.LayoutPanel8.SuspendLayout()
        Me.LayoutPanel3.SuspendLayout()
        Me.LayoutPanel4.SuspendLayout()
        Me.LayoutPanel5.SuspendLayout()
        Me.LayoutPanel6.SuspendLayout()
        Me.LayoutPanel7.SuspendLayout()
        Me.LayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.LayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutPanel12
        '
        Me.LayoutPanel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel12.ColumnCount = 3
        Me.LayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 59.61538!))
        Me.LayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.38462!))
        Me.LayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 104.0!))
        Me.LayoutPanel12.Controls.Add(Me.TextField32, 0, 0)
        Me.LayoutPanel12.Controls.Add(Me.Caption17, 0, 0)
        Me.LayoutPanel12.Controls.Add(Me.CommandButton5, 2, 0)
        Me.LayoutPanel12.Location = New System.Drawing.Point(796, 648)
        Me.LayoutPanel12.Name = "TableLayoutPanel6"
        Me.LayoutPanel12.RowCount = 1
        Me.LayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.LayoutPanel12.Size = New System.Drawing.Size(248, 28)
        Me.LayoutPanel12.TabIndex = 171
        '
        'TextField32
        '
        Me.TextField32.Location = New System.Drawing.Point(88, 3)
        Me.TextField32.Name = "TextBoxX40"
        Me.TextField32.Size = New System.Drawing.Size(52, 20)
        Me.TextField32.TabIndex = 186
        Me.TextField32.Visible = False
        '
        'Caption17
        '
        Me.Caption17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption17.AutoSize = True
        Me.Caption17.Location = New System.Drawing.Point(3, 0)
        Me.Caption17.Name = "TextBoxX4"
        Me.Caption17.Size = New System.Drawing.Size(79, 28)
        Me.Caption17.TabIndex = 185
        Me.Caption17.Text = "Back to real time"
        Me.Caption17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption17.Visible = False
        '
        'CommandButton5
        '
        Me.CommandButton5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CommandButton5.Location = New System.Drawing.Point(146, 3)
        Me.CommandButton5.Name = "Button5"
        Me.CommandButton5.Size = New System.Drawing.Size(99, 22)
        Me.CommandButton5.TabIndex = 187
        Me.CommandButton5.Text = "To current time"
        Me.CommandButton5.UseVisualStyleBackColor = True
        Me.CommandButton5.Visible = False
        '
        'TextField23
        '
        Me.TextField23.Location = New System.Drawing.Point(3, 3)
        Me.TextField23.Name = "TextBoxX43"
        Me.TextField23.Size = New System.Drawing.Size(81, 20)
        Me.TextField23.TabIndex = 0
        Me.TextField23.Text = "1991-01-01"
        Me.TextField23.Visible = False
        '
        'TextField24
        '
        Me.TextField24.Location = New System.Drawing.Point(90, 3)
        Me.TextField24.Name = "TextBoxX44"
        Me.TextField24.Size = New System.Drawing.Size(81, 20)
        Me.TextField24.TabIndex = 1
        Me.TextField24.Text = "1991-12-01"
        Me.TextField24.Visible = False
        '
        'TextField25
        '
        Me.TextField25.Location = New System.Drawing.Point(177, 3)
        Me.TextField25.Name = "TextBoxX45"
        Me.TextField25.Size = New System.Drawing.Size(81, 20)
        Me.TextField25.TabIndex = 2
        Me.TextField25.Text = "0:00"
        Me.TextField25.Visible = False
        '
        'TextField26
        '
        Me.TextField26.Location = New System.Drawing.Point(264, 3)
        Me.TextField26.Name = "TextBoxX42"
        Me.TextField26.Size = New System.Drawing.Size(81, 20)
        Me.TextField26.TabIndex = 3
        Me.TextField26.Text = "23:59"
        Me.TextField26.Visible = False
        '
        'TextField27
        '
        Me.TextField27.Location = New System.Drawing.Point(351, 3)
        Me.TextField27.Name = StringTable.CachedText295()
        Me.TextField27.Size = New System.Drawing.Size(81, 20)
        Me.TextField27.TabIndex = 4
        Me.TextField27.Visible = False
        '
        'LayoutPanel11
        '
        Me.LayoutPanel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel11.ColumnCount = 9
        Me.LayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.LayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.LayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.LayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.LayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.LayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259212!))
        Me.LayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.85006!))
        Me.LayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.1137!))
        Me.LayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.1137!))
        Me.LayoutPanel11.Controls.Add(Me.TextField23, 0, 0)
        Me.LayoutPanel11.Controls.Add(Me.TextField24, 1, 0)
        Me.LayoutPanel11.Controls.Add(Me.TextField25, 2, 0)
        Me.LayoutPanel11.Controls.Add(Me.TextField26, 3, 0)
        Me.LayoutPanel11.Controls.Add(Me.TextField27, 4, 0)
        Me.LayoutPanel11.Controls.Add(Me.TextField28, 5, 0)
        Me.LayoutPanel11.Location = New System.Drawing.Point(3, 648)
        Me.LayoutPanel11.Name = "TableLayoutPanel7"
        Me.LayoutPanel11.RowCount = 1
        Me.LayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel11.Size = New System.Drawing.Size(787, 28)
        Me.LayoutPanel11.TabIndex = 170
        '
        'TextField28
        '
        Me.TextField28.Location = New System.Drawing.Point(438, 3)
        Me.TextField28.Name = "TextBoxX5"
        Me.TextField28.Size = New System.Drawing.Size(59, 20)
        Me.TextField28.TabIndex = 5
        Me.TextField28.Visible = False
        '
        'Caption9
        '
        Me.Caption9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption9.AutoSize = True
        Me.Caption9.Location = New System.Drawing.Point(3, 0)
        Me.Caption9.Name = "Label11"
        Me.Caption9.Size = New System.Drawing.Size(118, 27)
        Me.Caption9.TabIndex = 185
        Me.Caption9.Text = "Historian type:"
        Me.Caption9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SelectorCombo1
        '
        Me.SelectorCombo1.FormattingEnabled = True
        Me.SelectorCombo1.Items.AddRange(New Object() {"Harmonics", "Dissipation", "Amplitude", "Inductance Contrast"})
        Me.SelectorCombo1.Location = New System.Drawing.Point(127, 3)
        Me.SelectorCombo1.Name = "ComboBox1"
        Me.SelectorCombo1.Size = New System.Drawing.Size(106, 21)
        Me.SelectorCombo1.TabIndex = 186
        '
        'LayoutPanel8
        '
        Me.LayoutPanel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel8.ColumnCount = 2
        Me.LayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.89256!))
        Me.LayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.10744!))
        Me.LayoutPanel8.Controls.Add(Me.Caption9, 0, 0)
        Me.LayoutPanel8.Controls.Add(Me.SelectorCombo1, 1, 0)
        Me.LayoutPanel8.Location = New System.Drawing.Point(3, 3)
        Me.LayoutPanel8.Name = "TableLayoutPanel8"
        Me.LayoutPanel8.RowCount = 1
        Me.LayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.LayoutPanel8.Size = New System.Drawing.Size(236, 27)
        Me.LayoutPanel8.TabIndex = 187
        '
        'Caption18
        '
        Me.Caption18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption18.AutoSize = True
        Me.Caption18.Location = New System.Drawing.Point(3, 42)
        Me.Caption18.Name = "Label13"
        Me.Caption18.Size = New System.Drawing.Size(94, 24)
        Me.Caption18.TabIndex = 186
        Me.Caption18.Text = "Selected parameter:"
        Me.Caption18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextField10
        '
        Me.TextField10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField10.Enabled = False
        Me.TextField10.Location = New System.Drawing.Point(170, 21)
        Me.TextField10.Name = "TextBoxX6"
        Me.TextField10.Size = New System.Drawing.Size(63, 20)
        Me.TextField10.TabIndex = 183
        '
        'Caption5
        '
        Me.Caption5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption5.AutoSize = True
        Me.Caption5.Location = New System.Drawing.Point(170, 0)
        Me.Caption5.Name = "Label14"
        Me.Caption5.Size = New System.Drawing.Size(63, 18)
        Me.Caption5.TabIndex = 185
        Me.Caption5.Text = "Harmonics:"
        Me.Caption5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CommandButton4
        '
        Me.CommandButton4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CommandButton4.Location = New System.Drawing.Point(654, 3)
        Me.CommandButton4.Name = "Button6"
        Me.CommandButton4.Size = New System.Drawing.Size(24, 22)
        Me.CommandButton4.TabIndex = 191
        Me.CommandButton4.UseVisualStyleBackColor = True
        Me.CommandButton4.Visible = False
        '
        'LayoutPanel3
        '
        Me.LayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel3.ColumnCount = 1
        Me.LayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel3.Controls.Add(Me.ItemList2, 0, 2)
        Me.LayoutPanel3.Controls.Add(Me.LayoutPanel4, 0, 1)
        Me.LayoutPanel3.Controls.Add(Me.ItemList1, 0, 0)
        Me.LayoutPanel3.Location = New System.Drawing.Point(3, 133)
        Me.LayoutPanel3.Name = "TableLayoutPanel10"
        Me.LayoutPanel3.RowCount = 3
        Me.LayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.LayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.LayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.LayoutPanel3.Size = New System.Drawing.Size(242, 503)
        Me.LayoutPanel3.TabIndex = 186
        '
        'ItemList2
        '
        Me.ItemList2.AllowDrop = True
        Me.ItemList2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ItemList2.FormattingEnabled = True
        Me.ItemList2.Location = New System.Drawing.Point(3, 274)
        Me.ItemList2.Name = "ListBoxX4"
        Me.ItemList2.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ItemList2.Size = New System.Drawing.Size(236, 225)
        Me.ItemList2.TabIndex = 186
        '
        'LayoutPanel4
        '
        Me.LayoutPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel4.ColumnCount = 3
        Me.LayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.LayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.LayoutPanel4.Controls.Add(Me.CommandButton2, 1, 0)
        Me.LayoutPanel4.Controls.Add(Me.CommandButton3, 2, 0)
        Me.LayoutPanel4.Controls.Add(Me.Caption8, 0, 0)
        Me.LayoutPanel4.Location = New System.Drawing.Point(3, 234)
        Me.LayoutPanel4.Name = "TableLayoutPanel11"
        Me.LayoutPanel4.RowCount = 1
        Me.LayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel4.Size = New System.Drawing.Size(236, 34)
        Me.LayoutPanel4.TabIndex = 0
        '
        'CommandButton2
        '
        Me.CommandButton2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CommandButton2.Location = New System.Drawing.Point(159, 3)
        Me.CommandButton2.Name = "Button7"
        Me.CommandButton2.Size = New System.Drawing.Size(34, 28)
        Me.CommandButton2.TabIndex = 185
        Me.CommandButton2.Text = ">"
        Me.CommandButton2.UseVisualStyleBackColor = True
        '
        'CommandButton3
        '
        Me.CommandButton3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CommandButton3.Location = New System.Drawing.Point(199, 3)
        Me.CommandButton3.Name = "Button8"
        Me.CommandButton3.Size = New System.Drawing.Size(34, 28)
        Me.CommandButton3.TabIndex = 186
        Me.CommandButton3.Text = "<"
        Me.CommandButton3.UseVisualStyleBackColor = True
        '
        'Caption8
        '
        Me.Caption8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption8.AutoSize = True
        Me.Caption8.Location = New System.Drawing.Point(3, 0)
        Me.Caption8.Name = "Label15"
        Me.Caption8.Size = New System.Drawing.Size(150, 34)
        Me.Caption8.TabIndex = 187
        Me.Caption8.Text = "Parameters of active variable Xxx:"
        Me.Caption8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ItemList1
        '
        Me.ItemList1.AllowDrop = True
        Me.ItemList1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ItemList1.BackColor = System.Drawing.SystemColors.Control
        Me.ItemList1.FormattingEnabled = True
        Me.ItemList1.Location = New System.Drawing.Point(3, 3)
        Me.ItemList1.Name = "ListBoxX1"
        Me.ItemList1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ItemList1.Size = New System.Drawing.Size(236, 225)
        Me.ItemList1.TabIndex = 185
        '
        'LayoutPanel5
        '
        Me.LayoutPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel5.ColumnCount = 1
        Me.LayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel5.Controls.Add(Me.LayoutPanel6, 0, 2)
        Me.LayoutPanel5.Controls.Add(Me.LayoutPanel7, 0, 1)
        Me.LayoutPanel5.Controls.Add(Me.LayoutPanel8, 0, 0)
        Me.LayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.LayoutPanel5.Name = "TableLayoutPanel12"
        Me.LayoutPanel5.RowCount = 3
        Me.LayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 31.42857!))
        Me.LayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 68.57143!))
        Me.LayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.LayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.LayoutPanel5.Size = New System.Drawing.Size(242, 124)
        Me.LayoutPanel5.TabIndex = 187
        '
        'LayoutPanel6
        '
        Me.LayoutPanel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel6.ColumnCount = 2
        Me.LayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.89256!))
        Me.LayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.10744!))
        Me.LayoutPanel6.Controls.Add(Me.Caption7, 0, 0)
        Me.LayoutPanel6.Controls.Add(Me.Caption6, 1, 0)
        Me.LayoutPanel6.Location = New System.Drawing.Point(3, 108)
        Me.LayoutPanel6.Name = "TableLayoutPanel13"
        Me.LayoutPanel6.RowCount = 1
        Me.LayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.LayoutPanel6.Size = New System.Drawing.Size(236, 13)
        Me.LayoutPanel6.TabIndex = 185
        '
        'Caption7
        '
        Me.Caption7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption7.AutoSize = True
        Me.Caption7.Location = New System.Drawing.Point(3, 0)
        Me.Caption7.Name = "Label16"
        Me.Caption7.Size = New System.Drawing.Size(118, 13)
        Me.Caption7.TabIndex = 184
        Me.Caption7.Text = "Variables:"
        Me.Caption7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Caption6
        '
        Me.Caption6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption6.AutoSize = True
        Me.Caption6.BackColor = System.Drawing.SystemColors.Window
        Me.Caption6.Location = New System.Drawing.Point(127, 0)
        Me.Caption6.Name = "Label17"
        Me.Caption6.Size = New System.Drawing.Size(106, 13)
        Me.Caption6.TabIndex = 183
        Me.Caption6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LayoutPanel7
        '
        Me.LayoutPanel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel7.ColumnCount = 3
        Me.LayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.LayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.LayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.LayoutPanel7.Controls.Add(Me.Caption18, 0, 2)
        Me.LayoutPanel7.Controls.Add(Me.TextField10, 2, 1)
        Me.LayoutPanel7.Controls.Add(Me.Caption5, 2, 0)
        Me.LayoutPanel7.Controls.Add(Me.Caption4, 1, 0)
        Me.LayoutPanel7.Controls.Add(Me.TextField9, 1, 1)
        Me.LayoutPanel7.Controls.Add(Me.OptionCheck1, 0, 1)
        Me.LayoutPanel7.Controls.Add(Me.TextField31, 2, 2)
        Me.LayoutPanel7.Controls.Add(Me.TextField30, 1, 2)
        Me.LayoutPanel7.Location = New System.Drawing.Point(3, 36)
        Me.LayoutPanel7.Name = "TableLayoutPanel14"
        Me.LayoutPanel7.RowCount = 3
        Me.LayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.LayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.LayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.LayoutPanel7.Size = New System.Drawing.Size(236, 66)
        Me.LayoutPanel7.TabIndex = 186
        '
        'Caption4
        '
        Me.Caption4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption4.AutoSize = True
        Me.Caption4.Location = New System.Drawing.Point(103, 0)
        Me.Caption4.Name = "Label5"
        Me.Caption4.Size = New System.Drawing.Size(61, 18)
        Me.Caption4.TabIndex = 184
        Me.Caption4.Text = "Dissipation: "
        Me.Caption4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextField9
        '
        Me.TextField9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField9.Enabled = False
        Me.TextField9.Location = New System.Drawing.Point(103, 21)
        Me.TextField9.Name = "TextBoxX1"
        Me.TextField9.Size = New System.Drawing.Size(61, 20)
        Me.TextField9.TabIndex = 182
        '
        'OptionCheck1
        '
        Me.OptionCheck1.AutoSize = True
        Me.OptionCheck1.Checked = True
        Me.OptionCheck1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OptionCheck1.Location = New System.Drawing.Point(3, 21)
        Me.OptionCheck1.Name = "CheckBox1"
        Me.OptionCheck1.Size = New System.Drawing.Size(89, 17)
        Me.OptionCheck1.TabIndex = 186
        Me.OptionCheck1.Text = "Dissipation: "
        Me.OptionCheck1.UseVisualStyleBackColor = True
        '
        'TextField31
        '
        Me.TextField31.Location = New System.Drawing.Point(170, 45)
        Me.TextField31.Name = "TextBoxX3"
        Me.TextField31.Size = New System.Drawing.Size(63, 20)
        Me.TextField31.TabIndex = 8
        Me.TextField31.Text = "0,000"
        '
        'TextField30
        '
        Me.TextField30.Location = New System.Drawing.Point(103, 45)
        Me.TextField30.Name = "TextBoxX2"
        Me.TextField30.Size = New System.Drawing.Size(61, 20)
        Me.TextField30.TabIndex = 7
        Me.TextField30.Text = "0,000"
        '
        'Caption15
        '
        Me.Caption15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption15.AutoSize = True
        Me.Caption15.Location = New System.Drawing.Point(3, 0)
        Me.Caption15.Name = "Label18"
        Me.Caption15.Size = New System.Drawing.Size(64, 28)
        Me.Caption15.TabIndex = 185
        Me.Caption15.Text = "From date To date"
        Me.Caption15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextField11
        '
        Me.TextField11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField11.Location = New System.Drawing.Point(803, 19)
        Me.TextField11.Name = "TextBox3"
        Me.TextField11.Size = New System.Drawing.Size(44, 20)
        Me.TextField11.TabIndex = 181
        '
        'TextField12
        '
        Me.TextField12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField12.Location = New System.Drawing.Point(803, 47)
        Me.TextField12.Name = "TextBoxX12"
        Me.TextField12.Size = New System.Drawing.Size(44, 20)
        Me.TextField12.TabIndex = 182
        '
        'TextField21
        '
        Me.TextField21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField21.BackColor = System.Drawing.SystemColors.Control
        Me.TextField21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextField21.Location = New System.Drawing.Point(73, 8)
        Me.TextField21.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.TextField21.Name = "TextBoxX39"
        Me.TextField21.Size = New System.Drawing.Size(575, 13)
        Me.TextField21.TabIndex = 186
        '
        'TextField13
        '
        Me.TextField13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField13.Location = New System.Drawing.Point(853, 19)
        Me.TextField13.Name = "TextBoxX7"
        Me.TextField13.Size = New System.Drawing.Size(44, 20)
        Me.TextField13.TabIndex = 183
        '
        'TextField22
        '
        Me.TextField22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField22.BackColor = System.Drawing.SystemColors.Control
        Me.TextField22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextField22.Location = New System.Drawing.Point(792, 8)
        Me.TextField22.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.TextField22.Name = "TextBoxX8"
        Me.TextField22.Size = New System.Drawing.Size(121, 13)
        Me.TextField22.TabIndex = 188
        '
        'LayoutPanel10
        '
        Me.LayoutPanel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LayoutPanel10.ColumnCount = 8
        Me.LayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.LayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.LayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.LayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.LayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.LayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.LayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 131.0!))
        Me.LayoutPanel10.Controls.Add(Me.Caption15, 0, 0)
        Me.LayoutPanel10.Controls.Add(Me.TextField21, 1, 0)
        Me.LayoutPanel10.Controls.Add(Me.OptionCheck2, 7, 0)
        Me.LayoutPanel10.Controls.Add(Me.TextField22, 6, 0)
        Me.LayoutPanel10.Controls.Add(Me.Caption16, 5, 0)
        Me.LayoutPanel10.Controls.Add(Me.CommandButton1, 3, 0)
        Me.LayoutPanel10.Controls.Add(Me.CommandButton4, 2, 0)
        Me.LayoutPanel10.Location = New System.Drawing.Point(12, 2)
        Me.LayoutPanel10.Name = "TableLayoutPanel15"
        Me.LayoutPanel10.RowCount = 1
        Me.LayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel10.Size = New System.Drawing.Size(1047, 28)
        Me.LayoutPanel10.TabIndex = 192
        '
        'OptionCheck2
        '
        Me.OptionCheck2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.OptionCheck2.AutoSize = True
        Me.OptionCheck2.Location = New System.Drawing.Point(919, 3)
        Me.OptionCheck2.Name = "CheckBox27"
        Me.OptionCheck2.Size = New System.Drawing.Size(125, 22)
        Me.OptionCheck2.TabIndex = 189
        Me.OptionCheck2.Text = "Current data only"
        Me.OptionCheck2.UseVisualStyleBackColor = True
        '
        'Caption16
        '
        Me.Caption16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Caption16.AutoSize = True
        Me.Caption16.Location = New System.Drawing.Point(724, 0)
        Me.Caption16.Name = "Label19"
        Me.Caption16.Size = New System.Drawing.Size(62, 28)
        Me.Caption16.TabIndex = 187
        Me.Caption16.Text = "Trend cycle:"
        Me.Caption16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CommandButton1
        '
        Me.CommandButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CommandButton1.Location = New System.Drawing.Point(684, 3)
        Me.CommandButton1.Name = "Button4"
        Me.CommandButton1.Size = New System.Drawing.Size(24, 22)
        Me.CommandButton1.TabIndex = 190
        Me.CommandButton1.UseVisualStyleBackColor = True
        Me.CommandButton1.Visible = False
        '
        'TextField14
        '
        Me.TextField14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField14.Location = New System.Drawing.Point(853, 47)
        Me.TextField14.Name = "TextBoxX9"
        Me.TextField14.Size = New System.Drawing.Size(44, 20)
        Me.TextField14.TabIndex = 184
        '
        'TextField15
        '
        Me.TextField15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField15.Location = New System.Drawing.Point(903, 19)
        Me.TextField15.Name = "TextBox4"
        Me.TextField15.Size = New System.Drawing.Size(44, 20)
        Me.TextField15.TabIndex = 185
        '
        'TextField16
        '
        Me.TextField16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField16.Location = New System.Drawing.Point(903, 47)
        Me.TextField16.Name = "TextBoxX13"
        Me.TextField16.Size = New System.Drawing.Size(44, 20)
        Me.TextField16.TabIndex = 186
        '
        'TextField17
        '
        Me.TextField17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextField17.Location = New System.Drawing.Point(953, 19)
        Me.TextField17.Name = "TextBox5"
        Me.TextField17.Size = New System.Drawing.Size(44, 20)
        Me.TextField17.TabIndex = 187
        '
        'TextBox18
        '
        Me.TextBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox18.Location = New System.Drawing.Point(953, 47)
        Me.TextBox18.Name = "TextBoxX10"
        Me.TextBox18.Size = New System.Drawing.Size(44, 20)
        Me.TextBox18.TabIndex = 188
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox19.Location = New System.Drawing.Point(1003, 19)
        Me.TextBox19.Name = "TextBox6"
        Me.TextBox19.Size = New System.Drawing.Size(44, 20)
        Me.TextBox19.TabIndex = 189
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox20.Location = New System.Drawing.Point(1003, 47)
        Me.TextBox20.Name = "TextBoxX11"
        Me.TextBox20.Size = New System.Drawing.Size(44, 20)
        Me.TextBox20.TabIndex = 190
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(803, 0)
        Me.Label10.Name = "TextBoxX36"
        Me.Label10.Size = New System.Drawing.Size(44, 16)
        Me.Label10.TabIndex = 191
        Me.Label10.Text = "Variable:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(853, 0)
        Me.Label11.Name = "TextBoxX35"
        Me.Label11.Size = New System.Drawing.Size(44, 16)
        Me.Label11.TabIndex = 192
        Me.Label11.Text = "Max:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(953, 0)
        Me.Label13.Name = "TextBoxX34"
        Me.Label13.Size = New System.Drawing.Size(44, 16)
        Me.Label13.TabIndex = 194
        Me.Label13.Text = "Mean:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(1003, 0)
        Me.Label14.Name = "TextBoxX33"
        Me.Label14.Size = New System.Drawing.Size(44, 16)
        Me.Label14.TabIndex = 195
        Me.Label14.Text = "Min:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.LayoutPanel3, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.LayoutPanel5, 0, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(796, 3)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(248, 639)
        Me.TableLayoutPanel9.TabIndex = 169
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.Name = "TextBoxX32"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ViewToolStripMenuItem.Text = "All"
        '
        'ReloadToolStripMenuItem
        '
        Me.ReloadToolStripMenuItem.Name = "ToolStripMenuItem1"
        Me.ReloadToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ReloadToolStripMenuItem.Text = "None"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReloadToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "HistorianModelContextMenuStrip"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(111, 48)
        '
        'ViewToolStripMenuItem1
        '
        Me.ViewToolStripMenuItem1.Name = "TextBoxX30"
        Me.ViewToolStripMenuItem1.Size = New System.Drawing.Size(99, 22)
        Me.ViewToolStripMenuItem1.Text = "All"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem1})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(100, 26)
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(903, 0)
        Me.Label12.Name = "TextBoxX16"
        Me.Label12.Size = New System.Drawing.Size(44, 16)
        Me.Label12.TabIndex = 193
        Me.Label12.Text = "SD:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 254.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Chart1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel9, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LayoutPanel11, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LayoutPanel12, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 33)
        Me.TableLayoutPanel1.Name = StringTable.CachedText59()
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 465.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1047, 679)
        Me.TableLayoutPanel1.TabIndex = 191
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Chart1.BackColor = System.Drawing.Color.Gray
        Me.Chart1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.DiagonalLeft
        Me.Chart1.BackSecondaryColor = System.Drawing.Color.Black
        ChartArea1.AxisX.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea1.AxisX.LineColor = System.Drawing.Color.White
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.LightGray
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea1.AxisX2.IsLabelAutoFit = False
        ChartArea1.AxisX2.LabelStyle.ForeColor = System.Drawing.Color.Gold
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.Gold
        ChartArea1.AxisX2.MajorGrid.LineColor = System.Drawing.Color.Gold
        ChartArea1.AxisX2.MajorTickMark.LineColor = System.Drawing.Color.Gold
        ChartArea1.AxisX2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX2.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX2.TitleForeColor = System.Drawing.Color.White
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea1.AxisY.LineColor = System.Drawing.Color.White
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.LightGray
        ChartArea1.AxisY.MinorGrid.Enabled = True
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.White
        ChartArea1.AxisY2.LineWidth = 2
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.LightGray
        ChartArea1.AxisY2.MinorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea1.BackColor = System.Drawing.Color.DimGray
        ChartArea1.BackSecondaryColor = System.Drawing.Color.Black
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Chart1.Location = New System.Drawing.Point(3, 3)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(787, 639)
        Me.Chart1.TabIndex = 168
        Me.Chart1.Text = "Chart1"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisplayLogDataToolStripMenuItem, Me.ToolStripSeparator7, Me.ReloadFileListToolStripMenuItem, Me.ToolStripSeparator3, Me.ZoomXToolStripMenuItem, Me.ZoomYToolStripMenuItem, Me.ResetZoomToolStripMenuItem, Me.RefreshPlotToolStripMenuItem, Me.ToolStripSeparator2, Me.FreezeRangeToolStripMenuItem, Me.ViewValidRangesToolStripMenuItem, Me.ToolStripSeparator11, Me.ViewTrainingDatasetToolStripMenuItem, Me.ViewDatasetToolStripMenuItem, Me.ToolStripSeparator12, Me.LoadExistingNeuralNetworkConfigurationToolStripMenuItem, Me.ViewMinMaxRangesToolStripMenuItem, Me.ViewNetworkConfigurationToolStripMenuItem, Me.ToolStripSeparator13, Me.NetworkSettingsToolStripMenuItem, Me.TrainNetworkToolStripMenuItem, Me.ToolStripSeparator5, Me.StartToolStripMenuItem, Me.EndToolStripMenuItem, Me.ToolStripSeparator6, Me.StartLogDataToolStripMenuItem, Me.EndLogDataToolStripMenuItem, Me.ToolStripSeparator1, Me.AlternateVariableMenuItem, Me.NewWindowSeparator, Me.NewWindowMenuItem})
        Me.ContextMenuStrip1.Name = StringTable.CachedText346()
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(284, 526)
        '
        'DisplayLogDataToolStripMenuItem
        '
        Me.DisplayLogDataToolStripMenuItem.Name = StringTable.CachedText347()
        Me.DisplayLogDataToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.DisplayLogDataToolStripMenuItem.Text = StringTable.CachedText348()
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = StringTable.CachedText349()
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(280, 6)
        '
        'ReloadFileListToolStripMenuItem
        '
        Me.ReloadFileListToolStripMenuItem.Name = StringTable.CachedText350()
        Me.ReloadFileListToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ReloadFileListToolStripMenuItem.Text = StringTable.CachedText351()
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = StringTable.CachedText352()
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(280, 6)
        '
        'ZoomXToolStripMenuItem
        '
        Me.ZoomXToolStripMenuItem.CheckOnClick = True
        Me.ZoomXToolStripMenuItem.Name = StringTable.CachedText353()
        Me.ZoomXToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ZoomXToolStripMenuItem.Text = StringTable.CachedText354()
        '
        'ZoomYToolStripMenuItem
        '
        Me.ZoomYToolStripMenuItem.CheckOnClick = True
        Me.ZoomYToolStripMenuItem.Name = StringTable.CachedText355()
        Me.ZoomYToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ZoomYToolStripMenuItem.Text = StringTable.CachedText356()
        '
        'ResetZoomToolStripMenuItem
        '
        Me.ResetZoomToolStripMenuItem.Name = StringTable.CachedText357()
        Me.ResetZoomToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ResetZoomToolStripMenuItem.Text = StringTable.CachedText358()
        '
        'RefreshPlotToolStripMenuItem
        '
        Me.RefreshPlotToolStripMenuItem.Name = StringTable.CachedText359()
        Me.RefreshPlotToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.RefreshPlotToolStripMenuItem.Text = StringTable.CachedText360()
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = StringTable.CachedText361()
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(280, 6)
        '
        'FreezeRangeToolStripMenuItem
        '
        Me.FreezeRangeToolStripMenuItem.CheckOnClick = True
        Me.FreezeRangeToolStripMenuItem.Enabled = False
        Me.FreezeRangeToolStripMenuItem.Name = StringTable.CachedText362()
        Me.FreezeRangeToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.FreezeRangeToolStripMenuItem.Text = StringTable.CachedText363()
        Me.FreezeRangeToolStripMenuItem.Visible = False
        '
        'ViewValidRangesToolStripMenuItem
        '
        Me.ViewValidRangesToolStripMenuItem.Name = StringTable.CachedText364()
        Me.ViewValidRangesToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ViewValidRangesToolStripMenuItem.Text = StringTable.CachedText365()
        Me.ViewValidRangesToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = StringTable.CachedText366()
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(280, 6)
        Me.ToolStripSeparator11.Visible = False
        '
        'ViewTrainingDatasetToolStripMenuItem
        '
        Me.ViewTrainingDatasetToolStripMenuItem.Enabled = False
        Me.ViewTrainingDatasetToolStripMenuItem.Name = StringTable.CachedText367()
        Me.ViewTrainingDatasetToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ViewTrainingDatasetToolStripMenuItem.Text = StringTable.CachedText368()
        '
        'ViewDatasetToolStripMenuItem
        '
        Me.ViewDatasetToolStripMenuItem.Enabled = False
        Me.ViewDatasetToolStripMenuItem.Name = StringTable.CachedText369()
        Me.ViewDatasetToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ViewDatasetToolStripMenuItem.Text = StringTable.CachedText370()
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = StringTable.CachedText371()
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(280, 6)
        '
        'LoadExistingNeuralNetworkConfigurationToolStripMenuItem
        '
        Me.LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Enabled = False
        Me.LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Name = StringTable.CachedText372()
        Me.LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Text = StringTable.CachedText373()
        '
        'ViewMinMaxRangesToolStripMenuItem
        '
        Me.ViewMinMaxRangesToolStripMenuItem.Enabled = False
        Me.ViewMinMaxRangesToolStripMenuItem.Name = StringTable.CachedText374()
        Me.ViewMinMaxRangesToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ViewMinMaxRangesToolStripMenuItem.Text = StringTable.CachedText375()
        '
        'ViewNetworkConfigurationToolStripMenuItem
        '
        Me.ViewNetworkConfigurationToolStripMenuItem.Enabled = False
        Me.ViewNetworkConfigurationToolStripMenuItem.Name = StringTable.CachedText376()
        Me.ViewNetworkConfigurationToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ViewNetworkConfigurationToolStripMenuItem.Text = StringTable.CachedText377()
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = StringTable.CachedText378()
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(280, 6)
        '
        'NetworkSettingsToolStripMenuItem
        '
        Me.NetworkSettingsToolStripMenuItem.Name = StringTable.CachedText379()
        Me.NetworkSettingsToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.NetworkSettingsToolStripMenuItem.Text = StringTable.CachedText380()
        '
        'TrainNetworkToolStripMenuItem
        '
        Me.TrainNetworkToolStripMenuItem.Enabled = False
        Me.TrainNetworkToolStripMenuItem.Name = StringTable.CachedText381()
        Me.TrainNetworkToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.TrainNetworkToolStripMenuItem.Text = StringTable.CachedText382()
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = StringTable.CachedText383()
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(280, 6)
        Me.ToolStripSeparator5.Visible = False
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.Name = StringTable.CachedText384()
        Me.StartToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.StartToolStripMenuItem.Text = StringTable.CachedText385()
        Me.StartToolStripMenuItem.Visible = False
        '
        'EndToolStripMenuItem
        '
        Me.EndToolStripMenuItem.Name = StringTable.CachedText386()
        Me.EndToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.EndToolStripMenuItem.Text = StringTable.CachedText387()
        Me.EndToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = StringTable.CachedText388()
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(280, 6)
        '
        'StartLogDataToolStripMenuItem
        '
        Me.StartLogDataToolStripMenuItem.Name = StringTable.CachedText389()
        Me.StartLogDataToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.StartLogDataToolStripMenuItem.Text = StringTable.CachedText390()
        '
        'EndLogDataToolStripMenuItem
        '
        Me.EndLogDataToolStripMenuItem.Name = StringTable.CachedText391()
        Me.EndLogDataToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.EndLogDataToolStripMenuItem.Text = StringTable.CachedText392()
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = StringTable.CachedText393()
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(280, 6)
        '
        'AlternateVariableMenuItem
        '
        Me.AlternateVariableMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PinMenuItem, Me.PoutMenuItem, Me.TinMenuItem, Me.ToutMenuItem, Me.SpeedMenuItem, Me.OrificeDpMenuItem, Me.OrificeSeparator, Me.PowerMenuItem, Me.MolWeightMenuItem, Me.EfficiencyMenuItem, Me.VolumeFlowMenuItem, Me.VolumeFlowSeparator, Me.AnnTemperatureMenuItem, Me.AnnSeparator, Me.MapPredictedPowerMenuItem, Me.MapPredictedEfficiencyMenuItem, Me.MapPredictedTemperatureMenuItem, Me.MapDeviationTemperatureMenuItem, Me.MapDeviationEfficiencyMenuItem, Me.MapDeviationSeparator})
        Me.AlternateVariableMenuItem.Name = StringTable.CachedText394()
        Me.AlternateVariableMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.AlternateVariableMenuItem.Text = StringTable.CachedText395()
        '
        'PinMenuItem
        '
        Me.PinMenuItem.CheckOnClick = True
        Me.PinMenuItem.Name = StringTable.CachedText396()
        Me.PinMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.PinMenuItem.Text = StringTable.CachedText397()
        '
        'PoutMenuItem
        '
        Me.PoutMenuItem.CheckOnClick = True
        Me.PoutMenuItem.Name = StringTable.CachedText398()
        Me.PoutMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.PoutMenuItem.Text = StringTable.CachedText399()
        '
        'TinMenuItem
        '
        Me.TinMenuItem.CheckOnClick = True
        Me.TinMenuItem.Name = StringTable.CachedText400()
        Me.TinMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.TinMenuItem.Text = StringTable.CachedText401()
        '
        'ToutMenuItem
        '
        Me.ToutMenuItem.CheckOnClick = True
        Me.ToutMenuItem.Name = StringTable.CachedText402()
        Me.ToutMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ToutMenuItem.Text = StringTable.CachedText403()
        '
        'SpeedMenuItem
        '
        Me.SpeedMenuItem.CheckOnClick = True
        Me.SpeedMenuItem.Name = StringTable.CachedText404()
        Me.SpeedMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.SpeedMenuItem.Text = StringTable.CachedText405()
        '
        'OrificeDpMenuItem
        '
        Me.OrificeDpMenuItem.CheckOnClick = True
        Me.OrificeDpMenuItem.Name = StringTable.CachedText406()
        Me.OrificeDpMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.OrificeDpMenuItem.Text = StringTable.CachedText407()
        '
        'OrificeSeparator
        '
        Me.OrificeSeparator.Name = StringTable.CachedText408()
        Me.OrificeSeparator.Size = New System.Drawing.Size(262, 6)
        '
        'PowerMenuItem
        '
        Me.PowerMenuItem.CheckOnClick = True
        Me.PowerMenuItem.ForeColor = System.Drawing.Color.DarkCyan
        Me.PowerMenuItem.Name = StringTable.CachedText409()
        Me.PowerMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.PowerMenuItem.Text = StringTable.CachedText410()
        '
        'MolWeightMenuItem
        '
        Me.MolWeightMenuItem.CheckOnClick = True
        Me.MolWeightMenuItem.ForeColor = System.Drawing.Color.DarkCyan
        Me.MolWeightMenuItem.Name = StringTable.CachedText411()
        Me.MolWeightMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.MolWeightMenuItem.Text = StringTable.CachedText412()
        '
        'EfficiencyMenuItem
        '
        Me.EfficiencyMenuItem.Checked = True
        Me.EfficiencyMenuItem.CheckOnClick = True
        Me.EfficiencyMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EfficiencyMenuItem.ForeColor = System.Drawing.Color.DarkCyan
        Me.EfficiencyMenuItem.Name = StringTable.CachedText413()
        Me.EfficiencyMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.EfficiencyMenuItem.Text = StringTable.CachedText414()
        '
        'VolumeFlowMenuItem
        '
        Me.VolumeFlowMenuItem.CheckOnClick = True
        Me.VolumeFlowMenuItem.ForeColor = System.Drawing.Color.DarkCyan
        Me.VolumeFlowMenuItem.Name = StringTable.CachedText415()
        Me.VolumeFlowMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.VolumeFlowMenuItem.Text = StringTable.CachedText416()
        '
        'VolumeFlowSeparator
        '
        Me.VolumeFlowSeparator.Name = StringTable.CachedText417()
        Me.VolumeFlowSeparator.Size = New System.Drawing.Size(262, 6)
        '
        'AnnTemperatureMenuItem
        '
        Me.AnnTemperatureMenuItem.CheckOnClick = True
        Me.AnnTemperatureMenuItem.ForeColor = System.Drawing.Color.Coral
        Me.AnnTemperatureMenuItem.Name = StringTable.CachedText418()
        Me.AnnTemperatureMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.AnnTemperatureMenuItem.Text = StringTable.CachedText419()
        '
        'AnnSeparator
        '
        Me.AnnSeparator.Name = StringTable.CachedText420()
        Me.AnnSeparator.Size = New System.Drawing.Size(262, 6)
        '
        'MapPredictedPowerMenuItem
        '
        Me.MapPredictedPowerMenuItem.CheckOnClick = True
        Me.MapPredictedPowerMenuItem.ForeColor = System.Drawing.Color.SteelBlue
        Me.MapPredictedPowerMenuItem.Name = StringTable.CachedText421()
        Me.MapPredictedPowerMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.MapPredictedPowerMenuItem.Text = StringTable.CachedText422()
        '
        'MapPredictedEfficiencyMenuItem
        '
        Me.MapPredictedEfficiencyMenuItem.CheckOnClick = True
        Me.MapPredictedEfficiencyMenuItem.ForeColor = System.Drawing.Color.SteelBlue
        Me.MapPredictedEfficiencyMenuItem.Name = StringTable.CachedText423()
        Me.MapPredictedEfficiencyMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.MapPredictedEfficiencyMenuItem.Text = StringTable.CachedText424()
        '
        'MapPredictedTemperatureMenuItem
        '
        Me.MapPredictedTemperatureMenuItem.CheckOnClick = True
        Me.MapPredictedTemperatureMenuItem.ForeColor = System.Drawing.Color.SteelBlue
        Me.MapPredictedTemperatureMenuItem.Name = StringTable.CachedText425()
        Me.MapPredictedTemperatureMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.MapPredictedTemperatureMenuItem.Text = StringTable.CachedText426()
        '
        'MapDeviationTemperatureMenuItem
        '
        Me.MapDeviationTemperatureMenuItem.CheckOnClick = True
        Me.MapDeviationTemperatureMenuItem.ForeColor = System.Drawing.Color.SteelBlue
        Me.MapDeviationTemperatureMenuItem.Name = StringTable.CachedText427()
        Me.MapDeviationTemperatureMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.MapDeviationTemperatureMenuItem.Text = StringTable.CachedText428()
        '
        'MapDeviationEfficiencyMenuItem
        '
        Me.MapDeviationEfficiencyMenuItem.CheckOnClick = True
        Me.MapDeviationEfficiencyMenuItem.ForeColor = System.Drawing.Color.SteelBlue
        Me.MapDeviationEfficiencyMenuItem.Name = StringTable.CachedText429()
        Me.MapDeviationEfficiencyMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.MapDeviationEfficiencyMenuItem.Text = StringTable.CachedText430()
        '
        'MapDeviationSeparator
        '
        Me.MapDeviationSeparator.Name = StringTable.CachedText431()
        Me.MapDeviationSeparator.Size = New System.Drawing.Size(262, 6)
        Me.MapDeviationSeparator.Visible = False
        '
        'NewWindowSeparator
        '
        Me.NewWindowSeparator.Name = StringTable.CachedText432()
        Me.NewWindowSeparator.Size = New System.Drawing.Size(280, 6)
        '
        'NewWindowMenuItem
        '
        Me.NewWindowMenuItem.Name = StringTable.CachedText433()
        Me.NewWindowMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.NewWindowMenuItem.Text = StringTable.CachedText434()
        '
        'ReportTextBox
        '
        Me.ReportTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ReportTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportTextBox.ForeColor = System.Drawing.Color.Red
        Me.ReportTextBox.Location = New System.Drawing.Point(203, 19)
        Me.ReportTextBox.Name = "TextBoxX41"
        Me.ReportTextBox.Size = New System.Drawing.Size(194, 13)
        Me.ReportTextBox.TabIndex = 179
        '
        'LayoutPanel
        '
        Me.LayoutPanel.ColumnCount = 10
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.LayoutPanel.Controls.Add(Me.StartLabel, 1, 0)
        Me.LayoutPanel.Controls.Add(Me.InputTextBox6, 0, 1)
        Me.LayoutPanel.Controls.Add(Me.ReportTextBox, 1, 1)
        Me.LayoutPanel.Controls.Add(Me.SecondLabel, 0, 2)
        Me.LayoutPanel.Controls.Add(Me.InputTextBox2, 0, 3)
        Me.LayoutPanel.Controls.Add(Me.FirstLabel, 1, 2)
        Me.LayoutPanel.Controls.Add(Me.InputTextBox7, 1, 3)
        Me.LayoutPanel.Controls.Add(Me.InputTextBox1, 2, 1)
        Me.LayoutPanel.Controls.Add(Me.InputTextBox4, 3, 1)
        Me.LayoutPanel.Controls.Add(Me.InputTextBox3, 2, 3)
        Me.LayoutPanel.Controls.Add(Me.InputTextBox5, 3, 3)
        Me.LayoutPanel.Controls.Add(Me.TrainButton, 2, 2)
        Me.LayoutPanel.Controls.Add(Me.TextField11, 4, 1)
        Me.LayoutPanel.Controls.Add(Me.TextField12, 4, 2)
        Me.LayoutPanel.Controls.Add(Me.TextField13, 5, 1)
        Me.LayoutPanel.Controls.Add(Me.TextField14, 5, 2)
        Me.LayoutPanel.Controls.Add(Me.TextField15, 6, 1)
        Me.LayoutPanel.Controls.Add(Me.TextField16, 6, 2)
        Me.LayoutPanel.Controls.Add(Me.TextField17, 7, 1)
        Me.LayoutPanel.Controls.Add(Me.TextBox18, 7, 2)
        Me.LayoutPanel.Controls.Add(Me.TextBox19, 8, 1)
        Me.LayoutPanel.Controls.Add(Me.TextBox20, 8, 2)
        Me.LayoutPanel.Controls.Add(Me.Label10, 4, 0)
        Me.LayoutPanel.Controls.Add(Me.Label11, 5, 0)
        Me.LayoutPanel.Controls.Add(Me.Label12, 6, 0)
        Me.LayoutPanel.Controls.Add(Me.Label13, 7, 0)
        Me.LayoutPanel.Controls.Add(Me.Label14, 8, 0)
        Me.LayoutPanel.Controls.Add(Me.ThirdLabel, 0, 0)
        Me.LayoutPanel.Location = New System.Drawing.Point(12, 611)
        Me.LayoutPanel.Name = "TableLayoutPanel1"
        Me.LayoutPanel.RowCount = 4
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.LayoutPanel.Size = New System.Drawing.Size(1047, 101)
        Me.LayoutPanel.TabIndex = 190
        Me.LayoutPanel.Visible = False
        '
        'StartLabel
        '
        Me.StartLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.StartLabel.AutoSize = True
        Me.StartLabel.Location = New System.Drawing.Point(203, 0)
        Me.StartLabel.Name = StringTable.CachedText435()
        Me.StartLabel.Size = New System.Drawing.Size(194, 16)
        Me.StartLabel.TabIndex = 166
        Me.StartLabel.Text = "Parameters of active variable: "
        Me.StartLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InputTextBox6
        '
        Me.InputTextBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.InputTextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.InputTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputTextBox6.Location = New System.Drawing.Point(3, 19)
        Me.InputTextBox6.Name = "TextBoxX18"
        Me.InputTextBox6.Size = New System.Drawing.Size(194, 13)
        Me.InputTextBox6.TabIndex = 178
        '
        'SecondLabel
        '
        Me.SecondLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SecondLabel.AutoSize = True
        Me.SecondLabel.Location = New System.Drawing.Point(3, 44)
        Me.SecondLabel.Name = "Label12"
        Me.SecondLabel.Size = New System.Drawing.Size(194, 28)
        Me.SecondLabel.TabIndex = 171
        Me.SecondLabel.Text = StringTable.CachedText392()
        Me.SecondLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InputTextBox2
        '
        Me.InputTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.InputTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.InputTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputTextBox2.Location = New System.Drawing.Point(3, 75)
        Me.InputTextBox2.Name = "TextBoxX19"
        Me.InputTextBox2.Size = New System.Drawing.Size(194, 13)
        Me.InputTextBox2.TabIndex = 173
        '
        'FirstLabel
        '
        Me.FirstLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FirstLabel.AutoSize = True
        Me.FirstLabel.Location = New System.Drawing.Point(203, 44)
        Me.FirstLabel.Name = "Label6"
        Me.FirstLabel.Size = New System.Drawing.Size(194, 28)
        Me.FirstLabel.TabIndex = 167
        Me.FirstLabel.Text = "Lateral data quality changes actualization frequence Delta2 and maximum length fo" & _
    "r search Delta for trend:"
        Me.FirstLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InputTextBox7
        '
        Me.InputTextBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.InputTextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.InputTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InputTextBox7.ForeColor = System.Drawing.Color.Red
        Me.InputTextBox7.Location = New System.Drawing.Point(203, 75)
        Me.InputTextBox7.Name = "TextBoxX20"
        Me.InputTextBox7.Size = New System.Drawing.Size(194, 13)
        Me.InputTextBox7.TabIndex = 180
        '
        'InputTextBox1
        '
        Me.InputTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.InputTextBox1.Location = New System.Drawing.Point(403, 19)
        Me.InputTextBox1.Name = "TextBoxX21"
        Me.InputTextBox1.Size = New System.Drawing.Size(194, 20)
        Me.InputTextBox1.TabIndex = 172
        '
        'InputTextBox4
        '
        Me.InputTextBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.InputTextBox4.Location = New System.Drawing.Point(603, 19)
        Me.InputTextBox4.Name = "TextBoxX22"
        Me.InputTextBox4.Size = New System.Drawing.Size(194, 20)
        Me.InputTextBox4.TabIndex = 175
        '
        'InputTextBox3
        '
        Me.InputTextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.InputTextBox3.Location = New System.Drawing.Point(403, 75)
        Me.InputTextBox3.Name = "TextBoxX23"
        Me.InputTextBox3.Size = New System.Drawing.Size(194, 20)
        Me.InputTextBox3.TabIndex = 174
        '
        'InputTextBox5
        '
        Me.InputTextBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.InputTextBox5.Location = New System.Drawing.Point(603, 75)
        Me.InputTextBox5.Name = "TextBoxX24"
        Me.InputTextBox5.Size = New System.Drawing.Size(194, 20)
        Me.InputTextBox5.TabIndex = 176
        '
        'TrainButton
        '
        Me.TrainButton.Location = New System.Drawing.Point(403, 47)
        Me.TrainButton.Name = "Button3"
        Me.TrainButton.Size = New System.Drawing.Size(55, 22)
        Me.TrainButton.TabIndex = 165
        Me.TrainButton.Text = "Set active"
        Me.TrainButton.UseVisualStyleBackColor = True
        Me.TrainButton.Visible = False
        '
        'ThirdLabel
        '
        Me.ThirdLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ThirdLabel.AutoSize = True
        Me.ThirdLabel.Location = New System.Drawing.Point(3, 0)
        Me.ThirdLabel.Name = "Label26"
        Me.ThirdLabel.Size = New System.Drawing.Size(194, 16)
        Me.ThirdLabel.TabIndex = 177
        Me.ThirdLabel.Text = StringTable.CachedText390()
        Me.ThirdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HistorianAnalytics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1065, 717)
        Me.Controls.Add(Me.LayoutPanel10)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.LayoutPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = StringTable.CachedText440()
        Me.Text = StringTable.CachedText440()
        Me.LayoutPanel12.ResumeLayout(False)
        Me.LayoutPanel12.PerformLayout()
        Me.LayoutPanel11.ResumeLayout(False)
        Me.LayoutPanel11.PerformLayout()
        Me.LayoutPanel8.ResumeLayout(False)
        Me.LayoutPanel8.PerformLayout()
        Me.LayoutPanel3.ResumeLayout(False)
        Me.LayoutPanel4.ResumeLayout(False)
        Me.LayoutPanel4.PerformLayout()
        Me.LayoutPanel5.ResumeLayout(False)
        Me.LayoutPanel6.ResumeLayout(False)
        Me.LayoutPanel6.PerformLayout()
        Me.LayoutPanel7.ResumeLayout(False)
        Me.LayoutPanel7.PerformLayout()
        Me.LayoutPanel10.ResumeLayout(False)
        Me.LayoutPanel10.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.LayoutPanel.ResumeLayout(False)
        Me.LayoutPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextField32 As System.Windows.Forms.TextBox
    Friend WithEvents Caption17 As System.Windows.Forms.Label
    Friend WithEvents CommandButton5 As System.Windows.Forms.Button
    Friend WithEvents TextField23 As System.Windows.Forms.TextBox
    Friend WithEvents TextField24 As System.Windows.Forms.TextBox
    Friend WithEvents TextField25 As System.Windows.Forms.TextBox
    Friend WithEvents TextField26 As System.Windows.Forms.TextBox
    Friend WithEvents TextField27 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextField28 As System.Windows.Forms.TextBox
    Friend WithEvents Caption9 As System.Windows.Forms.Label
    Friend WithEvents SelectorCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents LayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Caption18 As System.Windows.Forms.Label
    Friend WithEvents TextField10 As System.Windows.Forms.TextBox
    Friend WithEvents Caption5 As System.Windows.Forms.Label
    Friend WithEvents CommandButton4 As System.Windows.Forms.Button
    Friend WithEvents LayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ItemList2 As System.Windows.Forms.ListBox
    Friend WithEvents LayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CommandButton2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton3 As System.Windows.Forms.Button
    Friend WithEvents Caption8 As System.Windows.Forms.Label
    Friend WithEvents ItemList1 As System.Windows.Forms.ListBox
    Friend WithEvents LayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Caption7 As System.Windows.Forms.Label
    Friend WithEvents Caption6 As System.Windows.Forms.Label
    Friend WithEvents LayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Caption4 As System.Windows.Forms.Label
    Friend WithEvents TextField9 As System.Windows.Forms.TextBox
    Friend WithEvents OptionCheck1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextField31 As System.Windows.Forms.TextBox
    Friend WithEvents TextField30 As System.Windows.Forms.TextBox
    Friend WithEvents FolderDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Caption15 As System.Windows.Forms.Label
    Friend WithEvents RefreshTimer1 As System.Windows.Forms.Timer
    Friend WithEvents TextField11 As System.Windows.Forms.TextBox
    Friend WithEvents TextField12 As System.Windows.Forms.TextBox
    Friend WithEvents TextField21 As System.Windows.Forms.TextBox
    Friend WithEvents TextField13 As System.Windows.Forms.TextBox
    Friend WithEvents TextField22 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OptionCheck2 As System.Windows.Forms.CheckBox
    Friend WithEvents Caption16 As System.Windows.Forms.Label
    Friend WithEvents CommandButton1 As System.Windows.Forms.Button
    Friend WithEvents TextField14 As System.Windows.Forms.TextBox
    Friend WithEvents TextField15 As System.Windows.Forms.TextBox
    Friend WithEvents TextField16 As System.Windows.Forms.TextBox
    Friend WithEvents TextField17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DisplayLogDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReloadFileListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZoomXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshPlotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FreezeRangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewValidRangesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewTrainingDatasetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewDatasetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LoadExistingNeuralNetworkConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMinMaxRangesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewNetworkConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NetworkSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainNetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StartLogDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndLogDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlternateVariableMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TinMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeedMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrificeDpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrificeSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PowerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MolWeightMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EfficiencyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolumeFlowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolumeFlowSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AnnTemperatureMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnnSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MapPredictedPowerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapPredictedEfficiencyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapPredictedTemperatureMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapDeviationTemperatureMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapDeviationEfficiencyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapDeviationSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewWindowSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewWindowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents StartLabel As System.Windows.Forms.Label
    Friend WithEvents InputTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents InputTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents InputTextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TrainButton As System.Windows.Forms.Button
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label

End Class
