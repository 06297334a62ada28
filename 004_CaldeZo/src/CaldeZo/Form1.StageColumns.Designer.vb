Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column172 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column173 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column174 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column175 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column176 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column178 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column179 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column180 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column181 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column182 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column183 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column184 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column185 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column186 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column187 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column188 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column189 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column190 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column191 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column192 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents TextBox300 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents Label460 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents Label348 As System.Windows.Forms.Label
    Friend WithEvents Label463 As System.Windows.Forms.Label
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents Label499 As System.Windows.Forms.Label
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
End Class
End Namespace
