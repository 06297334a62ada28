Namespace CaldeZo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TrainingSet
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TrainingText = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'TrainingText
        '
        Me.TrainingText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrainingText.Font = New System.Drawing.Font(Global.AppText.UiStrings.TrainingFontName(), 8.75!)
        Me.TrainingText.Location = New System.Drawing.Point(5, 2)
        Me.TrainingText.Name = Global.AppText.UiStrings.TrainingTextName()
        Me.TrainingText.Size = New System.Drawing.Size(1144, 445)
        Me.TrainingText.TabIndex = 0
        Me.TrainingText.Text = Global.AppText.UiStrings.TrainingSetText()
        '
        'TrainingSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1152, 450)
        Me.Controls.Add(Me.TrainingText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = Global.AppText.UiStrings.TrainingSetFormName()
        Me.Text = Global.AppText.UiStrings.TrainingSetTitle()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TrainingText As System.Windows.Forms.RichTextBox
End Class
End Namespace
