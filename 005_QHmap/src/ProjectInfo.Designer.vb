<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProjectInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectInfo))
        Me.FirstValueBox = New System.Windows.Forms.TextBox()
        Me.ReadOnlyBox = New System.Windows.Forms.TextBox()
        Me.FirstLabel = New System.Windows.Forms.Label()
        Me.ReadOnlyLabel = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ThirdLabel = New System.Windows.Forms.Label()
        Me.ThirdValueBox = New System.Windows.Forms.TextBox()
        Me.FourthLabel = New System.Windows.Forms.Label()
        Me.FourthValueBox = New System.Windows.Forms.TextBox()
        Me.FifthLabel = New System.Windows.Forms.Label()
        Me.FifthValueBox = New System.Windows.Forms.TextBox()
        Me.SixthLabel = New System.Windows.Forms.Label()
        Me.SixthValueBox = New System.Windows.Forms.TextBox()
        Me.SeventhLabel = New System.Windows.Forms.Label()
        Me.SeventhValueBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'FirstValueBox
        '
        Me.FirstValueBox.Location = New System.Drawing.Point(89, 14)
        Me.FirstValueBox.Name = Global.App.Resources.StringTable.E()
        Me.FirstValueBox.Size = New System.Drawing.Size(281, 20)
        Me.FirstValueBox.TabIndex = 0
        '
        'ReadOnlyBox
        '
        Me.ReadOnlyBox.Location = New System.Drawing.Point(89, 185)
        Me.ReadOnlyBox.Name = Global.App.Resources.StringTable.e()
        Me.ReadOnlyBox.ReadOnly = True
        Me.ReadOnlyBox.Size = New System.Drawing.Size(281, 20)
        Me.ReadOnlyBox.TabIndex = 1
        '
        'FirstLabel
        '
        Me.FirstLabel.AutoSize = True
        Me.FirstLabel.Location = New System.Drawing.Point(12, 17)
        Me.FirstLabel.Name = Global.App.Resources.StringTable.B()
        Me.FirstLabel.Size = New System.Drawing.Size(71, 13)
        Me.FirstLabel.TabIndex = 2
        Me.FirstLabel.Text = Global.App.Resources.StringTable.GetString1771()
        '
        'ReadOnlyLabel
        '
        Me.ReadOnlyLabel.AutoSize = True
        Me.ReadOnlyLabel.Location = New System.Drawing.Point(12, 188)
        Me.ReadOnlyLabel.Name = Global.App.Resources.StringTable.C()
        Me.ReadOnlyLabel.Size = New System.Drawing.Size(48, 13)
        Me.ReadOnlyLabel.TabIndex = 3
        Me.ReadOnlyLabel.Text = Global.App.Resources.StringTable.GetString1772()
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(202, 220)
        Me.SaveButton.Name = Global.App.Resources.StringTable.D()
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Text = Global.App.Resources.StringTable.GetString1384()
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(295, 220)
        Me.CancelButton.Name = Global.App.Resources.StringTable.j()
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 5
        Me.CancelButton.Text = Global.App.Resources.StringTable.Ba()
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'ThirdLabel
        '
        Me.ThirdLabel.AutoSize = True
        Me.ThirdLabel.Location = New System.Drawing.Point(12, 121)
        Me.ThirdLabel.Name = Global.App.Resources.StringTable.F()
        Me.ThirdLabel.Size = New System.Drawing.Size(35, 13)
        Me.ThirdLabel.TabIndex = 7
        Me.ThirdLabel.Text = Global.App.Resources.StringTable.GetString1773()
        '
        'ThirdValueBox
        '
        Me.ThirdValueBox.Location = New System.Drawing.Point(89, 118)
        Me.ThirdValueBox.Name = Global.App.Resources.StringTable.G()
        Me.ThirdValueBox.Size = New System.Drawing.Size(281, 20)
        Me.ThirdValueBox.TabIndex = 6
        '
        'FourthLabel
        '
        Me.FourthLabel.AutoSize = True
        Me.FourthLabel.Location = New System.Drawing.Point(12, 95)
        Me.FourthLabel.Name = Global.App.Resources.StringTable.H()
        Me.FourthLabel.Size = New System.Drawing.Size(43, 13)
        Me.FourthLabel.TabIndex = 9
        Me.FourthLabel.Text = Global.App.Resources.StringTable.GetString1774()
        '
        'FourthValueBox
        '
        Me.FourthValueBox.Location = New System.Drawing.Point(89, 92)
        Me.FourthValueBox.Name = Global.App.Resources.StringTable.Bq()
        Me.FourthValueBox.Size = New System.Drawing.Size(281, 20)
        Me.FourthValueBox.TabIndex = 8
        '
        'FifthLabel
        '
        Me.FifthLabel.AutoSize = True
        Me.FifthLabel.Location = New System.Drawing.Point(12, 69)
        Me.FifthLabel.Name = Global.App.Resources.StringTable.BK()
        Me.FifthLabel.Size = New System.Drawing.Size(25, 13)
        Me.FifthLabel.TabIndex = 11
        Me.FifthLabel.Text = Global.App.Resources.StringTable.GetString1775()
        '
        'FifthValueBox
        '
        Me.FifthValueBox.Location = New System.Drawing.Point(89, 66)
        Me.FifthValueBox.Name = Global.App.Resources.StringTable.i()
        Me.FifthValueBox.Size = New System.Drawing.Size(281, 20)
        Me.FifthValueBox.TabIndex = 10
        '
        'SixthLabel
        '
        Me.SixthLabel.AutoSize = True
        Me.SixthLabel.Location = New System.Drawing.Point(12, 147)
        Me.SixthLabel.Name = Global.App.Resources.StringTable.aZ()
        Me.SixthLabel.Size = New System.Drawing.Size(44, 13)
        Me.SixthLabel.TabIndex = 13
        Me.SixthLabel.Text = Global.App.Resources.StringTable.GetString1776()
        '
        'SixthValueBox
        '
        Me.SixthValueBox.Location = New System.Drawing.Point(89, 144)
        Me.SixthValueBox.Name = Global.App.Resources.StringTable.br()
        Me.SixthValueBox.Size = New System.Drawing.Size(281, 20)
        Me.SixthValueBox.TabIndex = 12
        '
        'SeventhLabel
        '
        Me.SeventhLabel.AutoSize = True
        Me.SeventhLabel.Location = New System.Drawing.Point(12, 43)
        Me.SeventhLabel.Name = Global.App.Resources.StringTable.BO()
        Me.SeventhLabel.Size = New System.Drawing.Size(47, 13)
        Me.SeventhLabel.TabIndex = 15
        Me.SeventhLabel.Text = Global.App.Resources.StringTable.GetString1777()
        '
        'SeventhValueBox
        '
        Me.SeventhValueBox.Location = New System.Drawing.Point(89, 40)
        Me.SeventhValueBox.Name = Global.App.Resources.StringTable.bI()
        Me.SeventhValueBox.Size = New System.Drawing.Size(281, 20)
        Me.SeventhValueBox.TabIndex = 14
        '
        'ProjectInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 274)
        Me.Controls.Add(Me.SeventhLabel)
        Me.Controls.Add(Me.SeventhValueBox)
        Me.Controls.Add(Me.SixthLabel)
        Me.Controls.Add(Me.SixthValueBox)
        Me.Controls.Add(Me.FifthLabel)
        Me.Controls.Add(Me.FifthValueBox)
        Me.Controls.Add(Me.FourthLabel)
        Me.Controls.Add(Me.FourthValueBox)
        Me.Controls.Add(Me.ThirdLabel)
        Me.Controls.Add(Me.ThirdValueBox)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.ReadOnlyLabel)
        Me.Controls.Add(Me.FirstLabel)
        Me.Controls.Add(Me.ReadOnlyBox)
        Me.Controls.Add(Me.FirstValueBox)
        Me.Icon = CType(resources.GetObject(Global.App.Resources.StringTable.Bu()), System.Drawing.Icon)
        Me.Name = Global.App.Resources.StringTable.GetString1778()
        Me.Text = Global.App.Resources.StringTable.GetString1414()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FirstValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ReadOnlyBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents ReadOnlyLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdValueBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FourthValueBox As System.Windows.Forms.TextBox
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthValueBox As System.Windows.Forms.TextBox
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents SixthValueBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents SeventhValueBox As System.Windows.Forms.TextBox
End Class
