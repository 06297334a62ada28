Imports App.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ANN_Settings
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
        Me.MethodComboBox = New System.Windows.Forms.ComboBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.RmseLabel = New System.Windows.Forms.Label()
        Me.UnitsTextBox = New System.Windows.Forms.TextBox()
        Me.MethodLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel = New System.Windows.Forms.Label()
        Me.IterationsLabel = New System.Windows.Forms.Label()
        Me.RmseTextBox = New System.Windows.Forms.TextBox()
        Me.IterationsTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'MethodComboBox
        '
        Me.MethodComboBox.FormattingEnabled = True
        Me.MethodComboBox.Items.AddRange(New Object() {StringTable.an(), StringTable.aO(), StringTable.ao()})
        Me.MethodComboBox.Location = New System.Drawing.Point(183, 63)
        Me.MethodComboBox.Name = StringTable.aP()
        Me.MethodComboBox.Size = New System.Drawing.Size(215, 21)
        Me.MethodComboBox.TabIndex = 20
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(119, 136)
        Me.OkButton.Name = StringTable.j()
        Me.OkButton.Size = New System.Drawing.Size(100, 23)
        Me.OkButton.TabIndex = 19
        Me.OkButton.Text = StringTable.ap()
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(19, 136)
        Me.CancelButton.Name = StringTable.D()
        Me.CancelButton.Size = New System.Drawing.Size(94, 23)
        Me.CancelButton.TabIndex = 18
        Me.CancelButton.Text = StringTable.aQ()
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'RmseLabel
        '
        Me.RmseLabel.AutoSize = True
        Me.RmseLabel.Location = New System.Drawing.Point(16, 41)
        Me.RmseLabel.Name = StringTable.H()
        Me.RmseLabel.Size = New System.Drawing.Size(122, 13)
        Me.RmseLabel.TabIndex = 17
        Me.RmseLabel.Text = StringTable.aq()
        '
        'UnitsTextBox
        '
        Me.UnitsTextBox.Location = New System.Drawing.Point(183, 90)
        Me.UnitsTextBox.Name = StringTable.aR()
        Me.UnitsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UnitsTextBox.TabIndex = 16
        Me.UnitsTextBox.Text = StringTable.ar()
        '
        'MethodLabel
        '
        Me.MethodLabel.AutoSize = True
        Me.MethodLabel.Location = New System.Drawing.Point(16, 67)
        Me.MethodLabel.Name = StringTable.F()
        Me.MethodLabel.Size = New System.Drawing.Size(89, 13)
        Me.MethodLabel.TabIndex = 15
        Me.MethodLabel.Text = StringTable.aS()
        '
        'UnitsLabel
        '
        Me.UnitsLabel.AutoSize = True
        Me.UnitsLabel.Location = New System.Drawing.Point(16, 93)
        Me.UnitsLabel.Name = StringTable.C()
        Me.UnitsLabel.Size = New System.Drawing.Size(152, 13)
        Me.UnitsLabel.TabIndex = 14
        Me.UnitsLabel.Text = StringTable.[as]()
        '
        'IterationsLabel
        '
        Me.IterationsLabel.AutoSize = True
        Me.IterationsLabel.Location = New System.Drawing.Point(16, 15)
        Me.IterationsLabel.Name = StringTable.B()
        Me.IterationsLabel.Size = New System.Drawing.Size(143, 13)
        Me.IterationsLabel.TabIndex = 13
        Me.IterationsLabel.Text = StringTable.aT()
        '
        'RmseTextBox
        '
        Me.RmseTextBox.Location = New System.Drawing.Point(183, 37)
        Me.RmseTextBox.Name = StringTable.at()
        Me.RmseTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RmseTextBox.TabIndex = 12
        Me.RmseTextBox.Text = StringTable.aU()
        '
        'IterationsTextBox
        '
        Me.IterationsTextBox.Location = New System.Drawing.Point(183, 12)
        Me.IterationsTextBox.Name = StringTable.au()
        Me.IterationsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IterationsTextBox.TabIndex = 11
        Me.IterationsTextBox.Text = StringTable.aV()
        '
        'ANN_Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 177)
        Me.Controls.Add(Me.MethodComboBox)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.RmseLabel)
        Me.Controls.Add(Me.UnitsTextBox)
        Me.Controls.Add(Me.MethodLabel)
        Me.Controls.Add(Me.UnitsLabel)
        Me.Controls.Add(Me.IterationsLabel)
        Me.Controls.Add(Me.RmseTextBox)
        Me.Controls.Add(Me.IterationsTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = StringTable.av()
        Me.Text = StringTable.av()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MethodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents RmseLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MethodLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents IterationsLabel As System.Windows.Forms.Label
    Friend WithEvents RmseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IterationsTextBox As System.Windows.Forms.TextBox
End Class
