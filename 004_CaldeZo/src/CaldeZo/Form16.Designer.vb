Namespace CaldeZo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form16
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form16))
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.SizeLabel = New System.Windows.Forms.Label()
        Me.SeparatorLabel = New System.Windows.Forms.Label()
        Me.PatternLabel = New System.Windows.Forms.Label()
        Me.CompressLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.LevelLabel = New System.Windows.Forms.Label()
        Me.FormatLabel = New System.Windows.Forms.Label()
        Me.VerboseLabel = New System.Windows.Forms.Label()
        Me.ModeLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.PortTextBox = New System.Windows.Forms.TextBox()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.HeightLabel = New System.Windows.Forms.Label()
        Me.ProxyPortLabel = New System.Windows.Forms.Label()
        Me.LimitLabel = New System.Windows.Forms.Label()
        Me.UserTextBox = New System.Windows.Forms.TextBox()
        Me.EnableLogCheckBox = New System.Windows.Forms.CheckBox()
        Me.CompressCheckBox = New System.Windows.Forms.CheckBox()
        Me.BackupTextBox = New System.Windows.Forms.TextBox()
        Me.SelectAllCheckBox = New System.Windows.Forms.CheckBox()
        Me.ServerTextBox = New System.Windows.Forms.TextBox()
        Me.ThresholdTextBox = New System.Windows.Forms.TextBox()
        Me.HeightTextBox = New System.Windows.Forms.TextBox()
        Me.LimitTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTextBox = New System.Windows.Forms.TextBox()
        Me.ProxyPortTextBox = New System.Windows.Forms.TextBox()
        Me.TitleTextBox = New System.Windows.Forms.TextBox()
        Me.LayoutGroup = New System.Windows.Forms.GroupBox()
        Me.ContactLabel = New System.Windows.Forms.Label()
        Me.BackupPathTextBox = New System.Windows.Forms.TextBox()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.AuthorLabel = New System.Windows.Forms.Label()
        Me.ExtensionLabel = New System.Windows.Forms.Label()
        Me.PrefixLabel = New System.Windows.Forms.Label()
        Me.SuffixLabel = New System.Windows.Forms.Label()
        Me.BackupLabel = New System.Windows.Forms.Label()
        Me.ProxyTextBox = New System.Windows.Forms.TextBox()
        Me.ProxyLabel = New System.Windows.Forms.Label()
        Me.ThresholdLabel = New System.Windows.Forms.Label()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.OffsetLabel = New System.Windows.Forms.Label()
        Me.DelayLabel = New System.Windows.Forms.Label()
        Me.DelayTextBox = New System.Windows.Forms.TextBox()
        Me.TimeoutLabel = New System.Windows.Forms.Label()
        Me.ConfirmCheckBox = New System.Windows.Forms.CheckBox()
        Me.ThemeComboBox = New System.Windows.Forms.ComboBox()
        Me.UseProxyCheckBox = New System.Windows.Forms.CheckBox()
        Me.OffsetTextBox = New System.Windows.Forms.TextBox()
        Me.RetryTextBox = New System.Windows.Forms.TextBox()
        Me.TimeoutTextBox = New System.Windows.Forms.TextBox()
        Me.IntervalTextBox = New System.Windows.Forms.TextBox()
        Me.RetentionLabel = New System.Windows.Forms.Label()
        Me.ShowAdvancedCheckBox = New System.Windows.Forms.CheckBox()
        Me.ExportGroup = New System.Windows.Forms.GroupBox()
        Me.ModeDescriptionLabel = New System.Windows.Forms.Label()
        Me.ShowHiddenCheckBox = New System.Windows.Forms.CheckBox()
        Me.ModeTextBox = New System.Windows.Forms.TextBox()
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoStartCheckBox = New System.Windows.Forms.CheckBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.VerboseCheckBox = New System.Windows.Forms.CheckBox()
        Me.FolderLabel = New System.Windows.Forms.Label()
        Me.ProfileComboBox = New System.Windows.Forms.ComboBox()
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AdvancedMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeGroup = New System.Windows.Forms.GroupBox()
        Me.SecondModeRadio = New System.Windows.Forms.RadioButton()
        Me.FirstModeRadio = New System.Windows.Forms.RadioButton()
        Me.ProfileGroup = New System.Windows.Forms.GroupBox()
        Me.ModeSelectComboBox = New System.Windows.Forms.ComboBox()
        Me.LanguageComboBox = New System.Windows.Forms.ComboBox()
        Me.BackupPathLabel = New System.Windows.Forms.Label()
        Me.HelpButton = New System.Windows.Forms.Button()
        Me.AdvancedGroup = New System.Windows.Forms.GroupBox()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.SelectLabel = New System.Windows.Forms.Label()
        Me.ModeSelectLabel = New System.Windows.Forms.Label()
        Me.ServerLabel = New System.Windows.Forms.Label()
        Me.ChannelLabel = New System.Windows.Forms.Label()
        Me.QueueLabel = New System.Windows.Forms.Label()
        Me.WorkerLabel = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.DurationLabel = New System.Windows.Forms.Label()
        Me.StartLabel = New System.Windows.Forms.Label()
        Me.EndLabel = New System.Windows.Forms.Label()
        Me.StatusCaptionLabel = New System.Windows.Forms.Label()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.LocationLabel = New System.Windows.Forms.Label()
        Me.SourceLabel = New System.Windows.Forms.Label()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.WarningLabel = New System.Windows.Forms.Label()
        Me.PermissionLabel = New System.Windows.Forms.Label()
        Me.GroupLabel = New System.Windows.Forms.Label()
        Me.OwnerLabel = New System.Windows.Forms.Label()
        Me.AccessedLabel = New System.Windows.Forms.Label()
        Me.CreatedLabel = New System.Windows.Forms.Label()
        Me.TargetLabel = New System.Windows.Forms.Label()
        Me.ModifiedLabel = New System.Windows.Forms.Label()
        Me.ButtonLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.FooterLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.OptionsGroup.SuspendLayout()
        Me.LayoutGroup.SuspendLayout()
        Me.ExportGroup.SuspendLayout()
        Me.ContextMenu.SuspendLayout()
        Me.ModeGroup.SuspendLayout()
        Me.ProfileGroup.SuspendLayout()
        Me.AdvancedGroup.SuspendLayout()
        Me.MainLayout.SuspendLayout()
        Me.ButtonLayout.SuspendLayout()
        Me.FooterLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'ResetButton
        '
        Me.ResetButton.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResetButton.BackColor = System.Drawing.SystemColors.Control
        Me.ResetButton.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ResetButton.Location = New System.Drawing.Point(3, 34)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(130, 22)
        Me.ResetButton.TabIndex = 74
        Me.ResetButton.Text = "COM SNIFFER ACTIF"
        Me.ResetButton.UseVisualStyleBackColor = False
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(3, 20)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(57, 11)
        Me.StatusLabel.TabIndex = 46
        Me.StatusLabel.Text = "Adresse IP"
        '
        'PathTextBox
        '
        Me.PathTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathTextBox.Location = New System.Drawing.Point(116, 179)
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(45, 18)
        Me.PathTextBox.TabIndex = 3
        Me.PathTextBox.Text = "0"
        '
        'NameTextBox
        '
        Me.NameTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox.Location = New System.Drawing.Point(189, 3)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(84, 18)
        Me.NameTextBox.TabIndex = 0
        Me.NameTextBox.Text = ""
        '
        'OptionsGroup
        '
        Me.OptionsGroup.BackColor = System.Drawing.SystemColors.Control
        Me.OptionsGroup.Controls.Add(Me.SizeLabel)
        Me.OptionsGroup.Controls.Add(Me.SeparatorLabel)
        Me.OptionsGroup.Controls.Add(Me.PatternLabel)
        Me.OptionsGroup.Controls.Add(Me.CompressLabel)
        Me.OptionsGroup.Controls.Add(Me.NameLabel)
        Me.OptionsGroup.Controls.Add(Me.LevelLabel)
        Me.OptionsGroup.Controls.Add(Me.FormatLabel)
        Me.OptionsGroup.Controls.Add(Me.VerboseLabel)
        Me.OptionsGroup.Controls.Add(Me.ModeLabel)
        Me.OptionsGroup.Controls.Add(Me.NoteLabel)
        Me.OptionsGroup.Controls.Add(Me.PortTextBox)
        Me.OptionsGroup.Controls.Add(Me.PortLabel)
        Me.OptionsGroup.Controls.Add(Me.UserLabel)
        Me.OptionsGroup.Controls.Add(Me.HeightLabel)
        Me.OptionsGroup.Controls.Add(Me.ProxyPortLabel)
        Me.OptionsGroup.Controls.Add(Me.LimitLabel)
        Me.OptionsGroup.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroup.Location = New System.Drawing.Point(971, 230)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(134, 237)
        Me.OptionsGroup.TabIndex = 72
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "Fuel Additive Procedure"
        Me.OptionsGroup.Visible = False
        '
        'SizeLabel
        '
        Me.SizeLabel.AutoSize = True
        Me.SizeLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel.Location = New System.Drawing.Point(108, 88)
        Me.SizeLabel.Name = "SizeLabel"
        Me.SizeLabel.Size = New System.Drawing.Size(25, 11)
        Me.SizeLabel.TabIndex = 157
        Me.SizeLabel.Text = "[NA]"
        Me.ToolTip.SetToolTip(Me.SizeLabel, "ModBusMeasurementSelection")
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.AutoSize = True
        Me.SeparatorLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorLabel.Location = New System.Drawing.Point(30, 207)
        Me.SeparatorLabel.Name = "SeparatorLabel"
        Me.SeparatorLabel.Size = New System.Drawing.Size(24, 11)
        Me.SeparatorLabel.TabIndex = 159
        Me.SeparatorLabel.Text = "Value"
        '
        'PatternLabel
        '
        Me.PatternLabel.AutoSize = True
        Me.PatternLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatternLabel.Location = New System.Drawing.Point(108, 208)
        Me.PatternLabel.Name = "PatternLabel"
        Me.PatternLabel.Size = New System.Drawing.Size(15, 11)
        Me.PatternLabel.TabIndex = 158
        Me.PatternLabel.Text = "[A]"
        '
        'CompressLabel
        '
        Me.CompressLabel.AutoSize = True
        Me.CompressLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompressLabel.Location = New System.Drawing.Point(108, 146)
        Me.CompressLabel.Name = "CompressLabel"
        Me.CompressLabel.Size = New System.Drawing.Size(15, 11)
        Me.CompressLabel.TabIndex = 155
        Me.CompressLabel.Text = "[A]"
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(108, 189)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(15, 11)
        Me.NameLabel.TabIndex = 157
        Me.NameLabel.Text = "[A]"
        '
        'LevelLabel
        '
        Me.LevelLabel.AutoSize = True
        Me.LevelLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel.Location = New System.Drawing.Point(108, 65)
        Me.LevelLabel.Name = "LevelLabel"
        Me.LevelLabel.Size = New System.Drawing.Size(21, 11)
        Me.LevelLabel.TabIndex = 154
        Me.LevelLabel.Text = "SCFM"
        Me.ToolTip.SetToolTip(Me.LevelLabel, "ModBusMeasurementSelection")
        '
        'FormatLabel
        '
        Me.FormatLabel.AutoSize = True
        Me.FormatLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormatLabel.Location = New System.Drawing.Point(25, 127)
        Me.FormatLabel.Name = "FormatLabel"
        Me.FormatLabel.Size = New System.Drawing.Size(32, 11)
        Me.FormatLabel.TabIndex = 153
        Me.FormatLabel.Text = "EHRMS"
        '
        'VerboseLabel
        '
        Me.VerboseLabel.AutoSize = True
        Me.VerboseLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerboseLabel.Location = New System.Drawing.Point(5, 87)
        Me.VerboseLabel.Name = "VerboseLabel"
        Me.VerboseLabel.Size = New System.Drawing.Size(51, 11)
        Me.VerboseLabel.TabIndex = 152
        Me.VerboseLabel.Text = "SGm3/Gal"
        '
        'ModeLabel
        '
        Me.ModeLabel.AutoSize = True
        Me.ModeLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeLabel.Location = New System.Drawing.Point(25, 107)
        Me.ModeLabel.Name = "ModeLabel"
        Me.ModeLabel.Size = New System.Drawing.Size(29, 11)
        Me.ModeLabel.TabIndex = 138
        Me.ModeLabel.Text = "Pulses"
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(24, 167)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(29, 11)
        Me.NoteLabel.TabIndex = 30
        Me.NoteLabel.Text = ""
        '
        'PortTextBox
        '
        Me.PortTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortTextBox.Location = New System.Drawing.Point(58, 261)
        Me.PortTextBox.Name = "PortTextBox"
        Me.PortTextBox.Size = New System.Drawing.Size(46, 18)
        Me.PortTextBox.TabIndex = 28
        Me.PortTextBox.Text = "10000"
        Me.PortTextBox.Visible = False
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortLabel.Location = New System.Drawing.Point(22, 264)
        Me.PortLabel.Name = "PortLabel"
        Me.PortLabel.Size = New System.Drawing.Size(31, 11)
        Me.PortLabel.TabIndex = 27
        Me.PortLabel.Text = "Value"
        Me.PortLabel.Visible = False
        '
        'UserLabel
        '
        Me.UserLabel.AutoSize = True
        Me.UserLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.Location = New System.Drawing.Point(25, 245)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Size = New System.Drawing.Size(27, 11)
        Me.UserLabel.TabIndex = 25
        Me.UserLabel.Text = "Target"
        '
        'HeightLabel
        '
        Me.HeightLabel.AutoSize = True
        Me.HeightLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightLabel.Location = New System.Drawing.Point(25, 147)
        Me.HeightLabel.Name = "HeightLabel"
        Me.HeightLabel.Size = New System.Drawing.Size(29, 11)
        Me.HeightLabel.TabIndex = 13
        Me.HeightLabel.Text = "[NA:NA]"
        '
        'ProxyPortLabel
        '
        Me.ProxyPortLabel.AutoSize = True
        Me.ProxyPortLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProxyPortLabel.Location = New System.Drawing.Point(30, 188)
        Me.ProxyPortLabel.Name = "ProxyPortLabel"
        Me.ProxyPortLabel.Size = New System.Drawing.Size(25, 11)
        Me.ProxyPortLabel.TabIndex = 133
        Me.ProxyPortLabel.Text = "Value"
        '
        'LimitLabel
        '
        Me.LimitLabel.AutoSize = True
        Me.LimitLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel.Location = New System.Drawing.Point(25, 66)
        Me.LimitLabel.Name = "LimitLabel"
        Me.LimitLabel.Size = New System.Drawing.Size(29, 11)
        Me.LimitLabel.TabIndex = 1
        Me.LimitLabel.Text = "SCFM"
        Me.ToolTip.SetToolTip(Me.LimitLabel, "ModBusMeasurementSelection")
        '
        'UserTextBox
        '
        Me.UserTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserTextBox.Location = New System.Drawing.Point(189, 383)
        Me.UserTextBox.Name = "UserTextBox"
        Me.UserTextBox.Size = New System.Drawing.Size(84, 18)
        Me.UserTextBox.TabIndex = 26
        Me.UserTextBox.Text = "1"
        '
        'EnableLogCheckBox
        '
        Me.EnableLogCheckBox.AutoSize = True
        Me.EnableLogCheckBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableLogCheckBox.ForeColor = System.Drawing.Color.Black
        Me.EnableLogCheckBox.Location = New System.Drawing.Point(24, 19)
        Me.EnableLogCheckBox.Name = "EnableLogCheckBox"
        Me.EnableLogCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EnableLogCheckBox.Size = New System.Drawing.Size(70, 15)
        Me.EnableLogCheckBox.TabIndex = 43
        Me.EnableLogCheckBox.Text = "Aditif Carbon"
        Me.EnableLogCheckBox.UseVisualStyleBackColor = True
        '
        'CompressCheckBox
        '
        Me.CompressCheckBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CompressCheckBox.AutoSize = True
        Me.CompressCheckBox.Enabled = False
        Me.CompressCheckBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompressCheckBox.Location = New System.Drawing.Point(189, 423)
        Me.CompressCheckBox.Name = "CompressCheckBox"
        Me.CompressCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompressCheckBox.Size = New System.Drawing.Size(84, 14)
        Me.CompressCheckBox.TabIndex = 156
        Me.CompressCheckBox.UseVisualStyleBackColor = True
        '
        'BackupTextBox
        '
        Me.BackupTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BackupTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupTextBox.Location = New System.Drawing.Point(189, 323)
        Me.BackupTextBox.Name = "BackupTextBox"
        Me.BackupTextBox.Size = New System.Drawing.Size(84, 18)
        Me.BackupTextBox.TabIndex = 151
        Me.BackupTextBox.Text = "300"
        '
        'SelectAllCheckBox
        '
        Me.SelectAllCheckBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectAllCheckBox.AutoSize = True
        Me.SelectAllCheckBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllCheckBox.Location = New System.Drawing.Point(189, 403)
        Me.SelectAllCheckBox.Name = "SelectAllCheckBox"
        Me.SelectAllCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectAllCheckBox.Size = New System.Drawing.Size(84, 14)
        Me.SelectAllCheckBox.TabIndex = 135
        Me.ToolTip.SetToolTip(Me.SelectAllCheckBox, "Activer Additive Carbon")
        Me.SelectAllCheckBox.UseVisualStyleBackColor = True
        '
        'ServerTextBox
        '
        Me.ServerTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServerTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerTextBox.Location = New System.Drawing.Point(189, 243)
        Me.ServerTextBox.Name = "ServerTextBox"
        Me.ServerTextBox.Size = New System.Drawing.Size(84, 18)
        Me.ServerTextBox.TabIndex = 29
        Me.ServerTextBox.Text = "SO2Compensation"
        '
        'ThresholdTextBox
        '
        Me.ThresholdTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThresholdTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThresholdTextBox.Location = New System.Drawing.Point(189, 343)
        Me.ThresholdTextBox.Name = "ThresholdTextBox"
        Me.ThresholdTextBox.Size = New System.Drawing.Size(84, 18)
        Me.ThresholdTextBox.TabIndex = 17
        Me.ThresholdTextBox.Text = "DCS Fuel Add"
        '
        'HeightTextBox
        '
        Me.HeightTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeightTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightTextBox.Location = New System.Drawing.Point(189, 223)
        Me.HeightTextBox.Name = "HeightTextBox"
        Me.HeightTextBox.Size = New System.Drawing.Size(84, 18)
        Me.HeightTextBox.TabIndex = 14
        Me.HeightTextBox.Text = "DCU Fuel Add"
        '
        'LimitTextBox
        '
        Me.LimitTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LimitTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitTextBox.Location = New System.Drawing.Point(189, 363)
        Me.LimitTextBox.Name = "LimitTextBox"
        Me.LimitTextBox.Size = New System.Drawing.Size(84, 18)
        Me.LimitTextBox.TabIndex = 16
        Me.LimitTextBox.Text = "DAHS Fuel Add"
        '
        'WidthTextBox
        '
        Me.WidthTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WidthTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthTextBox.Location = New System.Drawing.Point(189, 203)
        Me.WidthTextBox.Name = "WidthTextBox"
        Me.WidthTextBox.Size = New System.Drawing.Size(84, 18)
        Me.WidthTextBox.TabIndex = 15
        Me.WidthTextBox.Text = "DVI Fuel Add"
        '
        'ProxyPortTextBox
        '
        Me.ProxyPortTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProxyPortTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProxyPortTextBox.Location = New System.Drawing.Point(189, 263)
        Me.ProxyPortTextBox.Name = "ProxyPortTextBox"
        Me.ProxyPortTextBox.Size = New System.Drawing.Size(84, 18)
        Me.ProxyPortTextBox.TabIndex = 131
        Me.ProxyPortTextBox.Text = "LOIEA"
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleTextBox.Location = New System.Drawing.Point(189, 303)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(84, 18)
        Me.TitleTextBox.TabIndex = 7
        Me.TitleTextBox.Text = "Active Carbon"
        '
        'LayoutGroup
        '
        Me.LayoutGroup.BackColor = System.Drawing.SystemColors.Control
        Me.LayoutGroup.Controls.Add(Me.ContactLabel)
        Me.LayoutGroup.Controls.Add(Me.BackupPathTextBox)
        Me.LayoutGroup.Controls.Add(Me.VersionLabel)
        Me.LayoutGroup.Controls.Add(Me.AuthorLabel)
        Me.LayoutGroup.Controls.Add(Me.ExtensionLabel)
        Me.LayoutGroup.Controls.Add(Me.PrefixLabel)
        Me.LayoutGroup.Controls.Add(Me.PathTextBox)
        Me.LayoutGroup.Controls.Add(Me.SuffixLabel)
        Me.LayoutGroup.Controls.Add(Me.BackupLabel)
        Me.LayoutGroup.Controls.Add(Me.ProxyTextBox)
        Me.LayoutGroup.Controls.Add(Me.ProxyLabel)
        Me.LayoutGroup.Controls.Add(Me.ThresholdLabel)
        Me.LayoutGroup.Controls.Add(Me.BrowseButton)
        Me.LayoutGroup.Controls.Add(Me.OffsetLabel)
        Me.LayoutGroup.Controls.Add(Me.DelayLabel)
        Me.LayoutGroup.Controls.Add(Me.DelayTextBox)
        Me.LayoutGroup.Controls.Add(Me.TimeoutLabel)
        Me.LayoutGroup.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutGroup.Location = New System.Drawing.Point(709, 202)
        Me.LayoutGroup.Name = "LayoutGroup"
        Me.LayoutGroup.Size = New System.Drawing.Size(189, 179)
        Me.LayoutGroup.TabIndex = 70
        Me.LayoutGroup.TabStop = False
        Me.LayoutGroup.Text = ""
        Me.LayoutGroup.Visible = False
        '
        'ContactLabel
        '
        Me.ContactLabel.AutoSize = True
        Me.ContactLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactLabel.Location = New System.Drawing.Point(10, 62)
        Me.ContactLabel.Name = "ContactLabel"
        Me.ContactLabel.Size = New System.Drawing.Size(77, 11)
        Me.ContactLabel.TabIndex = 156
        Me.ContactLabel.Text = ""
        '
        'BackupPathTextBox
        '
        Me.BackupPathTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BackupPathTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupPathTextBox.Location = New System.Drawing.Point(10, 245)
        Me.BackupPathTextBox.Name = "BackupPathTextBox"
        Me.BackupPathTextBox.Size = New System.Drawing.Size(29, 21)
        Me.BackupPathTextBox.TabIndex = 153
        Me.BackupPathTextBox.Text = "10000"
        Me.BackupPathTextBox.Visible = False
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.Location = New System.Drawing.Point(167, 115)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(18, 13)
        Me.VersionLabel.TabIndex = 154
        Me.VersionLabel.Text = "[A]"
        '
        'AuthorLabel
        '
        Me.AuthorLabel.AutoSize = True
        Me.AuthorLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuthorLabel.Location = New System.Drawing.Point(167, 92)
        Me.AuthorLabel.Name = "AuthorLabel"
        Me.AuthorLabel.Size = New System.Drawing.Size(18, 13)
        Me.AuthorLabel.TabIndex = 153
        Me.AuthorLabel.Text = "[A]"
        '
        'ExtensionLabel
        '
        Me.ExtensionLabel.AutoSize = True
        Me.ExtensionLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionLabel.Location = New System.Drawing.Point(168, 206)
        Me.ExtensionLabel.Name = "ExtensionLabel"
        Me.ExtensionLabel.Size = New System.Drawing.Size(18, 13)
        Me.ExtensionLabel.TabIndex = 152
        Me.ExtensionLabel.Text = "[A]"
        Me.ToolTip.SetToolTip(Me.ExtensionLabel, "")
        '
        'PrefixLabel
        '
        Me.PrefixLabel.AutoSize = True
        Me.PrefixLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrefixLabel.Location = New System.Drawing.Point(167, 227)
        Me.PrefixLabel.Name = "PrefixLabel"
        Me.PrefixLabel.Size = New System.Drawing.Size(18, 13)
        Me.PrefixLabel.TabIndex = 132
        Me.PrefixLabel.Text = "[A]"
        Me.PrefixLabel.Visible = False
        '
        'SuffixLabel
        '
        Me.SuffixLabel.AutoSize = True
        Me.SuffixLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuffixLabel.Location = New System.Drawing.Point(82, 228)
        Me.SuffixLabel.Name = "SuffixLabel"
        Me.SuffixLabel.Size = New System.Drawing.Size(32, 11)
        Me.SuffixLabel.TabIndex = 131
        Me.SuffixLabel.Text = ""
        Me.SuffixLabel.Visible = False
        '
        'BackupLabel
        '
        Me.BackupLabel.AutoSize = True
        Me.BackupLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupLabel.Location = New System.Drawing.Point(27, 181)
        Me.BackupLabel.Name = "BackupLabel"
        Me.BackupLabel.Size = New System.Drawing.Size(87, 11)
        Me.BackupLabel.TabIndex = 151
        Me.BackupLabel.Text = ""
        '
        'ProxyTextBox
        '
        Me.ProxyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProxyTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProxyTextBox.Location = New System.Drawing.Point(116, 201)
        Me.ProxyTextBox.Name = "ProxyTextBox"
        Me.ProxyTextBox.Size = New System.Drawing.Size(45, 18)
        Me.ProxyTextBox.TabIndex = 0
        Me.ProxyTextBox.Text = ""
        '
        'ProxyLabel
        '
        Me.ProxyLabel.AutoSize = True
        Me.ProxyLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProxyLabel.Location = New System.Drawing.Point(22, 204)
        Me.ProxyLabel.Name = "ProxyLabel"
        Me.ProxyLabel.Size = New System.Drawing.Size(92, 11)
        Me.ProxyLabel.TabIndex = 2
        Me.ProxyLabel.Text = ""
        Me.ToolTip.SetToolTip(Me.ProxyLabel, "")
        '
        'ThresholdLabel
        '
        Me.ThresholdLabel.AutoSize = True
        Me.ThresholdLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThresholdLabel.Location = New System.Drawing.Point(62, 159)
        Me.ThresholdLabel.Name = "ThresholdLabel"
        Me.ThresholdLabel.Size = New System.Drawing.Size(56, 11)
        Me.ThresholdLabel.TabIndex = 12
        Me.ThresholdLabel.Text = ""
        '
        'BrowseButton
        '
        Me.BrowseButton.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(73, 248)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(88, 28)
        Me.BrowseButton.TabIndex = 140
        Me.BrowseButton.Text = "Test"
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'OffsetLabel
        '
        Me.OffsetLabel.AutoSize = True
        Me.OffsetLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffsetLabel.Location = New System.Drawing.Point(31, 115)
        Me.OffsetLabel.Name = "OffsetLabel"
        Me.OffsetLabel.Size = New System.Drawing.Size(93, 11)
        Me.OffsetLabel.TabIndex = 0
        Me.OffsetLabel.Text = ""
        '
        'DelayLabel
        '
        Me.DelayLabel.AutoSize = True
        Me.DelayLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelayLabel.Location = New System.Drawing.Point(62, 137)
        Me.DelayLabel.Name = "DelayLabel"
        Me.DelayLabel.Size = New System.Drawing.Size(51, 11)
        Me.DelayLabel.TabIndex = 10
        Me.DelayLabel.Text = ""
        '
        'DelayTextBox
        '
        Me.DelayTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelayTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelayTextBox.Location = New System.Drawing.Point(116, 224)
        Me.DelayTextBox.Name = "DelayTextBox"
        Me.DelayTextBox.Size = New System.Drawing.Size(45, 18)
        Me.DelayTextBox.TabIndex = 7
        Me.DelayTextBox.Text = ""
        Me.DelayTextBox.Visible = False
        '
        'TimeoutLabel
        '
        Me.TimeoutLabel.AutoSize = True
        Me.TimeoutLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeoutLabel.Location = New System.Drawing.Point(26, 92)
        Me.TimeoutLabel.Name = "TimeoutLabel"
        Me.TimeoutLabel.Size = New System.Drawing.Size(98, 11)
        Me.TimeoutLabel.TabIndex = 3
        Me.TimeoutLabel.Text = ""
        '
        'ConfirmCheckBox
        '
        Me.ConfirmCheckBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfirmCheckBox.AutoSize = True
        Me.ConfirmCheckBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmCheckBox.Location = New System.Drawing.Point(189, 63)
        Me.ConfirmCheckBox.Name = "ConfirmCheckBox"
        Me.ConfirmCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ConfirmCheckBox.Size = New System.Drawing.Size(84, 14)
        Me.ConfirmCheckBox.TabIndex = 157
        Me.ConfirmCheckBox.UseVisualStyleBackColor = True
        '
        'ThemeComboBox
        '
        Me.ThemeComboBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThemeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ThemeComboBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThemeComboBox.FormattingEnabled = True
        Me.ThemeComboBox.Items.AddRange(New Object() {"", "", ""})
        Me.ThemeComboBox.Location = New System.Drawing.Point(189, 83)
        Me.ThemeComboBox.Name = "ThemeComboBox"
        Me.ThemeComboBox.Size = New System.Drawing.Size(84, 19)
        Me.ThemeComboBox.TabIndex = 155
        '
        'UseProxyCheckBox
        '
        Me.UseProxyCheckBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UseProxyCheckBox.AutoSize = True
        Me.UseProxyCheckBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseProxyCheckBox.Location = New System.Drawing.Point(189, 43)
        Me.UseProxyCheckBox.Name = "UseProxyCheckBox"
        Me.UseProxyCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UseProxyCheckBox.Size = New System.Drawing.Size(84, 14)
        Me.UseProxyCheckBox.TabIndex = 129
        Me.UseProxyCheckBox.UseVisualStyleBackColor = True
        '
        'OffsetTextBox
        '
        Me.OffsetTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OffsetTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffsetTextBox.Location = New System.Drawing.Point(189, 163)
        Me.OffsetTextBox.Name = "OffsetTextBox"
        Me.OffsetTextBox.Size = New System.Drawing.Size(84, 18)
        Me.OffsetTextBox.TabIndex = 11
        Me.OffsetTextBox.Text = "Powdered Carbon"
        '
        'RetryTextBox
        '
        Me.RetryTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RetryTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetryTextBox.Location = New System.Drawing.Point(189, 143)
        Me.RetryTextBox.Name = "RetryTextBox"
        Me.RetryTextBox.Size = New System.Drawing.Size(84, 18)
        Me.RetryTextBox.TabIndex = 9
        Me.RetryTextBox.Text = "Powdered Carbon"
        '
        'TimeoutTextBox
        '
        Me.TimeoutTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TimeoutTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeoutTextBox.Location = New System.Drawing.Point(189, 123)
        Me.TimeoutTextBox.Name = "TimeoutTextBox"
        Me.TimeoutTextBox.Size = New System.Drawing.Size(84, 18)
        Me.TimeoutTextBox.TabIndex = 1
        Me.TimeoutTextBox.Text = "SlotCO"
        '
        'IntervalTextBox
        '
        Me.IntervalTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntervalTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalTextBox.Location = New System.Drawing.Point(189, 103)
        Me.IntervalTextBox.Name = "IntervalTextBox"
        Me.IntervalTextBox.Size = New System.Drawing.Size(84, 18)
        Me.IntervalTextBox.TabIndex = 2
        Me.IntervalTextBox.Text = "SlotCO"
        '
        'RetentionLabel
        '
        Me.RetentionLabel.AutoSize = True
        Me.RetentionLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetentionLabel.Location = New System.Drawing.Point(58, 20)
        Me.RetentionLabel.Name = "RetentionLabel"
        Me.RetentionLabel.Size = New System.Drawing.Size(64, 11)
        Me.RetentionLabel.TabIndex = 2
        Me.RetentionLabel.Text = "Indices Flow"
        '
        'ShowAdvancedCheckBox
        '
        Me.ShowAdvancedCheckBox.AutoSize = True
        Me.ShowAdvancedCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowAdvancedCheckBox.Location = New System.Drawing.Point(949, 265)
        Me.ShowAdvancedCheckBox.Name = "ShowAdvancedCheckBox"
        Me.ShowAdvancedCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowAdvancedCheckBox.Size = New System.Drawing.Size(131, 17)
        Me.ShowAdvancedCheckBox.TabIndex = 136
        Me.ShowAdvancedCheckBox.Text = "Afficher le processus d'additif de carbone"
        Me.ShowAdvancedCheckBox.UseVisualStyleBackColor = True
        Me.ShowAdvancedCheckBox.Visible = False
        '
        'ExportGroup
        '
        Me.ExportGroup.BackColor = System.Drawing.SystemColors.Control
        Me.ExportGroup.Controls.Add(Me.EnableLogCheckBox)
        Me.ExportGroup.Controls.Add(Me.ModeDescriptionLabel)
        Me.ExportGroup.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportGroup.Location = New System.Drawing.Point(709, 419)
        Me.ExportGroup.Name = "ExportGroup"
        Me.ExportGroup.Size = New System.Drawing.Size(189, 101)
        Me.ExportGroup.TabIndex = 69
        Me.ExportGroup.TabStop = False
        Me.ExportGroup.Text = "SO2 and Flow Indices"
        Me.ExportGroup.Visible = False
        '
        'ModeDescriptionLabel
        '
        Me.ModeDescriptionLabel.AutoSize = True
        Me.ModeDescriptionLabel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeDescriptionLabel.Location = New System.Drawing.Point(106, 79)
        Me.ModeDescriptionLabel.Name = "ModeDescriptionLabel"
        Me.ModeDescriptionLabel.Size = New System.Drawing.Size(24, 11)
        Me.ModeDescriptionLabel.TabIndex = 136
        Me.ModeDescriptionLabel.Text = "[NA]"
        '
        'ShowHiddenCheckBox
        '
        Me.ShowHiddenCheckBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ShowHiddenCheckBox.AutoSize = True
        Me.ShowHiddenCheckBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowHiddenCheckBox.Location = New System.Drawing.Point(189, 483)
        Me.ShowHiddenCheckBox.Name = "ShowHiddenCheckBox"
        Me.ShowHiddenCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowHiddenCheckBox.Size = New System.Drawing.Size(84, 14)
        Me.ShowHiddenCheckBox.TabIndex = 138
        Me.ToolTip.SetToolTip(Me.ShowHiddenCheckBox, "Activer Additive Carbon")
        Me.ShowHiddenCheckBox.UseVisualStyleBackColor = True
        '
        'ModeTextBox
        '
        Me.ModeTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ModeTextBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeTextBox.Location = New System.Drawing.Point(189, 523)
        Me.ModeTextBox.Name = "ModeTextBox"
        Me.ModeTextBox.Size = New System.Drawing.Size(84, 18)
        Me.ModeTextBox.TabIndex = 137
        Me.ModeTextBox.Text = "1"
        '
        'EnableCheckBox
        '
        Me.EnableCheckBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EnableCheckBox.AutoSize = True
        Me.EnableCheckBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableCheckBox.Location = New System.Drawing.Point(189, 463)
        Me.EnableCheckBox.Name = "EnableCheckBox"
        Me.EnableCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnableCheckBox.Size = New System.Drawing.Size(84, 14)
        Me.EnableCheckBox.TabIndex = 135
        Me.EnableCheckBox.UseVisualStyleBackColor = True
        '
        'AutoStartCheckBox
        '
        Me.AutoStartCheckBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AutoStartCheckBox.AutoSize = True
        Me.AutoStartCheckBox.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoStartCheckBox.Location = New System.Drawing.Point(189, 503)
        Me.AutoStartCheckBox.Name = "AutoStartCheckBox"
        Me.AutoStartCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AutoStartCheckBox.Size = New System.Drawing.Size(84, 14)
        Me.AutoStartCheckBox.TabIndex = 42
        Me.AutoStartCheckBox.TabStop = False
        Me.AutoStartCheckBox.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkButton.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.OkButton.Location = New System.Drawing.Point(3, 3)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(130, 25)
        Me.OkButton.TabIndex = 76
        Me.OkButton.Text = "Ok"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CancelButton.Location = New System.Drawing.Point(139, 3)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(134, 25)
        Me.CancelButton.TabIndex = 77
        Me.CancelButton.Text = "Update"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'VerboseCheckBox
        '
        Me.VerboseCheckBox.AutoSize = True
        Me.VerboseCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerboseCheckBox.Location = New System.Drawing.Point(872, 389)
        Me.VerboseCheckBox.Name = "VerboseCheckBox"
        Me.VerboseCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VerboseCheckBox.Size = New System.Drawing.Size(179, 17)
        Me.VerboseCheckBox.TabIndex = 150
        Me.VerboseCheckBox.Text = "Avertir contre les changements"
        Me.ToolTip.SetToolTip(Me.VerboseCheckBox, "Avertir contre les changements")
        Me.VerboseCheckBox.UseVisualStyleBackColor = True
        Me.VerboseCheckBox.Visible = False
        '
        'FolderLabel
        '
        Me.FolderLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FolderLabel.AutoSize = True
        Me.FolderLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FolderLabel.Location = New System.Drawing.Point(3, 20)
        Me.FolderLabel.Name = "FolderLabel"
        Me.FolderLabel.Size = New System.Drawing.Size(180, 20)
        Me.FolderLabel.TabIndex = 141
        Me.FolderLabel.Text = "General Configuration"
        Me.FolderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProfileComboBox
        '
        Me.ProfileComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProfileComboBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileComboBox.FormattingEnabled = True
        Me.ProfileComboBox.Items.AddRange(New Object() {"En Pourcentage", "Enligne"})
        Me.ProfileComboBox.Location = New System.Drawing.Point(975, 429)
        Me.ProfileComboBox.Name = "ProfileComboBox"
        Me.ProfileComboBox.Size = New System.Drawing.Size(103, 21)
        Me.ProfileComboBox.TabIndex = 144
        Me.ProfileComboBox.Visible = False
        '
        'ContextMenu
        '
        Me.ContextMenu.Enabled = False
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdvancedMenuItem})
        Me.ContextMenu.Name = "ContextMenu"
        Me.ContextMenu.Size = New System.Drawing.Size(128, 26)
        '
        'AdvancedMenuItem
        '
        Me.AdvancedMenuItem.CheckOnClick = True
        Me.AdvancedMenuItem.Enabled = False
        Me.AdvancedMenuItem.Name = "AdvancedMenuItem"
        Me.AdvancedMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.AdvancedMenuItem.Text = "Advanced"
        '
        'ModeGroup
        '
        Me.ModeGroup.Controls.Add(Me.SecondModeRadio)
        Me.ModeGroup.Controls.Add(Me.FirstModeRadio)
        Me.ModeGroup.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeGroup.Location = New System.Drawing.Point(847, 5)
        Me.ModeGroup.Name = "ModeGroup"
        Me.ModeGroup.Size = New System.Drawing.Size(189, 62)
        Me.ModeGroup.TabIndex = 147
        Me.ModeGroup.TabStop = False
        Me.ModeGroup.Text = " "
        Me.ModeGroup.Visible = False
        '
        'SecondModeRadio
        '
        Me.SecondModeRadio.AutoSize = True
        Me.SecondModeRadio.BackColor = System.Drawing.SystemColors.Control
        Me.SecondModeRadio.Enabled = False
        Me.SecondModeRadio.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SecondModeRadio.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondModeRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondModeRadio.Location = New System.Drawing.Point(10, 38)
        Me.SecondModeRadio.Name = "SecondModeRadio"
        Me.SecondModeRadio.Size = New System.Drawing.Size(190, 15)
        Me.SecondModeRadio.TabIndex = 148
        Me.SecondModeRadio.Text = "Advanced Password "
        Me.SecondModeRadio.UseVisualStyleBackColor = False
        '
        'FirstModeRadio
        '
        Me.FirstModeRadio.AutoSize = True
        Me.FirstModeRadio.BackColor = System.Drawing.SystemColors.Control
        Me.FirstModeRadio.Checked = True
        Me.FirstModeRadio.Enabled = False
        Me.FirstModeRadio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FirstModeRadio.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstModeRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstModeRadio.Location = New System.Drawing.Point(10, 18)
        Me.FirstModeRadio.Name = "FirstModeRadio"
        Me.FirstModeRadio.Size = New System.Drawing.Size(56, 15)
        Me.FirstModeRadio.TabIndex = 147
        Me.FirstModeRadio.TabStop = True
        Me.FirstModeRadio.Text = "Normal"
        Me.FirstModeRadio.UseVisualStyleBackColor = False
        '
        'ProfileGroup
        '
        Me.ProfileGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProfileGroup.Controls.Add(Me.ModeSelectComboBox)
        Me.ProfileGroup.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ProfileGroup.Location = New System.Drawing.Point(3, 3)
        Me.ProfileGroup.Name = "ProfileGroup"
        Me.ProfileGroup.Size = New System.Drawing.Size(276, 50)
        Me.ProfileGroup.TabIndex = 148
        Me.ProfileGroup.TabStop = False
        Me.ProfileGroup.Text = "Choice A Existing Method for Modification"
        '
        'ModeSelectComboBox
        '
        Me.ModeSelectComboBox.Enabled = False
        Me.ModeSelectComboBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ModeSelectComboBox.FormattingEnabled = True
        Me.ModeSelectComboBox.Items.AddRange(New Object() {"", "", ""})
        Me.ModeSelectComboBox.Location = New System.Drawing.Point(6, 18)
        Me.ModeSelectComboBox.Name = "ModeSelectComboBox"
        Me.ModeSelectComboBox.Size = New System.Drawing.Size(264, 21)
        Me.ModeSelectComboBox.TabIndex = 161
        Me.ModeSelectComboBox.Text = ""
        '
        'LanguageComboBox
        '
        Me.LanguageComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LanguageComboBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LanguageComboBox.FormattingEnabled = True
        Me.LanguageComboBox.Items.AddRange(New Object() {"NA:NA", "1"})
        Me.LanguageComboBox.Location = New System.Drawing.Point(189, 283)
        Me.LanguageComboBox.Name = "LanguageComboBox"
        Me.LanguageComboBox.Size = New System.Drawing.Size(84, 21)
        Me.LanguageComboBox.TabIndex = 64
        '
        'BackupPathLabel
        '
        Me.BackupPathLabel.AutoSize = True
        Me.BackupPathLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupPathLabel.Location = New System.Drawing.Point(926, 504)
        Me.BackupPathLabel.Name = "BackupPathLabel"
        Me.BackupPathLabel.Size = New System.Drawing.Size(49, 13)
        Me.BackupPathLabel.TabIndex = 155
        Me.BackupPathLabel.Text = "Status:"
        Me.BackupPathLabel.Visible = False
        '
        'HelpButton
        '
        Me.HelpButton.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.HelpButton.FlatAppearance.BorderSize = 0
        Me.HelpButton.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.HelpButton.Location = New System.Drawing.Point(139, 34)
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(134, 22)
        Me.HelpButton.TabIndex = 157
        Me.HelpButton.Text = "Help"
        Me.HelpButton.UseVisualStyleBackColor = False
        '
        'AdvancedGroup
        '
        Me.AdvancedGroup.Controls.Add(Me.RetentionLabel)
        Me.AdvancedGroup.Controls.Add(Me.StatusLabel)
        Me.AdvancedGroup.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvancedGroup.Location = New System.Drawing.Point(710, 30)
        Me.AdvancedGroup.Name = "AdvancedGroup"
        Me.AdvancedGroup.Size = New System.Drawing.Size(131, 63)
        Me.AdvancedGroup.TabIndex = 158
        Me.AdvancedGroup.TabStop = False
        Me.AdvancedGroup.Text = "DHAS ModBus "
        Me.AdvancedGroup.Visible = False
        '
        'MainLayout
        '
        Me.MainLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MainLayout.ColumnCount = 2
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.66917!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.33083!))
        Me.MainLayout.Controls.Add(Me.UserTextBox, 1, 19)
        Me.MainLayout.Controls.Add(Me.SelectLabel, 0, 19)
        Me.MainLayout.Controls.Add(Me.ModeSelectLabel, 0, 14)
        Me.MainLayout.Controls.Add(Me.LanguageComboBox, 1, 14)
        Me.MainLayout.Controls.Add(Me.FolderLabel, 0, 1)
        Me.MainLayout.Controls.Add(Me.ServerLabel, 0, 2)
        Me.MainLayout.Controls.Add(Me.ChannelLabel, 0, 3)
        Me.MainLayout.Controls.Add(Me.QueueLabel, 0, 4)
        Me.MainLayout.Controls.Add(Me.WorkerLabel, 0, 5)
        Me.MainLayout.Controls.Add(Me.TimeLabel, 0, 6)
        Me.MainLayout.Controls.Add(Me.DurationLabel, 0, 7)
        Me.MainLayout.Controls.Add(Me.StartLabel, 0, 8)
        Me.MainLayout.Controls.Add(Me.EndLabel, 0, 9)
        Me.MainLayout.Controls.Add(Me.StatusCaptionLabel, 0, 10)
        Me.MainLayout.Controls.Add(Me.ProxyPortTextBox, 1, 13)
        Me.MainLayout.Controls.Add(Me.CountLabel, 0, 11)
        Me.MainLayout.Controls.Add(Me.TotalLabel, 0, 12)
        Me.MainLayout.Controls.Add(Me.ErrorLabel, 0, 13)
        Me.MainLayout.Controls.Add(Me.ConfirmCheckBox, 1, 3)
        Me.MainLayout.Controls.Add(Me.ThemeComboBox, 1, 4)
        Me.MainLayout.Controls.Add(Me.UseProxyCheckBox, 1, 2)
        Me.MainLayout.Controls.Add(Me.IntervalTextBox, 1, 5)
        Me.MainLayout.Controls.Add(Me.TimeoutTextBox, 1, 6)
        Me.MainLayout.Controls.Add(Me.RetryTextBox, 1, 7)
        Me.MainLayout.Controls.Add(Me.OffsetTextBox, 1, 8)
        Me.MainLayout.Controls.Add(Me.ServerTextBox, 1, 12)
        Me.MainLayout.Controls.Add(Me.WidthTextBox, 1, 10)
        Me.MainLayout.Controls.Add(Me.HeightTextBox, 1, 11)
        Me.MainLayout.Controls.Add(Me.LocationLabel, 0, 0)
        Me.MainLayout.Controls.Add(Me.NameTextBox, 1, 0)
        Me.MainLayout.Controls.Add(Me.SourceLabel, 0, 18)
        Me.MainLayout.Controls.Add(Me.LimitTextBox, 1, 18)
        Me.MainLayout.Controls.Add(Me.ResultLabel, 0, 17)
        Me.MainLayout.Controls.Add(Me.ThresholdTextBox, 1, 17)
        Me.MainLayout.Controls.Add(Me.MessageLabel, 0, 16)
        Me.MainLayout.Controls.Add(Me.BackupTextBox, 1, 16)
        Me.MainLayout.Controls.Add(Me.WarningLabel, 0, 15)
        Me.MainLayout.Controls.Add(Me.TitleTextBox, 1, 15)
        Me.MainLayout.Controls.Add(Me.PermissionLabel, 0, 26)
        Me.MainLayout.Controls.Add(Me.ModeTextBox, 1, 26)
        Me.MainLayout.Controls.Add(Me.GroupLabel, 0, 25)
        Me.MainLayout.Controls.Add(Me.AutoStartCheckBox, 1, 25)
        Me.MainLayout.Controls.Add(Me.OwnerLabel, 0, 24)
        Me.MainLayout.Controls.Add(Me.ShowHiddenCheckBox, 1, 24)
        Me.MainLayout.Controls.Add(Me.EnableCheckBox, 1, 23)
        Me.MainLayout.Controls.Add(Me.AccessedLabel, 0, 23)
        Me.MainLayout.Controls.Add(Me.CreatedLabel, 0, 22)
        Me.MainLayout.Controls.Add(Me.TargetLabel, 0, 21)
        Me.MainLayout.Controls.Add(Me.ModifiedLabel, 0, 20)
        Me.MainLayout.Controls.Add(Me.CompressCheckBox, 1, 21)
        Me.MainLayout.Controls.Add(Me.SelectAllCheckBox, 1, 20)
        Me.MainLayout.Location = New System.Drawing.Point(3, 59)
        Me.MainLayout.Name = "MainLayout"
        Me.MainLayout.RowCount = 28
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.Size = New System.Drawing.Size(276, 540)
        Me.MainLayout.TabIndex = 159
        '
        'SelectLabel
        '
        Me.SelectLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectLabel.AutoSize = True
        Me.SelectLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SelectLabel.Location = New System.Drawing.Point(3, 380)
        Me.SelectLabel.Name = "SelectLabel"
        Me.SelectLabel.Size = New System.Drawing.Size(180, 20)
        Me.SelectLabel.TabIndex = 171
        Me.SelectLabel.Text = "Fuel Additive Transducer Type"
        Me.SelectLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ModeSelectLabel
        '
        Me.ModeSelectLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ModeSelectLabel.AutoSize = True
        Me.ModeSelectLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ModeSelectLabel.Location = New System.Drawing.Point(3, 280)
        Me.ModeSelectLabel.Name = "ModeSelectLabel"
        Me.ModeSelectLabel.Size = New System.Drawing.Size(180, 20)
        Me.ModeSelectLabel.TabIndex = 167
        Me.ModeSelectLabel.Text = "Modbus Connector"
        Me.ModeSelectLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ServerLabel
        '
        Me.ServerLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServerLabel.AutoSize = True
        Me.ServerLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ServerLabel.Location = New System.Drawing.Point(3, 40)
        Me.ServerLabel.Name = "ServerLabel"
        Me.ServerLabel.Size = New System.Drawing.Size(180, 20)
        Me.ServerLabel.TabIndex = 142
        Me.ServerLabel.Text = "Pressure Conversion "
        Me.ServerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChannelLabel
        '
        Me.ChannelLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChannelLabel.AutoSize = True
        Me.ChannelLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ChannelLabel.Location = New System.Drawing.Point(3, 60)
        Me.ChannelLabel.Name = "ChannelLabel"
        Me.ChannelLabel.Size = New System.Drawing.Size(180, 20)
        Me.ChannelLabel.TabIndex = 143
        Me.ChannelLabel.Text = "O2 Utilization Efficiency"
        Me.ChannelLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QueueLabel
        '
        Me.QueueLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QueueLabel.AutoSize = True
        Me.QueueLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.QueueLabel.Location = New System.Drawing.Point(3, 80)
        Me.QueueLabel.Name = "QueueLabel"
        Me.QueueLabel.Size = New System.Drawing.Size(180, 20)
        Me.QueueLabel.TabIndex = 144
        Me.QueueLabel.Text = "ModBus Measurement Selection"
        Me.QueueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WorkerLabel
        '
        Me.WorkerLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkerLabel.AutoSize = True
        Me.WorkerLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.WorkerLabel.Location = New System.Drawing.Point(3, 100)
        Me.WorkerLabel.Name = "WorkerLabel"
        Me.WorkerLabel.Size = New System.Drawing.Size(180, 20)
        Me.WorkerLabel.TabIndex = 158
        Me.WorkerLabel.Text = "O2 Compensation"
        Me.WorkerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimeLabel
        '
        Me.TimeLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TimeLabel.AutoSize = True
        Me.TimeLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TimeLabel.Location = New System.Drawing.Point(3, 120)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(180, 20)
        Me.TimeLabel.TabIndex = 159
        Me.TimeLabel.Text = "CO Scaping"
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DurationLabel
        '
        Me.DurationLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DurationLabel.AutoSize = True
        Me.DurationLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DurationLabel.Location = New System.Drawing.Point(3, 140)
        Me.DurationLabel.Name = "DurationLabel"
        Me.DurationLabel.Size = New System.Drawing.Size(180, 20)
        Me.DurationLabel.TabIndex = 160
        Me.DurationLabel.Text = "Minimum Fuel Additive"
        Me.DurationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartLabel
        '
        Me.StartLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartLabel.AutoSize = True
        Me.StartLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.StartLabel.Location = New System.Drawing.Point(3, 160)
        Me.StartLabel.Name = "StartLabel"
        Me.StartLabel.Size = New System.Drawing.Size(180, 20)
        Me.StartLabel.TabIndex = 161
        Me.StartLabel.Text = "Maximum Fuel Additive"
        Me.StartLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndLabel
        '
        Me.EndLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndLabel.AutoSize = True
        Me.EndLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.EndLabel.Location = New System.Drawing.Point(3, 180)
        Me.EndLabel.Name = "EndLabel"
        Me.EndLabel.Size = New System.Drawing.Size(180, 20)
        Me.EndLabel.TabIndex = 162
        Me.EndLabel.Text = "Fuel Additive Transducer Type"
        Me.EndLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusCaptionLabel
        '
        Me.StatusCaptionLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusCaptionLabel.AutoSize = True
        Me.StatusCaptionLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.StatusCaptionLabel.Location = New System.Drawing.Point(3, 200)
        Me.StatusCaptionLabel.Name = "StatusCaptionLabel"
        Me.StatusCaptionLabel.Size = New System.Drawing.Size(180, 20)
        Me.StatusCaptionLabel.TabIndex = 163
        Me.StatusCaptionLabel.Text = "Fuel Additive Measurement Type"
        Me.StatusCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CountLabel
        '
        Me.CountLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CountLabel.AutoSize = True
        Me.CountLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CountLabel.Location = New System.Drawing.Point(3, 220)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Size = New System.Drawing.Size(180, 20)
        Me.CountLabel.TabIndex = 164
        Me.CountLabel.Text = "Table Selection"
        Me.CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalLabel
        '
        Me.TotalLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TotalLabel.Location = New System.Drawing.Point(3, 240)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(180, 20)
        Me.TotalLabel.TabIndex = 165
        Me.TotalLabel.Text = "Target Hydrogen"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ErrorLabel.AutoSize = True
        Me.ErrorLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ErrorLabel.Location = New System.Drawing.Point(3, 260)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Size = New System.Drawing.Size(180, 20)
        Me.ErrorLabel.TabIndex = 166
        Me.ErrorLabel.Text = "Enable Fuel Additive Percentage"
        Me.ErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LocationLabel
        '
        Me.LocationLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocationLabel.AutoSize = True
        Me.LocationLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LocationLabel.Location = New System.Drawing.Point(3, 0)
        Me.LocationLabel.Name = "LocationLabel"
        Me.LocationLabel.Size = New System.Drawing.Size(180, 20)
        Me.LocationLabel.TabIndex = 179
        Me.LocationLabel.Text = "html"
        Me.LocationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SourceLabel
        '
        Me.SourceLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SourceLabel.AutoSize = True
        Me.SourceLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SourceLabel.Location = New System.Drawing.Point(3, 360)
        Me.SourceLabel.Name = "SourceLabel"
        Me.SourceLabel.Size = New System.Drawing.Size(180, 20)
        Me.SourceLabel.TabIndex = 170
        Me.SourceLabel.Text = "Enable Fuel Additive Percentage D"
        Me.SourceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ResultLabel
        '
        Me.ResultLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultLabel.AutoSize = True
        Me.ResultLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ResultLabel.Location = New System.Drawing.Point(3, 340)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.Size = New System.Drawing.Size(180, 20)
        Me.ResultLabel.TabIndex = 169
        Me.ResultLabel.Text = "Carbon Monoxide Conversion"
        Me.ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MessageLabel
        '
        Me.MessageLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessageLabel.AutoSize = True
        Me.MessageLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.MessageLabel.Location = New System.Drawing.Point(3, 320)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(180, 20)
        Me.MessageLabel.TabIndex = 168
        Me.MessageLabel.Text = "Full Scale Soot"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WarningLabel
        '
        Me.WarningLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WarningLabel.AutoSize = True
        Me.WarningLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.WarningLabel.Location = New System.Drawing.Point(3, 300)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(180, 20)
        Me.WarningLabel.TabIndex = 167
        Me.WarningLabel.Text = "Modbus Fuel Additive"
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PermissionLabel
        '
        Me.PermissionLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PermissionLabel.AutoSize = True
        Me.PermissionLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PermissionLabel.Location = New System.Drawing.Point(3, 520)
        Me.PermissionLabel.Name = "PermissionLabel"
        Me.PermissionLabel.Size = New System.Drawing.Size(180, 20)
        Me.PermissionLabel.TabIndex = 177
        Me.PermissionLabel.Text = "Flow Pulses"
        Me.PermissionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupLabel
        '
        Me.GroupLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupLabel.AutoSize = True
        Me.GroupLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GroupLabel.Location = New System.Drawing.Point(3, 500)
        Me.GroupLabel.Name = "GroupLabel"
        Me.GroupLabel.Size = New System.Drawing.Size(180, 20)
        Me.GroupLabel.TabIndex = 176
        Me.GroupLabel.Text = "Modbus Specific Weight "
        Me.GroupLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OwnerLabel
        '
        Me.OwnerLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OwnerLabel.AutoSize = True
        Me.OwnerLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.OwnerLabel.Location = New System.Drawing.Point(3, 480)
        Me.OwnerLabel.Name = "OwnerLabel"
        Me.OwnerLabel.Size = New System.Drawing.Size(180, 20)
        Me.OwnerLabel.TabIndex = 175
        Me.OwnerLabel.Text = "Additive D/V Pressure"
        Me.OwnerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AccessedLabel
        '
        Me.AccessedLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccessedLabel.AutoSize = True
        Me.AccessedLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.AccessedLabel.Location = New System.Drawing.Point(3, 460)
        Me.AccessedLabel.Name = "AccessedLabel"
        Me.AccessedLabel.Size = New System.Drawing.Size(180, 20)
        Me.AccessedLabel.TabIndex = 174
        Me.AccessedLabel.Text = "Enable Fuel Additive Percentage S"
        Me.AccessedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CreatedLabel
        '
        Me.CreatedLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CreatedLabel.AutoSize = True
        Me.CreatedLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CreatedLabel.Location = New System.Drawing.Point(3, 440)
        Me.CreatedLabel.Name = "CreatedLabel"
        Me.CreatedLabel.Size = New System.Drawing.Size(180, 20)
        Me.CreatedLabel.TabIndex = 173
        Me.CreatedLabel.Text = "Modbus Server Unit ID"
        Me.CreatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TargetLabel
        '
        Me.TargetLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TargetLabel.AutoSize = True
        Me.TargetLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TargetLabel.Location = New System.Drawing.Point(3, 420)
        Me.TargetLabel.Name = "TargetLabel"
        Me.TargetLabel.Size = New System.Drawing.Size(180, 20)
        Me.TargetLabel.TabIndex = 171
        Me.TargetLabel.Text = "Modbus Server Address"
        Me.TargetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ModifiedLabel
        '
        Me.ModifiedLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ModifiedLabel.AutoSize = True
        Me.ModifiedLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ModifiedLabel.Location = New System.Drawing.Point(3, 400)
        Me.ModifiedLabel.Name = "ModifiedLabel"
        Me.ModifiedLabel.Size = New System.Drawing.Size(180, 20)
        Me.ModifiedLabel.TabIndex = 172
        Me.ModifiedLabel.Text = ""
        Me.ModifiedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonLayout
        '
        Me.ButtonLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLayout.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonLayout.ColumnCount = 1
        Me.ButtonLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ButtonLayout.Controls.Add(Me.MainLayout, 0, 1)
        Me.ButtonLayout.Controls.Add(Me.FooterLayout, 0, 2)
        Me.ButtonLayout.Controls.Add(Me.ProfileGroup, 0, 0)
        Me.ButtonLayout.ForeColor = System.Drawing.Color.Black
        Me.ButtonLayout.Location = New System.Drawing.Point(7, 5)
        Me.ButtonLayout.Name = "ButtonLayout"
        Me.ButtonLayout.RowCount = 3
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.413855!))
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.58614!))
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.ButtonLayout.Size = New System.Drawing.Size(282, 667)
        Me.ButtonLayout.TabIndex = 160
        '
        'FooterLayout
        '
        Me.FooterLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FooterLayout.ColumnCount = 2
        Me.FooterLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.45454!))
        Me.FooterLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.54546!))
        Me.FooterLayout.Controls.Add(Me.OkButton, 0, 0)
        Me.FooterLayout.Controls.Add(Me.CancelButton, 1, 0)
        Me.FooterLayout.Controls.Add(Me.ResetButton, 0, 1)
        Me.FooterLayout.Controls.Add(Me.HelpButton, 1, 1)
        Me.FooterLayout.Location = New System.Drawing.Point(3, 605)
        Me.FooterLayout.Name = "FooterLayout"
        Me.FooterLayout.RowCount = 2
        Me.FooterLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.FooterLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.FooterLayout.Size = New System.Drawing.Size(276, 59)
        Me.FooterLayout.TabIndex = 161
        '
        'Form16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(292, 675)
        Me.ContextMenuStrip = Me.ContextMenu
        Me.Controls.Add(Me.ButtonLayout)
        Me.Controls.Add(Me.AdvancedGroup)
        Me.Controls.Add(Me.BackupPathLabel)
        Me.Controls.Add(Me.VerboseCheckBox)
        Me.Controls.Add(Me.ModeGroup)
        Me.Controls.Add(Me.ProfileComboBox)
        Me.Controls.Add(Me.ShowAdvancedCheckBox)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.LayoutGroup)
        Me.Controls.Add(Me.ExportGroup)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form16"
        Me.ShowIcon = False
        Me.Text = "Modification "
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        Me.LayoutGroup.ResumeLayout(False)
        Me.LayoutGroup.PerformLayout()
        Me.ExportGroup.ResumeLayout(False)
        Me.ExportGroup.PerformLayout()
        Me.ContextMenu.ResumeLayout(False)
        Me.ModeGroup.ResumeLayout(False)
        Me.ModeGroup.PerformLayout()
        Me.ProfileGroup.ResumeLayout(False)
        Me.AdvancedGroup.ResumeLayout(False)
        Me.AdvancedGroup.PerformLayout()
        Me.MainLayout.ResumeLayout(False)
        Me.MainLayout.PerformLayout()
        Me.ButtonLayout.ResumeLayout(False)
        Me.FooterLayout.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ResetButton As Button
    Friend WithEvents StatusLabel As Label
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents ThresholdTextBox As TextBox
    Friend WithEvents LimitTextBox As TextBox
    Friend WithEvents WidthTextBox As TextBox
    Friend WithEvents HeightTextBox As TextBox
    Friend WithEvents HeightLabel As Label
    Friend WithEvents LimitLabel As Label
    Friend WithEvents LayoutGroup As GroupBox
    Friend WithEvents ThresholdLabel As Label
    Friend WithEvents OffsetTextBox As TextBox
    Friend WithEvents OffsetLabel As Label
    Friend WithEvents DelayLabel As Label
    Friend WithEvents DelayTextBox As TextBox
    Friend WithEvents RetryTextBox As TextBox
    Friend WithEvents TimeoutTextBox As TextBox
    Friend WithEvents TimeoutLabel As Label
    Friend WithEvents IntervalTextBox As TextBox
    Friend WithEvents ExportGroup As GroupBox
    Friend WithEvents EnableLogCheckBox As CheckBox
    Friend WithEvents AutoStartCheckBox As CheckBox
    Friend WithEvents TitleTextBox As TextBox
    Friend WithEvents OkButton As Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents NoteLabel As Label
    Friend WithEvents ServerTextBox As TextBox
    Friend WithEvents PortTextBox As TextBox
    Friend WithEvents PortLabel As Label
    Friend WithEvents UserTextBox As TextBox
    Friend WithEvents UserLabel As Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents UseProxyCheckBox As CheckBox
    Friend WithEvents ProxyLabel As Label
    Friend WithEvents ProxyTextBox As TextBox
    Friend WithEvents ProxyPortLabel As Label
    Friend WithEvents ProxyPortTextBox As TextBox
    Friend WithEvents SelectAllCheckBox As CheckBox
    Friend WithEvents ShowAdvancedCheckBox As CheckBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents FolderLabel As Label
    Friend WithEvents ProfileComboBox As ComboBox
    Friend Shadows WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AdvancedMenuItem As ToolStripMenuItem
    Friend WithEvents ModeGroup As GroupBox
    Friend WithEvents SecondModeRadio As RadioButton
    Friend WithEvents FirstModeRadio As RadioButton
    Friend WithEvents ModeLabel As Label
    Friend WithEvents ModeTextBox As TextBox
    Friend WithEvents ModeDescriptionLabel As Label
    Friend WithEvents EnableCheckBox As CheckBox
    Friend WithEvents ProfileGroup As GroupBox
    Friend WithEvents LanguageComboBox As ComboBox
    Friend WithEvents VerboseCheckBox As CheckBox
    Friend WithEvents VerboseLabel As Label
    Friend WithEvents BackupTextBox As TextBox
    Friend WithEvents BackupLabel As Label
    Friend WithEvents BackupPathTextBox As TextBox
    Friend WithEvents BackupPathLabel As Label
    Friend WithEvents RetentionLabel As Label
    Friend WithEvents SizeLabel As Label
    Friend WithEvents CompressCheckBox As CheckBox
    Friend WithEvents CompressLabel As Label
    Friend WithEvents LevelLabel As Label
    Friend WithEvents FormatLabel As Label
    Friend WithEvents NameLabel As Label
    Friend WithEvents PatternLabel As Label
    Friend WithEvents SeparatorLabel As Label
    Friend WithEvents PrefixLabel As Label
    Friend WithEvents SuffixLabel As Label
    Friend WithEvents ExtensionLabel As Label
    Friend Shadows WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents VersionLabel As Label
    Friend WithEvents AuthorLabel As Label
    Friend WithEvents ContactLabel As Label
    Friend WithEvents ThemeComboBox As ComboBox
    Friend WithEvents ConfirmCheckBox As CheckBox
    Friend WithEvents ShowHiddenCheckBox As CheckBox
    Friend WithEvents AdvancedGroup As GroupBox
    Friend WithEvents MainLayout As TableLayoutPanel
    Friend WithEvents ServerLabel As Label
    Friend WithEvents ChannelLabel As Label
    Friend WithEvents QueueLabel As Label
    Friend WithEvents WorkerLabel As Label
    Friend WithEvents TimeLabel As Label
    Friend WithEvents DurationLabel As Label
    Friend WithEvents StartLabel As Label
    Friend WithEvents EndLabel As Label
    Friend WithEvents StatusCaptionLabel As Label
    Friend WithEvents CountLabel As Label
    Friend WithEvents TotalLabel As Label
    Friend WithEvents ErrorLabel As Label
    Friend WithEvents WarningLabel As Label
    Friend WithEvents MessageLabel As Label
    Friend WithEvents ResultLabel As Label
    Friend WithEvents SourceLabel As Label
    Friend WithEvents TargetLabel As Label
    Friend WithEvents ModifiedLabel As Label
    Friend WithEvents CreatedLabel As Label
    Friend WithEvents AccessedLabel As Label
    Friend WithEvents OwnerLabel As Label
    Friend WithEvents GroupLabel As Label
    Friend WithEvents PermissionLabel As Label
    Friend WithEvents LocationLabel As Label
    Friend WithEvents ButtonLayout As TableLayoutPanel
    Friend WithEvents FooterLayout As TableLayoutPanel
    Friend WithEvents ModeSelectComboBox As ComboBox
    Friend WithEvents ModeSelectLabel As Label
    Friend WithEvents SelectLabel As Label
End Class
End Namespace
