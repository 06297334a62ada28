' Forms that the code opens and that no part holds. Each has the controls its callers use; what
' else they showed is not in the files (README: incomplete).
Imports System.ComponentModel

Namespace CaldeZo

    ''' <summary>Results table of the parameter sweep (CalculationModule: DgResults, Show, TopMost).</summary>
    Public Class Main_Table
        Inherits Form
        Friend WithEvents DgResults As New DataGridView With {.Dock = DockStyle.Fill}
        Public Sub New()
            ' RunParameterSweep copies GrilaT's columns 0 to 10.
            For i As Integer = 0 To 10
                DgResults.Columns.Add(CStr(i), CStr(i))
            Next
            Controls.Add(DgResults)
        End Sub
    End Class

    ''' <summary>The time picker is the date/time dialog of Form1.ShowSettingsDialog, which reaches it
    ''' as Check_Date_Time_Original (ShowDialog, DateTimePicker1); its designer holds no control.</summary>
    Partial Class DGD_Time_Picker_Form
        Friend WithEvents DateTimePicker1 As New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "G", .Dock = DockStyle.Top}
        Friend WithEvents OkButton As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
        Public Sub New()
            InitializeComponent()
            ClientSize = New Size(240, 60)
            Controls.AddRange({DateTimePicker1, OkButton})
            AcceptButton = OkButton
        End Sub
    End Class

    ''' <summary>The two-grid input form that ResultsGridPopulator reads.</summary>
    Public Class DataEntryForm
        Inherits Form
        Friend WithEvents PrimaryDataGrid As New DataGridView With {.Dock = DockStyle.Top}
        Friend WithEvents SecondaryDataGrid As New DataGridView With {.Dock = DockStyle.Fill}
        Public Sub New()
            Controls.AddRange({SecondaryDataGrid, PrimaryDataGrid})
        End Sub
    End Class

    ''' <summary>The two-grid results form that ResultsGridPopulator fills.</summary>
    Public Class ResultsForm
        Inherits Form
        Friend WithEvents PrimaryResultsGrid As New DataGridView With {.Dock = DockStyle.Top}
        Friend WithEvents SecondaryResultsGrid As New DataGridView With {.Dock = DockStyle.Fill}
        Public Sub New()
            Controls.AddRange({SecondaryResultsGrid, PrimaryResultsGrid})
        End Sub
    End Class

    ' Windows that the code only shows, hides or closes; their content is not in the files.
    Public Class Form17
        Inherits Form
    End Class
    Public Class Form58
        Inherits Form
    End Class
    Public Class InfoForm
        Inherits Form
    End Class
    Public Class CaseForm
        Inherits Form
    End Class
    Public Class RowsWindow
        Inherits Form
    End Class
    Public Class QueryWindow
        Inherits Form
    End Class
    Public Class InfoWindow
        Inherits Form
    End Class
    Public Class MonitorWindow
        Inherits Form
    End Class
    ''' <summary>The new-project dialog's remark box and preliminary check that CreateProject reads
    ''' (its TabIndex 6 box is gone from the designer).</summary>
    Partial Class Form4
        Friend WithEvents RemarkBox As New TextBox With {.Location = New Point(83, 76), .Size = New Size(412, 21), .TabIndex = 6, .Name = NameOf(RemarkBox)}
        Friend WithEvents PreliminaryCheck As New CheckBox With {.Location = New Point(25, 100), .AutoSize = True, .Name = NameOf(PreliminaryCheck), .Text = NameOf(PreliminaryCheck)}
        Public Sub New()
            InitializeComponent()
            ClientSize = New Size(ClientSize.Width, ClientSize.Height + 30)
            Controls.AddRange({RemarkBox, PreliminaryCheck})
        End Sub
    End Class

End Namespace

Namespace Analysis

    ''' <summary>Start menu whose items FormWorkflow.2 shows, hides and enables.</summary>
    Public Class StartMenuForm
        Inherits Form
        Friend WithEvents Menu1 As New MenuStrip
        Friend WithEvents NewProjectItem As New ToolStripMenuItem(NameOf(NewProjectItem))
        Friend WithEvents OpenProjectItem As New ToolStripMenuItem(NameOf(OpenProjectItem))
        Friend WithEvents ConfigureItem As New ToolStripMenuItem(NameOf(ConfigureItem))
        Friend WithEvents BackupItem As New ToolStripMenuItem(NameOf(BackupItem))
        Friend WithEvents ReportItem As New ToolStripMenuItem(NameOf(ReportItem))
        Friend WithEvents PreferenceItem As New ToolStripMenuItem(NameOf(PreferenceItem))
        Friend WithEvents AutoSaveItem As New ToolStripMenuItem(NameOf(AutoSaveItem))
        Friend WithEvents AutoCloseItem As New ToolStripMenuItem(NameOf(AutoCloseItem))
        Friend WithEvents AddInsItem As New ToolStripMenuItem(NameOf(AddInsItem))
        Friend WithEvents PreliminaryItemA As New ToolStripMenuItem(NameOf(PreliminaryItemA))
        Friend WithEvents PreliminaryItemB As New ToolStripMenuItem(NameOf(PreliminaryItemB))
        Friend WithEvents PreliminaryItemC As New ToolStripMenuItem(NameOf(PreliminaryItemC))
        Public Sub New()
            Menu1.Items.AddRange({NewProjectItem, OpenProjectItem, ConfigureItem, BackupItem, ReportItem, PreferenceItem,
                AutoSaveItem, AutoCloseItem, AddInsItem, PreliminaryItemA, PreliminaryItemB, PreliminaryItemC})
            Controls.Add(Menu1)
            MainMenuStrip = Menu1
        End Sub
    End Class

    ' Windows that FormWorkflow.CreateProject only closes; their content is not in the files.
    Public Class Form_3
        Inherits Form
    End Class
    Public Class Form_4
        Inherits Form
    End Class
    Public Class Form_5
        Inherits Form
    End Class
    Public Class Form_6
        Inherits Form
    End Class
    Public Class Form_7
        Inherits Form
    End Class
    Public Class Form_8
        Inherits Form
    End Class
    Public Class Form_9
        Inherits Form
    End Class
    Public Class Form_10
        Inherits Form
    End Class
    Public Class Form_11
        Inherits Form
    End Class

End Namespace
