Namespace CaldeZo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StopScan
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(StopScan))
        Me.ScanTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CancelButton
        '
        Me.CancelButton.Image = CType(Global.Analysis.ImageResources.Stop_Scan_icon1(), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(135, 6)
        Me.CancelButton.Name = Global.AppText.UiStrings.CancelButtonName()
        Me.CancelButton.Size = New System.Drawing.Size(114, 28)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'StopButton
        '
        Me.StopButton.Image = CType(Global.Analysis.ImageResources.Stop_Scan_icon2(), System.Drawing.Image)
        Me.StopButton.Location = New System.Drawing.Point(9, 6)
        Me.StopButton.Name = Global.AppText.UiStrings.StopButtonName()
        Me.StopButton.Size = New System.Drawing.Size(117, 28)
        Me.StopButton.TabIndex = 0
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'StopScan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(261, 40)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.StopButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject(Global.AppText.UiStrings.StopScanIconKey()), System.Drawing.Icon)
        Me.Name = Global.AppText.UiStrings.StopScanFormName()
        Me.Text = Global.AppText.UiStrings.StopScanTitle()
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents ScanTimer As System.Windows.Forms.Timer
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
End Class
End Namespace
