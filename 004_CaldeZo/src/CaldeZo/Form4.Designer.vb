Namespace CaldeZo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 8.25!)
        Me.Label1.Location = New System.Drawing.Point(52, 15)
        Me.Label1.Name = AppText.UiStrings.Label1Name
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = AppText.UiStrings.Label1Text
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 8.25!)
        Me.Label2.Location = New System.Drawing.Point(286, 15)
        Me.Label2.Name = AppText.UiStrings.Label2Name
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = AppText.UiStrings.Label2Text
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 255)
        Me.Label3.Name = AppText.UiStrings.Label3Name
        Me.Label3.Size = New System.Drawing.Size(68, 11)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = AppText.UiStrings.Label3Text
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 8.25!)
        Me.Label4.Location = New System.Drawing.Point(25, 52)
        Me.Label4.Name = AppText.UiStrings.Label4Name
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = AppText.UiStrings.Label4Text
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 8.25!)
        Me.TextBox1.Location = New System.Drawing.Point(83, 12)
        Me.TextBox1.Name = AppText.UiStrings.TextBox1Name
        Me.TextBox1.Size = New System.Drawing.Size(148, 21)
        Me.TextBox1.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 8.25!)
        Me.TextBox2.Location = New System.Drawing.Point(347, 12)
        Me.TextBox2.Name = AppText.UiStrings.TextBox2Name
        Me.TextBox2.Size = New System.Drawing.Size(148, 21)
        Me.TextBox2.TabIndex = 5
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 8.25!)
        Me.TextBox4.Location = New System.Drawing.Point(83, 49)
        Me.TextBox4.Name = AppText.UiStrings.TextBox4Name
        Me.TextBox4.Size = New System.Drawing.Size(412, 21)
        Me.TextBox4.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 8.25!)
        Me.Button1.Location = New System.Drawing.Point(165, 85)
        Me.Button1.Name = AppText.UiStrings.Button1Name
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = AppText.UiStrings.Button1Text
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 8.25!)
        Me.Button2.Location = New System.Drawing.Point(83, 85)
        Me.Button2.Name = AppText.UiStrings.Button2Name
        Me.Button2.Size = New System.Drawing.Size(67, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = AppText.UiStrings.Button2Text
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {AppText.UiStrings.ComboBox1Item1, AppText.UiStrings.ComboBox1Item2, AppText.UiStrings.ComboBox1Item3, AppText.UiStrings.ComboBox1Item4})
        Me.ComboBox1.Location = New System.Drawing.Point(86, 252)
        Me.ComboBox1.Name = AppText.UiStrings.ComboBox1Name
        Me.ComboBox1.Size = New System.Drawing.Size(148, 19)
        Me.ComboBox1.TabIndex = 10
        Me.ComboBox1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(62, 184)
        Me.GroupBox1.Name = AppText.UiStrings.GroupBox1Name
        Me.GroupBox1.Size = New System.Drawing.Size(243, 50)
        Me.GroupBox1.TabIndex = 148
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = AppText.UiStrings.GroupBox1Text
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton2.Checked = True
        Me.RadioButton2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RadioButton2.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(118, 20)
        Me.RadioButton2.Name = AppText.UiStrings.RadioButton2Name
        Me.RadioButton2.Size = New System.Drawing.Size(153, 15)
        Me.RadioButton2.TabIndex = 148
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = AppText.UiStrings.RadioButton2Text
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButton1.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(9, 20)
        Me.RadioButton1.Name = AppText.UiStrings.RadioButton1Name
        Me.RadioButton1.Size = New System.Drawing.Size(135, 15)
        Me.RadioButton1.TabIndex = 147
        Me.RadioButton1.Text = AppText.UiStrings.RadioButton1Text
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(517, 119)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font(AppText.UiStrings.DefaultFontName, 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject(AppText.UiStrings.FormIconKey), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = AppText.UiStrings.Form4Name
        Me.ShowIcon = False
        Me.Text = AppText.UiStrings.Form4Text
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
End Class
End Namespace
