Namespace CaldeZo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form10
    Inherits System.Windows.Forms.Form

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

    'Windows Form Designer için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı'nı kullanarak değiştirebilirsiniz.  
    'Kod düzenleyici kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.ResultsGrid = New System.Windows.Forms.DataGridView()
        Me.ContentColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintJob = New Global.QHmap.PreviewPrintDocument()
        Me.PreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.PrintChooser = New System.Windows.Forms.PrintDialog()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'ResultsGrid
        '
        Me.ResultsGrid.AllowUserToAddRows = False
        Me.ResultsGrid.AllowUserToResizeColumns = False
        Me.ResultsGrid.AllowUserToResizeRows = False
        Me.ResultsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultsGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ResultsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultsGrid.ColumnHeadersVisible = False
        Me.ResultsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContentColumn})
        Me.ResultsGrid.ContextMenuStrip = Me.GridContextMenu
        Me.ResultsGrid.Location = New System.Drawing.Point(2, 2)
        Me.ResultsGrid.Name = "DataGridView1"
        Me.ResultsGrid.RowHeadersVisible = False
        Me.ResultsGrid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.RowTemplate.Height = 12
        Me.ResultsGrid.Size = New System.Drawing.Size(719, 849)
        Me.ResultsGrid.TabIndex = 0
        '
        'ContentColumn
        '
        Me.ContentColumn.HeaderText = "Etiket Adı"
        Me.ContentColumn.Name = "Column1"
        Me.ContentColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ContentColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ContentColumn.Width = 170
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintMenuItem, Me.CopyMenuItem})
        Me.GridContextMenu.Name = "ContextMenuStrip1"
        Me.GridContextMenu.Size = New System.Drawing.Size(161, 48)
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PrintMenuItem.Text = "Yazdır"
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Name = "CopyToClipboardToolStripMenuItem"
        Me.CopyMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CopyMenuItem.Text = "Kopyala"
        '
        'PrintJob
        '
        Me.PrintJob.DocumentName = "yazdır"
        '
        'PreviewDialog
        '
        Me.PreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PreviewDialog.Enabled = True
        Me.PreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PreviewDialog.Name = "PrintPreviewDialog1"
        Me.PreviewDialog.Visible = False
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(707, 2)
        Me.StatusLabel.Name = "Label1"
        Me.StatusLabel.Size = New System.Drawing.Size(12, 12)
        Me.StatusLabel.TabIndex = 1
        Me.StatusLabel.Text = "0"
        Me.StatusLabel.Visible = False
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(723, 855)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.ResultsGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form10"
        Me.Text = "Raporlamalar"
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PrintJob As Global.QHmap.PreviewPrintDocument
    Friend WithEvents PreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents PrintChooser As System.Windows.Forms.PrintDialog
    Friend WithEvents ContentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
