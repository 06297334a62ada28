' Checks a remote version text against a local version file and, on any difference, offers to open
' the download page and quit the application; one variant reports every outcome, the other stays
' silent unless an update is found. The menu and click handlers open helper windows held in
' MyServices.FormRegistry, show or hide the monitor window, and keep two option items opposite
' each other. Historian analytics runs on a new STA thread each time it is opened, from a delegate
' cached in ColorPropertyCache.
Imports System.Threading
Imports AppText
Imports Analysis

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Interactive check: a failed download and an unchanged version are both reported to the user,
    ''' and the WebClient is disposed in Finally whether or not the download worked.
    ''' </summary>
    Private Sub CheckForUpdate()
        Dim k4 As New System.Net.WebClient

        Dim p2 As String
        Try
            p2 = k4.DownloadString(UiStrings.UpdateVersionUrl())
        Catch ex As Exception
            MsgBox(UiStrings.UpdateServerUnreachableMessage())
            Exit Sub 'Server version file not accessible, Exit Sub
        Finally
            k4.Dispose()
        End Try

        Dim p3 As String
        ' This read is outside the Try, so a missing or unreadable local version file throws out
        ' of the method.
        p3 = System.IO.File.ReadAllText(UiStrings.LocalVersionFilePath())


        ' Any textual difference between the two strings counts as an update, including a trailing
        ' line break present in only one of them.
        If p2 <> p3 Then
            Dim mx0 As MsgBoxResult = MsgBox(UiStrings.UpdateAvailablePrompt(), MsgBoxStyle.YesNo, UiStrings.UpdateAvailableTitle())
            If mx0 <> MsgBoxResult.Yes Then
                Exit Sub
            Else
                Process.Start(UiStrings.UpdateDownloadUrl())
                ' The application exits only after the download page has been handed to the shell.
                Application.Exit()
            End If
        Else
            MsgBox(UiStrings.UpToDateMessage())
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Same comparison as CheckForUpdate, but a download failure and an up-to-date result both
    ''' return without any message, so the user sees a prompt only when the versions differ.
    ''' </summary>
    Private Sub CheckForUpdateQuietly()
        Dim k4 As New System.Net.WebClient

        Dim p2 As String
        Try
            p2 = k4.DownloadString(UiStrings.UpdateVersionUrl())
        Catch ex As Exception
            Exit Sub 'fail silently
        Finally
            k4.Dispose()
        End Try

        Dim p3 As String = System.IO.File.ReadAllText(UiStrings.LocalVersionFilePath())

        If p2 <> p3 Then
            Dim mx0 As MsgBoxResult = MsgBox(UiStrings.UpdateAvailablePrompt(), MsgBoxStyle.YesNo, UiStrings.UpdateAvailableTitle())
            If mx0 <> MsgBoxResult.Yes Then
                Exit Sub
            Else
                Process.Start(UiStrings.UpdateDownloadUrl())
                Application.Exit()
            End If
        End If
    End Sub

    Private Sub OnUpdateMenuClick(sender As Object, e As System.EventArgs) Handles CheckUpdateToolStripMenuItem.Click
        CheckForUpdate()
    End Sub

    Private Sub OnHistorianMenuClick(sender As Object, e As System.EventArgs) Handles HistorianAnalysisToolStripMenuItem.Click
        ' The log file to analyse, as 005 asks for it before opening the same window.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' For a chosen file such as C:\logs\plant.csv, the title gets the full path and the
            ' subtitle gets "plant". If the dialog is cancelled, both keep their earlier values
            ' and the analytics window still opens.
            CompressorSolver.ReportTitle = OpenFileDialog1.FileName
            CompressorSolver.ReportSubtitle = System.IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName)
        End If
        OpenHistorianAnalytics()
    End Sub

    Public Sub OpenHistorianAnalytics()

        ' The delegate is created once and then reused. Every call starts a separate thread, so
        ' repeated clicks start more analytics runs. STA is set because the thread runs Windows
        ' Forms UI.
        If ColorPropertyCache.ThreadStart2 Is Nothing Then

            ColorPropertyCache.ThreadStart2 = AddressOf ColorPropertyCache.Instance.RunAnalyticsWorkflow
            Dim t = New Thread(ColorPropertyCache.ThreadStart2)
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
        Else

            Dim t = New Thread(ColorPropertyCache.ThreadStart2)
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
        End If
    End Sub

    Private Sub OnHistorianButtonClick(sender As Object, e As System.EventArgs) Handles DATAHISTORIANToolStripMenuItem.Click
        OpenHistorianAnalytics()
    End Sub

    Private Sub OnGridCellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub OnToggleViewClick(sender As Object, e As EventArgs) Handles HideMonitorMenuItem.Click
        ' The window is toggled only while a Form33 is open; otherwise the item is simply
        ' unchecked. The label follows the item's Checked state at click time, not the window's
        ' new visibility.
        If Application.OpenForms.OfType(Of Form33).Any Then
            MyServices.FormRegistry.MonitorWindow.Visible = Not MyServices.FormRegistry.MonitorWindow.Visible
            If HideMonitorMenuItem.Checked = True Then
                HideMonitorMenuItem.Text = UiStrings.HideMonitorText()
            End If
            If HideMonitorMenuItem.Checked = False Then
                HideMonitorMenuItem.Text = UiStrings.ShowMonitorText()
            End If
        Else
            HideMonitorMenuItem.Checked = False
        End If
    End Sub

    Private Sub OnGridVisibleCheckedChanged(sender As Object, e As EventArgs) Handles CheckBox42.CheckedChanged
        MyServices.FormRegistry.MonitorWindow.Visible = CheckBox42.Checked
    End Sub

    Private Sub OnFirstOptionClick(sender As Object, e As EventArgs) Handles BasicMenuItem.Click
        ' Clicking either option sets the other to its opposite, so exactly one stays checked.
        ExtendedMenuItem.Checked = Not BasicMenuItem.Checked
    End Sub

    Private Sub OnSecondOptionClick(sender As Object, e As EventArgs) Handles ExtendedMenuItem.Click
        BasicMenuItem.Checked = Not ExtendedMenuItem.Checked
    End Sub

    Private Sub OnPlaceholderClick(sender As Object, e As EventArgs)

    End Sub

    Private Sub OnShowRowsWindowClick(sender As Object, e As EventArgs)
        ' Nothing opens while the grid has no rows.
        If DataGridView16.Rows.Count = 0 Then Exit Sub
        MyServices.FormRegistry.RowsWindow.Show()
        ' Setting TopMost on and then off brings the window to the front without pinning it above
        ' other windows.
        MyServices.FormRegistry.RowsWindow.TopMost = True
        MyServices.FormRegistry.RowsWindow.TopMost = False
    End Sub

    Private Sub OnShowQueryWindowClick(sender As Object, e As EventArgs)
        MyServices.FormRegistry.QueryWindow.Show()
    End Sub

    Private Sub OnOpenSiteClick(sender As Object, e As EventArgs)
        Process.Start(UiStrings.WebsiteUrl())
    End Sub

    Private Sub OnOpenFileClick(sender As Object, e As EventArgs)
        ' The document opens only when ActiveCase is 1.
        If CompressorSolver.ActiveCase <> 1 Then
            MsgBox(UiStrings.NoActiveCaseMessage())
        Else
            ' The marker file records that the document was already extracted, so the extraction
            ' runs only once. The file handle from Create is disposed at once, and then the path
            ' held in CompressorSolver.MessageText is opened.
            If System.IO.File.Exists(UiStrings.DocumentMarkerFilePath()) = True Then
                Process.Start(CompressorSolver.MessageText)
            Else
                FileDeployer.Extract(UiStrings.DocumentSource(), UiStrings.DocumentTargetPath(), UiStrings.DocumentFileName(), False)
                System.IO.File.Create(UiStrings.DocumentMarkerFilePath()).Dispose()
                Process.Start(CompressorSolver.MessageText)
            End If
        End If
    End Sub

    Private Sub OnShowInfoWindowClick(sender As Object, e As EventArgs)
        MyServices.FormRegistry.InfoWindow.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose runs even if disposing the components throws.
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
