Namespace CaldeZo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form35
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form35))
        Me.CodeTextBox = New System.Windows.Forms.TextBox()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DateTextBox = New System.Windows.Forms.TextBox()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.NoteTextBox = New System.Windows.Forms.TextBox()
        Me.CategoryLabel = New System.Windows.Forms.Label()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.PriorityComboBox = New System.Windows.Forms.ComboBox()
        Me.ReferenceLabel = New System.Windows.Forms.Label()
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.FontLabel = New System.Windows.Forms.Label()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.ValueCaptionLabel = New System.Windows.Forms.Label()
        Me.ValueTextBox = New System.Windows.Forms.TextBox()
        Me.SecondValueTextBox = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox = New System.Windows.Forms.TextBox()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.FilterLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.FilterLabel = New System.Windows.Forms.Label()
        Me.SearchLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.SearchLabel = New System.Windows.Forms.Label()
        Me.FilterTextBox = New System.Windows.Forms.TextBox()
        Me.OuterLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.InnerLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.TipProvider = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainLayout.SuspendLayout()
        Me.FilterLayout.SuspendLayout()
        Me.SearchLayout.SuspendLayout()
        Me.OuterLayout.SuspendLayout()
        Me.InnerLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'CodeTextBox
        '
        Me.CodeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CodeTextBox.Location = New System.Drawing.Point(160, 183)
        Me.CodeTextBox.Name = AppText.UiStrings.CodeTextBoxName()
        Me.CodeTextBox.Size = New System.Drawing.Size(72, 21)
        Me.CodeTextBox.TabIndex = 0
        '
        'StatusComboBox
        '
        Me.StatusComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {AppText.UiStrings.StatusItem1(), AppText.UiStrings.StatusItem2()})
        Me.StatusComboBox.Location = New System.Drawing.Point(160, 3)
        Me.StatusComboBox.Name = AppText.UiStrings.StatusComboBoxName()
        Me.StatusComboBox.Size = New System.Drawing.Size(79, 21)
        Me.StatusComboBox.TabIndex = 1
        '
        'TitleLabel
        '
        Me.TitleLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(3, 180)
        Me.TitleLabel.Name = AppText.UiStrings.TitleLabelName()
        Me.TitleLabel.Size = New System.Drawing.Size(151, 25)
        Me.TitleLabel.TabIndex = 2
        Me.TitleLabel.Text = AppText.UiStrings.TitleLabelText()
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(3, 155)
        Me.DescriptionLabel.Name = AppText.UiStrings.DescriptionLabelName()
        Me.DescriptionLabel.Size = New System.Drawing.Size(151, 25)
        Me.DescriptionLabel.TabIndex = 4
        Me.DescriptionLabel.Text = AppText.UiStrings.DescriptionLabelText()
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DescriptionTextBox.Location = New System.Drawing.Point(160, 158)
        Me.DescriptionTextBox.Name = AppText.UiStrings.DescriptionTextBoxName()
        Me.DescriptionTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DescriptionTextBox.TabIndex = 3
        '
        'DateLabel
        '
        Me.DateLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(3, 50)
        Me.DateLabel.Name = AppText.UiStrings.DateLabelName()
        Me.DateLabel.Size = New System.Drawing.Size(151, 25)
        Me.DateLabel.TabIndex = 6
        Me.DateLabel.Text = AppText.UiStrings.DateLabelText()
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTextBox
        '
        Me.DateTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DateTextBox.Location = New System.Drawing.Point(160, 53)
        Me.DateTextBox.Name = AppText.UiStrings.DateTextBoxName()
        Me.DateTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DateTextBox.TabIndex = 5
        '
        'AmountLabel
        '
        Me.AmountLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Location = New System.Drawing.Point(3, 75)
        Me.AmountLabel.Name = AppText.UiStrings.AmountLabelName()
        Me.AmountLabel.Size = New System.Drawing.Size(151, 25)
        Me.AmountLabel.TabIndex = 8
        Me.AmountLabel.Text = AppText.UiStrings.AmountLabelText()
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AmountTextBox.Location = New System.Drawing.Point(160, 78)
        Me.AmountTextBox.Name = AppText.UiStrings.AmountTextBoxName()
        Me.AmountTextBox.Size = New System.Drawing.Size(72, 21)
        Me.AmountTextBox.TabIndex = 7
        '
        'NoteLabel
        '
        Me.NoteLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Location = New System.Drawing.Point(3, 100)
        Me.NoteLabel.Name = AppText.UiStrings.NoteLabelName()
        Me.NoteLabel.Size = New System.Drawing.Size(151, 25)
        Me.NoteLabel.TabIndex = 10
        Me.NoteLabel.Text = AppText.UiStrings.NoteLabelText()
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NoteTextBox
        '
        Me.NoteTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NoteTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.NoteTextBox.Location = New System.Drawing.Point(160, 103)
        Me.NoteTextBox.Name = AppText.UiStrings.NoteTextBoxName()
        Me.NoteTextBox.Size = New System.Drawing.Size(72, 21)
        Me.NoteTextBox.TabIndex = 9
        Me.NoteTextBox.Text = AppText.UiStrings.NoteTextBoxText()
        '
        'CategoryLabel
        '
        Me.CategoryLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CategoryLabel.AutoSize = True
        Me.CategoryLabel.Location = New System.Drawing.Point(3, 0)
        Me.CategoryLabel.Name = AppText.UiStrings.CategoryLabelName()
        Me.CategoryLabel.Size = New System.Drawing.Size(151, 25)
        Me.CategoryLabel.TabIndex = 11
        Me.CategoryLabel.Text = AppText.UiStrings.CategoryLabelText()
        Me.CategoryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubtitleLabel.AutoSize = True
        Me.SubtitleLabel.Location = New System.Drawing.Point(3, 25)
        Me.SubtitleLabel.Name = AppText.UiStrings.SubtitleLabelName()
        Me.SubtitleLabel.Size = New System.Drawing.Size(151, 25)
        Me.SubtitleLabel.TabIndex = 13
        Me.SubtitleLabel.Text = AppText.UiStrings.SubtitleLabelText()
        Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PriorityComboBox
        '
        Me.PriorityComboBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PriorityComboBox.FormattingEnabled = True
        Me.PriorityComboBox.Items.AddRange(New Object() {AppText.UiStrings.PriorityItem1(), AppText.UiStrings.PriorityItem2(), AppText.UiStrings.PriorityItem3(), AppText.UiStrings.PriorityItem4(), AppText.UiStrings.PriorityItem5(), AppText.UiStrings.PriorityItem6(), AppText.UiStrings.PriorityItem7(), AppText.UiStrings.PriorityItem8(), AppText.UiStrings.PriorityItem9(), AppText.UiStrings.PriorityItem10(), AppText.UiStrings.PriorityItem11(), AppText.UiStrings.PriorityItem12(), AppText.UiStrings.PriorityItem13(), AppText.UiStrings.PriorityItem14()})
        Me.PriorityComboBox.Location = New System.Drawing.Point(160, 28)
        Me.PriorityComboBox.Name = AppText.UiStrings.PriorityComboBoxName()
        Me.PriorityComboBox.Size = New System.Drawing.Size(193, 21)
        Me.PriorityComboBox.TabIndex = 12
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.Location = New System.Drawing.Point(3, 125)
        Me.ReferenceLabel.Name = AppText.UiStrings.ReferenceLabelName()
        Me.ReferenceLabel.Size = New System.Drawing.Size(151, 30)
        Me.ReferenceLabel.TabIndex = 15
        Me.ReferenceLabel.Text = AppText.UiStrings.ReferenceLabelText()
        Me.ReferenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ReferenceTextBox.Location = New System.Drawing.Point(3, 3)
        Me.ReferenceTextBox.Name = AppText.UiStrings.ReferenceTextBoxName()
        Me.ReferenceTextBox.Size = New System.Drawing.Size(67, 21)
        Me.ReferenceTextBox.TabIndex = 14
        '
        'MainLayout
        '
        Me.MainLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MainLayout.ColumnCount = 2
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.38202!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.61798!))
        Me.MainLayout.Controls.Add(Me.FontLabel, 0, 11)
        Me.MainLayout.Controls.Add(Me.ReferenceLabel, 0, 5)
        Me.MainLayout.Controls.Add(Me.DateLabel, 0, 2)
        Me.MainLayout.Controls.Add(Me.DateTextBox, 1, 2)
        Me.MainLayout.Controls.Add(Me.NoteTextBox, 1, 4)
        Me.MainLayout.Controls.Add(Me.NoteLabel, 0, 4)
        Me.MainLayout.Controls.Add(Me.AmountLabel, 0, 3)
        Me.MainLayout.Controls.Add(Me.AmountTextBox, 1, 3)
        Me.MainLayout.Controls.Add(Me.DescriptionLabel, 0, 6)
        Me.MainLayout.Controls.Add(Me.DescriptionTextBox, 1, 6)
        Me.MainLayout.Controls.Add(Me.TitleLabel, 0, 7)
        Me.MainLayout.Controls.Add(Me.CodeTextBox, 1, 7)
        Me.MainLayout.Controls.Add(Me.CategoryLabel, 0, 0)
        Me.MainLayout.Controls.Add(Me.StatusComboBox, 1, 0)
        Me.MainLayout.Controls.Add(Me.SubtitleLabel, 0, 1)
        Me.MainLayout.Controls.Add(Me.PriorityComboBox, 1, 1)
        Me.MainLayout.Controls.Add(Me.HeaderLabel, 0, 8)
        Me.MainLayout.Controls.Add(Me.ValueLabel, 0, 10)
        Me.MainLayout.Controls.Add(Me.ValueCaptionLabel, 0, 9)
        Me.MainLayout.Controls.Add(Me.ValueTextBox, 1, 9)
        Me.MainLayout.Controls.Add(Me.SecondValueTextBox, 1, 10)
        Me.MainLayout.Controls.Add(Me.ExtraTextBox, 1, 11)
        Me.MainLayout.Controls.Add(Me.FooterLabel, 0, 12)
        Me.MainLayout.Controls.Add(Me.HintLabel, 0, 13)
        Me.MainLayout.Controls.Add(Me.FilterLayout, 1, 5)
        Me.MainLayout.Controls.Add(Me.SearchLayout, 1, 13)
        Me.MainLayout.Location = New System.Drawing.Point(3, 3)
        Me.MainLayout.Name = AppText.UiStrings.MainLayoutName()
        Me.MainLayout.RowCount = 15
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.Size = New System.Drawing.Size(356, 345)
        Me.MainLayout.TabIndex = 16
        '
        'FontLabel
        '
        Me.FontLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FontLabel.AutoSize = True
        Me.FontLabel.Location = New System.Drawing.Point(3, 272)
        Me.FontLabel.Name = AppText.UiStrings.FontLabelName()
        Me.FontLabel.Size = New System.Drawing.Size(151, 25)
        Me.FontLabel.TabIndex = 19
        Me.FontLabel.Text = AppText.UiStrings.FontLabelText()
        Me.FontLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Font = New System.Drawing.Font(AppText.UiStrings.FontName(), 8.25!, System.Drawing.FontStyle.Bold)
        Me.HeaderLabel.Location = New System.Drawing.Point(3, 205)
        Me.HeaderLabel.Name = AppText.UiStrings.HeaderLabelName()
        Me.HeaderLabel.Size = New System.Drawing.Size(151, 17)
        Me.HeaderLabel.TabIndex = 16
        Me.HeaderLabel.Text = AppText.UiStrings.HeaderLabelText()
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValueLabel
        '
        Me.ValueLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Location = New System.Drawing.Point(3, 247)
        Me.ValueLabel.Name = AppText.UiStrings.ValueLabelName()
        Me.ValueLabel.Size = New System.Drawing.Size(151, 25)
        Me.ValueLabel.TabIndex = 17
        Me.ValueLabel.Text = AppText.UiStrings.ValueLabelText()
        Me.ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValueCaptionLabel
        '
        Me.ValueCaptionLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ValueCaptionLabel.AutoSize = True
        Me.ValueCaptionLabel.Location = New System.Drawing.Point(3, 222)
        Me.ValueCaptionLabel.Name = AppText.UiStrings.ValueCaptionLabelName()
        Me.ValueCaptionLabel.Size = New System.Drawing.Size(151, 25)
        Me.ValueCaptionLabel.TabIndex = 18
        Me.ValueCaptionLabel.Text = AppText.UiStrings.ValueCaptionLabelText()
        Me.ValueCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValueTextBox
        '
        Me.ValueTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ValueTextBox.Location = New System.Drawing.Point(160, 225)
        Me.ValueTextBox.Name = AppText.UiStrings.ValueTextBoxName()
        Me.ValueTextBox.Size = New System.Drawing.Size(72, 21)
        Me.ValueTextBox.TabIndex = 20
        Me.ValueTextBox.Text = AppText.UiStrings.ValueTextBoxText()
        '
        'SecondValueTextBox
        '
        Me.SecondValueTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SecondValueTextBox.Location = New System.Drawing.Point(160, 250)
        Me.SecondValueTextBox.Name = AppText.UiStrings.SecondValueTextBoxName()
        Me.SecondValueTextBox.Size = New System.Drawing.Size(72, 21)
        Me.SecondValueTextBox.TabIndex = 21
        Me.SecondValueTextBox.Text = AppText.UiStrings.SecondValueTextBoxText()
        '
        'ExtraTextBox
        '
        Me.ExtraTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExtraTextBox.Location = New System.Drawing.Point(160, 275)
        Me.ExtraTextBox.Name = AppText.UiStrings.ExtraTextBoxName()
        Me.ExtraTextBox.Size = New System.Drawing.Size(72, 21)
        Me.ExtraTextBox.TabIndex = 22
        Me.ExtraTextBox.Text = AppText.UiStrings.ExtraTextBoxText()
        '
        'FooterLabel
        '
        Me.FooterLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Font = New System.Drawing.Font(AppText.UiStrings.FontName(), 8.25!, System.Drawing.FontStyle.Bold)
        Me.FooterLabel.Location = New System.Drawing.Point(3, 297)
        Me.FooterLabel.Name = AppText.UiStrings.FooterLabelName()
        Me.FooterLabel.Size = New System.Drawing.Size(151, 17)
        Me.FooterLabel.TabIndex = 23
        Me.FooterLabel.Text = AppText.UiStrings.FooterLabelText()
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HintLabel
        '
        Me.HintLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HintLabel.AutoSize = True
        Me.HintLabel.Location = New System.Drawing.Point(3, 314)
        Me.HintLabel.Name = AppText.UiStrings.HintLabelName()
        Me.HintLabel.Size = New System.Drawing.Size(151, 30)
        Me.HintLabel.TabIndex = 24
        Me.HintLabel.Text = AppText.UiStrings.HintLabelText()
        Me.HintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TipProvider.SetToolTip(Me.HintLabel, AppText.UiStrings.HintToolTip())
        '
        'FilterLayout
        '
        Me.FilterLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilterLayout.ColumnCount = 2
        Me.FilterLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.FilterLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.FilterLayout.Controls.Add(Me.ReferenceTextBox, 0, 0)
        Me.FilterLayout.Controls.Add(Me.FilterLabel, 1, 0)
        Me.FilterLayout.Location = New System.Drawing.Point(160, 128)
        Me.FilterLayout.Name = AppText.UiStrings.FilterLayoutName()
        Me.FilterLayout.RowCount = 1
        Me.FilterLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.FilterLayout.Size = New System.Drawing.Size(193, 24)
        Me.FilterLayout.TabIndex = 28
        '
        'FilterLabel
        '
        Me.FilterLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilterLabel.AutoSize = True
        Me.FilterLabel.Font = New System.Drawing.Font(AppText.UiStrings.FontName(), 8.25!, System.Drawing.FontStyle.Italic)
        Me.FilterLabel.Location = New System.Drawing.Point(77, 0)
        Me.FilterLabel.Name = AppText.UiStrings.FilterLabelName()
        Me.FilterLabel.Size = New System.Drawing.Size(113, 24)
        Me.FilterLabel.TabIndex = 15
        Me.FilterLabel.Text = AppText.UiStrings.FilterLabelText()
        Me.FilterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchLayout
        '
        Me.SearchLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchLayout.ColumnCount = 2
        Me.SearchLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.65979!))
        Me.SearchLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.34021!))
        Me.SearchLayout.Controls.Add(Me.SearchLabel, 1, 0)
        Me.SearchLayout.Controls.Add(Me.FilterTextBox, 0, 0)
        Me.SearchLayout.Location = New System.Drawing.Point(160, 317)
        Me.SearchLayout.Name = AppText.UiStrings.SearchLayoutName()
        Me.SearchLayout.RowCount = 1
        Me.SearchLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.SearchLayout.Size = New System.Drawing.Size(193, 24)
        Me.SearchLayout.TabIndex = 29
        '
        'SearchLabel
        '
        Me.SearchLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchLabel.AutoSize = True
        Me.SearchLabel.Font = New System.Drawing.Font(AppText.UiStrings.FontName(), 8.25!, System.Drawing.FontStyle.Italic)
        Me.SearchLabel.Location = New System.Drawing.Point(77, 0)
        Me.SearchLabel.Name = AppText.UiStrings.SearchLabelName()
        Me.SearchLabel.Size = New System.Drawing.Size(113, 24)
        Me.SearchLabel.TabIndex = 30
        Me.SearchLabel.Text = AppText.UiStrings.SearchLabelText()
        Me.SearchLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FilterTextBox.Location = New System.Drawing.Point(3, 3)
        Me.FilterTextBox.Name = AppText.UiStrings.FilterTextBoxName()
        Me.FilterTextBox.Size = New System.Drawing.Size(68, 21)
        Me.FilterTextBox.TabIndex = 26
        Me.FilterTextBox.Text = AppText.UiStrings.FilterTextBoxText()
        '
        'OuterLayout
        '
        Me.OuterLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OuterLayout.ColumnCount = 1
        Me.OuterLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.OuterLayout.Controls.Add(Me.InnerLayout, 0, 1)
        Me.OuterLayout.Controls.Add(Me.MainLayout, 0, 0)
        Me.OuterLayout.Location = New System.Drawing.Point(7, 8)
        Me.OuterLayout.Name = AppText.UiStrings.OuterLayoutName()
        Me.OuterLayout.RowCount = 2
        Me.OuterLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.2439!))
        Me.OuterLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.756098!))
        Me.OuterLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.OuterLayout.Size = New System.Drawing.Size(362, 389)
        Me.OuterLayout.TabIndex = 17
        '
        'InnerLayout
        '
        Me.InnerLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InnerLayout.ColumnCount = 2
        Me.InnerLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.InnerLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.InnerLayout.Controls.Add(Me.OkButton, 0, 0)
        Me.InnerLayout.Controls.Add(Me.CancelButton, 1, 0)
        Me.InnerLayout.Location = New System.Drawing.Point(3, 354)
        Me.InnerLayout.Name = AppText.UiStrings.InnerLayoutName()
        Me.InnerLayout.RowCount = 1
        Me.InnerLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.InnerLayout.Size = New System.Drawing.Size(233, 32)
        Me.InnerLayout.TabIndex = 18
        '
        'OkButton
        '
        Me.OkButton.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkButton.Location = New System.Drawing.Point(3, 3)
        Me.OkButton.Name = AppText.UiStrings.OkButtonName()
        Me.OkButton.Size = New System.Drawing.Size(110, 26)
        Me.OkButton.TabIndex = 0
        Me.OkButton.Text = AppText.UiStrings.OkButtonText()
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Location = New System.Drawing.Point(119, 3)
        Me.CancelButton.Name = AppText.UiStrings.CancelButtonName()
        Me.CancelButton.Size = New System.Drawing.Size(111, 26)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = AppText.UiStrings.CancelButtonText()
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'Form35
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(373, 400)
        Me.Controls.Add(Me.OuterLayout)
        Me.Font = New System.Drawing.Font(AppText.UiStrings.FontName(), 8.25!)
        Me.Icon = CType(resources.GetObject(AppText.UiStrings.IconResourceKey()), System.Drawing.Icon)
        Me.Name = AppText.UiStrings.FormName()
        Me.Text = AppText.UiStrings.FormText()
        Me.MainLayout.ResumeLayout(False)
        Me.MainLayout.PerformLayout()
        Me.FilterLayout.ResumeLayout(False)
        Me.FilterLayout.PerformLayout()
        Me.SearchLayout.ResumeLayout(False)
        Me.SearchLayout.PerformLayout()
        Me.OuterLayout.ResumeLayout(False)
        Me.InnerLayout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CodeTextBox As TextBox
    Friend WithEvents StatusComboBox As ComboBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents DescriptionTextBox As TextBox
    Friend WithEvents DateLabel As Label
    Friend WithEvents DateTextBox As TextBox
    Friend WithEvents AmountLabel As Label
    Friend WithEvents AmountTextBox As TextBox
    Friend WithEvents NoteLabel As Label
    Friend WithEvents NoteTextBox As TextBox
    Friend WithEvents CategoryLabel As Label
    Friend WithEvents SubtitleLabel As Label
    Friend WithEvents PriorityComboBox As ComboBox
    Friend WithEvents ReferenceLabel As Label
    Friend WithEvents ReferenceTextBox As TextBox
    Friend WithEvents MainLayout As TableLayoutPanel
    Friend WithEvents OuterLayout As TableLayoutPanel
    Friend WithEvents InnerLayout As TableLayoutPanel
    Friend WithEvents OkButton As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents FontLabel As Label
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents ValueLabel As Label
    Friend WithEvents ValueCaptionLabel As Label
    Friend WithEvents ValueTextBox As TextBox
    Friend WithEvents SecondValueTextBox As TextBox
    Friend WithEvents ExtraTextBox As TextBox
    Friend WithEvents FooterLabel As Label
    Friend WithEvents HintLabel As Label
    Friend WithEvents FilterTextBox As TextBox
    Friend WithEvents FilterLayout As TableLayoutPanel
    Friend WithEvents FilterLabel As Label
    Friend WithEvents SearchLayout As TableLayoutPanel
    Friend WithEvents SearchLabel As Label
    Friend WithEvents TipProvider As ToolTip
End Class
End Namespace
