Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TitleLabel As Label
    Friend WithEvents TrendGrid As DataGridView
    Friend WithEvents TextColumn01 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn02 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn03 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn04 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn05 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn06 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn07 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn08 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn09 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents SummaryGrid As DataGridView
    Friend WithEvents TextColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn44 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn45 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn46 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn47 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn48 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn49 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn50 As DataGridViewTextBoxColumn
    Friend WithEvents TextColumn51 As DataGridViewTextBoxColumn
End Class
End Namespace
