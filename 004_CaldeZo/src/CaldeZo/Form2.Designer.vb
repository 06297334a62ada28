Namespace CaldeZo
Partial Class Form2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Assign = New System.Windows.Forms.DataGridView()
        Me.Cmenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.SetToDefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_view_single_grid = New System.Windows.Forms.Button()
        Me.latvu = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.label184 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Nvhdr = New System.Windows.Forms.TextBox()
        Me.numrows = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.TextBox()
        Me.hdr = New System.Windows.Forms.TextBox()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Val2 = New System.Windows.Forms.ComboBox()
        Me.chartposition = New System.Windows.Forms.Label()
        Me.tb_chartposition = New System.Windows.Forms.TextBox()
        Me.log_master_dropdown = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chart_master_p_dropdown = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.TextBox()
        Me.Button_view_Parameters = New System.Windows.Forms.Button()
        Me.btn_down = New System.Windows.Forms.Button()
        Me.btn_up = New System.Windows.Forms.Button()
        Me.tb_bu_value2 = New System.Windows.Forms.TextBox()
        Me.tb_bu_value1 = New System.Windows.Forms.TextBox()
        Me.tb_bu_unit1 = New System.Windows.Forms.TextBox()
        Me.tb_bu_unit2 = New System.Windows.Forms.TextBox()
        Me.cb_format_1 = New System.Windows.Forms.ComboBox()
        Me.cb_format_2 = New System.Windows.Forms.ComboBox()
        Me.lbl_value4 = New System.Windows.Forms.Label()
        Me.tb_value4 = New System.Windows.Forms.TextBox()
        Me.tb_value3 = New System.Windows.Forms.TextBox()
        Me.lbl_value3 = New System.Windows.Forms.Label()
        Me.tb_xmax = New System.Windows.Forms.TextBox()
        Me.lbl_graph_value = New System.Windows.Forms.Label()
        Me.tb_graph_value = New System.Windows.Forms.TextBox()
        Me.lbl_graph_note = New System.Windows.Forms.Label()
        Me.tb_xmin = New System.Windows.Forms.TextBox()
        Me.lbl_format_3 = New System.Windows.Forms.Label()
        Me.cb_format_3 = New System.Windows.Forms.ComboBox()
        Me.lbl_format_2 = New System.Windows.Forms.Label()
        Me.graph1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.graph_config = New System.Windows.Forms.GroupBox()
        Me.cb_graph_points = New System.Windows.Forms.ComboBox()
        Me.chart_master_dropdown = New System.Windows.Forms.Label()
        Me.chart_master_format = New System.Windows.Forms.ComboBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.btn_load_matrix = New System.Windows.Forms.Button()
        Me.label76 = New System.Windows.Forms.Label()
        Me.chk_graph_option = New System.Windows.Forms.CheckBox()
        Me.cb_graph_select = New System.Windows.Forms.ComboBox()
        Me.lbl_graph_select = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cpu_txt_ = New System.Windows.Forms.Label()
        Me.ram_txt_ = New System.Windows.Forms.Label()
        Me.txt_cpu_tpd = New System.Windows.Forms.TextBox()
        Me.tb_ram = New System.Windows.Forms.TextBox()
        Me.Graph2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Graph3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.console = New System.Windows.Forms.Label()
        Me.Console_NV = New System.Windows.Forms.TextBox()
        Me.xauto = New System.Windows.Forms.Label()
        Me.xmax = New System.Windows.Forms.Label()
        Me.yauto = New System.Windows.Forms.Label()
        Me.ymax = New System.Windows.Forms.TextBox()
        Me.xmin = New System.Windows.Forms.Label()
        Me.ymin = New System.Windows.Forms.CheckBox()
        Me.tb_pr_graph = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.ComboBox()
        Me.FreqBox = New System.Windows.Forms.Label()
        Me.VoltBox = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cb_view_second_plot = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.ComboBox()
        Me.process_active = New System.Windows.Forms.Label()
        Me.multigraph_dropdown = New System.Windows.Forms.Label()
        Me.cb_graph_freeze = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Button()
        Me.Group_BU_table = New System.Windows.Forms.GroupBox()
        Me.lbl_bu_unit2 = New System.Windows.Forms.Label()
        Me.lbl_bu_name2 = New System.Windows.Forms.Label()
        Me.lbl_bu_name1 = New System.Windows.Forms.Label()
        Me.lbl_bu_unit1 = New System.Windows.Forms.Label()
        Me.Nvhdr2 = New System.Windows.Forms.TextBox()
        Me.lbl_format_1 = New System.Windows.Forms.Label()
        Me.lbl_value_name2 = New System.Windows.Forms.Label()
        Me.lbl_value_name1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.BU_table = New System.Windows.Forms.TableLayoutPanel()
        Me.btn_left = New System.Windows.Forms.Button()
        Me.btn_right = New System.Windows.Forms.Button()
        Me.Parameter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serial_Number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH201 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH202 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH203 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH204 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH205 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH206 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH207 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH208 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH209 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH210 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH211 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH212 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH213 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH214 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH215 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH216 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH217 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH218 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH219 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH220 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH221 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CH222 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Assign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cmenu.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.graph1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.graph_config.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Graph2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Graph3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_BU_table.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.BU_table.SuspendLayout()
        Me.SuspendLayout()
        '
        'Assign
        '
        Me.Assign.AllowUserToResizeColumns = False
        Me.Assign.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Open Sans", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Assign.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Assign.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Assign.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Assign.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Assign.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Assign.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Assign.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Assign.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Parameter, Me.Serial_Number, Me.CH201, Me.CH202, Me.CH203, Me.CH204, Me.CH205, Me.CH206, Me.CH207, Me.CH208, Me.CH209, Me.CH210, Me.CH211, Me.CH212, Me.CH213, Me.CH214, Me.CH215, Me.CH216, Me.CH217, Me.CH218, Me.CH219, Me.CH220, Me.CH221, Me.CH222})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Assign.DefaultCellStyle = DataGridViewCellStyle10
        Me.Assign.EnableHeadersVisualStyles = False
        Me.Assign.GridColor = System.Drawing.Color.Black
        Me.Assign.Location = New System.Drawing.Point(4, 18)
        Me.Assign.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Assign.Name = "Assign"
        Me.Assign.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.Assign.RowHeadersVisible = False
        Me.Assign.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Assign.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Assign.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.SystemColors.Control
        Me.Assign.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Assign.RowTemplate.Height = 14
        Me.Assign.Size = New System.Drawing.Size(966, 229)
        Me.Assign.TabIndex = 0
        '
        'Cmenu
        '
        Me.Cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetToDefaultToolStripMenuItem})
        Me.Cmenu.Name = "cmuenu1"
        Me.Cmenu.Size = New System.Drawing.Size(152, 26)
        '
        'SetToDefaultToolStripMenuItem
        '
        Me.SetToDefaultToolStripMenuItem.Name = "SetToDefaultToolStripMenuItem"
        Me.SetToDefaultToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SetToDefaultToolStripMenuItem.Text = "Set To Default"
        '
        'btn_view_single_grid
        '
        Me.btn_view_single_grid.BackColor = System.Drawing.SystemColors.Control
        Me.btn_view_single_grid.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btn_view_single_grid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_view_single_grid.Font = New System.Drawing.Font("Open Sans", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_view_single_grid.Location = New System.Drawing.Point(905, 16)
        Me.btn_view_single_grid.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_view_single_grid.Name = "btn_view_single_grid"
        Me.btn_view_single_grid.Size = New System.Drawing.Size(61, 56)
        Me.btn_view_single_grid.TabIndex = 2
        Me.btn_view_single_grid.Text = "Single Parameter View"
        Me.btn_view_single_grid.UseVisualStyleBackColor = False
        Me.btn_view_single_grid.Visible = False
        '
        'latvu
        '
        Me.latvu.AutoSize = True
        Me.latvu.Location = New System.Drawing.Point(947, -3)
        Me.latvu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.latvu.Name = "latvu"
        Me.latvu.Size = New System.Drawing.Size(10, 11)
        Me.latvu.TabIndex = 3
        Me.latvu.Text = "_"
        Me.latvu.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.label184)
        Me.GroupBox2.Controls.Add(Me.Assign)
        Me.GroupBox2.Controls.Add(Me.btn_view_single_grid)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.latvu)
        Me.GroupBox2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(2, 10)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(979, 258)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parameter View Setting"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(804, -1)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 11)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "NV Format"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(582, -4)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(86, 11)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Default MV Format"
        Me.Label21.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(451, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 11)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "_"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(277, -1)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 11)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "_"
        Me.Label15.Visible = False
        '
        'label184
        '
        Me.label184.AutoSize = True
        Me.label184.Location = New System.Drawing.Point(216, -3)
        Me.label184.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.label184.Name = "label184"
        Me.label184.Size = New System.Drawing.Size(55, 11)
        Me.label184.TabIndex = 16
        Me.label184.Text = "Multigraph"
        Me.label184.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(868, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(10, 11)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "_"
        Me.Label4.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(748, -3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 11)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "_"
        Me.Label2.Visible = False
        '
        'Nvhdr
        '
        Me.Nvhdr.Location = New System.Drawing.Point(768, 95)
        Me.Nvhdr.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Nvhdr.Name = "Nvhdr"
        Me.Nvhdr.Size = New System.Drawing.Size(32, 20)
        Me.Nvhdr.TabIndex = 21
        Me.Nvhdr.Text = "NVHDR"
        Me.Nvhdr.Visible = False
        '
        'numrows
        '
        Me.numrows.AutoSize = True
        Me.numrows.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.numrows.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numrows.Location = New System.Drawing.Point(257, 43)
        Me.numrows.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.numrows.Name = "numrows"
        Me.numrows.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numrows.Size = New System.Drawing.Size(51, 17)
        Me.numrows.TabIndex = 25
        Me.numrows.Text = "Scroll++"
        Me.numrows.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.DarkBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(161, 341)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.ReadOnly = True
        Me.Label1.Size = New System.Drawing.Size(81, 18)
        Me.Label1.TabIndex = 32
        '
        'hdr
        '
        Me.hdr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.hdr.BackColor = System.Drawing.Color.DarkBlue
        Me.hdr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hdr.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr.ForeColor = System.Drawing.Color.White
        Me.hdr.Location = New System.Drawing.Point(161, 320)
        Me.hdr.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.hdr.Name = "hdr"
        Me.hdr.ReadOnly = True
        Me.hdr.Size = New System.Drawing.Size(81, 18)
        Me.hdr.TabIndex = 30
        '
        'Lbl2
        '
        Me.Lbl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lbl2.AutoSize = True
        Me.Lbl2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.Location = New System.Drawing.Point(5, 280)
        Me.Lbl2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(67, 11)
        Me.Lbl2.TabIndex = 1
        Me.Lbl2.Text = "Parameter List"
        '
        'Val2
        '
        Me.Val2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Val2.BackColor = System.Drawing.Color.DarkBlue
        Me.Val2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Val2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Val2.ForeColor = System.Drawing.Color.White
        Me.Val2.FormattingEnabled = True
        Me.Val2.Location = New System.Drawing.Point(6, 294)
        Me.Val2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Val2.Name = "Val2"
        Me.Val2.Size = New System.Drawing.Size(208, 19)
        Me.Val2.TabIndex = 0
        '
        'chartposition
        '
        Me.chartposition.AutoSize = True
        Me.chartposition.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chartposition.Location = New System.Drawing.Point(42, 146)
        Me.chartposition.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.chartposition.Name = "chartposition"
        Me.chartposition.Size = New System.Drawing.Size(21, 13)
        Me.chartposition.TabIndex = 50
        Me.chartposition.Text = "Grid"
        Me.chartposition.Visible = False
        '
        'tb_chartposition
        '
        Me.tb_chartposition.BackColor = System.Drawing.SystemColors.Control
        Me.tb_chartposition.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_chartposition.Location = New System.Drawing.Point(70, 142)
        Me.tb_chartposition.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_chartposition.Name = "tb_chartposition"
        Me.tb_chartposition.ReadOnly = True
        Me.tb_chartposition.Size = New System.Drawing.Size(62, 20)
        Me.tb_chartposition.TabIndex = 49
        Me.tb_chartposition.Visible = False
        '
        'log_master_dropdown
        '
        Me.log_master_dropdown.BackColor = System.Drawing.SystemColors.Control
        Me.log_master_dropdown.DropDownHeight = 90
        Me.log_master_dropdown.DropDownWidth = 35
        Me.log_master_dropdown.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.log_master_dropdown.ForeColor = System.Drawing.Color.Black
        Me.log_master_dropdown.FormattingEnabled = True
        Me.log_master_dropdown.IntegralHeight = False
        Me.log_master_dropdown.Items.AddRange(New Object() {"_", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""})
        Me.log_master_dropdown.Location = New System.Drawing.Point(536, 8)
        Me.log_master_dropdown.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.log_master_dropdown.Name = "log_master_dropdown"
        Me.log_master_dropdown.Size = New System.Drawing.Size(49, 19)
        Me.log_master_dropdown.TabIndex = 54
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(12, 61)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(91, 11)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "master Parameter "
        '
        'chart_master_p_dropdown
        '
        Me.chart_master_p_dropdown.AutoSize = True
        Me.chart_master_p_dropdown.BackColor = System.Drawing.SystemColors.Control
        Me.chart_master_p_dropdown.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chart_master_p_dropdown.ForeColor = System.Drawing.Color.Black
        Me.chart_master_p_dropdown.Location = New System.Drawing.Point(499, 11)
        Me.chart_master_p_dropdown.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.chart_master_p_dropdown.Name = "chart_master_p_dropdown"
        Me.chart_master_p_dropdown.Size = New System.Drawing.Size(37, 11)
        Me.chart_master_p_dropdown.TabIndex = 52
        Me.chart_master_p_dropdown.Text = "Chart"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label16.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(105, 61)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.ReadOnly = True
        Me.Label16.Size = New System.Drawing.Size(55, 11)
        Me.Label16.TabIndex = 47
        '
        'Button_view_Parameters
        '
        Me.Button_view_Parameters.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_view_Parameters.BackColor = System.Drawing.Color.Silver
        Me.Button_view_Parameters.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Button_view_Parameters.FlatAppearance.BorderSize = 0
        Me.Button_view_Parameters.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.Button_view_Parameters.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.Button_view_Parameters.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.Button_view_Parameters.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_view_Parameters.Font = New System.Drawing.Font("Open Sans", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_view_Parameters.ForeColor = System.Drawing.Color.Black
        Me.Button_view_Parameters.Location = New System.Drawing.Point(23, 29)
        Me.Button_view_Parameters.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button_view_Parameters.Name = "Button_view_Parameters"
        Me.Button_view_Parameters.Size = New System.Drawing.Size(17, 22)
        Me.Button_view_Parameters.TabIndex = 29
        Me.Button_view_Parameters.Text = "MP"
        Me.Button_view_Parameters.UseVisualStyleBackColor = False
        '
        'btn_down
        '
        Me.btn_down.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_down.BackColor = System.Drawing.Color.Silver
        Me.btn_down.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btn_down.FlatAppearance.BorderSize = 0
        Me.btn_down.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.btn_down.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.btn_down.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.btn_down.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_down.Font = New System.Drawing.Font("Open Sans", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_down.ForeColor = System.Drawing.Color.Black
        Me.btn_down.Location = New System.Drawing.Point(23, 57)
        Me.btn_down.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_down.Name = "btn_down"
        Me.btn_down.Size = New System.Drawing.Size(17, 20)
        Me.btn_down.TabIndex = 26
        Me.btn_down.Text = ""
        Me.btn_down.UseVisualStyleBackColor = False
        '
        'btn_up
        '
        Me.btn_up.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_up.BackColor = System.Drawing.Color.Silver
        Me.btn_up.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btn_up.FlatAppearance.BorderSize = 0
        Me.btn_up.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.btn_up.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.btn_up.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.btn_up.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_up.Font = New System.Drawing.Font("Open Sans", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_up.ForeColor = System.Drawing.Color.Black
        Me.btn_up.Location = New System.Drawing.Point(23, 3)
        Me.btn_up.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_up.Name = "btn_up"
        Me.btn_up.Size = New System.Drawing.Size(17, 20)
        Me.btn_up.TabIndex = 25
        Me.btn_up.Text = ""
        Me.btn_up.UseVisualStyleBackColor = False
        '
        'tb_bu_value2
        '
        Me.tb_bu_value2.BackColor = System.Drawing.SystemColors.Control
        Me.tb_bu_value2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_bu_value2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_bu_value2.Location = New System.Drawing.Point(105, 41)
        Me.tb_bu_value2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_bu_value2.Name = "tb_bu_value2"
        Me.tb_bu_value2.ReadOnly = True
        Me.tb_bu_value2.Size = New System.Drawing.Size(55, 11)
        Me.tb_bu_value2.TabIndex = 40
        '
        'tb_bu_value1
        '
        Me.tb_bu_value1.BackColor = System.Drawing.SystemColors.Control
        Me.tb_bu_value1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_bu_value1.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_bu_value1.Location = New System.Drawing.Point(105, 22)
        Me.tb_bu_value1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_bu_value1.Name = "tb_bu_value1"
        Me.tb_bu_value1.ReadOnly = True
        Me.tb_bu_value1.Size = New System.Drawing.Size(55, 11)
        Me.tb_bu_value1.TabIndex = 38
        '
        'tb_bu_unit1
        '
        Me.tb_bu_unit1.BackColor = System.Drawing.SystemColors.Control
        Me.tb_bu_unit1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_bu_unit1.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_bu_unit1.Location = New System.Drawing.Point(170, 20)
        Me.tb_bu_unit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_bu_unit1.Name = "tb_bu_unit1"
        Me.tb_bu_unit1.ReadOnly = True
        Me.tb_bu_unit1.Size = New System.Drawing.Size(27, 11)
        Me.tb_bu_unit1.TabIndex = 36
        Me.tb_bu_unit1.Text = ""
        '
        'tb_bu_unit2
        '
        Me.tb_bu_unit2.BackColor = System.Drawing.SystemColors.Control
        Me.tb_bu_unit2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_bu_unit2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_bu_unit2.Location = New System.Drawing.Point(170, 40)
        Me.tb_bu_unit2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_bu_unit2.Name = "tb_bu_unit2"
        Me.tb_bu_unit2.ReadOnly = True
        Me.tb_bu_unit2.Size = New System.Drawing.Size(27, 11)
        Me.tb_bu_unit2.TabIndex = 34
        Me.tb_bu_unit2.Text = ""
        '
        'cb_format_1
        '
        Me.cb_format_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cb_format_1.BackColor = System.Drawing.Color.White
        Me.cb_format_1.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_format_1.FormattingEnabled = True
        Me.cb_format_1.Items.AddRange(New Object() {"AUTO", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", ""})
        Me.cb_format_1.Location = New System.Drawing.Point(327, 381)
        Me.cb_format_1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cb_format_1.Name = "cb_format_1"
        Me.cb_format_1.Size = New System.Drawing.Size(56, 19)
        Me.cb_format_1.TabIndex = 19
        Me.cb_format_1.Text = "AUTO"
        Me.cb_format_1.Visible = False
        '
        'cb_format_2
        '
        Me.cb_format_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cb_format_2.BackColor = System.Drawing.Color.White
        Me.cb_format_2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_format_2.FormattingEnabled = True
        Me.cb_format_2.Items.AddRange(New Object() {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", ""})
        Me.cb_format_2.Location = New System.Drawing.Point(327, 405)
        Me.cb_format_2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cb_format_2.Name = "cb_format_2"
        Me.cb_format_2.Size = New System.Drawing.Size(56, 19)
        Me.cb_format_2.TabIndex = 18
        '
        'lbl_value4
        '
        Me.lbl_value4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_value4.AutoSize = True
        Me.lbl_value4.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_value4.Location = New System.Drawing.Point(298, 344)
        Me.lbl_value4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_value4.Name = "lbl_value4"
        Me.lbl_value4.Size = New System.Drawing.Size(25, 11)
        Me.lbl_value4.TabIndex = 17
        Me.lbl_value4.Text = ""
        '
        'tb_value4
        '
        Me.tb_value4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tb_value4.BackColor = System.Drawing.SystemColors.Control
        Me.tb_value4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_value4.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_value4.Location = New System.Drawing.Point(328, 344)
        Me.tb_value4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_value4.Name = "tb_value4"
        Me.tb_value4.ReadOnly = True
        Me.tb_value4.Size = New System.Drawing.Size(55, 11)
        Me.tb_value4.TabIndex = 16
        '
        'tb_value3
        '
        Me.tb_value3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tb_value3.BackColor = System.Drawing.SystemColors.Control
        Me.tb_value3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_value3.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_value3.Location = New System.Drawing.Point(328, 324)
        Me.tb_value3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_value3.Name = "tb_value3"
        Me.tb_value3.ReadOnly = True
        Me.tb_value3.Size = New System.Drawing.Size(55, 11)
        Me.tb_value3.TabIndex = 15
        '
        'lbl_value3
        '
        Me.lbl_value3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_value3.AutoSize = True
        Me.lbl_value3.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_value3.Location = New System.Drawing.Point(285, 324)
        Me.lbl_value3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_value3.Name = "lbl_value3"
        Me.lbl_value3.Size = New System.Drawing.Size(43, 11)
        Me.lbl_value3.TabIndex = 14
        Me.lbl_value3.Text = ""
        '
        'tb_xmax
        '
        Me.tb_xmax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tb_xmax.BackColor = System.Drawing.SystemColors.Control
        Me.tb_xmax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_xmax.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_xmax.Location = New System.Drawing.Point(325, 10)
        Me.tb_xmax.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_xmax.Name = "tb_xmax"
        Me.tb_xmax.ReadOnly = True
        Me.tb_xmax.Size = New System.Drawing.Size(43, 11)
        Me.tb_xmax.TabIndex = 13
        '
        'lbl_graph_value
        '
        Me.lbl_graph_value.AutoSize = True
        Me.lbl_graph_value.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_graph_value.Location = New System.Drawing.Point(178, 109)
        Me.lbl_graph_value.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_graph_value.Name = "lbl_graph_value"
        Me.lbl_graph_value.Size = New System.Drawing.Size(30, 13)
        Me.lbl_graph_value.TabIndex = 11
        Me.lbl_graph_value.Text = ""
        Me.lbl_graph_value.Visible = False
        '
        'tb_graph_value
        '
        Me.tb_graph_value.BackColor = System.Drawing.SystemColors.Control
        Me.tb_graph_value.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_graph_value.Location = New System.Drawing.Point(208, 107)
        Me.tb_graph_value.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_graph_value.Name = "tb_graph_value"
        Me.tb_graph_value.ReadOnly = True
        Me.tb_graph_value.Size = New System.Drawing.Size(54, 20)
        Me.tb_graph_value.TabIndex = 10
        Me.tb_graph_value.Visible = False
        '
        'lbl_graph_note
        '
        Me.lbl_graph_note.AutoSize = True
        Me.lbl_graph_note.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_graph_note.Location = New System.Drawing.Point(217, 234)
        Me.lbl_graph_note.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_graph_note.Name = "lbl_graph_note"
        Me.lbl_graph_note.Size = New System.Drawing.Size(23, 13)
        Me.lbl_graph_note.TabIndex = 7
        Me.lbl_graph_note.Text = ""
        Me.lbl_graph_note.Visible = False
        '
        'tb_xmin
        '
        Me.tb_xmin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tb_xmin.BackColor = System.Drawing.SystemColors.Control
        Me.tb_xmin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb_xmin.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_xmin.Location = New System.Drawing.Point(245, 10)
        Me.tb_xmin.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_xmin.Name = "tb_xmin"
        Me.tb_xmin.ReadOnly = True
        Me.tb_xmin.Size = New System.Drawing.Size(42, 11)
        Me.tb_xmin.TabIndex = 6
        '
        'lbl_format_3
        '
        Me.lbl_format_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_format_3.AutoSize = True
        Me.lbl_format_3.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_format_3.Location = New System.Drawing.Point(284, 432)
        Me.lbl_format_3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_format_3.Name = "lbl_format_3"
        Me.lbl_format_3.Size = New System.Drawing.Size(41, 11)
        Me.lbl_format_3.TabIndex = 5
        Me.lbl_format_3.Text = ""
        '
        'cb_format_3
        '
        Me.cb_format_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cb_format_3.BackColor = System.Drawing.Color.White
        Me.cb_format_3.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_format_3.FormattingEnabled = True
        Me.cb_format_3.Items.AddRange(New Object() {"", "", "", "", "", "", "", "", ""})
        Me.cb_format_3.Location = New System.Drawing.Point(327, 429)
        Me.cb_format_3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cb_format_3.Name = "cb_format_3"
        Me.cb_format_3.Size = New System.Drawing.Size(56, 19)
        Me.cb_format_3.TabIndex = 4
        '
        'lbl_format_2
        '
        Me.lbl_format_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_format_2.AutoSize = True
        Me.lbl_format_2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_format_2.Location = New System.Drawing.Point(286, 410)
        Me.lbl_format_2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_format_2.Name = "lbl_format_2"
        Me.lbl_format_2.Size = New System.Drawing.Size(39, 11)
        Me.lbl_format_2.TabIndex = 2
        Me.lbl_format_2.Text = ""
        '
        'graph1
        '
        Me.graph1.BackColor = System.Drawing.SystemColors.Control
        Me.graph1.BackSecondaryColor = System.Drawing.Color.White
        Me.graph1.BorderlineColor = System.Drawing.Color.Black
        Me.graph1.BorderlineWidth = 0
        Me.graph1.BorderSkin.BackSecondaryColor = System.Drawing.Color.White
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.LabelStyle.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.SystemColors.ControlLight
        ChartArea3.AxisX.MinorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea3.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Aquamarine
        ChartArea3.AxisX.Title = "V / Hz"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.IsLabelAutoFit = False
        ChartArea3.AxisY.LabelStyle.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.SystemColors.ControlLight
        ChartArea3.AxisY.MinorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea3.AxisY.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Aquamarine
        ChartArea3.AxisY.Title = "mA / °C/ dBm / us"
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.BackColor = System.Drawing.Color.WhiteSmoke
        ChartArea3.InnerPlotPosition.Auto = False
        ChartArea3.InnerPlotPosition.Height = 90.0!
        ChartArea3.InnerPlotPosition.Width = 94.0!
        ChartArea3.InnerPlotPosition.X = 6.0!
        ChartArea3.InnerPlotPosition.Y = 1.60714!
        ChartArea3.IsSameFontSizeForAllAxes = True
        ChartArea3.Name = "ChartArea1"
        ChartArea3.Position.Auto = False
        ChartArea3.Position.Height = 94.0!
        ChartArea3.Position.Width = 94.0!
        ChartArea3.Position.X = 3.0!
        ChartArea3.Position.Y = 2.0!
        Me.graph1.ChartAreas.Add(ChartArea3)
        Me.graph1.Location = New System.Drawing.Point(13, 20)
        Me.graph1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.graph1.Name = "graph1"
        Series1.BackSecondaryColor = System.Drawing.Color.LightGray
        Series1.BorderColor = System.Drawing.Color.LightGray
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Name = "Series1"
        Me.graph1.Series.Add(Series1)
        Me.graph1.Size = New System.Drawing.Size(568, 345)
        Me.graph1.TabIndex = 8
        Me.graph1.Text = "Chart1"
        '
        'graph_config
        '
        Me.graph_config.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.graph_config.BackColor = System.Drawing.SystemColors.Control
        Me.graph_config.Controls.Add(Me.cb_graph_points)
        Me.graph_config.Controls.Add(Me.chart_master_dropdown)
        Me.graph_config.Controls.Add(Me.chart_master_format)
        Me.graph_config.Controls.Add(Me.Label158)
        Me.graph_config.Controls.Add(Me.log_master_dropdown)
        Me.graph_config.Controls.Add(Me.chart_master_p_dropdown)
        Me.graph_config.Controls.Add(Me.btn_load_matrix)
        Me.graph_config.Controls.Add(Me.label76)
        Me.graph_config.Controls.Add(Me.graph1)
        Me.graph_config.Controls.Add(Me.chk_graph_option)
        Me.graph_config.Controls.Add(Me.cb_graph_select)
        Me.graph_config.Controls.Add(Me.lbl_graph_select)
        Me.graph_config.Controls.Add(Me.GroupBox3)
        Me.graph_config.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.graph_config.Location = New System.Drawing.Point(392, 274)
        Me.graph_config.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.graph_config.Name = "graph_config"
        Me.graph_config.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.graph_config.Size = New System.Drawing.Size(589, 373)
        Me.graph_config.TabIndex = 12
        Me.graph_config.TabStop = False
        Me.graph_config.Text = "Graph config"
        '
        'cb_graph_points
        '
        Me.cb_graph_points.BackColor = System.Drawing.SystemColors.Control
        Me.cb_graph_points.DropDownHeight = 90
        Me.cb_graph_points.DropDownWidth = 35
        Me.cb_graph_points.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_graph_points.ForeColor = System.Drawing.Color.Black
        Me.cb_graph_points.FormattingEnabled = True
        Me.cb_graph_points.IntegralHeight = False
        Me.cb_graph_points.Items.AddRange(New Object() {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.cb_graph_points.Location = New System.Drawing.Point(457, 8)
        Me.cb_graph_points.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cb_graph_points.Name = "cb_graph_points"
        Me.cb_graph_points.Size = New System.Drawing.Size(42, 19)
        Me.cb_graph_points.TabIndex = 150
        Me.cb_graph_points.Text = ""
        '
        'chart_master_dropdown
        '
        Me.chart_master_dropdown.AutoSize = True
        Me.chart_master_dropdown.BackColor = System.Drawing.SystemColors.Control
        Me.chart_master_dropdown.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chart_master_dropdown.ForeColor = System.Drawing.Color.Black
        Me.chart_master_dropdown.Location = New System.Drawing.Point(421, 11)
        Me.chart_master_dropdown.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.chart_master_dropdown.Name = "chart_master_dropdown"
        Me.chart_master_dropdown.Size = New System.Drawing.Size(38, 11)
        Me.chart_master_dropdown.TabIndex = 149
        Me.chart_master_dropdown.Text = "AUTO"
        '
        'chart_master_format
        '
        Me.chart_master_format.BackColor = System.Drawing.SystemColors.Control
        Me.chart_master_format.DropDownHeight = 90
        Me.chart_master_format.DropDownWidth = 35
        Me.chart_master_format.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chart_master_format.ForeColor = System.Drawing.Color.Black
        Me.chart_master_format.FormattingEnabled = True
        Me.chart_master_format.IntegralHeight = False
        Me.chart_master_format.Items.AddRange(New Object() {"", "", "", "", "", "", "", ""})
        Me.chart_master_format.Location = New System.Drawing.Point(376, 8)
        Me.chart_master_format.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chart_master_format.Name = "chart_master_format"
        Me.chart_master_format.Size = New System.Drawing.Size(42, 19)
        Me.chart_master_format.TabIndex = 148
        Me.chart_master_format.Text = "AUTO"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.SystemColors.Control
        Me.Label158.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Location = New System.Drawing.Point(337, 11)
        Me.Label158.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(40, 11)
        Me.Label158.TabIndex = 147
        Me.Label158.Text = "Logging"
        '
        'btn_load_matrix
        '
        Me.btn_load_matrix.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_load_matrix.BackColor = System.Drawing.SystemColors.Control
        Me.btn_load_matrix.FlatAppearance.BorderSize = 0
        Me.btn_load_matrix.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_load_matrix.Location = New System.Drawing.Point(7, 336)
        Me.btn_load_matrix.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_load_matrix.Name = "btn_load_matrix"
        Me.btn_load_matrix.Size = New System.Drawing.Size(20, 23)
        Me.btn_load_matrix.TabIndex = 158
        Me.btn_load_matrix.Text = "@"
        Me.btn_load_matrix.UseVisualStyleBackColor = False
        Me.btn_load_matrix.Visible = False
        '
        'label76
        '
        Me.label76.AutoSize = True
        Me.label76.BackColor = System.Drawing.Color.Black
        Me.label76.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label76.ForeColor = System.Drawing.Color.Aquamarine
        Me.label76.Location = New System.Drawing.Point(456, -370)
        Me.label76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.label76.Name = "label76"
        Me.label76.Size = New System.Drawing.Size(180, 13)
        Me.label76.TabIndex = 9
        Me.label76.Text = "Panal (3) Fail-Fs (2) Pass 1500Hz"
        '
        'chk_graph_option
        '
        Me.chk_graph_option.AutoSize = True
        Me.chk_graph_option.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_graph_option.Location = New System.Drawing.Point(110, 16)
        Me.chk_graph_option.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chk_graph_option.Name = "chk_graph_option"
        Me.chk_graph_option.Size = New System.Drawing.Size(127, 17)
        Me.chk_graph_option.TabIndex = 146
        Me.chk_graph_option.Text = ""
        Me.chk_graph_option.UseVisualStyleBackColor = True
        Me.chk_graph_option.Visible = False
        '
        'cb_graph_select
        '
        Me.cb_graph_select.BackColor = System.Drawing.Color.White
        Me.cb_graph_select.DropDownHeight = 100
        Me.cb_graph_select.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb_graph_select.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_graph_select.FormattingEnabled = True
        Me.cb_graph_select.IntegralHeight = False
        Me.cb_graph_select.ItemHeight = 13
        Me.cb_graph_select.Items.AddRange(New Object() {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.cb_graph_select.Location = New System.Drawing.Point(11, 96)
        Me.cb_graph_select.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cb_graph_select.Name = "cb_graph_select"
        Me.cb_graph_select.Size = New System.Drawing.Size(54, 21)
        Me.cb_graph_select.TabIndex = 55
        Me.cb_graph_select.Visible = False
        '
        'lbl_graph_select
        '
        Me.lbl_graph_select.AutoSize = True
        Me.lbl_graph_select.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_graph_select.Location = New System.Drawing.Point(8, 81)
        Me.lbl_graph_select.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_graph_select.Name = "lbl_graph_select"
        Me.lbl_graph_select.Size = New System.Drawing.Size(69, 13)
        Me.lbl_graph_select.TabIndex = 53
        Me.lbl_graph_select.Text = ""
        Me.lbl_graph_select.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.numrows)
        Me.GroupBox3.Controls.Add(Me.ProgressBar1)
        Me.GroupBox3.Controls.Add(Me.cpu_txt_)
        Me.GroupBox3.Controls.Add(Me.ram_txt_)
        Me.GroupBox3.Controls.Add(Me.txt_cpu_tpd)
        Me.GroupBox3.Controls.Add(Me.tb_ram)
        Me.GroupBox3.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 44)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(384, 74)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        Me.GroupBox3.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(143, 21)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(164, 14)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 24
        Me.ProgressBar1.Visible = False
        '
        'cpu_txt_
        '
        Me.cpu_txt_.AutoSize = True
        Me.cpu_txt_.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpu_txt_.Location = New System.Drawing.Point(259, 161)
        Me.cpu_txt_.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.cpu_txt_.Name = "cpu_txt_"
        Me.cpu_txt_.Size = New System.Drawing.Size(48, 13)
        Me.cpu_txt_.TabIndex = 20
        Me.cpu_txt_.Text = "CPU (%)"
        Me.cpu_txt_.Visible = False
        '
        'ram_txt_
        '
        Me.ram_txt_.AutoSize = True
        Me.ram_txt_.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ram_txt_.Location = New System.Drawing.Point(259, 198)
        Me.ram_txt_.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ram_txt_.Name = "ram_txt_"
        Me.ram_txt_.Size = New System.Drawing.Size(62, 13)
        Me.ram_txt_.TabIndex = 21
        Me.ram_txt_.Text = "RAM (GB)"
        Me.ram_txt_.Visible = False
        '
        'txt_cpu_tpd
        '
        Me.txt_cpu_tpd.BackColor = System.Drawing.SystemColors.Control
        Me.txt_cpu_tpd.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cpu_tpd.Location = New System.Drawing.Point(262, 177)
        Me.txt_cpu_tpd.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_cpu_tpd.Name = "txt_cpu_tpd"
        Me.txt_cpu_tpd.ReadOnly = True
        Me.txt_cpu_tpd.Size = New System.Drawing.Size(62, 20)
        Me.txt_cpu_tpd.TabIndex = 22
        Me.txt_cpu_tpd.Text = "Label12"
        Me.txt_cpu_tpd.Visible = False
        '
        'tb_ram
        '
        Me.tb_ram.BackColor = System.Drawing.SystemColors.Control
        Me.tb_ram.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_ram.Location = New System.Drawing.Point(262, 214)
        Me.tb_ram.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb_ram.Name = "tb_ram"
        Me.tb_ram.ReadOnly = True
        Me.tb_ram.Size = New System.Drawing.Size(62, 20)
        Me.tb_ram.TabIndex = 23
        Me.tb_ram.Text = "Label13"
        Me.tb_ram.Visible = False
        '
        'Graph2
        '
        Me.Graph2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Graph2.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.LabelAutoFitMaxFontSize = 6
        ChartArea1.AxisX.LineColor = System.Drawing.Color.Transparent
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.LabelAutoFitMaxFontSize = 6
        ChartArea1.AxisY.LineColor = System.Drawing.Color.Transparent
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.InnerPlotPosition.Auto = False
        ChartArea1.InnerPlotPosition.Height = 84.27526!
        ChartArea1.InnerPlotPosition.Width = 91.0!
        ChartArea1.InnerPlotPosition.X = 9.0!
        ChartArea1.InnerPlotPosition.Y = 3.0!
        ChartArea1.Name = "ChartArea1"
        Me.Graph2.ChartAreas.Add(ChartArea1)
        Me.Graph2.Location = New System.Drawing.Point(2, 13)
        Me.Graph2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Graph2.Name = "Graph2"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Name = "Series1"
        Me.Graph2.Series.Add(Series2)
        Me.Graph2.Size = New System.Drawing.Size(362, 229)
        Me.Graph2.TabIndex = 13
        Me.Graph2.Text = "Graph2"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.Graph3)
        Me.GroupBox4.Controls.Add(Me.console)
        Me.GroupBox4.Controls.Add(Me.Console_NV)
        Me.GroupBox4.Controls.Add(Me.tb_graph_value)
        Me.GroupBox4.Controls.Add(Me.lbl_graph_note)
        Me.GroupBox4.Controls.Add(Me.lbl_graph_value)
        Me.GroupBox4.Controls.Add(Me.xauto)
        Me.GroupBox4.Controls.Add(Me.xmax)
        Me.GroupBox4.Controls.Add(Me.yauto)
        Me.GroupBox4.Controls.Add(Me.tb_xmin)
        Me.GroupBox4.Controls.Add(Me.ymax)
        Me.GroupBox4.Controls.Add(Me.xmin)
        Me.GroupBox4.Controls.Add(Me.tb_xmax)
        Me.GroupBox4.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(2, 459)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(380, 202)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Parameter Graph View"
        '
        'Graph3
        '
        Me.Graph3.BackColor = System.Drawing.SystemColors.Control
        Me.Graph3.BackSecondaryColor = System.Drawing.Color.White
        Me.Graph3.BorderlineColor = System.Drawing.Color.Gray
        Me.Graph3.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.Graph3.BorderlineWidth = 0
        Me.Graph3.BorderSkin.BackSecondaryColor = System.Drawing.Color.White
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisX.LineWidth = 0
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.SystemColors.ControlLight
        ChartArea2.AxisX.MajorTickMark.Size = 2.0!
        ChartArea2.AxisX.MajorTickMark.TickMarkStyle = System.Windows.Forms.DataVisualization.Charting.TickMarkStyle.InsideArea
        ChartArea2.AxisX.MinorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea2.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisX.Title = "DELTA_SKEW"
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.IsLabelAutoFit = False
        ChartArea2.AxisY.LabelStyle.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.LineWidth = 0
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.SystemColors.ControlLight
        ChartArea2.AxisY.MajorTickMark.Size = 2.0!
        ChartArea2.AxisY.MajorTickMark.TickMarkStyle = System.Windows.Forms.DataVisualization.Charting.TickMarkStyle.InsideArea
        ChartArea2.AxisY.MinorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea2.AxisY.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.Title = "CLOCK_SKEW"
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Lucida Sans Unicode", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.BackColor = System.Drawing.Color.White
        ChartArea2.InnerPlotPosition.Auto = False
        ChartArea2.InnerPlotPosition.Height = 88.0!
        ChartArea2.InnerPlotPosition.Width = 86.0!
        ChartArea2.InnerPlotPosition.X = 12.0!
        ChartArea2.InnerPlotPosition.Y = 1.0!
        ChartArea2.IsSameFontSizeForAllAxes = True
        ChartArea2.Name = "ChartArea1"
        ChartArea2.Position.Auto = False
        ChartArea2.Position.Height = 95.0!
        ChartArea2.Position.Width = 98.0!
        Me.Graph3.ChartAreas.Add(ChartArea2)
        Me.Graph3.Location = New System.Drawing.Point(6, 23)
        Me.Graph3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Graph3.Name = "Graph3"
        Series3.BackSecondaryColor = System.Drawing.Color.White
        Series3.BorderColor = System.Drawing.Color.White
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series3.Name = "Series1"
        Me.Graph3.Series.Add(Series3)
        Me.Graph3.Size = New System.Drawing.Size(370, 160)
        Me.Graph3.TabIndex = 147
        Me.Graph3.Text = "Graph3"
        '
        'console
        '
        Me.console.AutoSize = True
        Me.console.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.console.Location = New System.Drawing.Point(146, 234)
        Me.console.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.console.Name = "console"
        Me.console.Size = New System.Drawing.Size(26, 13)
        Me.console.TabIndex = 24
        Me.console.Text = "Log"
        Me.console.Visible = False
        '
        'Console_NV
        '
        Me.Console_NV.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Console_NV.Location = New System.Drawing.Point(304, 163)
        Me.Console_NV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Console_NV.Name = "Console_NV"
        Me.Console_NV.ReadOnly = True
        Me.Console_NV.Size = New System.Drawing.Size(39, 20)
        Me.Console_NV.TabIndex = 20
        Me.Console_NV.Text = "NVHDR"
        Me.Console_NV.Visible = False
        '
        'xauto
        '
        Me.xauto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.xauto.AutoSize = True
        Me.xauto.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xauto.Location = New System.Drawing.Point(215, 10)
        Me.xauto.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.xauto.Name = "xauto"
        Me.xauto.Size = New System.Drawing.Size(26, 11)
        Me.xauto.TabIndex = 160
        Me.xauto.Text = "X-min"
        '
        'xmax
        '
        Me.xmax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.xmax.AutoSize = True
        Me.xmax.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xmax.Location = New System.Drawing.Point(294, 10)
        Me.xmax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.xmax.Name = "xmax"
        Me.xmax.Size = New System.Drawing.Size(26, 11)
        Me.xmax.TabIndex = 162
        Me.xmax.Text = "X-max"
        '
        'yauto
        '
        Me.yauto.AutoSize = True
        Me.yauto.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yauto.Location = New System.Drawing.Point(323, 147)
        Me.yauto.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.yauto.Name = "yauto"
        Me.yauto.Size = New System.Drawing.Size(45, 13)
        Me.yauto.TabIndex = 23
        Me.yauto.Text = "Y-Auto"
        Me.yauto.Visible = False
        '
        'ymax
        '
        Me.ymax.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ymax.Location = New System.Drawing.Point(335, 144)
        Me.ymax.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ymax.Name = "ymax"
        Me.ymax.ReadOnly = True
        Me.ymax.Size = New System.Drawing.Size(39, 20)
        Me.ymax.TabIndex = 21
        Me.ymax.Text = "NVHDR"
        Me.ymax.Visible = False
        '
        'xmin
        '
        Me.xmin.AutoSize = True
        Me.xmin.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xmin.Location = New System.Drawing.Point(315, 170)
        Me.xmin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.xmin.Name = "xmin"
        Me.xmin.Size = New System.Drawing.Size(36, 13)
        Me.xmin.TabIndex = 22
        Me.xmin.Text = "Y-Min"
        Me.xmin.Visible = False
        '
        'ymin
        '
        Me.ymin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ymin.AutoSize = True
        Me.ymin.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ymin.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ymin.Location = New System.Drawing.Point(313, 362)
        Me.ymin.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ymin.Name = "ymin"
        Me.ymin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ymin.Size = New System.Drawing.Size(71, 15)
        Me.ymin.TabIndex = 26
        Me.ymin.Text = "Dynamic GPP"
        Me.ymin.UseVisualStyleBackColor = True
        '
        'tb_pr_graph
        '
        Me.tb_pr_graph.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tb_pr_graph.AutoSize = True
        Me.tb_pr_graph.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_pr_graph.Location = New System.Drawing.Point(176, 606)
        Me.tb_pr_graph.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.tb_pr_graph.Name = "tb_pr_graph"
        Me.tb_pr_graph.Size = New System.Drawing.Size(52, 13)
        Me.tb_pr_graph.TabIndex = 154
        Me.tb_pr_graph.Text = "Report"
        Me.tb_pr_graph.Visible = False
        '
        'Label131
        '
        Me.Label131.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label131.BackColor = System.Drawing.Color.White
        Me.Label131.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.FormattingEnabled = True
        Me.Label131.Items.AddRange(New Object() {"AUTO", "NVHDR"})
        Me.Label131.Location = New System.Drawing.Point(239, 602)
        Me.Label131.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(57, 21)
        Me.Label131.TabIndex = 155
        Me.Label131.Text = "AUTO"
        Me.Label131.Visible = False
        '
        'FreqBox
        '
        Me.FreqBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FreqBox.AutoSize = True
        Me.FreqBox.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreqBox.Location = New System.Drawing.Point(64, 630)
        Me.FreqBox.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.FreqBox.Name = "FreqBox"
        Me.FreqBox.Size = New System.Drawing.Size(49, 13)
        Me.FreqBox.TabIndex = 152
        Me.FreqBox.Text = "Freq (Hz)"
        Me.FreqBox.Visible = False
        '
        'VoltBox
        '
        Me.VoltBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VoltBox.BackColor = System.Drawing.Color.White
        Me.VoltBox.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltBox.FormattingEnabled = True
        Me.VoltBox.Items.AddRange(New Object() {"AUTO", "", "", "", "", "", "", "", "", "", ""})
        Me.VoltBox.Location = New System.Drawing.Point(120, 626)
        Me.VoltBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.VoltBox.Name = "VoltBox"
        Me.VoltBox.Size = New System.Drawing.Size(54, 21)
        Me.VoltBox.TabIndex = 151
        Me.VoltBox.Text = "AUTO"
        Me.VoltBox.Visible = False
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(174, 628)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(54, 13)
        Me.Label40.TabIndex = 150
        Me.Label40.Text = "Volt (mV)"
        Me.Label40.Visible = False
        '
        'cb_view_second_plot
        '
        Me.cb_view_second_plot.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cb_view_second_plot.BackColor = System.Drawing.Color.White
        Me.cb_view_second_plot.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_view_second_plot.FormattingEnabled = True
        Me.cb_view_second_plot.Items.AddRange(New Object() {"AUTO", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            ""})
        Me.cb_view_second_plot.Location = New System.Drawing.Point(239, 626)
        Me.cb_view_second_plot.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cb_view_second_plot.Name = "cb_view_second_plot"
        Me.cb_view_second_plot.Size = New System.Drawing.Size(57, 21)
        Me.cb_view_second_plot.TabIndex = 149
        Me.cb_view_second_plot.Text = "AUTO"
        Me.cb_view_second_plot.Visible = False
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(385, 341)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(74, 11)
        Me.Label29.TabIndex = 34
        Me.Label29.Text = "Custom_Name"
        Me.Label29.Visible = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Button11.Font = New System.Drawing.Font("Open Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.FormattingEnabled = True
        Me.Button11.Items.AddRange(New Object() {"button_clear", "Clear_Log"})
        Me.Button11.Location = New System.Drawing.Point(470, 297)
        Me.Button11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(204, 21)
        Me.Button11.TabIndex = 148
        Me.Button11.Visible = False
        '
        'process_active
        '
        Me.process_active.AutoSize = True
        Me.process_active.Location = New System.Drawing.Point(686, 5)
        Me.process_active.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.process_active.Name = "process_active"
        Me.process_active.Size = New System.Drawing.Size(13, 13)
        Me.process_active.TabIndex = 12
        Me.process_active.Text = "_"
        Me.process_active.Visible = False
        '
        'multigraph_dropdown
        '
        Me.multigraph_dropdown.AutoSize = True
        Me.multigraph_dropdown.Location = New System.Drawing.Point(386, 6)
        Me.multigraph_dropdown.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.multigraph_dropdown.Name = "multigraph_dropdown"
        Me.multigraph_dropdown.Size = New System.Drawing.Size(68, 13)
        Me.multigraph_dropdown.TabIndex = 15
        Me.multigraph_dropdown.Text = "Multigraph"
        Me.multigraph_dropdown.Visible = False
        '
        'cb_graph_freeze
        '
        Me.cb_graph_freeze.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cb_graph_freeze.BackColor = System.Drawing.SystemColors.Control
        Me.cb_graph_freeze.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.cb_graph_freeze.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_graph_freeze.Location = New System.Drawing.Point(221, 279)
        Me.cb_graph_freeze.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cb_graph_freeze.Name = "cb_graph_freeze"
        Me.cb_graph_freeze.Size = New System.Drawing.Size(81, 39)
        Me.cb_graph_freeze.TabIndex = 16
        Me.cb_graph_freeze.Text = "Button3"
        Me.cb_graph_freeze.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Label27.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(304, 279)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(81, 39)
        Me.Label27.TabIndex = 17
        Me.Label27.Text = "Next_gen"
        Me.Label27.UseVisualStyleBackColor = False
        '
        'Group_BU_table
        '
        Me.Group_BU_table.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Group_BU_table.BackColor = System.Drawing.SystemColors.Control
        Me.Group_BU_table.Controls.Add(Me.lbl_bu_unit2)
        Me.Group_BU_table.Controls.Add(Me.lbl_bu_name2)
        Me.Group_BU_table.Controls.Add(Me.lbl_bu_name1)
        Me.Group_BU_table.Controls.Add(Me.chartposition)
        Me.Group_BU_table.Controls.Add(Me.tb_chartposition)
        Me.Group_BU_table.Controls.Add(Me.tb_bu_unit2)
        Me.Group_BU_table.Controls.Add(Me.Label25)
        Me.Group_BU_table.Controls.Add(Me.tb_bu_unit1)
        Me.Group_BU_table.Controls.Add(Me.Label16)
        Me.Group_BU_table.Controls.Add(Me.lbl_bu_unit1)
        Me.Group_BU_table.Controls.Add(Me.tb_bu_value1)
        Me.Group_BU_table.Controls.Add(Me.tb_bu_value2)
        Me.Group_BU_table.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_BU_table.Location = New System.Drawing.Point(2, 368)
        Me.Group_BU_table.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Group_BU_table.Name = "Group_BU_table"
        Me.Group_BU_table.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Group_BU_table.Size = New System.Drawing.Size(212, 82)
        Me.Group_BU_table.TabIndex = 18
        Me.Group_BU_table.TabStop = False
        Me.Group_BU_table.Text = "BU table"
        '
        'lbl_bu_unit2
        '
        Me.lbl_bu_unit2.AutoSize = True
        Me.lbl_bu_unit2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_bu_unit2.Location = New System.Drawing.Point(195, 40)
        Me.lbl_bu_unit2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_bu_unit2.Name = "lbl_bu_unit2"
        Me.lbl_bu_unit2.Size = New System.Drawing.Size(15, 11)
        Me.lbl_bu_unit2.TabIndex = 55
        Me.lbl_bu_unit2.Text = ""
        '
        'lbl_bu_name2
        '
        Me.lbl_bu_name2.AutoSize = True
        Me.lbl_bu_name2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_bu_name2.Location = New System.Drawing.Point(2, 41)
        Me.lbl_bu_name2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_bu_name2.Name = "lbl_bu_name2"
        Me.lbl_bu_name2.Size = New System.Drawing.Size(100, 11)
        Me.lbl_bu_name2.TabIndex = 54
        Me.lbl_bu_name2.Text = ""
        '
        'lbl_bu_name1
        '
        Me.lbl_bu_name1.AutoSize = True
        Me.lbl_bu_name1.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_bu_name1.Location = New System.Drawing.Point(36, 22)
        Me.lbl_bu_name1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_bu_name1.Name = "lbl_bu_name1"
        Me.lbl_bu_name1.Size = New System.Drawing.Size(65, 11)
        Me.lbl_bu_name1.TabIndex = 53
        Me.lbl_bu_name1.Text = ""
        '
        'lbl_bu_unit1
        '
        Me.lbl_bu_unit1.AutoSize = True
        Me.lbl_bu_unit1.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_bu_unit1.Location = New System.Drawing.Point(195, 20)
        Me.lbl_bu_unit1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_bu_unit1.Name = "lbl_bu_unit1"
        Me.lbl_bu_unit1.Size = New System.Drawing.Size(15, 11)
        Me.lbl_bu_unit1.TabIndex = 37
        Me.lbl_bu_unit1.Text = ""
        '
        'Nvhdr2
        '
        Me.Nvhdr2.Location = New System.Drawing.Point(732, 96)
        Me.Nvhdr2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Nvhdr2.Name = "Nvhdr2"
        Me.Nvhdr2.Size = New System.Drawing.Size(30, 20)
        Me.Nvhdr2.TabIndex = 156
        Me.Nvhdr2.Text = "NVHDR"
        Me.Nvhdr2.Visible = False
        '
        'lbl_format_1
        '
        Me.lbl_format_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_format_1.AutoSize = True
        Me.lbl_format_1.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_format_1.Location = New System.Drawing.Point(294, 385)
        Me.lbl_format_1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_format_1.Name = "lbl_format_1"
        Me.lbl_format_1.Size = New System.Drawing.Size(25, 11)
        Me.lbl_format_1.TabIndex = 163
        Me.lbl_format_1.Text = ""
        Me.lbl_format_1.Visible = False
        '
        'lbl_value_name2
        '
        Me.lbl_value_name2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_value_name2.AutoSize = True
        Me.lbl_value_name2.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_value_name2.Location = New System.Drawing.Point(53, 345)
        Me.lbl_value_name2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_value_name2.Name = "lbl_value_name2"
        Me.lbl_value_name2.Size = New System.Drawing.Size(100, 11)
        Me.lbl_value_name2.TabIndex = 165
        Me.lbl_value_name2.Text = ""
        '
        'lbl_value_name1
        '
        Me.lbl_value_name1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_value_name1.AutoSize = True
        Me.lbl_value_name1.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_value_name1.Location = New System.Drawing.Point(83, 325)
        Me.lbl_value_name1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_value_name1.Name = "lbl_value_name1"
        Me.lbl_value_name1.Size = New System.Drawing.Size(65, 11)
        Me.lbl_value_name1.TabIndex = 164
        Me.lbl_value_name1.Text = ""
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.Graph2)
        Me.GroupBox5.Font = New System.Drawing.Font("Lucida Sans Unicode", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 861)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.Size = New System.Drawing.Size(377, 253)
        Me.GroupBox5.TabIndex = 166
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = ""
        Me.GroupBox5.Visible = False
        '
        'BU_table
        '
        Me.BU_table.BackColor = System.Drawing.SystemColors.Control
        Me.BU_table.ColumnCount = 3
        Me.BU_table.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.BU_table.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.BU_table.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.BU_table.Controls.Add(Me.Button_view_Parameters, 1, 1)
        Me.BU_table.Controls.Add(Me.btn_down, 1, 2)
        Me.BU_table.Controls.Add(Me.btn_up, 1, 0)
        Me.BU_table.Controls.Add(Me.btn_left, 0, 1)
        Me.BU_table.Controls.Add(Me.btn_right, 2, 1)
        Me.BU_table.Location = New System.Drawing.Point(216, 370)
        Me.BU_table.Name = "BU_table"
        Me.BU_table.RowCount = 3
        Me.BU_table.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.14815!))
        Me.BU_table.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.85185!))
        Me.BU_table.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.BU_table.Size = New System.Drawing.Size(63, 80)
        Me.BU_table.TabIndex = 167
        '
        'btn_left
        '
        Me.btn_left.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_left.BackColor = System.Drawing.Color.Silver
        Me.btn_left.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btn_left.FlatAppearance.BorderSize = 0
        Me.btn_left.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.btn_left.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.btn_left.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.btn_left.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_left.Font = New System.Drawing.Font("Open Sans", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_left.ForeColor = System.Drawing.Color.Black
        Me.btn_left.Location = New System.Drawing.Point(2, 29)
        Me.btn_left.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_left.Name = "btn_left"
        Me.btn_left.Size = New System.Drawing.Size(17, 22)
        Me.btn_left.TabIndex = 30
        Me.btn_left.Text = ""
        Me.btn_left.UseVisualStyleBackColor = False
        '
        'btn_right
        '
        Me.btn_right.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_right.BackColor = System.Drawing.Color.Silver
        Me.btn_right.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btn_right.FlatAppearance.BorderSize = 0
        Me.btn_right.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.btn_right.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.btn_right.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.btn_right.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_right.Font = New System.Drawing.Font("Open Sans", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_right.ForeColor = System.Drawing.Color.Black
        Me.btn_right.Location = New System.Drawing.Point(44, 29)
        Me.btn_right.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_right.Name = "btn_right"
        Me.btn_right.Size = New System.Drawing.Size(17, 22)
        Me.btn_right.TabIndex = 31
        Me.btn_right.Text = ""
        Me.btn_right.UseVisualStyleBackColor = False
        '
        'Parameter
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Open Sans", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Parameter.DefaultCellStyle = DataGridViewCellStyle3
        Me.Parameter.Frozen = True
        Me.Parameter.HeaderText = ""
        Me.Parameter.Name = "Parameter"
        Me.Parameter.ReadOnly = True
        Me.Parameter.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Parameter.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Serial_Number
        '
        Me.Serial_Number.Frozen = True
        Me.Serial_Number.HeaderText = ""
        Me.Serial_Number.Name = "Serial_Number"
        Me.Serial_Number.ReadOnly = True
        Me.Serial_Number.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Serial_Number.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Serial_Number.Width = 50
        '
        'CH201
        '
        Me.CH201.Frozen = True
        Me.CH201.HeaderText = ""
        Me.CH201.Name = "CH201"
        Me.CH201.ReadOnly = True
        Me.CH201.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH201.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH201.Width = 50
        '
        'CH202
        '
        Me.CH202.Frozen = True
        Me.CH202.HeaderText = ""
        Me.CH202.Name = "CH202"
        Me.CH202.ReadOnly = True
        Me.CH202.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH202.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH202.Width = 50
        '
        'CH203
        '
        Me.CH203.Frozen = True
        Me.CH203.HeaderText = ""
        Me.CH203.Name = "CH203"
        Me.CH203.ReadOnly = True
        Me.CH203.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH203.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH203.Width = 50
        '
        'CH204
        '
        Me.CH204.Frozen = True
        Me.CH204.HeaderText = ""
        Me.CH204.Name = "CH204"
        Me.CH204.ReadOnly = True
        Me.CH204.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH204.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH204.Width = 50
        '
        'CH205
        '
        Me.CH205.Frozen = True
        Me.CH205.HeaderText = ""
        Me.CH205.Name = "CH205"
        Me.CH205.ReadOnly = True
        Me.CH205.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH205.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH205.Width = 30
        '
        'CH206
        '
        Me.CH206.Frozen = True
        Me.CH206.HeaderText = ""
        Me.CH206.Name = "CH206"
        Me.CH206.ReadOnly = True
        Me.CH206.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH206.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH206.Width = 30
        '
        'CH207
        '
        Me.CH207.Frozen = True
        Me.CH207.HeaderText = ""
        Me.CH207.Name = "CH207"
        Me.CH207.ReadOnly = True
        Me.CH207.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH207.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH207.Width = 30
        '
        'CH208
        '
        Me.CH208.Frozen = True
        Me.CH208.HeaderText = ""
        Me.CH208.Name = "CH208"
        Me.CH208.ReadOnly = True
        Me.CH208.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH208.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH208.Width = 50
        '
        'CH209
        '
        Me.CH209.Frozen = True
        Me.CH209.HeaderText = ""
        Me.CH209.Name = "CH209"
        Me.CH209.ReadOnly = True
        Me.CH209.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH209.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH209.Width = 50
        '
        'CH210
        '
        Me.CH210.Frozen = True
        Me.CH210.HeaderText = ""
        Me.CH210.Name = "CH210"
        Me.CH210.ReadOnly = True
        Me.CH210.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH210.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH210.Width = 50
        '
        'CH211
        '
        Me.CH211.Frozen = True
        Me.CH211.HeaderText = ""
        Me.CH211.Name = "CH211"
        Me.CH211.ReadOnly = True
        Me.CH211.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH211.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH211.Width = 50
        '
        'CH212
        '
        Me.CH212.Frozen = True
        Me.CH212.HeaderText = ""
        Me.CH212.Name = "CH212"
        Me.CH212.ReadOnly = True
        Me.CH212.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH212.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH212.Width = 30
        '
        'CH213
        '
        Me.CH213.Frozen = True
        Me.CH213.HeaderText = ""
        Me.CH213.Name = "CH213"
        Me.CH213.ReadOnly = True
        Me.CH213.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH213.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH213.Width = 30
        '
        'CH214
        '
        Me.CH214.Frozen = True
        Me.CH214.HeaderText = ""
        Me.CH214.Name = "CH214"
        Me.CH214.ReadOnly = True
        Me.CH214.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH214.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH214.Width = 30
        '
        'CH215
        '
        Me.CH215.Frozen = True
        Me.CH215.HeaderText = ""
        Me.CH215.Name = "CH215"
        Me.CH215.ReadOnly = True
        Me.CH215.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH215.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH215.Width = 50
        '
        'CH216
        '
        Me.CH216.ContextMenuStrip = Me.Cmenu
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        Me.CH216.DefaultCellStyle = DataGridViewCellStyle2
        Me.CH216.Frozen = True
        Me.CH216.HeaderText = ""
        Me.CH216.Name = "CH216"
        Me.CH216.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH216.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH216.Width = 50
        '
        'CH217
        '
        Me.CH217.Frozen = True
        Me.CH217.HeaderText = ""
        Me.CH217.Name = "CH217"
        Me.CH217.ReadOnly = True
        Me.CH217.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH217.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH217.Width = 50
        '
        'CH218
        '
        Me.CH218.Frozen = True
        Me.CH218.HeaderText = ""
        Me.CH218.Name = "CH218"
        Me.CH218.ReadOnly = True
        Me.CH218.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH218.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH218.Width = 50
        '
        'CH219
        '
        Me.CH219.Frozen = True
        Me.CH219.HeaderText = ""
        Me.CH219.Name = "CH219"
        Me.CH219.ReadOnly = True
        Me.CH219.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH219.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH219.Width = 50
        '
        'CH220
        '
        Me.CH220.HeaderText = ""
        Me.CH220.Name = "CH220"
        Me.CH220.ReadOnly = True
        Me.CH220.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH220.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH220.Width = 60
        '
        'CH221
        '
        Me.CH221.HeaderText = ""
        Me.CH221.Name = "CH221"
        Me.CH221.ReadOnly = True
        Me.CH221.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH221.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH221.Width = 60
        '
        'CH222
        '
        Me.CH222.HeaderText = ""
        Me.CH222.Name = "CH222"
        Me.CH222.ReadOnly = True
        Me.CH222.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CH222.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CH222.Width = 70
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(984, 651)
        Me.Controls.Add(Me.BU_table)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.lbl_value_name2)
        Me.Controls.Add(Me.lbl_value_name1)
        Me.Controls.Add(Me.lbl_format_1)
        Me.Controls.Add(Me.Nvhdr)
        Me.Controls.Add(Me.Nvhdr2)
        Me.Controls.Add(Me.ymin)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tb_value4)
        Me.Controls.Add(Me.lbl_value4)
        Me.Controls.Add(Me.hdr)
        Me.Controls.Add(Me.tb_value3)
        Me.Controls.Add(Me.Group_BU_table)
        Me.Controls.Add(Me.lbl_value3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.multigraph_dropdown)
        Me.Controls.Add(Me.process_active)
        Me.Controls.Add(Me.cb_format_2)
        Me.Controls.Add(Me.cb_graph_freeze)
        Me.Controls.Add(Me.graph_config)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.lbl_format_3)
        Me.Controls.Add(Me.Val2)
        Me.Controls.Add(Me.cb_format_3)
        Me.Controls.Add(Me.lbl_format_2)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Lbl2)
        Me.Controls.Add(Me.cb_format_1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.tb_pr_graph)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.FreqBox)
        Me.Controls.Add(Me.VoltBox)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.cb_view_second_plot)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 690)
        Me.MinimumSize = New System.Drawing.Size(1000, 690)
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.Text = "Egress"
        CType(Me.Assign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cmenu.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.graph1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.graph_config.ResumeLayout(False)
        Me.graph_config.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Graph2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Graph3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_BU_table.ResumeLayout(False)
        Me.Group_BU_table.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.BU_table.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
