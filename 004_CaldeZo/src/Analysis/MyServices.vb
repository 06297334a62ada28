Namespace Analysis

    ''' <summary>
    ''' The second name under which the code reaches My: the application, the forms, and the form
    ''' registry (a type, because FormWorkflow aliases it with Imports).
    ''' </summary>
    Friend NotInheritable Class MyServices

        Friend Shared ReadOnly Property Application As My.MyApplication
            Get
                Return My.Application
            End Get
        End Property

        Friend Shared ReadOnly Property Forms As My.MyProject.MyForms
            Get
                Return My.Forms
            End Get
        End Property

        Friend NotInheritable Class FormRegistry

            Friend Shared ReadOnly Property TrendForm As CaldeZo.Form1
                Get
                    Return My.Forms.Form1
                End Get
            End Property

            Friend Shared ReadOnly Property RowsWindow As CaldeZo.RowsWindow
                Get
                    Return My.Forms.RowsWindow
                End Get
            End Property

            Friend Shared ReadOnly Property QueryWindow As CaldeZo.QueryWindow
                Get
                    Return My.Forms.QueryWindow
                End Get
            End Property

            Friend Shared ReadOnly Property InfoWindow As CaldeZo.InfoWindow
                Get
                    Return My.Forms.InfoWindow
                End Get
            End Property

            Friend Shared ReadOnly Property MonitorWindow As CaldeZo.MonitorWindow
                Get
                    Return My.Forms.MonitorWindow
                End Get
            End Property

        End Class

    End Class

End Namespace
