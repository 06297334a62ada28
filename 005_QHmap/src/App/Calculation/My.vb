' ChartBuilder (namespace App.Calculation) reads MainForm's controls through its default instance;
' Visual Basic binds a default instance as My.MyProject.Forms.<Form> from the caller's namespace,
' so this namespace hands on the program's own My.Forms.
Namespace Global.App.Calculation.My

    Friend Module MyProject

        Friend ReadOnly Property Forms As Global.QHmap.My.MyProject.MyForms
            Get
                Return Global.QHmap.My.MyProject.Forms
            End Get
        End Property

    End Module

End Namespace
