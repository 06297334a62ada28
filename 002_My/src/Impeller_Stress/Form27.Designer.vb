Namespace Impeller_Stress
Partial Class Form27
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form27))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox302 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox322 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox342 = New System.Windows.Forms.TextBox()
        Me.TextBox02 = New System.Windows.Forms.TextBox()
        Me.TextBox03 = New System.Windows.Forms.TextBox()
        Me.Button04 = New System.Windows.Forms.Button()
        Me.CheckBox05 = New System.Windows.Forms.CheckBox()
        Me.Button06 = New System.Windows.Forms.Button()
        Me.TextBox07 = New System.Windows.Forms.TextBox()
        Me.Label08 = New System.Windows.Forms.Label()
        Me.TextBox09 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ProgressBar20 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar21 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar22 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar23 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar24 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar25 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar26 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar27 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar28 = New System.Windows.Forms.ProgressBar()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox312 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox332 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel60 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel60.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = TextResources.StringTable.GetText20()
        Me.Label1.Size = New System.Drawing.Size(21, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = TextResources.StringTable.GetText61()
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 48)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = TextResources.StringTable.GetText22()
        Me.Label2.Size = New System.Drawing.Size(21, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = TextResources.StringTable.GetText62()
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 72)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = TextResources.StringTable.GetText28()
        Me.Label3.Size = New System.Drawing.Size(21, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = TextResources.StringTable.GetText63()
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 144)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = TextResources.StringTable.GetText32()
        Me.Label4.Size = New System.Drawing.Size(21, 24)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = TextResources.StringTable.GetText64()
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 120)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = TextResources.StringTable.GetText65()
        Me.Label5.Size = New System.Drawing.Size(21, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = TextResources.StringTable.GetText66()
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 96)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = TextResources.StringTable.GetText67()
        Me.Label6.Size = New System.Drawing.Size(21, 24)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = TextResources.StringTable.GetText68()
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 216)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = TextResources.StringTable.GetText69()
        Me.Label7.Size = New System.Drawing.Size(21, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = TextResources.StringTable.GetText70()
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 192)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = TextResources.StringTable.GetText71()
        Me.Label8.Size = New System.Drawing.Size(21, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = TextResources.StringTable.GetText72()
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 168)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = TextResources.StringTable.GetText73()
        Me.Label9.Size = New System.Drawing.Size(21, 24)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = TextResources.StringTable.GetText74()
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(33, 28)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox1.Name = TextResources.StringTable.GetText75()
        Me.ComboBox1.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox1.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(593, 0)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = TextResources.StringTable.GetText76()
        Me.Label10.Size = New System.Drawing.Size(116, 24)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = TextResources.StringTable.GetText77()
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(33, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = TextResources.StringTable.GetText78()
        Me.Label11.Size = New System.Drawing.Size(173, 24)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = TextResources.StringTable.GetText79()
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(395, 0)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = TextResources.StringTable.GetText80()
        Me.Label12.Size = New System.Drawing.Size(83, 24)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = TextResources.StringTable.GetText81()
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(717, 0)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = TextResources.StringTable.GetText82()
        Me.Label13.Size = New System.Drawing.Size(109, 24)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = TextResources.StringTable.GetText83()
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(834, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = TextResources.StringTable.GetText84()
        Me.Label14.Size = New System.Drawing.Size(80, 24)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = TextResources.StringTable.GetText85()
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(717, 259)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = TextResources.StringTable.GetText24()
        Me.Button1.Size = New System.Drawing.Size(109, 25)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = TextResources.StringTable.GetText86()
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(33, 52)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox2.Name = TextResources.StringTable.GetText87()
        Me.ComboBox2.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox2.TabIndex = 16
        '
        'ComboBox3
        '
        Me.ComboBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(33, 76)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox3.Name = TextResources.StringTable.GetText88()
        Me.ComboBox3.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox3.TabIndex = 17
        '
        'ComboBox4
        '
        Me.ComboBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(33, 100)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox4.Name = TextResources.StringTable.GetText89()
        Me.ComboBox4.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox4.TabIndex = 18
        '
        'ComboBox5
        '
        Me.ComboBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(33, 124)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox5.Name = TextResources.StringTable.GetText90()
        Me.ComboBox5.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox5.TabIndex = 19
        '
        'ComboBox6
        '
        Me.ComboBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(33, 148)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox6.Name = TextResources.StringTable.GetText91()
        Me.ComboBox6.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox6.TabIndex = 20
        '
        'ComboBox7
        '
        Me.ComboBox7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(33, 172)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox7.Name = TextResources.StringTable.GetText92()
        Me.ComboBox7.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox7.TabIndex = 21
        '
        'ComboBox8
        '
        Me.ComboBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(33, 196)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox8.Name = TextResources.StringTable.GetText93()
        Me.ComboBox8.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox8.TabIndex = 22
        '
        'ComboBox9
        '
        Me.ComboBox9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(33, 220)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox9.Name = TextResources.StringTable.GetText94()
        Me.ComboBox9.Size = New System.Drawing.Size(173, 20)
        Me.ComboBox9.TabIndex = 23
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(395, 28)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox1.Name = TextResources.StringTable.GetText26()
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(83, 11)
        Me.TextBox1.TabIndex = 24
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(395, 52)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox2.Name = TextResources.StringTable.GetText27()
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(83, 11)
        Me.TextBox2.TabIndex = 25
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(395, 76)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox3.Name = TextResources.StringTable.GetText30()
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(83, 11)
        Me.TextBox3.TabIndex = 26
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(395, 100)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox4.Name = TextResources.StringTable.GetText95()
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(83, 11)
        Me.TextBox4.TabIndex = 27
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(395, 124)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox5.Name = TextResources.StringTable.GetText34()
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(83, 11)
        Me.TextBox5.TabIndex = 28
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(395, 148)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox6.Name = TextResources.StringTable.GetText96()
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(83, 11)
        Me.TextBox6.TabIndex = 29
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(395, 172)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox7.Name = TextResources.StringTable.GetText97()
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(83, 11)
        Me.TextBox7.TabIndex = 30
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(395, 196)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox8.Name = TextResources.StringTable.GetText98()
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(83, 11)
        Me.TextBox8.TabIndex = 31
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(395, 220)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox9.Name = TextResources.StringTable.GetText99()
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(83, 11)
        Me.TextBox9.TabIndex = 32
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(593, 28)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox10.Name = TextResources.StringTable.GetText100()
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(116, 11)
        Me.TextBox10.TabIndex = 41
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox112.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(593, 52)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox112.Name = TextResources.StringTable.GetText101()
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(116, 11)
        Me.TextBox112.TabIndex = 40
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(593, 76)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox12.Name = TextResources.StringTable.GetText102()
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(116, 11)
        Me.TextBox12.TabIndex = 39
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox132
        '
        Me.TextBox132.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox132.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox132.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.Location = New System.Drawing.Point(593, 100)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox132.Name = TextResources.StringTable.GetText103()
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(116, 11)
        Me.TextBox132.TabIndex = 38
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(593, 124)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox14.Name = TextResources.StringTable.GetText104()
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(116, 11)
        Me.TextBox14.TabIndex = 37
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox152
        '
        Me.TextBox152.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox152.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox152.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(593, 148)
        Me.TextBox152.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox152.Name = TextResources.StringTable.GetText105()
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Size = New System.Drawing.Size(116, 11)
        Me.TextBox152.TabIndex = 36
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(593, 172)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox16.Name = TextResources.StringTable.GetText106()
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(116, 11)
        Me.TextBox16.TabIndex = 35
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172
        '
        Me.TextBox172.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox172.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox172.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox172.Location = New System.Drawing.Point(593, 196)
        Me.TextBox172.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox172.Name = TextResources.StringTable.GetText107()
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(116, 11)
        Me.TextBox172.TabIndex = 34
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(593, 220)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox18.Name = TextResources.StringTable.GetText108()
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(116, 11)
        Me.TextBox18.TabIndex = 33
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(717, 28)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox19.Name = TextResources.StringTable.GetText109()
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(109, 11)
        Me.TextBox19.TabIndex = 50
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(717, 52)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox20.Name = TextResources.StringTable.GetText110()
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(109, 11)
        Me.TextBox20.TabIndex = 49
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(717, 76)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox21.Name = TextResources.StringTable.GetText111()
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(109, 11)
        Me.TextBox21.TabIndex = 48
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(717, 100)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox22.Name = TextResources.StringTable.GetText112()
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(109, 11)
        Me.TextBox22.TabIndex = 47
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox23.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(717, 124)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox23.Name = TextResources.StringTable.GetText113()
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(109, 11)
        Me.TextBox23.TabIndex = 46
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox24.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(717, 148)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox24.Name = TextResources.StringTable.GetText114()
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(109, 11)
        Me.TextBox24.TabIndex = 45
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox25.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(717, 172)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox25.Name = TextResources.StringTable.GetText115()
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(109, 11)
        Me.TextBox25.TabIndex = 44
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox26.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox26.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(717, 196)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox26.Name = TextResources.StringTable.GetText116()
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(109, 11)
        Me.TextBox26.TabIndex = 43
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox27.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(717, 220)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox27.Name = TextResources.StringTable.GetText117()
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(109, 11)
        Me.TextBox27.TabIndex = 42
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox28.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(834, 28)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox28.Name = TextResources.StringTable.GetText118()
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(80, 11)
        Me.TextBox28.TabIndex = 59
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox29.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(834, 52)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox29.Name = TextResources.StringTable.GetText119()
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(80, 11)
        Me.TextBox29.TabIndex = 58
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox30.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(834, 76)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox30.Name = TextResources.StringTable.GetText120()
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(80, 11)
        Me.TextBox30.TabIndex = 57
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox312
        '
        Me.TextBox312.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox312.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox312.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox312.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox312.Location = New System.Drawing.Point(834, 100)
        Me.TextBox312.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox312.Name = TextResources.StringTable.GetText121()
        Me.TextBox312.ReadOnly = True
        Me.TextBox312.Size = New System.Drawing.Size(80, 11)
        Me.TextBox312.TabIndex = 56
        Me.TextBox312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox32.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(834, 124)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox32.Name = TextResources.StringTable.GetText122()
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(80, 11)
        Me.TextBox32.TabIndex = 55
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox332
        '
        Me.TextBox332.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox332.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox332.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox332.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox332.Location = New System.Drawing.Point(834, 148)
        Me.TextBox332.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox332.Name = TextResources.StringTable.GetText123()
        Me.TextBox332.ReadOnly = True
        Me.TextBox332.Size = New System.Drawing.Size(80, 11)
        Me.TextBox332.TabIndex = 54
        Me.TextBox332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox34.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(834, 172)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox34.Name = TextResources.StringTable.GetText124()
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(80, 11)
        Me.TextBox34.TabIndex = 53
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox02
        '
        Me.TextBox02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox02.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox02.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox02.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox02.Location = New System.Drawing.Point(834, 196)
        Me.TextBox02.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox02.Name = TextResources.StringTable.GetText125()
        Me.TextBox02.ReadOnly = True
        Me.TextBox02.Size = New System.Drawing.Size(80, 11)
        Me.TextBox02.TabIndex = 52
        Me.TextBox02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox03
        '
        Me.TextBox03.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox03.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox03.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox03.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox03.Location = New System.Drawing.Point(834, 220)
        Me.TextBox03.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox03.Name = TextResources.StringTable.GetText126()
        Me.TextBox03.ReadOnly = True
        Me.TextBox03.Size = New System.Drawing.Size(80, 11)
        Me.TextBox03.TabIndex = 51
        Me.TextBox03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button04
        '
        Me.Button04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button04.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button04.Location = New System.Drawing.Point(834, 259)
        Me.Button04.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button04.Name = TextResources.StringTable.GetText36()
        Me.Button04.Size = New System.Drawing.Size(80, 25)
        Me.Button04.TabIndex = 60
        Me.Button04.Text = TextResources.StringTable.GetText127()
        Me.Button04.UseVisualStyleBackColor = True
        '
        'CheckBox05
        '
        Me.CheckBox05.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox05.AutoSize = True
        Me.CheckBox05.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox05.Location = New System.Drawing.Point(486, 259)
        Me.CheckBox05.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox05.Name = TextResources.StringTable.GetText128()
        Me.CheckBox05.Size = New System.Drawing.Size(99, 16)
        Me.CheckBox05.TabIndex = 61
        Me.CheckBox05.Text = TextResources.StringTable.GetText129()
        Me.CheckBox05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox05.UseVisualStyleBackColor = True
        '
        'Button06
        '
        Me.Button06.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button06.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button06.Location = New System.Drawing.Point(922, 259)
        Me.Button06.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button06.Name = TextResources.StringTable.GetText130()
        Me.Button06.Size = New System.Drawing.Size(106, 25)
        Me.Button06.TabIndex = 63
        Me.Button06.Text = TextResources.StringTable.GetText131()
        Me.Button06.UseVisualStyleBackColor = True
        '
        'TextBox07
        '
        Me.TextBox07.BackColor = System.Drawing.Color.White
        Me.TextBox07.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox07.Location = New System.Drawing.Point(117, 7)
        Me.TextBox07.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox07.Name = TextResources.StringTable.GetText132()
        Me.TextBox07.Size = New System.Drawing.Size(52, 18)
        Me.TextBox07.TabIndex = 76
        Me.TextBox07.TabStop = False
        Me.TextBox07.Text = TextResources.StringTable.GetText133()
        '
        'Label08
        '
        Me.Label08.AutoSize = True
        Me.Label08.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label08.Location = New System.Drawing.Point(5, 10)
        Me.Label08.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label08.Name = TextResources.StringTable.GetText134()
        Me.Label08.Size = New System.Drawing.Size(111, 12)
        Me.Label08.TabIndex = 66
        Me.Label08.Text = TextResources.StringTable.GetText135()
        Me.Label08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox09
        '
        Me.TextBox09.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox09.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox09.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox09.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox09.Location = New System.Drawing.Point(486, 28)
        Me.TextBox09.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox09.Name = TextResources.StringTable.GetText136()
        Me.TextBox09.ReadOnly = True
        Me.TextBox09.Size = New System.Drawing.Size(99, 11)
        Me.TextBox09.TabIndex = 75
        Me.TextBox09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox102.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(486, 52)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox102.Name = TextResources.StringTable.GetText137()
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(99, 11)
        Me.TextBox102.TabIndex = 74
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(486, 76)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox11.Name = TextResources.StringTable.GetText138()
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(99, 11)
        Me.TextBox11.TabIndex = 73
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox122
        '
        Me.TextBox122.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox122.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(486, 100)
        Me.TextBox122.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox122.Name = TextResources.StringTable.GetText139()
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(99, 11)
        Me.TextBox122.TabIndex = 72
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(486, 124)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox13.Name = TextResources.StringTable.GetText140()
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(99, 11)
        Me.TextBox13.TabIndex = 71
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox142
        '
        Me.TextBox142.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox142.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox142.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(486, 148)
        Me.TextBox142.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox142.Name = TextResources.StringTable.GetText141()
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.Size = New System.Drawing.Size(99, 11)
        Me.TextBox142.TabIndex = 70
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(486, 172)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox15.Name = TextResources.StringTable.GetText142()
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(99, 11)
        Me.TextBox15.TabIndex = 69
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox162
        '
        Me.TextBox162.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox162.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox162.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox162.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(486, 196)
        Me.TextBox162.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox162.Name = TextResources.StringTable.GetText143()
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Size = New System.Drawing.Size(99, 11)
        Me.TextBox162.TabIndex = 68
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(486, 220)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox17.Name = TextResources.StringTable.GetText144()
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(99, 11)
        Me.TextBox17.TabIndex = 67
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(486, 0)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = TextResources.StringTable.GetText145()
        Me.Label18.Size = New System.Drawing.Size(99, 24)
        Me.Label18.TabIndex = 66
        Me.Label18.Text = TextResources.StringTable.GetText146()
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 0)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = TextResources.StringTable.GetText147()
        Me.Label19.Size = New System.Drawing.Size(21, 24)
        Me.Label19.TabIndex = 76
        Me.Label19.Text = TextResources.StringTable.GetText148()
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar20
        '
        Me.ProgressBar20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar20.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar20.Location = New System.Drawing.Point(922, 28)
        Me.ProgressBar20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar20.Name = TextResources.StringTable.GetText149()
        Me.ProgressBar20.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar20.TabIndex = 77
        '
        'ProgressBar21
        '
        Me.ProgressBar21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar21.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar21.Location = New System.Drawing.Point(922, 52)
        Me.ProgressBar21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar21.Name = TextResources.StringTable.GetText150()
        Me.ProgressBar21.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar21.TabIndex = 78
        '
        'ProgressBar22
        '
        Me.ProgressBar22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar22.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar22.Location = New System.Drawing.Point(922, 76)
        Me.ProgressBar22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar22.Name = TextResources.StringTable.GetText151()
        Me.ProgressBar22.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar22.TabIndex = 79
        '
        'ProgressBar23
        '
        Me.ProgressBar23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar23.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar23.Location = New System.Drawing.Point(922, 100)
        Me.ProgressBar23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar23.Name = TextResources.StringTable.GetText152()
        Me.ProgressBar23.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar23.TabIndex = 80
        '
        'ProgressBar24
        '
        Me.ProgressBar24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar24.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar24.Location = New System.Drawing.Point(922, 124)
        Me.ProgressBar24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar24.Name = TextResources.StringTable.GetText153()
        Me.ProgressBar24.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar24.TabIndex = 81
        '
        'ProgressBar25
        '
        Me.ProgressBar25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar25.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar25.Location = New System.Drawing.Point(922, 148)
        Me.ProgressBar25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar25.Name = TextResources.StringTable.GetText154()
        Me.ProgressBar25.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar25.TabIndex = 82
        '
        'ProgressBar26
        '
        Me.ProgressBar26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar26.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar26.Location = New System.Drawing.Point(922, 172)
        Me.ProgressBar26.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar26.Name = TextResources.StringTable.GetText155()
        Me.ProgressBar26.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar26.TabIndex = 83
        '
        'ProgressBar27
        '
        Me.ProgressBar27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar27.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar27.Location = New System.Drawing.Point(922, 196)
        Me.ProgressBar27.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar27.Name = TextResources.StringTable.GetText156()
        Me.ProgressBar27.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar27.TabIndex = 84
        '
        'ProgressBar28
        '
        Me.ProgressBar28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar28.ForeColor = System.Drawing.Color.Green
        Me.ProgressBar28.Location = New System.Drawing.Point(922, 220)
        Me.ProgressBar28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar28.Name = TextResources.StringTable.GetText157()
        Me.ProgressBar28.Size = New System.Drawing.Size(106, 16)
        Me.ProgressBar28.TabIndex = 85
        '
        'CheckBox39
        '
        Me.CheckBox39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox39.Location = New System.Drawing.Point(593, 259)
        Me.CheckBox39.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox39.Name = TextResources.StringTable.GetText158()
        Me.CheckBox39.Size = New System.Drawing.Size(116, 16)
        Me.CheckBox39.TabIndex = 98
        Me.CheckBox39.Text = TextResources.StringTable.GetText159()
        Me.CheckBox39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(264, 0)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = TextResources.StringTable.GetText160()
        Me.Label29.Size = New System.Drawing.Size(42, 24)
        Me.Label29.TabIndex = 88
        Me.Label29.Text = TextResources.StringTable.GetText161()
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox302
        '
        Me.TextBox302.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox302.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox302.Location = New System.Drawing.Point(264, 28)
        Me.TextBox302.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox302.Name = TextResources.StringTable.GetText162()
        Me.TextBox302.Size = New System.Drawing.Size(42, 18)
        Me.TextBox302.TabIndex = 89
        '
        'TextBox31
        '
        Me.TextBox31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox31.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(264, 52)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox31.Name = TextResources.StringTable.GetText163()
        Me.TextBox31.Size = New System.Drawing.Size(42, 18)
        Me.TextBox31.TabIndex = 90
        '
        'TextBox322
        '
        Me.TextBox322.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox322.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox322.Location = New System.Drawing.Point(264, 76)
        Me.TextBox322.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox322.Name = TextResources.StringTable.GetText164()
        Me.TextBox322.Size = New System.Drawing.Size(42, 18)
        Me.TextBox322.TabIndex = 91
        '
        'TextBox33
        '
        Me.TextBox33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox33.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(264, 100)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox33.Name = TextResources.StringTable.GetText165()
        Me.TextBox33.Size = New System.Drawing.Size(42, 18)
        Me.TextBox33.TabIndex = 92
        '
        'TextBox342
        '
        Me.TextBox342.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox342.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox342.Location = New System.Drawing.Point(264, 124)
        Me.TextBox342.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox342.Name = TextResources.StringTable.GetText166()
        Me.TextBox342.Size = New System.Drawing.Size(42, 18)
        Me.TextBox342.TabIndex = 93
        '
        'TextBox35
        '
        Me.TextBox35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox35.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(264, 148)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox35.Name = TextResources.StringTable.GetText167()
        Me.TextBox35.Size = New System.Drawing.Size(42, 18)
        Me.TextBox35.TabIndex = 94
        '
        'TextBox36
        '
        Me.TextBox36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox36.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(264, 172)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox36.Name = TextResources.StringTable.GetText168()
        Me.TextBox36.Size = New System.Drawing.Size(42, 18)
        Me.TextBox36.TabIndex = 95
        '
        'TextBox37
        '
        Me.TextBox37.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox37.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(264, 196)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox37.Name = TextResources.StringTable.GetText169()
        Me.TextBox37.Size = New System.Drawing.Size(42, 18)
        Me.TextBox37.TabIndex = 96
        '
        'TextBox38
        '
        Me.TextBox38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox38.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(264, 220)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox38.Name = TextResources.StringTable.GetText170()
        Me.TextBox38.Size = New System.Drawing.Size(42, 18)
        Me.TextBox38.TabIndex = 97
        '
        'TextBox40
        '
        Me.TextBox40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox40.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(314, 220)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox40.Name = TextResources.StringTable.GetText171()
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(73, 11)
        Me.TextBox40.TabIndex = 108
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox41.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox41.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(314, 196)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox41.Name = TextResources.StringTable.GetText172()
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(73, 11)
        Me.TextBox41.TabIndex = 107
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox42.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox42.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(314, 172)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox42.Name = TextResources.StringTable.GetText173()
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(73, 11)
        Me.TextBox42.TabIndex = 106
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox43.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox43.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(314, 148)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox43.Name = TextResources.StringTable.GetText174()
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(73, 11)
        Me.TextBox43.TabIndex = 105
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox44.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(314, 124)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox44.Name = TextResources.StringTable.GetText175()
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(73, 11)
        Me.TextBox44.TabIndex = 104
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox45.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(314, 100)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox45.Name = TextResources.StringTable.GetText176()
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(73, 11)
        Me.TextBox45.TabIndex = 103
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox46.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(314, 76)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox46.Name = TextResources.StringTable.GetText177()
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(73, 11)
        Me.TextBox46.TabIndex = 102
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox47.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox47.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(314, 52)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox47.Name = TextResources.StringTable.GetText178()
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(73, 11)
        Me.TextBox47.TabIndex = 101
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox48.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(314, 28)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox48.Name = TextResources.StringTable.GetText179()
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(73, 11)
        Me.TextBox48.TabIndex = 100
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(314, 0)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = TextResources.StringTable.GetText180()
        Me.Label49.Size = New System.Drawing.Size(73, 24)
        Me.Label49.TabIndex = 99
        Me.Label49.Text = TextResources.StringTable.GetText181()
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox50
        '
        Me.TextBox50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox50.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(214, 220)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox50.Name = TextResources.StringTable.GetText182()
        Me.TextBox50.Size = New System.Drawing.Size(42, 18)
        Me.TextBox50.TabIndex = 118
        '
        'TextBox51
        '
        Me.TextBox51.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox51.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(214, 196)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox51.Name = TextResources.StringTable.GetText183()
        Me.TextBox51.Size = New System.Drawing.Size(42, 18)
        Me.TextBox51.TabIndex = 117
        '
        'TextBox52
        '
        Me.TextBox52.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox52.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(214, 172)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox52.Name = TextResources.StringTable.GetText184()
        Me.TextBox52.Size = New System.Drawing.Size(42, 18)
        Me.TextBox52.TabIndex = 116
        '
        'TextBox53
        '
        Me.TextBox53.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox53.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(214, 148)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox53.Name = TextResources.StringTable.GetText185()
        Me.TextBox53.Size = New System.Drawing.Size(42, 18)
        Me.TextBox53.TabIndex = 115
        '
        'TextBox54
        '
        Me.TextBox54.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox54.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(214, 124)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox54.Name = TextResources.StringTable.GetText186()
        Me.TextBox54.Size = New System.Drawing.Size(42, 18)
        Me.TextBox54.TabIndex = 114
        '
        'TextBox55
        '
        Me.TextBox55.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox55.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(214, 100)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox55.Name = TextResources.StringTable.GetText187()
        Me.TextBox55.Size = New System.Drawing.Size(42, 18)
        Me.TextBox55.TabIndex = 113
        '
        'TextBox56
        '
        Me.TextBox56.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox56.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(214, 76)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox56.Name = TextResources.StringTable.GetText188()
        Me.TextBox56.Size = New System.Drawing.Size(42, 18)
        Me.TextBox56.TabIndex = 112
        '
        'TextBox57
        '
        Me.TextBox57.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox57.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(214, 52)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox57.Name = TextResources.StringTable.GetText189()
        Me.TextBox57.Size = New System.Drawing.Size(42, 18)
        Me.TextBox57.TabIndex = 111
        '
        'TextBox58
        '
        Me.TextBox58.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox58.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(214, 28)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox58.Name = TextResources.StringTable.GetText190()
        Me.TextBox58.Size = New System.Drawing.Size(42, 18)
        Me.TextBox58.TabIndex = 110
        '
        'Label59
        '
        Me.Label59.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(214, 0)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = TextResources.StringTable.GetText191()
        Me.Label59.Size = New System.Drawing.Size(42, 24)
        Me.Label59.TabIndex = 109
        Me.Label59.Text = TextResources.StringTable.GetText192()
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel60
        '
        Me.TableLayoutPanel60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel60.ColumnCount = 11
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.890196!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.60119!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.873137!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.872282!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.924254!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.888169!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.40499!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.07373!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.34523!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.585815!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.541!))
        Me.TableLayoutPanel60.Controls.Add(Me.Panel61, 1, 11)
        Me.TableLayoutPanel60.Controls.Add(Me.CheckBox05, 6, 11)
        Me.TableLayoutPanel60.Controls.Add(Me.Label19, 0, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.Button06, 10, 11)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox50, 2, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox40, 4, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.Button04, 9, 11)
        Me.TableLayoutPanel60.Controls.Add(Me.ProgressBar28, 10, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.Button1, 8, 11)
        Me.TableLayoutPanel60.Controls.Add(Me.Label11, 1, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.Label7, 0, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.ProgressBar27, 10, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.Label8, 0, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox41, 4, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.Label9, 0, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.ProgressBar26, 10, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox51, 2, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.ProgressBar25, 10, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.Label6, 0, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox42, 4, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.ProgressBar24, 10, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.Label59, 2, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.ProgressBar23, 10, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox43, 4, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.ProgressBar22, 10, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.Label29, 3, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.ProgressBar21, 10, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox44, 4, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox17, 6, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox03, 9, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox02, 9, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox34, 9, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox332, 9, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox32, 9, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox312, 9, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox30, 9, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox29, 9, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox162, 6, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox15, 6, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox142, 6, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox13, 6, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox122, 6, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox11, 6, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox102, 6, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox52, 2, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox27, 8, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox26, 8, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox25, 8, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox24, 8, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox23, 8, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox22, 8, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox21, 8, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox20, 8, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox45, 4, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.Label49, 4, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox46, 4, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox53, 2, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox47, 4, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.Label12, 5, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox38, 3, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox54, 2, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox18, 7, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox172, 7, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox16, 7, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox152, 7, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox14, 7, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox132, 7, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox12, 7, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox112, 7, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox37, 3, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.Label18, 6, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox36, 3, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox55, 2, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox35, 3, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.Label10, 7, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox342, 3, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.Label13, 8, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox33, 3, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox57, 2, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox322, 3, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.Label14, 9, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox31, 3, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox58, 2, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.ComboBox1, 1, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox302, 3, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox48, 4, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox1, 5, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox09, 6, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox10, 7, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox19, 8, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox28, 9, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.ProgressBar20, 10, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox9, 5, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.ComboBox2, 1, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox8, 5, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.ComboBox3, 1, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox7, 5, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.ComboBox4, 1, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox6, 5, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.ComboBox5, 1, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox5, 5, 5)
        Me.TableLayoutPanel60.Controls.Add(Me.ComboBox6, 1, 6)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox4, 5, 4)
        Me.TableLayoutPanel60.Controls.Add(Me.ComboBox7, 1, 7)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox3, 5, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.ComboBox8, 1, 8)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox2, 5, 2)
        Me.TableLayoutPanel60.Controls.Add(Me.ComboBox9, 1, 9)
        Me.TableLayoutPanel60.Controls.Add(Me.TextBox56, 2, 3)
        Me.TableLayoutPanel60.Controls.Add(Me.CheckBox39, 7, 11)
        Me.TableLayoutPanel60.Location = New System.Drawing.Point(13, 13)
        Me.TableLayoutPanel60.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel60.Name = TextResources.StringTable.GetText193()
        Me.TableLayoutPanel60.RowCount = 12
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel60.Size = New System.Drawing.Size(1032, 296)
        Me.TableLayoutPanel60.TabIndex = 119
        '
        'Panel61
        '
        Me.Panel61.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel61.Controls.Add(Me.Label08)
        Me.Panel61.Controls.Add(Me.TextBox07)
        Me.Panel61.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel61.Location = New System.Drawing.Point(33, 259)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel61.Name = TextResources.StringTable.GetText194()
        Me.Panel61.Size = New System.Drawing.Size(173, 33)
        Me.Panel61.TabIndex = 120
        '
        'Form27
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1054, 320)
        Me.Controls.Add(Me.TableLayoutPanel60)
        Me.Font = New System.Drawing.Font(TextResources.StringTable.GetText60(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject(TextResources.StringTable.GetText195()), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = TextResources.StringTable.GetText196()
        Me.ShowIcon = False
        Me.Text = TextResources.StringTable.GetText197()
        Me.TableLayoutPanel60.ResumeLayout(False)
        Me.TableLayoutPanel60.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox342 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents Button04 As System.Windows.Forms.Button
    Friend WithEvents CheckBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents Button06 As System.Windows.Forms.Button
    Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents Label08 As System.Windows.Forms.Label
    Friend WithEvents TextBox09 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar20 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar21 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar22 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar23 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar24 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar25 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar26 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar27 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar28 As System.Windows.Forms.ProgressBar
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox332 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel60 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
End Class
End Namespace
