' Opens the CaldeZo namespace and declares DGD_Time_Picker_Form, which has no members here.
Namespace CaldeZo
Public Class DGD_Time_Picker_Form
End Class
End Namespace
