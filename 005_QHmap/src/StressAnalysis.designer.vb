Imports System.ComponentModel
Imports App.Resources

Partial Class StressAnalysis
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(StressAnalysis))
        Me.Label15 = New Label
        Me.TextBox46 = New TextBox
        Me.TableLayoutPanel1 = New TableLayoutPanel
        Me.Panel1 = New Panel
        Me.CheckBox1 = New CheckBox
        Me.Label17 = New Label
        Me.Button3 = New Button
        Me.TextBox65 = New TextBox
        Me.TextBox56 = New TextBox
        Me.Button2 = New Button
        Me.ProgressBar9 = New ProgressBar
        Me.Button1 = New Button
        Me.Label11 = New Label
        Me.Label7 = New Label
        Me.ProgressBar8 = New ProgressBar
        Me.Label8 = New Label
        Me.TextBox57 = New TextBox
        Me.Label9 = New Label
        Me.ProgressBar7 = New ProgressBar
        Me.Label4 = New Label
        Me.TextBox66 = New TextBox
        Me.Label5 = New Label
        Me.ProgressBar6 = New ProgressBar
        Me.Label6 = New Label
        Me.TextBox58 = New TextBox
        Me.Label3 = New Label
        Me.ProgressBar5 = New ProgressBar
        Me.Label2 = New Label
        Me.Label20 = New Label
        Me.ProgressBar4 = New ProgressBar
        Me.TextBox59 = New TextBox
        Me.ProgressBar3 = New ProgressBar
        Me.Label18 = New Label
        Me.ProgressBar2 = New ProgressBar
        Me.TextBox60 = New TextBox
        Me.TextBox45 = New TextBox
        Me.TextBox36 = New TextBox
        Me.TextBox35 = New TextBox
        Me.TextBox34 = New TextBox
        Me.TextBox33 = New TextBox
        Me.TextBox32 = New TextBox
        Me.TextBox31 = New TextBox
        Me.TextBox30 = New TextBox
        Me.TextBox29 = New TextBox
        Me.TextBox44 = New TextBox
        Me.TextBox43 = New TextBox
        Me.TextBox42 = New TextBox
        Me.TextBox41 = New TextBox
        Me.TextBox40 = New TextBox
        Me.TextBox39 = New TextBox
        Me.TextBox38 = New TextBox
        Me.TextBox67 = New TextBox
        Me.TextBox27 = New TextBox
        Me.TextBox26 = New TextBox
        Me.TextBox25 = New TextBox
        Me.TextBox24 = New TextBox
        Me.TextBox23 = New TextBox
        Me.TextBox22 = New TextBox
        Me.TextBox21 = New TextBox
        Me.TextBox20 = New TextBox
        Me.TextBox61 = New TextBox
        Me.Label19 = New Label
        Me.TextBox62 = New TextBox
        Me.TextBox68 = New TextBox
        Me.TextBox63 = New TextBox
        Me.Label12 = New Label
        Me.TextBox55 = New TextBox
        Me.TextBox69 = New TextBox
        Me.TextBox18 = New TextBox
        Me.TextBox17 = New TextBox
        Me.TextBox16 = New TextBox
        Me.TextBox15 = New TextBox
        Me.TextBox14 = New TextBox
        Me.TextBox13 = New TextBox
        Me.TextBox12 = New TextBox
        Me.TextBox11 = New TextBox
        Me.TextBox54 = New TextBox
        Me.Label16 = New Label
        Me.TextBox53 = New TextBox
        Me.TextBox70 = New TextBox
        Me.TextBox52 = New TextBox
        Me.Label10 = New Label
        Me.TextBox51 = New TextBox
        Me.Label13 = New Label
        Me.TextBox50 = New TextBox
        Me.TextBox72 = New TextBox
        Me.TextBox49 = New TextBox
        Me.Label14 = New Label
        Me.TextBox48 = New TextBox
        Me.TextBox73 = New TextBox
        Me.ComboBox1 = New ComboBox
        Me.TextBox47 = New TextBox
        Me.TextBox64 = New TextBox
        Me.TextBox1 = New TextBox
        Me.TextBox37 = New TextBox
        Me.TextBox10 = New TextBox
        Me.TextBox19 = New TextBox
        Me.TextBox28 = New TextBox
        Me.ProgressBar1 = New ProgressBar
        Me.Label1 = New Label
        Me.TextBox9 = New TextBox
        Me.ComboBox2 = New ComboBox
        Me.TextBox8 = New TextBox
        Me.ComboBox3 = New ComboBox
        Me.TextBox7 = New TextBox
        Me.ComboBox4 = New ComboBox
        Me.TextBox6 = New TextBox
        Me.ComboBox5 = New ComboBox
        Me.TextBox5 = New TextBox
        Me.ComboBox6 = New ComboBox
        Me.TextBox4 = New TextBox
        Me.ComboBox7 = New ComboBox
        Me.TextBox3 = New TextBox
        Me.ComboBox8 = New ComboBox
        Me.TextBox2 = New TextBox
        Me.ComboBox9 = New ComboBox
        Me.TextBox71 = New TextBox
        Me.CheckBox3 = New CheckBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(5, 10)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = StringTable.GetString157()
        Me.Label15.Size = New System.Drawing.Size(111, 12)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = StringTable.GetString1891()
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(117, 7)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox46.Name = StringTable.GetString1279()
        Me.TextBox46.Size = New System.Drawing.Size(52, 18)
        Me.TextBox46.TabIndex = 76
        Me.TextBox46.TabStop = False
        Me.TextBox46.Text = StringTable.GetString134()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 11
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 2.890196!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 17.60119!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 4.873137!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 4.872282!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 7.924254!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 8.888169!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 10.40499!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 12.07373!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 9.98062!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 9.883721!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 10.541!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox1, 6, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 10, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox65, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox56, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 9, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar9, 10, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 8, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar8, 10, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox57, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar7, 10, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox66, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar6, 10, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox58, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar5, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar4, 10, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox59, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar3, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar2, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox60, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox45, 6, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox36, 9, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox35, 9, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox34, 9, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox33, 9, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox32, 9, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox31, 9, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox30, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox29, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox44, 6, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox43, 6, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox42, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox41, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox40, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox39, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox38, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox67, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox27, 8, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox26, 8, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox25, 8, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox24, 8, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox23, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox22, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox21, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox20, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox61, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox62, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox68, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox63, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox55, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox69, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox18, 7, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox17, 7, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox16, 7, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox15, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox14, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox13, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox12, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox11, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox54, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox53, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox70, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox52, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox51, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox50, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox72, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox49, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox48, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox73, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox47, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox64, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox37, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox10, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox19, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox28, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar1, 10, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox9, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox8, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox7, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox6, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox5, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox6, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox4, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox7, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox3, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox8, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox2, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBox9, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox71, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox3, 7, 11)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 7)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = StringTable.GetString59()
        Me.TableLayoutPanel1.RowCount = 12
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1032, 296)
        Me.TableLayoutPanel1.TabIndex = 120
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.TextBox46)
        Me.Panel1.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(33, 259)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = StringTable.GetString828()
        Me.Panel1.Size = New System.Drawing.Size(173, 33)
        Me.Panel1.TabIndex = 120
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(486, 259)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = StringTable.GetString142()
        Me.CheckBox1.Size = New System.Drawing.Size(99, 16)
        Me.CheckBox1.TabIndex = 61
        Me.CheckBox1.Text = StringTable.GetString1892()
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 0)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = StringTable.GetString163()
        Me.Label17.Size = New System.Drawing.Size(21, 24)
        Me.Label17.TabIndex = 76
        Me.Label17.Text = StringTable.GetString1893()
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(922, 259)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = StringTable.GetString309()
        Me.Button3.Size = New System.Drawing.Size(106, 25)
        Me.Button3.TabIndex = 63
        Me.Button3.Text = StringTable.GetString1894()
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox65
        '
        Me.TextBox65.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox65.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(214, 220)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox65.Name = StringTable.GetString1895()
        Me.TextBox65.Size = New System.Drawing.Size(42, 18)
        Me.TextBox65.TabIndex = 118
        '
        'TextBox56
        '
        Me.TextBox56.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox56.BackColor = SystemColors.Control
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox56.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(314, 220)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox56.Name = StringTable.GetString1896()
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(73, 11)
        Me.TextBox56.TabIndex = 108
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(820, 259)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = StringTable.GetString19()
        Me.Button2.Size = New System.Drawing.Size(94, 25)
        Me.Button2.TabIndex = 60
        Me.Button2.Text = StringTable.GetString84()
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ProgressBar9.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar9.Location = New System.Drawing.Point(922, 220)
        Me.ProgressBar9.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar9.Name = StringTable.GetString1897()
        Me.ProgressBar9.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar9.TabIndex = 85
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(717, 259)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = StringTable.GetString6()
        Me.Button1.Size = New System.Drawing.Size(95, 25)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = StringTable.GetString1782()
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(33, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = StringTable.GetString138()
        Me.Label11.Size = New System.Drawing.Size(173, 24)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = StringTable.GetString1898()
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 216)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = StringTable.GetString132()
        Me.Label7.Size = New System.Drawing.Size(21, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = StringTable.GetString207()
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ProgressBar8.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar8.Location = New System.Drawing.Point(922, 196)
        Me.ProgressBar8.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar8.Name = StringTable.GetString1899()
        Me.ProgressBar8.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar8.TabIndex = 84
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 192)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = StringTable.GetString135()
        Me.Label8.Size = New System.Drawing.Size(21, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = StringTable.GetString206()
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox57
        '
        Me.TextBox57.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox57.BackColor = SystemColors.Control
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox57.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(314, 196)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox57.Name = StringTable.GetString1900()
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(73, 11)
        Me.TextBox57.TabIndex = 107
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 168)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = StringTable.GetString96()
        Me.Label9.Size = New System.Drawing.Size(21, 24)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = StringTable.GetString205()
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ProgressBar7.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar7.Location = New System.Drawing.Point(922, 172)
        Me.ProgressBar7.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar7.Name = StringTable.GetString1901()
        Me.ProgressBar7.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar7.TabIndex = 83
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 144)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = StringTable.GetString14()
        Me.Label4.Size = New System.Drawing.Size(21, 24)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = StringTable.GetString204()
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox66
        '
        Me.TextBox66.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox66.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(214, 196)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox66.Name = StringTable.GetString1902()
        Me.TextBox66.Size = New System.Drawing.Size(42, 18)
        Me.TextBox66.TabIndex = 117
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 120)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = StringTable.GetString124()
        Me.Label5.Size = New System.Drawing.Size(21, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = StringTable.GetString203()
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ProgressBar6.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar6.Location = New System.Drawing.Point(922, 148)
        Me.ProgressBar6.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar6.Name = StringTable.GetString1903()
        Me.ProgressBar6.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar6.TabIndex = 82
        '
        'Label6
        '
        Me.Label6.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 96)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = StringTable.GetString102()
        Me.Label6.Size = New System.Drawing.Size(21, 24)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = StringTable.GetString202()
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox58
        '
        Me.TextBox58.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox58.BackColor = SystemColors.Control
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox58.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(314, 172)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox58.Name = StringTable.GetString1904()
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(73, 11)
        Me.TextBox58.TabIndex = 106
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 72)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = StringTable.GetString10()
        Me.Label3.Size = New System.Drawing.Size(21, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = StringTable.GetString87()
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ProgressBar5.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar5.Location = New System.Drawing.Point(922, 124)
        Me.ProgressBar5.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar5.Name = StringTable.GetString1905()
        Me.ProgressBar5.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar5.TabIndex = 81
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 48)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = StringTable.GetString4()
        Me.Label2.Size = New System.Drawing.Size(21, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = StringTable.GetString201()
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(214, 0)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = StringTable.GetString217()
        Me.Label20.Size = New System.Drawing.Size(42, 24)
        Me.Label20.TabIndex = 109
        Me.Label20.Text = StringTable.GetString1906()
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ProgressBar4.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar4.Location = New System.Drawing.Point(922, 100)
        Me.ProgressBar4.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar4.Name = StringTable.GetString1907()
        Me.ProgressBar4.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar4.TabIndex = 80
        '
        'TextBox59
        '
        Me.TextBox59.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox59.BackColor = SystemColors.Control
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox59.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(314, 148)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox59.Name = StringTable.GetString1908()
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(73, 11)
        Me.TextBox59.TabIndex = 105
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ProgressBar3.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar3.Location = New System.Drawing.Point(922, 76)
        Me.ProgressBar3.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar3.Name = StringTable.GetString1909()
        Me.ProgressBar3.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar3.TabIndex = 79
        '
        'Label18
        '
        Me.Label18.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(264, 0)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = StringTable.GetString168()
        Me.Label18.Size = New System.Drawing.Size(42, 24)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = StringTable.GetString1910()
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar2.Location = New System.Drawing.Point(922, 52)
        Me.ProgressBar2.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar2.Name = StringTable.GetString1911()
        Me.ProgressBar2.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar2.TabIndex = 78
        '
        'TextBox60
        '
        Me.TextBox60.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox60.BackColor = SystemColors.Control
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox60.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(314, 124)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox60.Name = StringTable.GetString1912()
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(73, 11)
        Me.TextBox60.TabIndex = 104
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox45.BackColor = SystemColors.Control
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(486, 220)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox45.Name = StringTable.GetString1282()
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(99, 11)
        Me.TextBox45.TabIndex = 67
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox36.BackColor = SystemColors.Control
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(820, 220)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox36.Name = StringTable.GetString1259()
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(94, 11)
        Me.TextBox36.TabIndex = 51
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox35.BackColor = SystemColors.Control
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(820, 196)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox35.Name = StringTable.GetString1258()
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(94, 11)
        Me.TextBox35.TabIndex = 52
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox34.BackColor = SystemColors.Control
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(820, 172)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox34.Name = StringTable.GetString1257()
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(94, 11)
        Me.TextBox34.TabIndex = 53
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox33.BackColor = SystemColors.Control
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox33.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(820, 148)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox33.Name = StringTable.GetString1256()
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(94, 11)
        Me.TextBox33.TabIndex = 54
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox32.BackColor = SystemColors.Control
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(820, 124)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox32.Name = StringTable.GetString287()
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(94, 11)
        Me.TextBox32.TabIndex = 55
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox31.BackColor = SystemColors.Control
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(820, 100)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox31.Name = StringTable.GetString316()
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(94, 11)
        Me.TextBox31.TabIndex = 56
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox30.BackColor = SystemColors.Control
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(820, 76)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox30.Name = StringTable.GetString318()
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(94, 11)
        Me.TextBox30.TabIndex = 57
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox29.BackColor = SystemColors.Control
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(820, 52)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox29.Name = StringTable.GetString1255()
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(94, 11)
        Me.TextBox29.TabIndex = 58
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox44.BackColor = SystemColors.Control
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(486, 196)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox44.Name = StringTable.GetString1301()
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(99, 11)
        Me.TextBox44.TabIndex = 68
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox43.BackColor = SystemColors.Control
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(486, 172)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox43.Name = StringTable.GetString1298()
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(99, 11)
        Me.TextBox43.TabIndex = 69
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox42.BackColor = SystemColors.Control
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(486, 148)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox42.Name = StringTable.GetString1300()
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(99, 11)
        Me.TextBox42.TabIndex = 70
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox41.BackColor = SystemColors.Control
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(486, 124)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox41.Name = StringTable.GetString1264()
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(99, 11)
        Me.TextBox41.TabIndex = 71
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox40.BackColor = SystemColors.Control
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(486, 100)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox40.Name = StringTable.GetString1263()
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(99, 11)
        Me.TextBox40.TabIndex = 72
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox39.BackColor = SystemColors.Control
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox39.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(486, 76)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox39.Name = StringTable.GetString1262()
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(99, 11)
        Me.TextBox39.TabIndex = 73
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox38.BackColor = SystemColors.Control
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox38.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(486, 52)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox38.Name = StringTable.GetString1261()
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(99, 11)
        Me.TextBox38.TabIndex = 74
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox67.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(214, 172)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox67.Name = StringTable.GetString1913()
        Me.TextBox67.Size = New System.Drawing.Size(42, 18)
        Me.TextBox67.TabIndex = 116
        '
        'TextBox27
        '
        Me.TextBox27.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox27.BackColor = SystemColors.Control
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(717, 220)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox27.Name = StringTable.GetString295()
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(95, 11)
        Me.TextBox27.TabIndex = 42
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox26.BackColor = SystemColors.Control
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(717, 196)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox26.Name = StringTable.GetString294()
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(95, 11)
        Me.TextBox26.TabIndex = 43
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox25.BackColor = SystemColors.Control
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(717, 172)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox25.Name = StringTable.GetString293()
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(95, 11)
        Me.TextBox25.TabIndex = 44
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox24.BackColor = SystemColors.Control
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(717, 148)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox24.Name = StringTable.GetString292()
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(95, 11)
        Me.TextBox24.TabIndex = 45
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox23.BackColor = SystemColors.Control
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(717, 124)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox23.Name = StringTable.GetString291()
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(95, 11)
        Me.TextBox23.TabIndex = 46
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox22.BackColor = SystemColors.Control
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(717, 100)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox22.Name = StringTable.GetString322()
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(95, 11)
        Me.TextBox22.TabIndex = 47
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox21.BackColor = SystemColors.Control
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(717, 76)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox21.Name = StringTable.GetString321()
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(95, 11)
        Me.TextBox21.TabIndex = 48
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox20.BackColor = SystemColors.Control
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(717, 52)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox20.Name = StringTable.GetString332()
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(95, 11)
        Me.TextBox20.TabIndex = 49
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox61.BackColor = SystemColors.Control
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox61.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(314, 100)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox61.Name = StringTable.GetString1914()
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(73, 11)
        Me.TextBox61.TabIndex = 103
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(314, 0)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = StringTable.GetString177()
        Me.Label19.Size = New System.Drawing.Size(73, 24)
        Me.Label19.TabIndex = 99
        Me.Label19.Text = StringTable.GetString1915()
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox62
        '
        Me.TextBox62.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox62.BackColor = SystemColors.Control
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox62.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(314, 76)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox62.Name = StringTable.GetString1916()
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(73, 11)
        Me.TextBox62.TabIndex = 102
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox68.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(214, 148)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox68.Name = StringTable.GetString1917()
        Me.TextBox68.Size = New System.Drawing.Size(42, 18)
        Me.TextBox68.TabIndex = 115
        '
        'TextBox63
        '
        Me.TextBox63.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox63.BackColor = SystemColors.Control
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(314, 52)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox63.Name = StringTable.GetString1918()
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(73, 11)
        Me.TextBox63.TabIndex = 101
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(395, 0)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = StringTable.GetString180()
        Me.Label12.Size = New System.Drawing.Size(83, 24)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = StringTable.GetString1919()
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox55
        '
        Me.TextBox55.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox55.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(264, 220)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox55.Name = StringTable.GetString1920()
        Me.TextBox55.Size = New System.Drawing.Size(42, 18)
        Me.TextBox55.TabIndex = 97
        '
        'TextBox69
        '
        Me.TextBox69.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox69.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(214, 124)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox69.Name = StringTable.GetString1921()
        Me.TextBox69.Size = New System.Drawing.Size(42, 18)
        Me.TextBox69.TabIndex = 114
        '
        'TextBox18
        '
        Me.TextBox18.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox18.BackColor = SystemColors.Control
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(593, 220)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox18.Name = StringTable.GetString330()
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(116, 11)
        Me.TextBox18.TabIndex = 33
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox17.BackColor = SystemColors.Control
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(593, 196)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox17.Name = StringTable.GetString329()
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(116, 11)
        Me.TextBox17.TabIndex = 34
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox16.BackColor = SystemColors.Control
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(593, 172)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox16.Name = StringTable.GetString328()
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(116, 11)
        Me.TextBox16.TabIndex = 35
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox15.BackColor = SystemColors.Control
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(593, 148)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox15.Name = StringTable.GetString327()
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(116, 11)
        Me.TextBox15.TabIndex = 36
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox14.BackColor = SystemColors.Control
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(593, 124)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox14.Name = StringTable.GetString167()
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(116, 11)
        Me.TextBox14.TabIndex = 37
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox13.BackColor = SystemColors.Control
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(593, 100)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox13.Name = StringTable.GetString156()
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(116, 11)
        Me.TextBox13.TabIndex = 38
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox12.BackColor = SystemColors.Control
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(593, 76)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox12.Name = StringTable.GetString165()
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(116, 11)
        Me.TextBox12.TabIndex = 39
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox11.BackColor = SystemColors.Control
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(593, 52)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox11.Name = StringTable.GetString176()
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(116, 11)
        Me.TextBox11.TabIndex = 40
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox54.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(264, 196)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox54.Name = StringTable.GetString1922()
        Me.TextBox54.Size = New System.Drawing.Size(42, 18)
        Me.TextBox54.TabIndex = 96
        '
        'Label16
        '
        Me.Label16.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(486, 0)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = StringTable.GetString159()
        Me.Label16.Size = New System.Drawing.Size(99, 24)
        Me.Label16.TabIndex = 66
        Me.Label16.Text = StringTable.GetString1923()
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox53
        '
        Me.TextBox53.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox53.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(264, 172)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox53.Name = StringTable.GetString1924()
        Me.TextBox53.Size = New System.Drawing.Size(42, 18)
        Me.TextBox53.TabIndex = 95
        '
        'TextBox70
        '
        Me.TextBox70.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox70.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(214, 100)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox70.Name = StringTable.GetString1925()
        Me.TextBox70.Size = New System.Drawing.Size(42, 18)
        Me.TextBox70.TabIndex = 113
        '
        'TextBox52
        '
        Me.TextBox52.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox52.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(264, 148)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox52.Name = StringTable.GetString1926()
        Me.TextBox52.Size = New System.Drawing.Size(42, 18)
        Me.TextBox52.TabIndex = 94
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(593, 0)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = StringTable.GetString140()
        Me.Label10.Size = New System.Drawing.Size(116, 24)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = StringTable.GetString1927()
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox51
        '
        Me.TextBox51.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox51.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(264, 124)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox51.Name = StringTable.GetString1928()
        Me.TextBox51.Size = New System.Drawing.Size(42, 18)
        Me.TextBox51.TabIndex = 93
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(717, 0)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = StringTable.GetString152()
        Me.Label13.Size = New System.Drawing.Size(95, 24)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = StringTable.GetString1929()
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox50
        '
        Me.TextBox50.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox50.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(264, 100)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox50.Name = StringTable.GetString1223()
        Me.TextBox50.Size = New System.Drawing.Size(42, 18)
        Me.TextBox50.TabIndex = 92
        '
        'TextBox72
        '
        Me.TextBox72.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox72.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(214, 52)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox72.Name = StringTable.GetString1930()
        Me.TextBox72.Size = New System.Drawing.Size(42, 18)
        Me.TextBox72.TabIndex = 111
        '
        'TextBox49
        '
        Me.TextBox49.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox49.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(264, 76)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox49.Name = StringTable.GetString1290()
        Me.TextBox49.Size = New System.Drawing.Size(42, 18)
        Me.TextBox49.TabIndex = 91
        '
        'Label14
        '
        Me.Label14.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(820, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = StringTable.GetString198()
        Me.Label14.Size = New System.Drawing.Size(94, 24)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = StringTable.GetString1931()
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox48
        '
        Me.TextBox48.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox48.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(264, 52)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox48.Name = StringTable.GetString1286()
        Me.TextBox48.Size = New System.Drawing.Size(42, 18)
        Me.TextBox48.TabIndex = 90
        '
        'TextBox73
        '
        Me.TextBox73.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox73.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(214, 28)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox73.Name = StringTable.GetString1932()
        Me.TextBox73.Size = New System.Drawing.Size(42, 18)
        Me.TextBox73.TabIndex = 110
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(33, 28)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1.Name = StringTable.GetString123()
        Me.ComboBox1.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox1.TabIndex = 9
        '
        'TextBox47
        '
        Me.TextBox47.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox47.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(264, 28)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox47.Name = StringTable.GetString1274()
        Me.TextBox47.Size = New System.Drawing.Size(42, 18)
        Me.TextBox47.TabIndex = 89
        '
        'TextBox64
        '
        Me.TextBox64.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox64.BackColor = SystemColors.Control
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox64.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(314, 28)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox64.Name = StringTable.GetString1933()
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(73, 11)
        Me.TextBox64.TabIndex = 100
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox1.BackColor = SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(395, 28)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = StringTable.GetString8()
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(83, 11)
        Me.TextBox1.TabIndex = 24
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox37.BackColor = SystemColors.Control
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(486, 28)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox37.Name = StringTable.GetString1260()
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(99, 11)
        Me.TextBox37.TabIndex = 75
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox10.BackColor = SystemColors.Control
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(593, 28)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox10.Name = StringTable.GetString174()
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(116, 11)
        Me.TextBox10.TabIndex = 41
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox19.BackColor = SystemColors.Control
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(717, 28)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox19.Name = StringTable.GetString331()
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(95, 11)
        Me.TextBox19.TabIndex = 50
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox28.BackColor = SystemColors.Control
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(820, 28)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox28.Name = StringTable.GetString297()
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(94, 11)
        Me.TextBox28.TabIndex = 59
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar1.Location = New System.Drawing.Point(922, 28)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar1.Name = StringTable.GetString53()
        Me.ProgressBar1.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar1.TabIndex = 77
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = StringTable.GetString2()
        Me.Label1.Size = New System.Drawing.Size(21, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = StringTable.GetString200()
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox9.BackColor = SystemColors.Control
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(395, 220)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9.Name = StringTable.GetString197()
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(83, 11)
        Me.TextBox9.TabIndex = 32
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox2
        '
        Me.ComboBox2.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(33, 52)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox2.Name = StringTable.GetString106()
        Me.ComboBox2.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox2.TabIndex = 16
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox8.BackColor = SystemColors.Control
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(395, 196)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8.Name = StringTable.GetString162()
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(83, 11)
        Me.TextBox8.TabIndex = 31
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox3
        '
        Me.ComboBox3.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(33, 76)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox3.Name = StringTable.GetString1265()
        Me.ComboBox3.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox3.TabIndex = 17
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox7.BackColor = SystemColors.Control
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(395, 172)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox7.Name = StringTable.GetString172()
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(83, 11)
        Me.TextBox7.TabIndex = 30
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox4
        '
        Me.ComboBox4.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ComboBox4.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(33, 100)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox4.Name = StringTable.GetString1266()
        Me.ComboBox4.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox4.TabIndex = 18
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox6.BackColor = SystemColors.Control
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(395, 148)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox6.Name = StringTable.GetString191()
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(83, 11)
        Me.TextBox6.TabIndex = 29
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox5
        '
        Me.ComboBox5.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ComboBox5.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(33, 124)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox5.Name = StringTable.GetString1267()
        Me.ComboBox5.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox5.TabIndex = 19
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox5.BackColor = SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(395, 124)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.Name = StringTable.GetString17()
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(83, 11)
        Me.TextBox5.TabIndex = 28
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox6
        '
        Me.ComboBox6.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ComboBox6.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(33, 148)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox6.Name = StringTable.GetString1268()
        Me.ComboBox6.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox6.TabIndex = 20
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox4.BackColor = SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(395, 100)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Name = StringTable.GetString137()
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(83, 11)
        Me.TextBox4.TabIndex = 27
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox7
        '
        Me.ComboBox7.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ComboBox7.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(33, 172)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox7.Name = StringTable.GetString1269()
        Me.ComboBox7.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox7.TabIndex = 21
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox3.BackColor = SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(395, 76)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = StringTable.GetString12()
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(83, 11)
        Me.TextBox3.TabIndex = 26
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox8
        '
        Me.ComboBox8.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ComboBox8.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox8.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(33, 196)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox8.Name = StringTable.GetString1270()
        Me.ComboBox8.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox8.TabIndex = 22
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox2.BackColor = SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(395, 52)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = StringTable.GetString9()
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(83, 11)
        Me.TextBox2.TabIndex = 25
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox9
        '
        Me.ComboBox9.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.ComboBox9.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(33, 220)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox9.Name = StringTable.GetString1271()
        Me.ComboBox9.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox9.TabIndex = 23
        '
        'TextBox71
        '
        Me.TextBox71.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                    Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.TextBox71.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(214, 76)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox71.Name = StringTable.GetString1934()
        Me.TextBox71.Size = New System.Drawing.Size(42, 18)
        Me.TextBox71.TabIndex = 112
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
                    Or AnchorStyles.Right), AnchorStyles)
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font(StringTable.GetString98(), 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(593, 259)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox3.Name = StringTable.GetString1935()
        Me.CheckBox3.Size = New System.Drawing.Size(116, 16)
        Me.CheckBox3.TabIndex = 98
        Me.CheckBox3.Text = StringTable.GetString1936()
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'StressAnalysis
        '
        Me.AcceptButton = Me.Button3
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(1040, 314)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject(StringTable.GetString145()), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = StringTable.GetString1937()
        Me.Text = StringTable.GetString1938()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
