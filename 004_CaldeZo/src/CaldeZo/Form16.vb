' Edits a block of MainForm's settings through a dialog that works on copies. Load pulls text,
' check and selection values from MainForm's controls into matching controls here, and OK pushes
' them back before closing, so most edits reach MainForm only on OK. A few handlers act on
' MainForm at once instead: the proxy and advanced check boxes enable or disable MainForm controls
' as they change, and the profile list mirrors its index immediately. Cancel copies nothing back,
' but it re-derives the enabled state of MainForm's numbered text boxes from MainForm's own
' advanced check box. BackupPathTextBox carries ThemeComboBox's index as a digit string.
Imports Analysis

Namespace CaldeZo
Public Class Form16
#Region " Form Shown "
    Private Sub Form16_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' Concatenating with an empty string turns whatever Drag_Drop.C_PS holds into caption
        ' text.
        Me.Text = "" & Drag_Drop.C_PS
    End Sub
#End Region
#Region " Form Load "
    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackupPathTextBox.Text = MainForm.BackupPathTextBox.Text
        BackupTextBox.Text = MainForm.BackupTextBox.Text
        NameTextBox.Text = MainForm.NameTextBox.Text
        PathTextBox.Text = MainForm.PathTextBox.Text
        DelayTextBox.Text = MainForm.DelayTextBox.Text
        TimeoutTextBox.Text = MainForm.TimeoutTextBox.Text
        IntervalTextBox.Text = MainForm.IntervalTextBox.Text
        RetryTextBox.Text = MainForm.RetryTextBox.Text
        OffsetTextBox.Text = MainForm.OffsetTextBox.Text
        ProxyTextBox.Text = MainForm.ProxyTextBox.Text
        TitleTextBox.Text = MainForm.TitleTextBox.Text
        UserTextBox.Text = MainForm.UserTextBox.Text
        PortTextBox.Text = MainForm.PortTextBox.Text
        ServerTextBox.Text = MainForm.ServerTextBox.Text
        WidthTextBox.Text = MainForm.WidthTextBox.Text
        HeightTextBox.Text = MainForm.HeightTextBox.Text
        ThresholdTextBox.Text = MainForm.ThresholdTextBox.Text
        LimitTextBox.Text = MainForm.LimitTextBox.Text
        BackupTextBox.Text = MainForm.BackupTextBox.Text
        ProxyPortTextBox.Text = MainForm.ProxyPortTextBox.Text
        BackupPathTextBox.Text = MainForm.BackupPathTextBox.Text
        ' The theme index travels as text, so CInt throws on non-numeric text. SelectedIndex also
        ' throws outside -1 to the item count minus one, so MainForm must hold something like "1".
        ' A change of index fires ThemeComboBox_SelectedIndexChanged, which writes the same digit
        ' back.
        ThemeComboBox.SelectedIndex = CInt(BackupPathTextBox.Text)
        LanguageComboBox.Text = MainForm.LanguageComboBox.Text
        EnableCheckBox.Checked = MainForm.EnableCheckBox.Checked
        AutoStartCheckBox.Checked = MainForm.AutoStartCheckBox.Checked
        UseProxyCheckBox.Checked = MainForm.UseProxyCheckBox.Checked
        VerboseCheckBox.Checked = MainForm.VerboseCheckBox.Checked
        EnableLogCheckBox.Checked = MainForm.EnableLogCheckBox.Checked
        ShowHiddenCheckBox.Checked = MainForm.ShowHiddenCheckBox.Checked
        ModeTextBox.Text = MainForm.ModeTextBox.Text
        ShowAdvancedCheckBox.Checked = MainForm.ShowAdvancedCheckBox.Checked
        SelectAllCheckBox.Checked = MainForm.SelectAllCheckBox.Checked
        ProfileComboBox.Text = MainForm.ProfileComboBox.Text
        ' The radio button follows the advanced check box. Its change handler sets the check box
        ' to the value it already has, so the pair settles after one round.
        SecondModeRadio.Checked = ShowAdvancedCheckBox.Checked
        ConfirmCheckBox.Checked = MainForm.ConfirmCheckBox.Checked
        ' A language list with no selection falls back to the first entry both here and in
        ' MainForm, so the two forms agree on index 0.
        If (LanguageComboBox.SelectedIndex = -1) Then
            LanguageComboBox.SelectedIndex = 0
            MainForm.LanguageComboBox.SelectedIndex = 0
        End If
        ' The mode list is offset by one from the value left in eosType after
        ' CompressorSolver.Eostype: 1 selects the first entry and 3 the third, while 0 gives -1
        ' and clears the selection.
        Dim eosType As Integer
        CompressorSolver.Eostype(eosType)
        ModeSelectComboBox.SelectedIndex = eosType - 1
        ' Controls are only disabled here. When advanced is off, they keep whatever state the
        ' designer gave them.
        If (MainForm.ShowAdvancedCheckBox.Checked = True) Then
            UserTextBox.Enabled = False
            SelectLabel.Visible = False
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Writes the copied values back to MainForm and closes. ThemeComboBox is not written directly,
    ''' because its index rides in BackupPathTextBox, and ProfileComboBox has already reached
    ''' MainForm through its change handler.
    ''' </summary>
    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        MainForm.BackupPathTextBox.Text = BackupPathTextBox.Text
        MainForm.BackupTextBox.Text = BackupTextBox.Text
        MainForm.NameTextBox.Text = NameTextBox.Text
        MainForm.PathTextBox.Text = PathTextBox.Text
        MainForm.DelayTextBox.Text = DelayTextBox.Text
        MainForm.TimeoutTextBox.Text = TimeoutTextBox.Text
        MainForm.IntervalTextBox.Text = IntervalTextBox.Text
        MainForm.RetryTextBox.Text = RetryTextBox.Text
        MainForm.OffsetTextBox.Text = OffsetTextBox.Text
        MainForm.ProxyTextBox.Text = ProxyTextBox.Text
        MainForm.TitleTextBox.Text = TitleTextBox.Text
        MainForm.UserTextBox.Text = UserTextBox.Text
        MainForm.PortTextBox.Text = PortTextBox.Text
        MainForm.ServerTextBox.Text = ServerTextBox.Text
        MainForm.WidthTextBox.Text = WidthTextBox.Text
        MainForm.HeightTextBox.Text = HeightTextBox.Text
        MainForm.ThresholdTextBox.Text = ThresholdTextBox.Text
        MainForm.LimitTextBox.Text = LimitTextBox.Text
        MainForm.BackupTextBox.Text = BackupTextBox.Text
        MainForm.ProxyPortTextBox.Text = ProxyPortTextBox.Text
        MainForm.LanguageComboBox.Text = LanguageComboBox.Text
        MainForm.EnableCheckBox.Checked = EnableCheckBox.Checked
        MainForm.AutoStartCheckBox.Checked = AutoStartCheckBox.Checked
        MainForm.UseProxyCheckBox.Checked = UseProxyCheckBox.Checked
        MainForm.VerboseCheckBox.Checked = VerboseCheckBox.Checked
        MainForm.EnableLogCheckBox.Checked = EnableLogCheckBox.Checked
        MainForm.ModeTextBox.Text = ModeTextBox.Text
        MainForm.ShowAdvancedCheckBox.Checked = ShowAdvancedCheckBox.Checked
        MainForm.SelectAllCheckBox.Checked = SelectAllCheckBox.Checked
        MainForm.BackupPathTextBox.Text = BackupPathTextBox.Text
        MainForm.ConfirmCheckBox.Checked = ConfirmCheckBox.Checked
        MainForm.ShowHiddenCheckBox.Checked = ShowHiddenCheckBox.Checked
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills defaults into this dialog's controls only. MainForm sees them after OK, and Cancel
    ''' discards them. Unchecking the advanced box here still re-enables MainForm's text boxes at
    ''' once through its change handler.
    ''' </summary>
    Private Sub ResetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        BackupPathTextBox.Text = "0"
        NameTextBox.Text = ""
        PathTextBox.Text = "0"
        DelayTextBox.Text = ""
        TimeoutTextBox.Text = ""
        IntervalTextBox.Text = ""
        RetryTextBox.Text = "Powdered Carbon"
        OffsetTextBox.Text = "Powdered Carbon"
        ProxyTextBox.Text = ""
        TitleTextBox.Text = "Active Carbon"
        ProxyPortTextBox.Text = ""
        UserTextBox.Text = ""
        PortTextBox.Text = "DCU Fuel Add"
        ServerTextBox.Text = "SO2Compensation"
        WidthTextBox.Text = "DVI Fuel Add"
        HeightTextBox.Text = "DCU Fuel Add"
        ThresholdTextBox.Text = "DCS Fuel Add"
        LimitTextBox.Text = "DAHS Fuel Add"
        ModeTextBox.Text = "1"
        ShowAdvancedCheckBox.Checked = False
        SelectAllCheckBox.Checked = False
        BackupPathTextBox.Text = "10000"
        ThemeComboBox.SelectedIndex = 0
        ' The change event writes the digit only when the index changes: written here too.
        BackupPathTextBox.Text = CStr(ThemeComboBox.SelectedIndex)
        ConfirmCheckBox.Checked = False
        ShowHiddenCheckBox.Checked = False
    End Sub
    ''' <summary>
    ''' The advanced check box here may have switched MainForm's text boxes while the dialog was
    ''' open. Their enabled state is therefore recomputed from MainForm's own check box, which only
    ''' OK updates.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        If MainForm.ShowAdvancedCheckBox.Checked Then
            ' Each pass names three text boxes by number. With i = 2 the names are TextBox19,
            ' TextBox138 and TextBox149; with i = 9 they are TextBox26, TextBox145 and TextBox156.
            ' The sum is formed before concatenation because + binds tighter than &. Find searches
            ' nested containers, and (0) throws if a name is absent.
            For i As Integer = 2 To 9
                MainForm.Controls.Find("TextBox" & i + 17, True)(0).Enabled = False
                MainForm.Controls.Find("TextBox" & i + 136, True)(0).Enabled = False
                MainForm.Controls.Find("TextBox" & i + 136 + 11, True)(0).Enabled = False
            Next
        Else
            For i As Integer = 2 To 9
                MainForm.Controls.Find("TextBox" & i + 17, True)(0).Enabled = True
                MainForm.Controls.Find("TextBox" & i + 136, True)(0).Enabled = True
                MainForm.Controls.Find("TextBox" & i + 136 + 11, True)(0).Enabled = True
            Next
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Acts on both forms at once, so MainForm's offset and retry boxes follow this check box even
    ''' if the dialog is later cancelled. The handler also runs during Load when the copied state
    ''' differs from the designer's.
    ''' </summary>
    Private Sub UseProxyCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UseProxyCheckBox.CheckedChanged
        If UseProxyCheckBox.Checked Then
            OffsetTextBox.Enabled = False
            RetryTextBox.Enabled = False
            MainForm.OffsetTextBox.Enabled = False
            MainForm.RetryTextBox.Enabled = False
        End If
        If Not UseProxyCheckBox.Checked Then
            OffsetTextBox.Enabled = True
            RetryTextBox.Enabled = True
            MainForm.OffsetTextBox.Enabled = True
            MainForm.RetryTextBox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Disables ChannelGroup and the same 24 text boxes the cancel handler visits when advanced is
    ''' on, and re-enables them when it is off. It runs during Load and Reset whenever the checked
    ''' state actually changes.
    ''' </summary>
    Private Sub ShowAdvancedCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ShowAdvancedCheckBox.CheckedChanged
        If ShowAdvancedCheckBox.Checked Then
            For i As Integer = 2 To 9
                MainForm.ChannelGroup.Enabled = False
                MainForm.Controls.Find("TextBox" & i + 17, True)(0).Enabled = False
                MainForm.Controls.Find("TextBox" & i + 136, True)(0).Enabled = False
                MainForm.Controls.Find("TextBox" & i + 136 + 11, True)(0).Enabled = False
            Next
        Else
            For i As Integer = 2 To 9
                MainForm.ChannelGroup.Enabled = True
                MainForm.Controls.Find("TextBox" & i + 17, True)(0).Enabled = True
                MainForm.Controls.Find("TextBox" & i + 136, True)(0).Enabled = True
                MainForm.Controls.Find("TextBox" & i + 136 + 11, True)(0).Enabled = True
            Next
        End If
    End Sub
    ''' <summary>
    ''' Pushes the profile index to MainForm at once rather than on OK. Setting ProfileComboBox.Text
    ''' during Load can also trigger it.
    ''' </summary>
    Private Sub ProfileComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfileComboBox.SelectedIndexChanged
        MainForm.ProfileComboBox.SelectedIndex = ProfileComboBox.SelectedIndex
    End Sub
    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
    End Sub
    ''' <summary>
    ''' The wide layout puts OK farthest right at x 735 and Cancel farthest left. The narrow layout
    ''' reverses that order, with Cancel at x 182 inside the 276-pixel width.
    ''' </summary>
    Private Sub AdvancedMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AdvancedMenuItem.Click
        If AdvancedMenuItem.Checked Then
            Me.Width = 821
            OkButton.Location = New System.Drawing.Point(735, 237)
            ResetButton.Location = New System.Drawing.Point(664, 237)
            CancelButton.Location = New System.Drawing.Point(592, 237)
        End If
        If Not AdvancedMenuItem.Checked Then
            Me.Width = 276
            OkButton.Location = New System.Drawing.Point(39, 237)
            ResetButton.Location = New System.Drawing.Point(111, 237)
            CancelButton.Location = New System.Drawing.Point(182, 237)
        End If
    End Sub
    Private Sub SecondModeRadio_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SecondModeRadio.CheckedChanged
        If SecondModeRadio.Checked = True Then
            ShowAdvancedCheckBox.Checked = True
        End If
        If SecondModeRadio.Checked = False Then
            ShowAdvancedCheckBox.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Process.Start receives CompressorSolver.MessageText as a file name, document or URL to open.
    ''' A target that cannot be started throws.
    ''' </summary>
    Private Sub HelpButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpButton.Click
        Process.Start(CompressorSolver.MessageText)
    End Sub
    ''' <summary>
    ''' Only indices 0 to 2 update the text. An index of -1, or any later entry, leaves
    ''' BackupPathTextBox as it was.
    ''' </summary>
    Private Sub ThemeComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ThemeComboBox.SelectedIndexChanged
        If ThemeComboBox.SelectedIndex = 0 Then
            BackupPathTextBox.Text = CStr(0)
        End If
        If ThemeComboBox.SelectedIndex = 1 Then
            BackupPathTextBox.Text = CStr(1)
        End If
        If ThemeComboBox.SelectedIndex = 2 Then
            BackupPathTextBox.Text = CStr(2)
        End If
    End Sub
End Class
End Namespace
