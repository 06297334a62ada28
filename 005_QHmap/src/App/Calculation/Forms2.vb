Imports QHmap

Namespace Global.App.Calculation

    ' The forms that the calculation modules and the dialogs reach by name.
    Public Module Forms2

        Public NotInheritable Class FormFactory

            ' The running main window, also when asked from HistorianAnalytics' own thread, where
            ' My.Forms would make a second MainForm.
            Public Shared ReadOnly Property MainForm As MainForm
                Get
                    Dim running = Application.OpenForms.OfType(Of MainForm)().FirstOrDefault()
                    Return If(running, Global.QHmap.My.Forms.MainForm)
                End Get
            End Property

            ' The sour-service form that Calculator draws and reports on.
            Public Shared ReadOnly Property MaterialService As MaterialService
                Get
                    Return Global.QHmap.My.Forms.MaterialService
                End Get
            End Property

            Public Shared ReadOnly Property ANN_Settings As ANN_Settings
                Get
                    Return Global.QHmap.My.Forms.ANN_Settings
                End Get
            End Property

            Public Shared ReadOnly Property Dealing_5_Feasible_Ranges As Dealing_5_Feasible_Ranges
                Get
                    Return Global.QHmap.My.Forms.Dealing_5_Feasible_Ranges
                End Get
            End Property

            ' PressureDropCalculator (no caller) reads a cost form that none holds: it stays late bound.
            Public Shared Instance As Object

            ' The tree's five detail nodes show a form and keep it on top: the five tool forms that are
            ' neither dialogs nor self-closing nor run on their own thread. Which node is which form is
            ' not in the code; the menu items open MasterCurve, ProjectInfo, StressAnalysis and
            ' DewPointForm too; ThermoProperties (node 651) opens only here.
            Public Shared Function GetDetailForm1() As Form
                Return Global.QHmap.My.Forms.MasterCurve
            End Function

            Public Shared Function GetDetailForm2() As Form
                Return Global.QHmap.My.Forms.ProjectInfo
            End Function

            Public Shared Function GetDetailForm3() As Form
                Return Global.QHmap.My.Forms.StressAnalysis
            End Function

            Public Shared Function GetDetailForm4() As Form
                Return Global.QHmap.My.Forms.DewPointForm
            End Function

            Public Shared Function GetDetailForm5() As Form
                Return Global.QHmap.My.Forms.ThermoProperties
            End Function

            ' The two plain openers: the disclaimer, which nothing else opens, and the historian's report window.
            Public Shared Function GetFormA() As Form
                Return Global.QHmap.My.Forms.Disclaimer
            End Function

            Public Shared Function GetSecondaryForm() As Form
                Return Global.QHmap.My.Forms.TrainingSet
            End Function

        End Class

    End Module

End Namespace
