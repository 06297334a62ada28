' Computes a total from the inputs on the single shared form instance and writes it back to that
' form. A quantity, a power value and three combo-box choices feed a running total. The total is
' kept 1000 times larger than the displayed result. An optional extra amount is added, and an
' optional factor turns the result into a cost. Nothing happens when the quantity box is empty.
' CDbl raises an exception if any box it reads holds non-numeric text.
Imports QHmap
Namespace Global.App.Calculation
Module PressureDropCalculator
    Public Sub Calculate()

        Dim horsePower As Double
        Dim total As Double
        Dim cost As Double
        Dim quantity As Double

        If Forms2.FormFactory.Instance.QuantityTextBox.Text <> App.Resources.StringTable.EmptyText() Then
            quantity = CDbl(Forms2.FormFactory.Instance.QuantityTextBox.Text)
            If Forms2.FormFactory.Instance.PowerTextBox.Text = App.Resources.StringTable.EmptyText() Then
                horsePower = 0
            Else
                horsePower = CDbl(Forms2.FormFactory.Instance.PowerTextBox.Text) * 1.34102209
            End If
            ' Type indices 1 to 3 each pick a coefficient and exponent; any other index leaves
            ' total at 0. For example, power 1 and quantity 2 with index 1 give about 7.9 × 1.1995
            ' × 2 ≈ 18.95.
            If Forms2.FormFactory.Instance.TypeComboBox.SelectedIndex = 1 Then total = 7.9 * (horsePower ^ 0.62) * quantity
            If Forms2.FormFactory.Instance.TypeComboBox.SelectedIndex = 2 Then total = 7.19 * (horsePower ^ 0.61) * quantity
            If Forms2.FormFactory.Instance.TypeComboBox.SelectedIndex = 3 Then total = 1.81 * (horsePower ^ 0.71) * quantity
            If Forms2.FormFactory.Instance.OptionComboBox.SelectedIndex = 1 Then
                If Forms2.FormFactory.Instance.SubTypeComboBox.SelectedIndex = 1 Then total = total + 0.378 * (horsePower ^ 0.81) * quantity
                If Forms2.FormFactory.Instance.SubTypeComboBox.SelectedIndex = 2 Then total = total + 1.1 * (horsePower ^ 0.81) * quantity
            End If
            ' The horsePower guard matters because the exponent is negative, and zero raised to it
            ' gives infinity.
            If Forms2.FormFactory.Instance.OptionComboBox.SelectedIndex = 2 AndAlso horsePower <> 0 Then total = total + 1044.16 * ((horsePower / 1000.0 / 1.34102209) ^ (-0.22)) * (horsePower / 1.34102209) / 1000.0 * quantity
            If Forms2.FormFactory.Instance.ExtraTextBox.Text <> App.Resources.StringTable.EmptyText() Then total = total + CDbl(Forms2.FormFactory.Instance.ExtraTextBox.Text) * 1000
            Forms2.FormFactory.Instance.ResultTextBox.Text = Format(total / 1000, App.Resources.StringTable.NumberFormat())
            If Forms2.FormFactory.Instance.FactorTextBox.Text <> App.Resources.StringTable.EmptyText() Then
                cost = total / 1000 * CDbl(Forms2.FormFactory.Instance.FactorTextBox.Text)
                Forms2.FormFactory.Instance.CostTextBox.Text = Format(cost, App.Resources.StringTable.NumberFormat())
            End If
        End If
    End Sub
End Module
End Namespace
