''' <summary>
''' Answers the modal dialogs that a handler opens: a timer finds each new dialog window, types the
''' file name into a file dialog, and accepts it.
''' </summary>
Public Module DialogDriver

    Public Function Answer(action As Action, Optional fileName As String = Nothing) As Integer
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim count = 0
        Dim t As New Timer() With {.Interval = 300}
        AddHandler t.Tick,
            Sub()
                For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not before.Contains(x) AndAlso x.Modal).ToList()
                    count += 1
                    If fileName IsNot Nothing Then
                        For Each box In AllControls(d).OfType(Of ComboBox)().Where(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                            box.Text = fileName
                        Next
                    End If
                    If d.AcceptButton IsNot Nothing Then d.AcceptButton.PerformClick() Else d.Close()
                Next
            End Sub
        t.Start()
        action()
        t.Stop()
        t.Dispose()
        Return count
    End Function

    ''' <summary>Every control under parent, at any depth.</summary>
    Public Iterator Function AllControls(parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each child In AllControls(c)
                Yield child
            Next
        Next
    End Function

End Module
