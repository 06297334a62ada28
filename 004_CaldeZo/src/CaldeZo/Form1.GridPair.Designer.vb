Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label147 As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents ComboBox33 As ComboBox
    Friend WithEvents Label153 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents DataGridView8 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn66 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridView7 As DataGridView
    Friend WithEvents Column79 As DataGridViewTextBoxColumn
    Friend WithEvents Column78 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As DataGridViewTextBoxColumn
    Friend WithEvents Column70 As DataGridViewTextBoxColumn
    Friend WithEvents Column77 As DataGridViewTextBoxColumn
    Friend WithEvents Column73 As DataGridViewTextBoxColumn
    Friend WithEvents Column74 As DataGridViewTextBoxColumn
    Friend WithEvents Column72 As DataGridViewTextBoxColumn
    Friend WithEvents Column76 As DataGridViewTextBoxColumn
    Friend WithEvents Column71 As DataGridViewTextBoxColumn
    Friend WithEvents Column75 As DataGridViewTextBoxColumn
    Friend WithEvents Label163 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label162 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents Label143 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents Label161 As Label
    Friend WithEvents Label160 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label159 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label158 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents Label140 As Label
    Friend WithEvents Label139 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label157 As Label
    Friend WithEvents Label19 As Label
End Class
End Namespace
