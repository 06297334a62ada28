Namespace My

    ' The start: the compiler supplies Main (MyType WindowsForms); Form1 is the main form, whose
    ' Load runs the licence check.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.Form1
        End Sub

    End Class

End Namespace
