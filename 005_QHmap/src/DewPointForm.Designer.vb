<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DewPointForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DewPointForm))
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ContentLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ReadoutLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ReadoutBox = New System.Windows.Forms.TextBox()
        Me.ReadoutCaption = New System.Windows.Forms.Label()
        Me.ResultsLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ResultCaption = New System.Windows.Forms.Label()
        Me.ResultPrimaryBox = New System.Windows.Forms.TextBox()
        Me.ResultPrimaryCaption = New System.Windows.Forms.Label()
        Me.ResultSecondaryBox = New System.Windows.Forms.TextBox()
        Me.ResultTertiaryBox = New System.Windows.Forms.TextBox()
        Me.ResultTertiaryCaption = New System.Windows.Forms.Label()
        Me.InputsLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.InputCaption = New System.Windows.Forms.Label()
        Me.InputBoxA = New System.Windows.Forms.TextBox()
        Me.InputCaptionB = New System.Windows.Forms.Label()
        Me.InputBoxB = New System.Windows.Forms.TextBox()
        Me.InputBoxC = New System.Windows.Forms.TextBox()
        Me.InputCaptionC = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.NoteValueLabel = New System.Windows.Forms.Label()
        Me.OptionsLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.OptionCaptionA = New System.Windows.Forms.Label()
        Me.OptionCaptionB = New System.Windows.Forms.Label()
        Me.OptionBoxA = New System.Windows.Forms.TextBox()
        Me.OptionLabelTop = New System.Windows.Forms.Label()
        Me.OptionBoxE = New System.Windows.Forms.TextBox()
        Me.OptionBoxD = New System.Windows.Forms.TextBox()
        Me.OptionBoxB = New System.Windows.Forms.TextBox()
        Me.OptionBoxC = New System.Windows.Forms.TextBox()
        Me.OptionBoxF = New System.Windows.Forms.TextBox()
        Me.OptionCaptionC = New System.Windows.Forms.Label()
        Me.OptionCaptionD = New System.Windows.Forms.Label()
        Me.OptionCaptionE = New System.Windows.Forms.Label()
        Me.SelectionLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.SelectionBox = New System.Windows.Forms.TextBox()
        Me.SelectionCaptionA = New System.Windows.Forms.Label()
        Me.UnitComboBox = New System.Windows.Forms.ComboBox()
        Me.SelectionCaptionB = New System.Windows.Forms.Label()
        Me.ComputeButton = New System.Windows.Forms.Button()
        Me.ReportCaption = New System.Windows.Forms.Label()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.ReportTitleLabel = New System.Windows.Forms.Label()
        Me.ReportBox = New System.Windows.Forms.RichTextBox()
        Me.ToolTipHelper = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextHelp = New System.Windows.Forms.HelpProvider()
        Me.ReportDocument = New PreviewPrintDocument()
        Me.MainLayout.SuspendLayout()
        Me.ContentLayout.SuspendLayout()
        Me.ReadoutLayout.SuspendLayout()
        Me.ResultsLayout.SuspendLayout()
        Me.InputsLayout.SuspendLayout()
        Me.OptionsLayout.SuspendLayout()
        Me.SelectionLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayout
        '
        Me.MainLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MainLayout.ColumnCount = 1
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.Controls.Add(Me.ContentLayout, 0, 0)
        Me.MainLayout.Controls.Add(Me.ReportBox, 0, 1)
        Me.MainLayout.Location = New System.Drawing.Point(2, 2)
        Me.MainLayout.Name = "MainLayout"
        Me.MainLayout.RowCount = 2
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 440.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.Size = New System.Drawing.Size(801, 550)
        Me.MainLayout.TabIndex = 23
        '
        'ContentLayout
        '
        Me.ContentLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContentLayout.BackColor = System.Drawing.Color.Transparent
        Me.ContentLayout.BackgroundImage = CType(resources.GetObject("TableLayoutPanel5.BackgroundImage"), System.Drawing.Image)
        Me.ContentLayout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContentLayout.ColumnCount = 4
        Me.ContentLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.47942!))
        Me.ContentLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.52058!))
        Me.ContentLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 196.0!))
        Me.ContentLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 203.0!))
        Me.ContentLayout.Controls.Add(Me.HeaderLabel, 1, 0)
        Me.ContentLayout.Controls.Add(Me.FooterLabel, 3, 4)
        Me.ContentLayout.Controls.Add(Me.ReadoutLayout, 3, 5)
        Me.ContentLayout.Controls.Add(Me.ResultsLayout, 1, 3)
        Me.ContentLayout.Controls.Add(Me.InputsLayout, 1, 1)
        Me.ContentLayout.Controls.Add(Me.NoteLabel, 0, 2)
        Me.ContentLayout.Controls.Add(Me.NoteValueLabel, 1, 2)
        Me.ContentLayout.Controls.Add(Me.OptionsLayout, 0, 3)
        Me.ContentLayout.Controls.Add(Me.SelectionLayout, 2, 3)
        Me.ContentLayout.Controls.Add(Me.ComputeButton, 0, 5)
        Me.ContentLayout.Controls.Add(Me.ReportCaption, 3, 0)
        Me.ContentLayout.Controls.Add(Me.PrintButton, 1, 5)
        Me.ContentLayout.Controls.Add(Me.ReportTitleLabel, 0, 0)
        Me.ContentLayout.ForeColor = System.Drawing.Color.Black
        Me.ContentLayout.Location = New System.Drawing.Point(3, 3)
        Me.ContentLayout.Name = "ContentLayout"
        Me.ContentLayout.RowCount = 6
        Me.ContentLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.459459!))
        Me.ContentLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.54054!))
        Me.ContentLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.ContentLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 152.0!))
        Me.ContentLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 14.0!))
        Me.ContentLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.ContentLayout.Size = New System.Drawing.Size(795, 434)
        Me.ContentLayout.TabIndex = 19
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.HeaderLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Black
        Me.HeaderLabel.Location = New System.Drawing.Point(218, 0)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(174, 20)
        Me.HeaderLabel.TabIndex = 14
        Me.HeaderLabel.Text = "粮食进出平衡计算法"
        '
        'FooterLabel
        '
        Me.FooterLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.BackColor = System.Drawing.Color.Transparent
        Me.FooterLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.ForeColor = System.Drawing.Color.Black
        Me.FooterLabel.Location = New System.Drawing.Point(594, 386)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(198, 14)
        Me.FooterLabel.TabIndex = 17
        Me.FooterLabel.Text = "备注:"
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ReadoutLayout
        '
        Me.ReadoutLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReadoutLayout.BackColor = System.Drawing.Color.Transparent
        Me.ReadoutLayout.ColumnCount = 2
        Me.ReadoutLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ReadoutLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.ReadoutLayout.Controls.Add(Me.ReadoutBox, 1, 0)
        Me.ReadoutLayout.Controls.Add(Me.ReadoutCaption, 0, 0)
        Me.ReadoutLayout.ForeColor = System.Drawing.Color.Black
        Me.ReadoutLayout.Location = New System.Drawing.Point(594, 403)
        Me.ReadoutLayout.Name = "ReadoutLayout"
        Me.ReadoutLayout.RowCount = 2
        Me.ReadoutLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.ReadoutLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.ReadoutLayout.Size = New System.Drawing.Size(198, 28)
        Me.ReadoutLayout.TabIndex = 11
        '
        'ReadoutBox
        '
        Me.ReadoutBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReadoutBox.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.ReadoutBox, "您可以通过修改此文本对输出结果进行备注。")
        Me.ReadoutBox.Location = New System.Drawing.Point(145, 3)
        Me.ReadoutBox.Name = "ReadoutBox"
        Me.ContextHelp.SetShowHelp(Me.ReadoutBox, True)
        Me.ReadoutBox.Size = New System.Drawing.Size(50, 20)
        Me.ReadoutBox.TabIndex = 1
        '
        'ReadoutCaption
        '
        Me.ReadoutCaption.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReadoutCaption.AutoSize = True
        Me.ReadoutCaption.ForeColor = System.Drawing.Color.Black
        Me.ReadoutCaption.Location = New System.Drawing.Point(3, 0)
        Me.ReadoutCaption.Name = "ReadoutCaption"
        Me.ReadoutCaption.Size = New System.Drawing.Size(136, 22)
        Me.ReadoutCaption.TabIndex = 2
        Me.ReadoutCaption.Text = "湿润层厚度："
        Me.ReadoutCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultsLayout
        '
        Me.ResultsLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultsLayout.BackColor = System.Drawing.Color.Transparent
        Me.ResultsLayout.ColumnCount = 3
        Me.ResultsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.ResultsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ResultsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.ResultsLayout.Controls.Add(Me.ResultCaption, 1, 1)
        Me.ResultsLayout.Controls.Add(Me.ResultPrimaryBox, 2, 0)
        Me.ResultsLayout.Controls.Add(Me.ResultPrimaryCaption, 1, 0)
        Me.ResultsLayout.Controls.Add(Me.ResultSecondaryBox, 2, 1)
        Me.ResultsLayout.Controls.Add(Me.ResultTertiaryBox, 2, 2)
        Me.ResultsLayout.Controls.Add(Me.ResultTertiaryCaption, 1, 2)
        Me.ResultsLayout.ForeColor = System.Drawing.Color.Black
        Me.ResultsLayout.Location = New System.Drawing.Point(218, 237)
        Me.ResultsLayout.Name = "ResultsLayout"
        Me.ResultsLayout.RowCount = 5
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.ResultsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ResultsLayout.Size = New System.Drawing.Size(174, 146)
        Me.ResultsLayout.TabIndex = 18
        '
        'ResultCaption
        '
        Me.ResultCaption.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultCaption.AutoSize = True
        Me.ResultCaption.ForeColor = System.Drawing.Color.Black
        Me.ResultCaption.Location = New System.Drawing.Point(11, 22)
        Me.ResultCaption.Name = "ResultCaption"
        Me.ResultCaption.Size = New System.Drawing.Size(99, 22)
        Me.ResultCaption.TabIndex = 7
        Me.ResultCaption.Text = "设计土壤湿度"
        Me.ResultCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultPrimaryBox
        '
        Me.ResultPrimaryBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultPrimaryBox.BackColor = System.Drawing.Color.Lime
        Me.ResultPrimaryBox.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.ResultPrimaryBox, "该结果来自根据上方+ 决定吧  您所设定的““灌溉后达到的””田间水容量请您注意：如果以质量分数为单位，则取值-一般为以百分数表示15-30之间的整数！")
        Me.ResultPrimaryBox.Location = New System.Drawing.Point(116, 3)
        Me.ResultPrimaryBox.Name = "ResultPrimaryBox"
        Me.ResultPrimaryBox.ReadOnly = True
        Me.ContextHelp.SetShowHelp(Me.ResultPrimaryBox, True)
        Me.ResultPrimaryBox.Size = New System.Drawing.Size(55, 20)
        Me.ResultPrimaryBox.TabIndex = 1
        '
        'ResultPrimaryCaption
        '
        Me.ResultPrimaryCaption.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultPrimaryCaption.AutoSize = True
        Me.ResultPrimaryCaption.ForeColor = System.Drawing.Color.Black
        Me.ResultPrimaryCaption.Location = New System.Drawing.Point(11, 0)
        Me.ResultPrimaryCaption.Name = "ResultPrimaryCaption"
        Me.ResultPrimaryCaption.Size = New System.Drawing.Size(99, 22)
        Me.ResultPrimaryCaption.TabIndex = 2
        Me.ResultPrimaryCaption.Text = "湿润层厚度："
        Me.ResultPrimaryCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultSecondaryBox
        '
        Me.ResultSecondaryBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultSecondaryBox.BackColor = System.Drawing.Color.Lime
        Me.ResultSecondaryBox.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.ResultSecondaryBox, "该结果来自根据上方+您所设定的田间水分计算的田间最大持水能力请您注意：田间持水量一般为以百分数表示的15-30之间的整数！该田间持水量最")
        Me.ResultSecondaryBox.Location = New System.Drawing.Point(116, 25)
        Me.ResultSecondaryBox.Name = "ResultSecondaryBox"
        Me.ResultSecondaryBox.ReadOnly = True
        Me.ContextHelp.SetShowHelp(Me.ResultSecondaryBox, True)
        Me.ResultSecondaryBox.Size = New System.Drawing.Size(55, 20)
        Me.ResultSecondaryBox.TabIndex = 3
        '
        'ResultTertiaryBox
        '
        Me.ResultTertiaryBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultTertiaryBox.BackColor = System.Drawing.Color.Lime
        Me.ResultTertiaryBox.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.ResultTertiaryBox, "该结果来自根据您所设定的““灌溉后达到的””田间含水量和您设定的湿润层厚度求得的供水前后湿润层含水量的差请您注意：该供水前后湿润层！")
        Me.ResultTertiaryBox.Location = New System.Drawing.Point(116, 47)
        Me.ResultTertiaryBox.Name = "ResultTertiaryBox"
        Me.ResultTertiaryBox.ReadOnly = True
        Me.ContextHelp.SetShowHelp(Me.ResultTertiaryBox, True)
        Me.ResultTertiaryBox.Size = New System.Drawing.Size(55, 20)
        Me.ResultTertiaryBox.TabIndex = 4
        '
        'ResultTertiaryCaption
        '
        Me.ResultTertiaryCaption.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultTertiaryCaption.AutoSize = True
        Me.ResultTertiaryCaption.ForeColor = System.Drawing.Color.Black
        Me.ResultTertiaryCaption.Location = New System.Drawing.Point(11, 44)
        Me.ResultTertiaryCaption.Name = "ResultTertiaryCaption"
        Me.ResultTertiaryCaption.Size = New System.Drawing.Size(99, 22)
        Me.ResultTertiaryCaption.TabIndex = 10
        Me.ResultTertiaryCaption.Text = "计算时段长度"
        Me.ResultTertiaryCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputsLayout
        '
        Me.InputsLayout.BackColor = System.Drawing.Color.Transparent
        Me.InputsLayout.ColumnCount = 2
        Me.InputsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.InputsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.InputsLayout.Controls.Add(Me.InputCaption, 0, 1)
        Me.InputsLayout.Controls.Add(Me.InputBoxA, 1, 0)
        Me.InputsLayout.Controls.Add(Me.InputCaptionB, 0, 0)
        Me.InputsLayout.Controls.Add(Me.InputBoxB, 1, 1)
        Me.InputsLayout.Controls.Add(Me.InputBoxC, 1, 2)
        Me.InputsLayout.Controls.Add(Me.InputCaptionC, 0, 2)
        Me.InputsLayout.ForeColor = System.Drawing.Color.Black
        Me.InputsLayout.Location = New System.Drawing.Point(218, 23)
        Me.InputsLayout.Name = "InputsLayout"
        Me.InputsLayout.RowCount = 5
        Me.InputsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.InputsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.InputsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.InputsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.InputsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.InputsLayout.Size = New System.Drawing.Size(174, 151)
        Me.InputsLayout.TabIndex = 12
        '
        'InputCaption
        '
        Me.InputCaption.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputCaption.AutoSize = True
        Me.InputCaption.ForeColor = System.Drawing.Color.Black
        Me.InputCaption.Location = New System.Drawing.Point(3, 22)
        Me.InputCaption.Name = "InputCaption"
        Me.InputCaption.Size = New System.Drawing.Size(107, 22)
        Me.InputCaption.TabIndex = 7
        Me.InputCaption.Text = "计算时段长度"
        Me.InputCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputBoxA
        '
        Me.InputBoxA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputBoxA.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.InputBoxA, "该结果为根据您填入的水量平衡知检测期望达到的土壤含水量所求得的需灌溉土壤含水率差值，取值范围为检测时土壤实际湿度与您期望的湿度值之差，上限为20%")
        Me.InputBoxA.Location = New System.Drawing.Point(116, 3)
        Me.InputBoxA.Name = "InputBoxA"
        Me.ContextHelp.SetShowHelp(Me.InputBoxA, True)
        Me.InputBoxA.Size = New System.Drawing.Size(55, 20)
        Me.InputBoxA.TabIndex = 1
        '
        'InputCaptionB
        '
        Me.InputCaptionB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputCaptionB.AutoSize = True
        Me.InputCaptionB.ForeColor = System.Drawing.Color.Black
        Me.InputCaptionB.Location = New System.Drawing.Point(3, 0)
        Me.InputCaptionB.Name = "InputCaptionB"
        Me.InputCaptionB.Size = New System.Drawing.Size(107, 22)
        Me.InputCaptionB.TabIndex = 2
        Me.InputCaptionB.Text = "湿润层厚度："
        Me.InputCaptionB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputBoxB
        '
        Me.InputBoxB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputBoxB.BackColor = System.Drawing.Color.Lime
        Me.InputBoxB.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.InputBoxB, "该结果为根据您填入的水量平衡计算表所示的本期降水减去本期实际蒸发和根系吸收量后所得出的数据，决定具有最大值，在降的多且气温的情况下！")
        Me.InputBoxB.Location = New System.Drawing.Point(116, 25)
        Me.InputBoxB.Name = "InputBoxB"
        Me.InputBoxB.ReadOnly = True
        Me.ContextHelp.SetShowHelp(Me.InputBoxB, True)
        Me.InputBoxB.Size = New System.Drawing.Size(55, 20)
        Me.InputBoxB.TabIndex = 3
        '
        'InputBoxC
        '
        Me.InputBoxC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputBoxC.BackColor = System.Drawing.Color.Lime
        Me.InputBoxC.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.InputBoxC, "该结果为根据果树和粮食作物的需求得到的数值，前者设定为土壤湿度测定单位定额，后者计算时间为测定期，大小根据作物生长敏感情况确定！")
        Me.InputBoxC.Location = New System.Drawing.Point(116, 47)
        Me.InputBoxC.Name = "InputBoxC"
        Me.InputBoxC.ReadOnly = True
        Me.ContextHelp.SetShowHelp(Me.InputBoxC, True)
        Me.InputBoxC.Size = New System.Drawing.Size(55, 20)
        Me.InputBoxC.TabIndex = 8
        '
        'InputCaptionC
        '
        Me.InputCaptionC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputCaptionC.AutoSize = True
        Me.InputCaptionC.ForeColor = System.Drawing.Color.Black
        Me.InputCaptionC.Location = New System.Drawing.Point(3, 44)
        Me.InputCaptionC.Name = "InputCaptionC"
        Me.InputCaptionC.Size = New System.Drawing.Size(107, 22)
        Me.InputCaptionC.TabIndex = 10
        Me.InputCaptionC.Text = "最大湿度定额："
        Me.InputCaptionC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NoteLabel
        '
        Me.NoteLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoteLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Black
        Me.NoteLabel.Location = New System.Drawing.Point(3, 218)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(209, 16)
        Me.NoteLabel.TabIndex = 15
        Me.NoteLabel.Text = "输入："
        '
        'NoteValueLabel
        '
        Me.NoteValueLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoteValueLabel.AutoSize = True
        Me.NoteValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoteValueLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteValueLabel.ForeColor = System.Drawing.Color.Black
        Me.NoteValueLabel.Location = New System.Drawing.Point(218, 218)
        Me.NoteValueLabel.Name = "NoteValueLabel"
        Me.NoteValueLabel.Size = New System.Drawing.Size(174, 16)
        Me.NoteValueLabel.TabIndex = 16
        Me.NoteValueLabel.Text = "输出："
        Me.NoteValueLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OptionsLayout
        '
        Me.OptionsLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionsLayout.BackColor = System.Drawing.Color.Transparent
        Me.OptionsLayout.ColumnCount = 3
        Me.OptionsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.OptionsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.OptionsLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.OptionsLayout.Controls.Add(Me.OptionCaptionA, 0, 3)
        Me.OptionsLayout.Controls.Add(Me.OptionCaptionB, 0, 1)
        Me.OptionsLayout.Controls.Add(Me.OptionBoxA, 1, 0)
        Me.OptionsLayout.Controls.Add(Me.OptionLabelTop, 0, 0)
        Me.OptionsLayout.Controls.Add(Me.OptionBoxE, 1, 4)
        Me.OptionsLayout.Controls.Add(Me.OptionBoxD, 1, 3)
        Me.OptionsLayout.Controls.Add(Me.OptionBoxB, 1, 1)
        Me.OptionsLayout.Controls.Add(Me.OptionBoxC, 1, 2)
        Me.OptionsLayout.Controls.Add(Me.OptionBoxF, 1, 5)
        Me.OptionsLayout.Controls.Add(Me.OptionCaptionC, 0, 2)
        Me.OptionsLayout.Controls.Add(Me.OptionCaptionD, 0, 4)
        Me.OptionsLayout.Controls.Add(Me.OptionCaptionE, 0, 5)
        Me.OptionsLayout.ForeColor = System.Drawing.Color.Black
        Me.OptionsLayout.Location = New System.Drawing.Point(3, 237)
        Me.OptionsLayout.Name = "OptionsLayout"
        Me.OptionsLayout.RowCount = 7
        Me.OptionsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.OptionsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.OptionsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.OptionsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.OptionsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.OptionsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.OptionsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.OptionsLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.OptionsLayout.Size = New System.Drawing.Size(209, 146)
        Me.OptionsLayout.TabIndex = 10
        '
        'OptionCaptionA
        '
        Me.OptionCaptionA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionCaptionA.AutoSize = True
        Me.OptionCaptionA.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.OptionCaptionA, "该值为水量平衡计算表中u，单位为%")
        Me.OptionCaptionA.Location = New System.Drawing.Point(3, 66)
        Me.OptionCaptionA.Name = "OptionCaptionA"
        Me.ContextHelp.SetShowHelp(Me.OptionCaptionA, True)
        Me.OptionCaptionA.Size = New System.Drawing.Size(111, 22)
        Me.OptionCaptionA.TabIndex = 9
        Me.OptionCaptionA.Text = "系数u"
        Me.OptionCaptionA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OptionCaptionB
        '
        Me.OptionCaptionB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionCaptionB.AutoSize = True
        Me.OptionCaptionB.ForeColor = System.Drawing.Color.Black
        Me.OptionCaptionB.Location = New System.Drawing.Point(3, 22)
        Me.OptionCaptionB.Name = "OptionCaptionB"
        Me.OptionCaptionB.Size = New System.Drawing.Size(111, 22)
        Me.OptionCaptionB.TabIndex = 7
        Me.OptionCaptionB.Text = "平均日降水量R"
        Me.OptionCaptionB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OptionBoxA
        '
        Me.OptionBoxA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionBoxA.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.OptionBoxA, "该值即为水量平衡计算法中的平均日降水量，为降水量除以降水天数！")
        Me.OptionBoxA.Location = New System.Drawing.Point(120, 3)
        Me.OptionBoxA.Name = "OptionBoxA"
        Me.ContextHelp.SetShowHelp(Me.OptionBoxA, True)
        Me.OptionBoxA.Size = New System.Drawing.Size(51, 20)
        Me.OptionBoxA.TabIndex = 1
        '
        'OptionLabelTop
        '
        Me.OptionLabelTop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionLabelTop.AutoSize = True
        Me.OptionLabelTop.ForeColor = System.Drawing.Color.Black
        Me.OptionLabelTop.Location = New System.Drawing.Point(3, 0)
        Me.OptionLabelTop.Name = "OptionLabelTop"
        Me.OptionLabelTop.Size = New System.Drawing.Size(111, 22)
        Me.OptionLabelTop.TabIndex = 2
        Me.OptionLabelTop.Text = "湿润层厚度："
        Me.OptionLabelTop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OptionBoxE
        '
        Me.OptionBoxE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionBoxE.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.OptionBoxE, "该值即为农田内水分平衡的含义，用前期降水量表示！")
        Me.OptionBoxE.Location = New System.Drawing.Point(120, 91)
        Me.OptionBoxE.Name = "OptionBoxE"
        Me.ContextHelp.SetShowHelp(Me.OptionBoxE, True)
        Me.OptionBoxE.Size = New System.Drawing.Size(51, 20)
        Me.OptionBoxE.TabIndex = 6
        '
        'OptionBoxD
        '
        Me.OptionBoxD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionBoxD.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.OptionBoxD, "该值能够详解为上下层土壤（形成农田内水分平衡层）中渗入和渗出或渗气的的量，用后期降水量表示请您注意：前后期降水的量取决于土壤土层的含水量！")
        Me.OptionBoxD.Location = New System.Drawing.Point(120, 69)
        Me.OptionBoxD.Name = "OptionBoxD"
        Me.ContextHelp.SetShowHelp(Me.OptionBoxD, True)
        Me.OptionBoxD.Size = New System.Drawing.Size(51, 20)
        Me.OptionBoxD.TabIndex = 5
        '
        'OptionBoxB
        '
        Me.OptionBoxB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionBoxB.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.OptionBoxB, "该值为根据您所设定的土壤湿润层厚度数据按照0.1米为厚度分类后，得到的每个0.1米厚的土壤体积，单位为立方米！")
        Me.OptionBoxB.Location = New System.Drawing.Point(120, 25)
        Me.OptionBoxB.Name = "OptionBoxB"
        Me.ContextHelp.SetShowHelp(Me.OptionBoxB, True)
        Me.OptionBoxB.Size = New System.Drawing.Size(51, 20)
        Me.OptionBoxB.TabIndex = 3
        '
        'OptionBoxC
        '
        Me.OptionBoxC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionBoxC.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.OptionBoxC, "该值来源您所设定的土壤湿润层下限，大小为%")
        Me.OptionBoxC.Location = New System.Drawing.Point(120, 47)
        Me.OptionBoxC.Name = "OptionBoxC"
        Me.ContextHelp.SetShowHelp(Me.OptionBoxC, True)
        Me.OptionBoxC.Size = New System.Drawing.Size(51, 20)
        Me.OptionBoxC.TabIndex = 4
        '
        'OptionBoxF
        '
        Me.OptionBoxF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionBoxF.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.OptionBoxF, "该值反应为ET0")
        Me.OptionBoxF.Location = New System.Drawing.Point(120, 113)
        Me.OptionBoxF.Name = "OptionBoxF"
        Me.ContextHelp.SetShowHelp(Me.OptionBoxF, True)
        Me.OptionBoxF.Size = New System.Drawing.Size(51, 20)
        Me.OptionBoxF.TabIndex = 11
        '
        'OptionCaptionC
        '
        Me.OptionCaptionC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionCaptionC.AutoSize = True
        Me.OptionCaptionC.ForeColor = System.Drawing.Color.Black
        Me.OptionCaptionC.Location = New System.Drawing.Point(3, 44)
        Me.OptionCaptionC.Name = "OptionCaptionC"
        Me.OptionCaptionC.Size = New System.Drawing.Size(111, 22)
        Me.OptionCaptionC.TabIndex = 10
        Me.OptionCaptionC.Text = "计算时段长度"
        Me.OptionCaptionC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OptionCaptionD
        '
        Me.OptionCaptionD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionCaptionD.AutoSize = True
        Me.OptionCaptionD.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.OptionCaptionD, "")
        Me.OptionCaptionD.Location = New System.Drawing.Point(3, 88)
        Me.OptionCaptionD.Name = "OptionCaptionD"
        Me.ContextHelp.SetShowHelp(Me.OptionCaptionD, True)
        Me.OptionCaptionD.Size = New System.Drawing.Size(111, 22)
        Me.OptionCaptionD.TabIndex = 8
        Me.OptionCaptionD.Text = "前期(最近时段)降水量"
        Me.OptionCaptionD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OptionCaptionE
        '
        Me.OptionCaptionE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionCaptionE.AutoSize = True
        Me.OptionCaptionE.ForeColor = System.Drawing.Color.Black
        Me.OptionCaptionE.Location = New System.Drawing.Point(3, 110)
        Me.OptionCaptionE.Name = "OptionCaptionE"
        Me.OptionCaptionE.Size = New System.Drawing.Size(111, 22)
        Me.OptionCaptionE.TabIndex = 12
        Me.OptionCaptionE.Text = "PET："
        Me.OptionCaptionE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SelectionLayout
        '
        Me.SelectionLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectionLayout.ColumnCount = 3
        Me.SelectionLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SelectionLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.SelectionLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.SelectionLayout.Controls.Add(Me.SelectionBox, 1, 1)
        Me.SelectionLayout.Controls.Add(Me.SelectionCaptionA, 0, 1)
        Me.SelectionLayout.Controls.Add(Me.UnitComboBox, 1, 3)
        Me.SelectionLayout.Controls.Add(Me.SelectionCaptionB, 0, 3)
        Me.SelectionLayout.ForeColor = System.Drawing.Color.Black
        Me.SelectionLayout.Location = New System.Drawing.Point(398, 237)
        Me.SelectionLayout.Name = "SelectionLayout"
        Me.SelectionLayout.RowCount = 5
        Me.SelectionLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.SelectionLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 54.16667!))
        Me.SelectionLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.83333!))
        Me.SelectionLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.SelectionLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.SelectionLayout.Size = New System.Drawing.Size(190, 146)
        Me.SelectionLayout.TabIndex = 19
        '
        'SelectionBox
        '
        Me.SelectionBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectionBox.ForeColor = System.Drawing.Color.Black
        Me.ContextHelp.SetHelpString(Me.SelectionBox, "您可以通过修改此文本对输出结果进行备注。")
        Me.SelectionBox.Location = New System.Drawing.Point(92, 53)
        Me.SelectionBox.Name = "SelectionBox"
        Me.ContextHelp.SetShowHelp(Me.SelectionBox, True)
        Me.SelectionBox.Size = New System.Drawing.Size(57, 20)
        Me.SelectionBox.TabIndex = 11
        '
        'SelectionCaptionA
        '
        Me.SelectionCaptionA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectionCaptionA.AutoSize = True
        Me.SelectionCaptionA.ForeColor = System.Drawing.Color.Black
        Me.SelectionCaptionA.Location = New System.Drawing.Point(3, 50)
        Me.SelectionCaptionA.Name = "SelectionCaptionA"
        Me.SelectionCaptionA.Size = New System.Drawing.Size(83, 26)
        Me.SelectionCaptionA.TabIndex = 12
        Me.SelectionCaptionA.Text = "土层持水性研究深度:"
        Me.SelectionCaptionA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitComboBox
        '
        Me.UnitComboBox.FormattingEnabled = True
        Me.UnitComboBox.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "110", "120", "130", "140", "150", "160"})
        Me.UnitComboBox.Location = New System.Drawing.Point(92, 101)
        Me.UnitComboBox.Name = "UnitComboBox"
        Me.UnitComboBox.Size = New System.Drawing.Size(57, 21)
        Me.UnitComboBox.TabIndex = 13
        '
        'SelectionCaptionB
        '
        Me.SelectionCaptionB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectionCaptionB.AutoSize = True
        Me.SelectionCaptionB.ForeColor = System.Drawing.Color.Black
        Me.SelectionCaptionB.Location = New System.Drawing.Point(3, 98)
        Me.SelectionCaptionB.Name = "SelectionCaptionB"
        Me.SelectionCaptionB.Size = New System.Drawing.Size(83, 25)
        Me.SelectionCaptionB.TabIndex = 8
        Me.SelectionCaptionB.Text = "计算所需灌溉水量："
        Me.SelectionCaptionB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComputeButton
        '
        Me.ComputeButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComputeButton.Location = New System.Drawing.Point(3, 403)
        Me.ComputeButton.Name = "ComputeButton"
        Me.ComputeButton.Size = New System.Drawing.Size(93, 28)
        Me.ComputeButton.TabIndex = 20
        Me.ComputeButton.Text = "输出结果"
        Me.ComputeButton.UseVisualStyleBackColor = True
        '
        'ReportCaption
        '
        Me.ReportCaption.AutoSize = True
        Me.ReportCaption.BackColor = System.Drawing.Color.Transparent
        Me.ReportCaption.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportCaption.ForeColor = System.Drawing.SystemColors.Info
        Me.ReportCaption.Location = New System.Drawing.Point(594, 0)
        Me.ReportCaption.Name = "ReportCaption"
        Me.ReportCaption.Size = New System.Drawing.Size(187, 13)
        Me.ReportCaption.TabIndex = 21
        Me.ReportCaption.Text = "注意事项：请在相应位置填入数据，否则无效。"
        Me.ReportCaption.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.Location = New System.Drawing.Point(218, 403)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(75, 28)
        Me.PrintButton.TabIndex = 22
        Me.PrintButton.Text = "保存结果"
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'ReportTitleLabel
        '
        Me.ReportTitleLabel.AutoSize = True
        Me.ReportTitleLabel.Location = New System.Drawing.Point(3, 0)
        Me.ReportTitleLabel.Name = "ReportTitleLabel"
        Me.ReportTitleLabel.Size = New System.Drawing.Size(58, 13)
        Me.ReportTitleLabel.TabIndex = 23
        Me.ReportTitleLabel.Text = "Label20"
        '
        'ReportBox
        '
        Me.ReportBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportBox.BackColor = System.Drawing.SystemColors.Control
        Me.ReportBox.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportBox.Location = New System.Drawing.Point(3, 443)
        Me.ReportBox.Name = "ReportBox"
        Me.ReportBox.Size = New System.Drawing.Size(795, 104)
        Me.ReportBox.TabIndex = 21
        Me.ReportBox.Text = ""
        '
        'DewPointForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 555)
        Me.Controls.Add(Me.MainLayout)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DewPointForm"
        Me.Text = "水量平衡法计算器"
        Me.MainLayout.ResumeLayout(False)
        Me.ContentLayout.ResumeLayout(False)
        Me.ContentLayout.PerformLayout()
        Me.ReadoutLayout.ResumeLayout(False)
        Me.ReadoutLayout.PerformLayout()
        Me.ResultsLayout.ResumeLayout(False)
        Me.ResultsLayout.PerformLayout()
        Me.InputsLayout.ResumeLayout(False)
        Me.InputsLayout.PerformLayout()
        Me.OptionsLayout.ResumeLayout(False)
        Me.OptionsLayout.PerformLayout()
        Me.SelectionLayout.ResumeLayout(False)
        Me.SelectionLayout.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ContentLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents ReadoutLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ReadoutBox As System.Windows.Forms.TextBox
    Friend WithEvents ReadoutCaption As System.Windows.Forms.Label
    Friend WithEvents ResultsLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ResultCaption As System.Windows.Forms.Label
    Friend WithEvents ResultPrimaryBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultPrimaryCaption As System.Windows.Forms.Label
    Friend WithEvents ResultSecondaryBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultTertiaryBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultTertiaryCaption As System.Windows.Forms.Label
    Friend WithEvents InputsLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents InputCaption As System.Windows.Forms.Label
    Friend WithEvents InputBoxA As System.Windows.Forms.TextBox
    Friend WithEvents InputCaptionB As System.Windows.Forms.Label
    Friend WithEvents InputBoxB As System.Windows.Forms.TextBox
    Friend WithEvents InputBoxC As System.Windows.Forms.TextBox
    Friend WithEvents InputCaptionC As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents NoteValueLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OptionCaptionA As System.Windows.Forms.Label
    Friend WithEvents OptionCaptionB As System.Windows.Forms.Label
    Friend WithEvents OptionBoxA As System.Windows.Forms.TextBox
    Friend WithEvents OptionLabelTop As System.Windows.Forms.Label
    Friend WithEvents OptionBoxE As System.Windows.Forms.TextBox
    Friend WithEvents OptionBoxD As System.Windows.Forms.TextBox
    Friend WithEvents OptionBoxB As System.Windows.Forms.TextBox
    Friend WithEvents OptionBoxC As System.Windows.Forms.TextBox
    Friend WithEvents OptionBoxF As System.Windows.Forms.TextBox
    Friend WithEvents OptionCaptionC As System.Windows.Forms.Label
    Friend WithEvents OptionCaptionD As System.Windows.Forms.Label
    Friend WithEvents OptionCaptionE As System.Windows.Forms.Label
    Friend WithEvents SelectionLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SelectionCaptionA As System.Windows.Forms.Label
    Friend WithEvents SelectionCaptionB As System.Windows.Forms.Label
    Friend WithEvents SelectionBox As System.Windows.Forms.TextBox
    Friend WithEvents ComputeButton As System.Windows.Forms.Button
    Friend WithEvents ReportBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolTipHelper As System.Windows.Forms.ToolTip
    Friend WithEvents ContextHelp As System.Windows.Forms.HelpProvider
    Friend WithEvents ReportCaption As System.Windows.Forms.Label
    Friend WithEvents UnitComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents ReportDocument As PreviewPrintDocument
    Friend WithEvents ReportTitleLabel As System.Windows.Forms.Label
End Class
