Namespace My

    ' The start: the compiler supplies Main (MyType WindowsForms); Form35 is the program's only form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FMD_Tool.Form35
        End Sub

    End Class

End Namespace
