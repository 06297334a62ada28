Namespace My

    ' The start: the compiler supplies Main (MyType WindowsForms); MainForm is the main form, as its
    ' default instance, which ChartBuilder reads the controls through.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.QHmap.MainForm
        End Sub

    End Class

End Namespace
