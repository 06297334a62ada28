Namespace My

    ' The start: the compiler supplies Main (MyType WindowsForms); CaldeZo.Form1 is the main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CaldeZo.Form1
        End Sub

    End Class

    ' The names under which the code reaches the forms through My.Forms.
    Partial Friend Module MyProject
        Partial Friend NotInheritable Class MyForms

            ''' <summary>The main form (My.Forms.MainForm, My.Forms.E).</summary>
            Public ReadOnly Property MainForm As Global.CaldeZo.Form1
                Get
                    Return Form1
                End Get
            End Property

            Public ReadOnly Property E As Global.CaldeZo.Form1
                Get
                    Return Form1
                End Get
            End Property

            Public ReadOnly Property SettingsForm As Global.CaldeZo.Form16
                Get
                    Return Form16
                End Get
            End Property

            Public ReadOnly Property ReportForm As Global.CaldeZo.Form10
                Get
                    Return Form10
                End Get
            End Property

            Public ReadOnly Property GroupSelectForm As Global.CaldeZo.Form11
                Get
                    Return Form11
                End Get
            End Property

            Public ReadOnly Property Scatter As Global.CaldeZo.Form33
                Get
                    Return Form33
                End Get
            End Property

        End Class
    End Module

End Namespace

''' <summary>
''' The bare names under which the code reaches the forms (MainForm, Form65, Form18,
''' Check_Date_Time_Original, NewProjectForm): each is the form the evidence names, through My.Forms.
''' </summary>
<Global.Microsoft.VisualBasic.HideModuleName()>
Friend Module FormNames

    Friend ReadOnly Property MainForm As CaldeZo.Form1
        Get
            Return My.Forms.Form1
        End Get
    End Property

    Friend ReadOnly Property Form65 As CaldeZo.Form1
        Get
            Return My.Forms.Form1
        End Get
    End Property

    ''' <summary>Form18.ModeComboBox is the settings dialog's ThemeComboBox.</summary>
    Friend ReadOnly Property Form18 As CaldeZo.Form16
        Get
            Return My.Forms.Form16
        End Get
    End Property

    Friend ReadOnly Property Check_Date_Time_Original As CaldeZo.DGD_Time_Picker_Form
        Get
            Return My.Forms.DGD_Time_Picker_Form
        End Get
    End Property

    Friend ReadOnly Property NewProjectForm As CaldeZo.Form4
        Get
            Return My.Forms.Form4
        End Get
    End Property

End Module
