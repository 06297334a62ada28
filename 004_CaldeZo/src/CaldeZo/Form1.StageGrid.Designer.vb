Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox28 As CheckBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Button21 As Button
    Friend WithEvents Label457 As Label
    Friend WithEvents Label304 As Label
    Friend WithEvents Label278 As Label
    Friend WithEvents Label282 As Label
    Friend WithEvents Label277 As Label
    Friend WithEvents Label275 As Label
    Friend WithEvents Label276 As Label
    Friend WithEvents Label261 As Label
    Friend WithEvents Label269 As Label
    Friend WithEvents Label271 As Label
    Friend WithEvents Label274 As Label
    Friend WithEvents Label292 As Label
    Friend WithEvents Label297 As Label
    Friend WithEvents Label288 As Label
    Friend WithEvents Label290 As Label
    Friend WithEvents Label299 As Label
    Friend WithEvents Label234 As Label
    Friend WithEvents Label300 As Label
    Friend WithEvents Button22 As Button
    Friend WithEvents TextBox292 As TextBox
    Friend WithEvents TextBox291 As TextBox
    Friend WithEvents TextBox290 As TextBox
    Friend WithEvents TextBox289 As TextBox
    Friend WithEvents TextBox288 As TextBox
    Friend WithEvents TextBox287 As TextBox
    Friend WithEvents TextBox286 As TextBox
    Friend WithEvents TextBox285 As TextBox
    Friend WithEvents TextBox284 As TextBox
    Friend WithEvents TextBox283 As TextBox
    Friend WithEvents TextBox282 As TextBox
    Friend WithEvents TextBox281 As TextBox
    Friend WithEvents Label233 As Label
    Friend WithEvents Label235 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents Label255 As Label
    Friend WithEvents Label254 As Label
    Friend WithEvents DataGridView24 As DataGridView
    Friend WithEvents Label256 As Label
    Friend WithEvents DataGridViewTextBoxColumn107 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As DataGridViewTextBoxColumn
    Friend WithEvents Column154 As DataGridViewTextBoxColumn
    Friend WithEvents Column157 As DataGridViewTextBoxColumn
    Friend WithEvents Column158 As DataGridViewTextBoxColumn
    Friend WithEvents Label270 As Label
    Friend WithEvents TextBox295 As TextBox
    Friend WithEvents TextBox296 As TextBox
    Friend WithEvents Label272 As Label
    Friend WithEvents TextBox293 As TextBox
    Friend WithEvents Label257 As Label
    Friend WithEvents Label258 As Label
End Class
End Namespace
