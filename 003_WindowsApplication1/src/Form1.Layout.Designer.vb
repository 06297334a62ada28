Imports Localization

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.GasPowerChk = New System.Windows.Forms.CheckBox()
        Me.RevGasPower = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(110, 23)
        Me.TextBox1.Name = StringTable.GetString7()
        Me.TextBox1.Size = New System.Drawing.Size(58, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = StringTable.GetString65()
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Location = New System.Drawing.Point(110, 43)
        Me.TextBox2.Name = StringTable.GetString8()
        Me.TextBox2.Size = New System.Drawing.Size(58, 20)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Text = StringTable.GetString65()
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.Location = New System.Drawing.Point(110, 63)
        Me.TextBox3.Name = StringTable.GetString11()
        Me.TextBox3.Size = New System.Drawing.Size(58, 20)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.Text = StringTable.GetString65()
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Location = New System.Drawing.Point(110, 83)
        Me.TextBox4.Name = StringTable.GetString66()
        Me.TextBox4.Size = New System.Drawing.Size(58, 20)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.Text = StringTable.GetString65()
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.Location = New System.Drawing.Point(110, 103)
        Me.TextBox5.Name = StringTable.GetString15()
        Me.TextBox5.Size = New System.Drawing.Size(58, 20)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.Text = StringTable.GetString65()
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.Location = New System.Drawing.Point(110, 123)
        Me.TextBox6.Name = StringTable.GetString67()
        Me.TextBox6.Size = New System.Drawing.Size(58, 20)
        Me.TextBox6.TabIndex = 5
        Me.TextBox6.Text = StringTable.GetString65()
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.Location = New System.Drawing.Point(110, 143)
        Me.TextBox7.Name = StringTable.GetString68()
        Me.TextBox7.Size = New System.Drawing.Size(58, 20)
        Me.TextBox7.TabIndex = 6
        Me.TextBox7.Text = StringTable.GetString65()
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.Location = New System.Drawing.Point(110, 163)
        Me.TextBox8.Name = StringTable.GetString69()
        Me.TextBox8.Size = New System.Drawing.Size(58, 20)
        Me.TextBox8.TabIndex = 7
        Me.TextBox8.Text = StringTable.GetString65()
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.Location = New System.Drawing.Point(110, 183)
        Me.TextBox9.Name = StringTable.GetString70()
        Me.TextBox9.Size = New System.Drawing.Size(58, 20)
        Me.TextBox9.TabIndex = 8
        Me.TextBox9.Text = StringTable.GetString65()
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.Location = New System.Drawing.Point(110, 203)
        Me.TextBox10.Name = StringTable.GetString71()
        Me.TextBox10.Size = New System.Drawing.Size(58, 20)
        Me.TextBox10.TabIndex = 9
        Me.TextBox10.Text = StringTable.GetString65()
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.Location = New System.Drawing.Point(110, 223)
        Me.TextBox11.Name = StringTable.GetString72()
        Me.TextBox11.Size = New System.Drawing.Size(58, 20)
        Me.TextBox11.TabIndex = 10
        Me.TextBox11.Text = StringTable.GetString65()
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.Location = New System.Drawing.Point(110, 243)
        Me.TextBox12.Name = StringTable.GetString73()
        Me.TextBox12.Size = New System.Drawing.Size(58, 20)
        Me.TextBox12.TabIndex = 11
        Me.TextBox12.Text = StringTable.GetString65()
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox13.Location = New System.Drawing.Point(110, 263)
        Me.TextBox13.Name = StringTable.GetString74()
        Me.TextBox13.Size = New System.Drawing.Size(58, 20)
        Me.TextBox13.TabIndex = 12
        Me.TextBox13.Text = StringTable.GetString65()
        '
        'TextBox14
        '
        Me.TextBox14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox14.Location = New System.Drawing.Point(110, 283)
        Me.TextBox14.Name = StringTable.GetString75()
        Me.TextBox14.Size = New System.Drawing.Size(58, 20)
        Me.TextBox14.TabIndex = 13
        Me.TextBox14.Text = StringTable.GetString65()
        '
        'TextBox15
        '
        Me.TextBox15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox15.Location = New System.Drawing.Point(110, 303)
        Me.TextBox15.Name = StringTable.GetString76()
        Me.TextBox15.Size = New System.Drawing.Size(58, 20)
        Me.TextBox15.TabIndex = 14
        Me.TextBox15.Text = StringTable.GetString65()
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox16.Location = New System.Drawing.Point(110, 323)
        Me.TextBox16.Name = StringTable.GetString77()
        Me.TextBox16.Size = New System.Drawing.Size(58, 20)
        Me.TextBox16.TabIndex = 15
        Me.TextBox16.Text = StringTable.GetString65()
        '
        'TextBox17
        '
        Me.TextBox17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox17.Location = New System.Drawing.Point(110, 343)
        Me.TextBox17.Name = StringTable.GetString78()
        Me.TextBox17.Size = New System.Drawing.Size(58, 20)
        Me.TextBox17.TabIndex = 16
        Me.TextBox17.Text = StringTable.GetString65()
        '
        'TextBox18
        '
        Me.TextBox18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox18.Location = New System.Drawing.Point(110, 363)
        Me.TextBox18.Name = StringTable.GetString79()
        Me.TextBox18.Size = New System.Drawing.Size(58, 20)
        Me.TextBox18.TabIndex = 17
        Me.TextBox18.Text = StringTable.GetString65()
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox19.Location = New System.Drawing.Point(110, 383)
        Me.TextBox19.Name = StringTable.GetString80()
        Me.TextBox19.Size = New System.Drawing.Size(58, 20)
        Me.TextBox19.TabIndex = 18
        Me.TextBox19.Text = StringTable.GetString65()
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox20.Location = New System.Drawing.Point(110, 403)
        Me.TextBox20.Name = StringTable.GetString81()
        Me.TextBox20.Size = New System.Drawing.Size(58, 20)
        Me.TextBox20.TabIndex = 19
        Me.TextBox20.Text = StringTable.GetString65()
        '
        'TextBox21
        '
        Me.TextBox21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox21.Location = New System.Drawing.Point(110, 423)
        Me.TextBox21.Name = StringTable.GetString82()
        Me.TextBox21.Size = New System.Drawing.Size(58, 20)
        Me.TextBox21.TabIndex = 20
        Me.TextBox21.Text = StringTable.GetString65()
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 20)
        Me.Label1.Name = StringTable.GetString1()
        Me.Label1.Size = New System.Drawing.Size(101, 20)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = StringTable.GetString83()
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 40)
        Me.Label2.Name = StringTable.GetString3()
        Me.Label2.Size = New System.Drawing.Size(101, 20)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = StringTable.GetString84()
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 60)
        Me.Label3.Name = StringTable.GetString9()
        Me.Label3.Size = New System.Drawing.Size(101, 20)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = StringTable.GetString85()
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 80)
        Me.Label4.Name = StringTable.GetString13()
        Me.Label4.Size = New System.Drawing.Size(101, 20)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = StringTable.GetString86()
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 100)
        Me.Label5.Name = StringTable.GetString87()
        Me.Label5.Size = New System.Drawing.Size(101, 20)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = StringTable.GetString88()
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 120)
        Me.Label6.Name = StringTable.GetString89()
        Me.Label6.Size = New System.Drawing.Size(101, 20)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = StringTable.GetString90()
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 140)
        Me.Label7.Name = StringTable.GetString91()
        Me.Label7.Size = New System.Drawing.Size(101, 20)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = StringTable.GetString92()
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 160)
        Me.Label8.Name = StringTable.GetString93()
        Me.Label8.Size = New System.Drawing.Size(101, 20)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = StringTable.GetString94()
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 180)
        Me.Label9.Name = StringTable.GetString95()
        Me.Label9.Size = New System.Drawing.Size(101, 20)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = StringTable.GetString96()
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 200)
        Me.Label10.Name = StringTable.GetString97()
        Me.Label10.Size = New System.Drawing.Size(101, 20)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = StringTable.GetString98()
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 220)
        Me.Label11.Name = StringTable.GetString99()
        Me.Label11.Size = New System.Drawing.Size(101, 20)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = StringTable.GetString100()
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 240)
        Me.Label12.Name = StringTable.GetString101()
        Me.Label12.Size = New System.Drawing.Size(101, 20)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = StringTable.GetString102()
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 260)
        Me.Label13.Name = StringTable.GetString103()
        Me.Label13.Size = New System.Drawing.Size(101, 20)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = StringTable.GetString104()
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 280)
        Me.Label14.Name = StringTable.GetString105()
        Me.Label14.Size = New System.Drawing.Size(101, 20)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = StringTable.GetString106()
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 300)
        Me.Label15.Name = StringTable.GetString107()
        Me.Label15.Size = New System.Drawing.Size(101, 20)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = StringTable.GetString108()
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 320)
        Me.Label16.Name = StringTable.GetString109()
        Me.Label16.Size = New System.Drawing.Size(101, 20)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = StringTable.GetString110()
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 340)
        Me.Label17.Name = StringTable.GetString111()
        Me.Label17.Size = New System.Drawing.Size(101, 20)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = StringTable.GetString112()
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 360)
        Me.Label18.Name = StringTable.GetString113()
        Me.Label18.Size = New System.Drawing.Size(101, 20)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = StringTable.GetString114()
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 380)
        Me.Label19.Name = StringTable.GetString115()
        Me.Label19.Size = New System.Drawing.Size(101, 20)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = StringTable.GetString116()
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 400)
        Me.Label20.Name = StringTable.GetString117()
        Me.Label20.Size = New System.Drawing.Size(101, 20)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = StringTable.GetString118()
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 420)
        Me.Label21.Name = StringTable.GetString119()
        Me.Label21.Size = New System.Drawing.Size(101, 20)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = StringTable.GetString120()
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(647, 469)
        Me.Button1.Name = StringTable.GetString5()
        Me.Button1.Size = New System.Drawing.Size(81, 23)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = StringTable.GetString121()
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox22.Location = New System.Drawing.Point(110, 443)
        Me.TextBox22.Name = StringTable.GetString122()
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(58, 20)
        Me.TextBox22.TabIndex = 43
        Me.TextBox22.Text = StringTable.GetString65()
        '
        'TextBox23
        '
        Me.TextBox23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox23.Location = New System.Drawing.Point(110, 469)
        Me.TextBox23.Name = StringTable.GetString123()
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(58, 20)
        Me.TextBox23.TabIndex = 44
        '
        'Label22
        '
        Me.Label22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(3, 440)
        Me.Label22.Name = StringTable.GetString124()
        Me.Label22.Size = New System.Drawing.Size(101, 26)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = StringTable.GetString125()
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(3, 466)
        Me.Label23.Name = StringTable.GetString126()
        Me.Label23.Size = New System.Drawing.Size(101, 32)
        Me.Label23.TabIndex = 46
        Me.Label23.Text = StringTable.GetString127()
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox24
        '
        Me.TextBox24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox24.Location = New System.Drawing.Point(317, 163)
        Me.TextBox24.Name = StringTable.GetString128()
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(100, 20)
        Me.TextBox24.TabIndex = 47
        '
        'TextBox25
        '
        Me.TextBox25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox25.Location = New System.Drawing.Point(317, 183)
        Me.TextBox25.Name = StringTable.GetString129()
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(100, 20)
        Me.TextBox25.TabIndex = 48
        '
        'TextBox26
        '
        Me.TextBox26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox26.Location = New System.Drawing.Point(317, 203)
        Me.TextBox26.Name = StringTable.GetString130()
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(100, 20)
        Me.TextBox26.TabIndex = 49
        '
        'TextBox27
        '
        Me.TextBox27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox27.Location = New System.Drawing.Point(317, 223)
        Me.TextBox27.Name = StringTable.GetString131()
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(100, 20)
        Me.TextBox27.TabIndex = 50
        '
        'TextBox28
        '
        Me.TextBox28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox28.Location = New System.Drawing.Point(317, 243)
        Me.TextBox28.Name = StringTable.GetString132()
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(100, 20)
        Me.TextBox28.TabIndex = 51
        '
        'TextBox29
        '
        Me.TextBox29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox29.Location = New System.Drawing.Point(317, 263)
        Me.TextBox29.Name = StringTable.GetString133()
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(100, 20)
        Me.TextBox29.TabIndex = 52
        '
        'TextBox30
        '
        Me.TextBox30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox30.Location = New System.Drawing.Point(317, 283)
        Me.TextBox30.Name = StringTable.GetString134()
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(100, 20)
        Me.TextBox30.TabIndex = 53
        '
        'TextBox31
        '
        Me.TextBox31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox31.Location = New System.Drawing.Point(317, 303)
        Me.TextBox31.Name = StringTable.GetString135()
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(100, 20)
        Me.TextBox31.TabIndex = 54
        '
        'TextBox32
        '
        Me.TextBox32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox32.Location = New System.Drawing.Point(317, 323)
        Me.TextBox32.Name = StringTable.GetString136()
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(100, 20)
        Me.TextBox32.TabIndex = 55
        '
        'Label24
        '
        Me.Label24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(174, 160)
        Me.Label24.Name = StringTable.GetString137()
        Me.Label24.Size = New System.Drawing.Size(137, 20)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = StringTable.GetString138()
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(174, 180)
        Me.Label25.Name = StringTable.GetString139()
        Me.Label25.Size = New System.Drawing.Size(137, 20)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = StringTable.GetString140()
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(174, 200)
        Me.Label26.Name = StringTable.GetString141()
        Me.Label26.Size = New System.Drawing.Size(137, 20)
        Me.Label26.TabIndex = 58
        Me.Label26.Text = StringTable.GetString142()
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(174, 220)
        Me.Label27.Name = StringTable.GetString143()
        Me.Label27.Size = New System.Drawing.Size(137, 20)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = StringTable.GetString144()
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(174, 240)
        Me.Label28.Name = StringTable.GetString145()
        Me.Label28.Size = New System.Drawing.Size(137, 20)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = StringTable.GetString146()
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(174, 260)
        Me.Label29.Name = StringTable.GetString147()
        Me.Label29.Size = New System.Drawing.Size(137, 20)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = StringTable.GetString148()
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(174, 280)
        Me.Label30.Name = StringTable.GetString149()
        Me.Label30.Size = New System.Drawing.Size(137, 20)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = StringTable.GetString150()
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(174, 300)
        Me.Label31.Name = StringTable.GetString151()
        Me.Label31.Size = New System.Drawing.Size(137, 20)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = StringTable.GetString152()
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(174, 320)
        Me.Label32.Name = StringTable.GetString153()
        Me.Label32.Size = New System.Drawing.Size(137, 20)
        Me.Label32.TabIndex = 64
        Me.Label32.Text = StringTable.GetString154()
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox33
        '
        Me.TextBox33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox33.Location = New System.Drawing.Point(317, 343)
        Me.TextBox33.Name = StringTable.GetString155()
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(100, 20)
        Me.TextBox33.TabIndex = 65
        '
        'Label33
        '
        Me.Label33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(174, 340)
        Me.Label33.Name = StringTable.GetString156()
        Me.Label33.Size = New System.Drawing.Size(137, 20)
        Me.Label33.TabIndex = 66
        Me.Label33.Text = StringTable.GetString157()
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox34
        '
        Me.TextBox34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox34.Location = New System.Drawing.Point(317, 363)
        Me.TextBox34.Name = StringTable.GetString158()
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(100, 20)
        Me.TextBox34.TabIndex = 67
        '
        'Label34
        '
        Me.Label34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(174, 360)
        Me.Label34.Name = StringTable.GetString159()
        Me.Label34.Size = New System.Drawing.Size(137, 20)
        Me.Label34.TabIndex = 68
        Me.Label34.Text = StringTable.GetString160()
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox35
        '
        Me.TextBox35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox35.Location = New System.Drawing.Point(317, 383)
        Me.TextBox35.Name = StringTable.GetString161()
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(100, 20)
        Me.TextBox35.TabIndex = 69
        '
        'Label35
        '
        Me.Label35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(174, 380)
        Me.Label35.Name = StringTable.GetString162()
        Me.Label35.Size = New System.Drawing.Size(137, 20)
        Me.Label35.TabIndex = 70
        Me.Label35.Text = StringTable.GetString163()
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox36
        '
        Me.TextBox36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox36.Location = New System.Drawing.Point(317, 403)
        Me.TextBox36.Name = StringTable.GetString164()
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(100, 20)
        Me.TextBox36.TabIndex = 71
        '
        'Label36
        '
        Me.Label36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(174, 400)
        Me.Label36.Name = StringTable.GetString165()
        Me.Label36.Size = New System.Drawing.Size(137, 20)
        Me.Label36.TabIndex = 72
        Me.Label36.Text = StringTable.GetString166()
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox37
        '
        Me.TextBox37.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox37.Location = New System.Drawing.Point(317, 43)
        Me.TextBox37.Name = StringTable.GetString167()
        Me.TextBox37.Size = New System.Drawing.Size(100, 20)
        Me.TextBox37.TabIndex = 73
        Me.TextBox37.Text = StringTable.GetString65()
        '
        'TextBox38
        '
        Me.TextBox38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox38.Location = New System.Drawing.Point(317, 23)
        Me.TextBox38.Name = StringTable.GetString168()
        Me.TextBox38.Size = New System.Drawing.Size(100, 20)
        Me.TextBox38.TabIndex = 74
        Me.TextBox38.Text = StringTable.GetString65()
        '
        'Label37
        '
        Me.Label37.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(174, 40)
        Me.Label37.Name = StringTable.GetString169()
        Me.Label37.Size = New System.Drawing.Size(137, 20)
        Me.Label37.TabIndex = 75
        Me.Label37.Text = StringTable.GetString170()
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(174, 20)
        Me.Label38.Name = StringTable.GetString171()
        Me.Label38.Size = New System.Drawing.Size(137, 20)
        Me.Label38.TabIndex = 76
        Me.Label38.Text = StringTable.GetString172()
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(526, 469)
        Me.Button2.Name = StringTable.GetString17()
        Me.Button2.Size = New System.Drawing.Size(115, 23)
        Me.Button2.TabIndex = 77
        Me.Button2.Text = StringTable.GetString173()
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font(StringTable.GetString174(), 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 0)
        Me.Label39.Name = StringTable.GetString175()
        Me.Label39.Size = New System.Drawing.Size(101, 20)
        Me.Label39.TabIndex = 78
        Me.Label39.Text = StringTable.GetString176()
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(174, 469)
        Me.Button3.Name = StringTable.GetString177()
        Me.Button3.Size = New System.Drawing.Size(137, 23)
        Me.Button3.TabIndex = 81
        Me.Button3.Text = StringTable.GetString178()
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font(StringTable.GetString174(), 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(174, 140)
        Me.Label42.Name = StringTable.GetString179()
        Me.Label42.Size = New System.Drawing.Size(137, 20)
        Me.Label42.TabIndex = 82
        Me.Label42.Text = StringTable.GetString180()
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox39
        '
        Me.TextBox39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox39.Location = New System.Drawing.Point(423, 403)
        Me.TextBox39.Name = StringTable.GetString181()
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(97, 20)
        Me.TextBox39.TabIndex = 95
        '
        'TextBox40
        '
        Me.TextBox40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox40.Location = New System.Drawing.Point(423, 383)
        Me.TextBox40.Name = StringTable.GetString182()
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(97, 20)
        Me.TextBox40.TabIndex = 94
        '
        'TextBox41
        '
        Me.TextBox41.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox41.Location = New System.Drawing.Point(423, 363)
        Me.TextBox41.Name = StringTable.GetString183()
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(97, 20)
        Me.TextBox41.TabIndex = 93
        '
        'TextBox42
        '
        Me.TextBox42.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox42.Location = New System.Drawing.Point(423, 343)
        Me.TextBox42.Name = StringTable.GetString184()
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(97, 20)
        Me.TextBox42.TabIndex = 92
        '
        'TextBox43
        '
        Me.TextBox43.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox43.Location = New System.Drawing.Point(423, 323)
        Me.TextBox43.Name = StringTable.GetString185()
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(97, 20)
        Me.TextBox43.TabIndex = 91
        '
        'TextBox44
        '
        Me.TextBox44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox44.Location = New System.Drawing.Point(423, 303)
        Me.TextBox44.Name = StringTable.GetString186()
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(97, 20)
        Me.TextBox44.TabIndex = 90
        '
        'TextBox45
        '
        Me.TextBox45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox45.Location = New System.Drawing.Point(423, 283)
        Me.TextBox45.Name = StringTable.GetString187()
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(97, 20)
        Me.TextBox45.TabIndex = 89
        '
        'TextBox46
        '
        Me.TextBox46.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox46.Location = New System.Drawing.Point(423, 263)
        Me.TextBox46.Name = StringTable.GetString188()
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(97, 20)
        Me.TextBox46.TabIndex = 88
        '
        'TextBox47
        '
        Me.TextBox47.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox47.Location = New System.Drawing.Point(423, 243)
        Me.TextBox47.Name = StringTable.GetString189()
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(97, 20)
        Me.TextBox47.TabIndex = 87
        '
        'TextBox48
        '
        Me.TextBox48.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox48.Location = New System.Drawing.Point(423, 223)
        Me.TextBox48.Name = StringTable.GetString190()
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(97, 20)
        Me.TextBox48.TabIndex = 86
        '
        'TextBox49
        '
        Me.TextBox49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox49.Location = New System.Drawing.Point(423, 203)
        Me.TextBox49.Name = StringTable.GetString191()
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(97, 20)
        Me.TextBox49.TabIndex = 85
        '
        'TextBox50
        '
        Me.TextBox50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox50.Location = New System.Drawing.Point(423, 183)
        Me.TextBox50.Name = StringTable.GetString192()
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(97, 20)
        Me.TextBox50.TabIndex = 84
        '
        'TextBox51
        '
        Me.TextBox51.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox51.Location = New System.Drawing.Point(423, 163)
        Me.TextBox51.Name = StringTable.GetString193()
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(97, 20)
        Me.TextBox51.TabIndex = 83
        '
        'TextBox52
        '
        Me.TextBox52.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox52.Location = New System.Drawing.Point(423, 23)
        Me.TextBox52.Name = StringTable.GetString194()
        Me.TextBox52.Size = New System.Drawing.Size(97, 20)
        Me.TextBox52.TabIndex = 97
        Me.TextBox52.Text = StringTable.GetString65()
        '
        'TextBox53
        '
        Me.TextBox53.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox53.Location = New System.Drawing.Point(423, 43)
        Me.TextBox53.Name = StringTable.GetString195()
        Me.TextBox53.Size = New System.Drawing.Size(97, 20)
        Me.TextBox53.TabIndex = 96
        Me.TextBox53.Text = StringTable.GetString65()
        '
        'Label40
        '
        Me.Label40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(174, 60)
        Me.Label40.Name = StringTable.GetString196()
        Me.Label40.Size = New System.Drawing.Size(137, 20)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = StringTable.GetString197()
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox54
        '
        Me.TextBox54.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox54.Location = New System.Drawing.Point(317, 63)
        Me.TextBox54.Name = StringTable.GetString198()
        Me.TextBox54.Size = New System.Drawing.Size(100, 20)
        Me.TextBox54.TabIndex = 99
        Me.TextBox54.Text = StringTable.GetString65()
        '
        'Label41
        '
        Me.Label41.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(317, 0)
        Me.Label41.Name = StringTable.GetString199()
        Me.Label41.Size = New System.Drawing.Size(100, 20)
        Me.Label41.TabIndex = 100
        Me.Label41.Text = StringTable.GetString200()
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(423, 0)
        Me.Label43.Name = StringTable.GetString201()
        Me.Label43.Size = New System.Drawing.Size(97, 20)
        Me.Label43.TabIndex = 101
        Me.Label43.Text = StringTable.GetString202()
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox55
        '
        Me.TextBox55.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox55.Location = New System.Drawing.Point(647, 163)
        Me.TextBox55.Name = StringTable.GetString203()
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(81, 20)
        Me.TextBox55.TabIndex = 103
        '
        'Label44
        '
        Me.Label44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(526, 160)
        Me.Label44.Name = StringTable.GetString204()
        Me.Label44.Size = New System.Drawing.Size(115, 20)
        Me.Label44.TabIndex = 102
        Me.Label44.Text = StringTable.GetString205()
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox56
        '
        Me.TextBox56.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox56.Location = New System.Drawing.Point(647, 183)
        Me.TextBox56.Name = StringTable.GetString206()
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(81, 20)
        Me.TextBox56.TabIndex = 105
        '
        'Label45
        '
        Me.Label45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(526, 180)
        Me.Label45.Name = StringTable.GetString207()
        Me.Label45.Size = New System.Drawing.Size(115, 20)
        Me.Label45.TabIndex = 104
        Me.Label45.Text = StringTable.GetString208()
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox57
        '
        Me.TextBox57.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox57.Location = New System.Drawing.Point(647, 203)
        Me.TextBox57.Name = StringTable.GetString209()
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(81, 20)
        Me.TextBox57.TabIndex = 107
        '
        'Label46
        '
        Me.Label46.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(526, 200)
        Me.Label46.Name = StringTable.GetString210()
        Me.Label46.Size = New System.Drawing.Size(115, 20)
        Me.Label46.TabIndex = 106
        Me.Label46.Text = StringTable.GetString211()
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox58
        '
        Me.TextBox58.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox58.Location = New System.Drawing.Point(647, 223)
        Me.TextBox58.Name = StringTable.GetString212()
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(81, 20)
        Me.TextBox58.TabIndex = 109
        '
        'Label47
        '
        Me.Label47.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(526, 220)
        Me.Label47.Name = StringTable.GetString213()
        Me.Label47.Size = New System.Drawing.Size(115, 20)
        Me.Label47.TabIndex = 108
        Me.Label47.Text = StringTable.GetString214()
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox59
        '
        Me.TextBox59.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox59.Location = New System.Drawing.Point(647, 243)
        Me.TextBox59.Name = StringTable.GetString215()
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(81, 20)
        Me.TextBox59.TabIndex = 111
        '
        'Label48
        '
        Me.Label48.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(526, 240)
        Me.Label48.Name = StringTable.GetString216()
        Me.Label48.Size = New System.Drawing.Size(115, 20)
        Me.Label48.TabIndex = 110
        Me.Label48.Text = StringTable.GetString217()
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox60
        '
        Me.TextBox60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox60.Location = New System.Drawing.Point(647, 283)
        Me.TextBox60.Name = StringTable.GetString218()
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(81, 20)
        Me.TextBox60.TabIndex = 113
        '
        'Label49
        '
        Me.Label49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(526, 280)
        Me.Label49.Name = StringTable.GetString219()
        Me.Label49.Size = New System.Drawing.Size(115, 20)
        Me.Label49.TabIndex = 112
        Me.Label49.Text = StringTable.GetString220()
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox61
        '
        Me.TextBox61.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox61.Location = New System.Drawing.Point(423, 423)
        Me.TextBox61.Name = StringTable.GetString221()
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(97, 20)
        Me.TextBox61.TabIndex = 116
        '
        'Label50
        '
        Me.Label50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(174, 420)
        Me.Label50.Name = StringTable.GetString222()
        Me.Label50.Size = New System.Drawing.Size(137, 20)
        Me.Label50.TabIndex = 115
        Me.Label50.Text = StringTable.GetString223()
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox62
        '
        Me.TextBox62.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox62.Location = New System.Drawing.Point(317, 423)
        Me.TextBox62.Name = StringTable.GetString224()
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(100, 20)
        Me.TextBox62.TabIndex = 114
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font(StringTable.GetString174(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(526, 403)
        Me.CheckBox1.Name = StringTable.GetString225()
        Me.CheckBox1.Size = New System.Drawing.Size(115, 14)
        Me.CheckBox1.TabIndex = 117
        Me.CheckBox1.Text = StringTable.GetString226()
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox63
        '
        Me.TextBox63.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox63.Enabled = False
        Me.TextBox63.Location = New System.Drawing.Point(647, 403)
        Me.TextBox63.Name = StringTable.GetString227()
        Me.TextBox63.Size = New System.Drawing.Size(81, 20)
        Me.TextBox63.TabIndex = 120
        Me.TextBox63.Text = StringTable.GetString65()
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font(StringTable.GetString174(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(526, 383)
        Me.CheckBox2.Name = StringTable.GetString228()
        Me.CheckBox2.Size = New System.Drawing.Size(115, 14)
        Me.CheckBox2.TabIndex = 122
        Me.CheckBox2.Text = StringTable.GetString229()
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Font = New System.Drawing.Font(StringTable.GetString174(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(526, 363)
        Me.CheckBox3.Name = StringTable.GetString230()
        Me.CheckBox3.Size = New System.Drawing.Size(115, 14)
        Me.CheckBox3.TabIndex = 123
        Me.CheckBox3.Text = StringTable.GetString231()
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox64
        '
        Me.TextBox64.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox64.Location = New System.Drawing.Point(647, 263)
        Me.TextBox64.Name = StringTable.GetString232()
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(81, 20)
        Me.TextBox64.TabIndex = 125
        '
        'Label54
        '
        Me.Label54.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(526, 260)
        Me.Label54.Name = StringTable.GetString233()
        Me.Label54.Size = New System.Drawing.Size(115, 20)
        Me.Label54.TabIndex = 124
        Me.Label54.Text = StringTable.GetString234()
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox4
        '
        Me.CheckBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Font = New System.Drawing.Font(StringTable.GetString174(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(526, 443)
        Me.CheckBox4.Name = StringTable.GetString235()
        Me.CheckBox4.Size = New System.Drawing.Size(115, 20)
        Me.CheckBox4.TabIndex = 126
        Me.CheckBox4.Text = StringTable.GetString236()
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'TextBox65
        '
        Me.TextBox65.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox65.Location = New System.Drawing.Point(317, 83)
        Me.TextBox65.Name = StringTable.GetString237()
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(100, 20)
        Me.TextBox65.TabIndex = 128
        '
        'Label55
        '
        Me.Label55.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(174, 80)
        Me.Label55.Name = StringTable.GetString238()
        Me.Label55.Size = New System.Drawing.Size(137, 20)
        Me.Label55.TabIndex = 127
        Me.Label55.Text = StringTable.GetString239()
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.63748!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.75513!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.56224!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.50068!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.09029!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.55267!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.76471!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label59, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label56, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 5, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox64, 6, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 6, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox60, 6, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label54, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox59, 6, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox58, 6, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox57, 6, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label49, 5, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox56, 6, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label48, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label47, 5, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label46, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label45, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox55, 6, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 0, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 0, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox53, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox52, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label43, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox23, 1, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox22, 1, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox21, 1, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox20, 1, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox19, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox54, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label41, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox18, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox17, 1, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox16, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox15, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox14, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox13, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox12, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox11, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox10, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox9, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox8, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox7, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox6, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox37, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox38, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label51, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label50, 2, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label36, 2, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 2, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 2, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox62, 3, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox36, 3, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox35, 3, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox34, 3, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox33, 3, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox32, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox31, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox30, 3, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox29, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox28, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox27, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox26, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox25, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox24, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox61, 4, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox39, 4, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox40, 4, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox41, 4, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox42, 4, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox43, 4, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox44, 4, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox45, 4, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox46, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox47, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox48, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox49, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox50, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox51, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 3, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 4, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label53, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox66, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label57, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label58, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox3, 5, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox2, 5, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox1, 5, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox63, 6, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label55, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox65, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox67, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox68, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox69, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.GasPowerChk, 5, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.RevGasPower, 6, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 0, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 6, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox4, 5, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Label52, 5, 17)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = StringTable.GetString240()
        Me.TableLayoutPanel1.RowCount = 24
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 14.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(731, 498)
        Me.TableLayoutPanel1.TabIndex = 129
        '
        'Label59
        '
        Me.Label59.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font(StringTable.GetString174(), 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(174, 0)
        Me.Label59.Name = StringTable.GetString241()
        Me.Label59.Size = New System.Drawing.Size(137, 20)
        Me.Label59.TabIndex = 137
        Me.Label59.Text = StringTable.GetString242()
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(110, 0)
        Me.Label56.Name = StringTable.GetString243()
        Me.Label56.Size = New System.Drawing.Size(58, 20)
        Me.Label56.TabIndex = 79
        Me.Label56.Text = StringTable.GetString244()
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font(StringTable.GetString174(), 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(526, 140)
        Me.Label51.Name = StringTable.GetString245()
        Me.Label51.Size = New System.Drawing.Size(115, 20)
        Me.Label51.TabIndex = 129
        Me.Label51.Text = StringTable.GetString246()
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button5
        '
        Me.Button5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(317, 469)
        Me.Button5.Name = StringTable.GetString247()
        Me.Button5.Size = New System.Drawing.Size(100, 23)
        Me.Button5.TabIndex = 132
        Me.Button5.Text = StringTable.GetString248()
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(423, 469)
        Me.Button4.Name = StringTable.GetString249()
        Me.Button4.Size = New System.Drawing.Size(97, 23)
        Me.Button4.TabIndex = 131
        Me.Button4.Text = StringTable.GetString250()
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font(StringTable.GetString174(), 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(526, 0)
        Me.Label53.Name = StringTable.GetString251()
        Me.Label53.Size = New System.Drawing.Size(115, 20)
        Me.Label53.TabIndex = 134
        Me.Label53.Text = StringTable.GetString252()
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox66
        '
        Me.TextBox66.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox66.Enabled = False
        Me.TextBox66.Location = New System.Drawing.Point(647, 3)
        Me.TextBox66.Name = StringTable.GetString253()
        Me.TextBox66.Size = New System.Drawing.Size(81, 20)
        Me.TextBox66.TabIndex = 133
        '
        'Label57
        '
        Me.Label57.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(317, 140)
        Me.Label57.Name = StringTable.GetString254()
        Me.Label57.Size = New System.Drawing.Size(100, 20)
        Me.Label57.TabIndex = 135
        Me.Label57.Text = StringTable.GetString200()
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(423, 140)
        Me.Label58.Name = StringTable.GetString255()
        Me.Label58.Size = New System.Drawing.Size(97, 20)
        Me.Label58.TabIndex = 136
        Me.Label58.Text = StringTable.GetString202()
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox67
        '
        Me.TextBox67.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox67.Location = New System.Drawing.Point(317, 123)
        Me.TextBox67.Name = StringTable.GetString256()
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(100, 20)
        Me.TextBox67.TabIndex = 138
        Me.TextBox67.Visible = False
        '
        'TextBox68
        '
        Me.TextBox68.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox68.Location = New System.Drawing.Point(423, 123)
        Me.TextBox68.Name = StringTable.GetString257()
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(97, 20)
        Me.TextBox68.TabIndex = 139
        Me.TextBox68.Visible = False
        '
        'TextBox69
        '
        Me.TextBox69.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox69.Location = New System.Drawing.Point(647, 123)
        Me.TextBox69.Name = StringTable.GetString258()
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(81, 20)
        Me.TextBox69.TabIndex = 140
        Me.TextBox69.Visible = False
        '
        'GasPowerChk
        '
        Me.GasPowerChk.AutoSize = True
        Me.GasPowerChk.Font = New System.Drawing.Font(StringTable.GetString174(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GasPowerChk.Location = New System.Drawing.Point(526, 423)
        Me.GasPowerChk.Name = StringTable.GetString259()
        Me.GasPowerChk.Size = New System.Drawing.Size(109, 14)
        Me.GasPowerChk.TabIndex = 141
        Me.GasPowerChk.Text = StringTable.GetString260()
        Me.GasPowerChk.UseVisualStyleBackColor = True
        '
        'RevGasPower
        '
        Me.RevGasPower.Enabled = False
        Me.RevGasPower.Location = New System.Drawing.Point(647, 423)
        Me.RevGasPower.Name = StringTable.GetString261()
        Me.RevGasPower.Size = New System.Drawing.Size(81, 20)
        Me.RevGasPower.TabIndex = 142
        Me.RevGasPower.Text = StringTable.GetString65()
        '
        'Button6
        '
        Me.Button6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Location = New System.Drawing.Point(647, 443)
        Me.Button6.Name = StringTable.GetString262()
        Me.Button6.Size = New System.Drawing.Size(81, 20)
        Me.Button6.TabIndex = 143
        Me.Button6.Text = StringTable.GetString263()
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font(StringTable.GetString174(), 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(526, 340)
        Me.Label52.Name = StringTable.GetString264()
        Me.Label52.Size = New System.Drawing.Size(115, 20)
        Me.Label52.TabIndex = 130
        Me.Label52.Text = StringTable.GetString265()
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = StringTable.GetString266()
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 521)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font(StringTable.GetString174(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(StringTable.GetString267()), System.Drawing.Icon)
        Me.Name = StringTable.GetString268()
        Me.Text = StringTable.GetString41()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
