Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TrendGroup As GroupBox
    Friend WithEvents OptionOne As RadioButton
    Friend WithEvents OptionTwo As RadioButton
    Friend WithEvents OptionGroup As GroupBox
    Friend WithEvents StartBox As TextBox
    Friend WithEvents EndBox As TextBox
    Friend WithEvents StartLabel As Label
    Friend WithEvents RunButton As Button
    Friend WithEvents ClearButton As Button
    Friend WithEvents ResultLabel As Label
    Friend WithEvents UnitLabel As Label
    Friend WithEvents ValueBox As TextBox
    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents GridLabel As Label
    Friend WithEvents SourceCombo As ComboBox
    Friend WithEvents SecondGrid As DataGridView
    Friend WithEvents ColumnOne As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwo As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThree As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFour As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFive As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSix As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSeven As DataGridViewTextBoxColumn
    Friend WithEvents ColumnEight As DataGridViewTextBoxColumn
    Friend WithEvents ColumnNine As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTen As DataGridViewTextBoxColumn
    Friend WithEvents ColumnEleven As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwelve As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirteen As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFourteen As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFifteen As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSixteen As DataGridViewTextBoxColumn
    Friend WithEvents ColumnSeventeen As DataGridViewTextBoxColumn
    Friend WithEvents ColumnEighteen As DataGridViewTextBoxColumn
    Friend WithEvents ColumnNineteen As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwenty As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentyOne As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentyTwo As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentyThree As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentyFour As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentyFive As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentySix As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentySeven As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentyEight As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentyNine As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirty As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirtyOne As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirtyTwo As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirtyThree As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirtyFour As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirtyFive As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirtySix As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirtySeven As DataGridViewTextBoxColumn
End Class
End Namespace
