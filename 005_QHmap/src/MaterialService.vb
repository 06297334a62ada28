' A Windows Forms dialog that validates a pressure, a temperature and three input quantities, runs
' Calculator.Initialize on them, then derives status texts and a computed value from the result
' boxes and copies three results back to the main form. Calculator.Initialize runs at most twice:
' once for the main condition, then again for the settle-out condition in TextBox8 and TextBox9
' when that menu option is checked. On Load, the form takes its inputs from the main form,
' converting them by the selected unit indexes, runs LOAD and closes at once. Input sets are saved
' and read back as a fixed eleven-line text file, with TextBox30 keeping the current path. The
' RichTextBox report can be exported separately. State shared with other code goes through
' Calculator's static members (Threshold, ViewMode, SkipPlot, the size constants) and
' Forms2.FormFactory.MainForm.
Imports App.Calculation
Imports App.Resources

Imports System.Web
Imports System.IO

Public Class MaterialService


    ''' <summary>
    ''' Holds the input box whose TextChanged event fired last; TEXTBOX_RESTRICTION sets it on every
    ''' edit of the watched boxes.
    ''' </summary>
    Public activeTextBox As TextBox

    ''' <summary>
    ''' Button1 closes the form; QUITToolStripMenuItem reaches this handler through
    ''' Button1.PerformClick.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Main calculation, run by Button2, the Load handler and the diagram menu item. Each early
    ''' Exit Sub leaves the result boxes cleared and the main form's fields unchanged.
    ''' </summary>
    Private Sub LOAD() Handles Button2.Click
        ' TextBox29 holds the value set by the three threshold menu items (80, 70 or 60), so a new
        ' threshold choice takes effect only when this method runs. CDbl throws if TextBox29 is
        ' not numeric.
        Calculator.Threshold = CDbl(TextBox29.Text)
        ' Resets every result box before the run; the tests further down therefore only see values
        ' written after this reset.
        TextBox11.Text = StringTable.p()
        TextBox12.Text = StringTable.p()
        TextBox13.Text = StringTable.p()
        TextBox14.Text = StringTable.p()
        TextBox15.Text = StringTable.p()
        TextBox16.Text = StringTable.p()
        TextBox17.Text = StringTable.p()
        TextBox18.Text = StringTable.p()
        TextBox19.Text = StringTable.p()
        TextBox20.Text = StringTable.p()
        TextBox21.Text = StringTable.p()
        TextBox22.Text = StringTable.p()
        TextBox23.Text = StringTable.p()
        TextBox24.Text = StringTable.p()
        TextBox25.Text = StringTable.p()
        TextBox26.Text = StringTable.p()
        TextBox27.Text = StringTable.p()
        TextBox28.Text = StringTable.p()
        TextBox31.Text = StringTable.p()
        TextBox32.Text = StringTable.p()

        ' A blank pressure is replaced by 0 and the run stops. The 0 keeps failing the zero check
        ' below until the user types a real value.
        If TextBox6.Text = StringTable.p() Then
            TextBox6.Text = 0
            MessageBox.Show(StringTable.GetString1694(), StringTable.GetString1695(), MessageBoxButtons.OK)
            Exit Sub
        End If

        If TextBox7.Text = StringTable.p() Then
            TextBox7.Text = 0
            MessageBox.Show(StringTable.GetString1694(), StringTable.GetString1695(), MessageBoxButtons.OK)
            Exit Sub
        End If

        If CDbl(TextBox6.Text) = 0 Then
            MessageBox.Show(StringTable.GetString1694(), StringTable.GetString1695(), MessageBoxButtons.OK)
            Exit Sub
        End If

        ' A zero temperature is rejected only for ComboBox1 index 0; with index 1 the entry is
        ' later offset by 273.15, so 0 is a valid input there.
        If CDbl(TextBox7.Text) = 0 And ComboBox1.SelectedIndex = 0 Then
            MessageBox.Show(StringTable.GetString1694(), StringTable.GetString1695(), MessageBoxButtons.OK)
            Exit Sub
        End If

        ' Blank inputs count as 0, so at least one of TextBox3, TextBox4 and TextBox5 must be
        ' non-zero for the run to continue.
        If TextBox3.Text = StringTable.p() Then TextBox3.Text = 0

        If TextBox4.Text = StringTable.p() Then TextBox4.Text = 0

        If TextBox5.Text = StringTable.p() Then TextBox5.Text = 0

        If CDbl(TextBox3.Text) = 0 And CDbl(TextBox4.Text) = 0 And CDbl(TextBox5.Text) = 0 Then
            MessageBox.Show(StringTable.GetString1696(), StringTable.GetString1697(), MessageBoxButtons.OK)
            Exit Sub
        End If


        ' The first pass always runs in ViewMode 0 with plotting enabled; the settle-out pass
        ' below switches both to 1.
        Calculator.ViewMode = 0
        Calculator.SkipPlot = 0
        ' TextBox1 and TextBox2 receive the condition for the current pass. The settle-out pass
        ' overwrites them before the second Initialize call.
        TextBox1.Text = TextBox6.Text
        TextBox2.Text = TextBox7.Text

        ' CheckBox2 mirrors the show-diagram menu item and chooses between the small and large
        ' form size.
        If CheckBox2.Checked = False Then
            Me.Width = Calculator.SmallWidth
            Me.Height = Calculator.SmallHeight

        Else
            Me.Width = Calculator.LargeWidth
            Me.Height = Calculator.LargeHeight
        End If

        Calculator.Initialize()

        ' The two blank tests run first, so AndAlso keeps CDbl from seeing an empty field. The
        ' second pass needs both settle-out values non-zero and the menu item checked.
        If TextBox8.Text <> StringTable.p() And TextBox9.Text <> StringTable.p() AndAlso (Not CDbl(TextBox8.Text) = 0 And Not CDbl(TextBox9.Text) = 0 And SETTLEOUTCONDITIONToolStripMenuItem.Checked) Then
            Calculator.ViewMode = 1
            Calculator.SkipPlot = 1

            ' ComboBox2 index 1 divides the entry by 10: an entry of 25 becomes 2.5. Index 0
            ' copies it unchanged.
            If ComboBox2.SelectedIndex = 0 Then TextBox1.Text = TextBox8.Text
            If ComboBox2.SelectedIndex = 1 Then TextBox1.Text = CDbl(TextBox8.Text) / 10

            ' ComboBox1 index 1 adds 273.15 (20 becomes 293.15), the same offset the m formulas
            ' below apply for that index.
            If ComboBox1.SelectedIndex = 0 Then TextBox2.Text = TextBox9.Text
            If ComboBox1.SelectedIndex = 1 Then TextBox2.Text = CDbl(TextBox9.Text) + 273.15


            Calculator.Initialize()
        End If


        ' Each run appends a separator block to the report rather than replacing it, so repeated
        ' runs accumulate in RichTextBox1.
        RichTextBox1.AppendText(StringTable.LineBreakText())
        RichTextBox1.AppendText(StringTable.GetString1698())
        RichTextBox1.AppendText(StringTable.LineBreakText())


        ' TextBox18 defaults to the GetString1699 text, is raised to GetString1700 only when
        ' TextBox26 shows that text and TextBox11 exceeds 0.005, and is blanked when TextBox26 is
        ' blank; the last matching assignment wins.
        If TextBox11.Text <> StringTable.p() Then
            TextBox18.Text = StringTable.GetString1699()
            ' Example: TextBox26 equal to GetString1700 and TextBox11 = 0.01 gives TextBox18 =
            ' GetString1700; with TextBox11 = 0.004 it stays at GetString1699.
            If TextBox26.Text = StringTable.GetString1700() And CDbl(TextBox11.Text) > 0.005 Then TextBox18.Text = StringTable.GetString1700()
            If TextBox26.Text = StringTable.p() Then TextBox18.Text = StringTable.p()

        End If


        ' The same three-step rule as above, applied to the settle-out column: TextBox12,
        ' TextBox25 and TextBox17.
        If TextBox12.Text <> StringTable.p() Then
            TextBox17.Text = StringTable.GetString1699()
            If TextBox25.Text = StringTable.GetString1700() And CDbl(TextBox12.Text) > 0.005 Then TextBox17.Text = StringTable.GetString1700()
            If TextBox25.Text = StringTable.p() Then TextBox17.Text = StringTable.p()


        End If


        ' When TextBox13 and TextBox14 both hold GetString1701, the form drops back to the small
        ' size even if the large diagram size was chosen above.
        If TextBox13.Text = StringTable.GetString1701() And TextBox14.Text = StringTable.GetString1701() Then
            Me.Width = Calculator.SmallWidth
            Me.Height = Calculator.SmallHeight
        End If
        ' m is shared by both blocks below; each block assigns it only when ComboBox1 index is 0
        ' or 1.
        Dim m As Double


        ' TextBox31 shows GetString1701 unless TextBox18 carries the GetString1700 status, in
        ' which case it shows m formatted with GetString1702.
        If GroupBox3.Enabled AndAlso TextBox11.Text <> StringTable.p() Then
            TextBox31.Text = StringTable.GetString1701()
            If TextBox18.Text = StringTable.GetString1700() Then
                ' m = 10^(5.8 − 1710/T + 0.67·log10(x)). Example: T = 300 and x = 0.01 give 5.8 −
                ' 5.7 − 1.34 = −1.24, so m ≈ 0.0575.
                If ComboBox1.SelectedIndex = 0 Then m = 10 ^ (5.8 - 1710 / CDbl(TextBox7.Text) + 0.67 * Math.Log10(CDbl(TextBox11.Text)))
                If ComboBox1.SelectedIndex = 1 Then m = 10 ^ (5.8 - 1710 / (CDbl(TextBox7.Text) + 273.15) + 0.67 * Math.Log10(CDbl(TextBox11.Text)))
                TextBox31.Text = Format(m, StringTable.GetString1702())

            End If
        End If

        ' The same formula for the settle-out column, using TextBox9 as the temperature and
        ' TextBox12 as x, driven by the TextBox17 status.
        If GroupBox3.Enabled AndAlso TextBox12.Text <> StringTable.p() Then
            TextBox32.Text = StringTable.GetString1701()
            If TextBox17.Text = StringTable.GetString1700() Then
                If ComboBox1.SelectedIndex = 0 Then m = 10 ^ (5.8 - 1710 / CDbl(TextBox9.Text) + 0.67 * Math.Log10(CDbl(TextBox12.Text)))
                If ComboBox1.SelectedIndex = 1 Then m = 10 ^ (5.8 - 1710 / (CDbl(TextBox9.Text) + 273.15) + 0.67 * Math.Log10(CDbl(TextBox12.Text)))
                TextBox32.Text = Format(m, StringTable.GetString1702())
            End If
        End If


        ' When TextBox5 is zero, both TextBox15 and TextBox16 are set to GetString1701 in place of
        ' whatever the run produced.
        If CDbl(TextBox5.Text) = 0 Then
            TextBox15.Text = StringTable.GetString1701()
            TextBox16.Text = StringTable.GetString1701()
        End If

        ' Pushes three results to the main form. TextBox18 is the status derived above, not a raw
        ' calculator output.
        Forms2.FormFactory.MainForm.CalcRelHumText.Text = TextBox22.Text

        Forms2.FormFactory.MainForm.SweetServText.Text = TextBox18.Text

        Forms2.FormFactory.MainForm.NacDomainText.Text = TextBox24.Text


    End Sub




    ''' <summary>
    ''' Runs on every text change of the input boxes, including assignments made by code in LOAD,
    ''' Clear and Import.
    ''' </summary>
    Private Sub TEXTBOX_RESTRICTION(sender As System.Object, e As System.EventArgs) Handles TextBox5.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox9.TextChanged, TextBox8.TextChanged, TextBox7.TextChanged, TextBox6.TextChanged, TextBox1.TextChanged, TextBox2.TextChanged


        activeTextBox = DirectCast(sender, TextBox)
        ' Control.Focus returns whether focus moved, so the check only runs when GroupBox1 could
        ' take focus; the edited box then takes focus back.
        If GroupBox1.Focus() Then
            Dim value As Double
            ' Double.TryParse follows the current culture's number format.
            If Double.TryParse(activeTextBox.Text, value) Then
                activeTextBox.Focus()
            Else
                ' Assigning Text here raises TextChanged again, so this handler runs once more on
                ' the replacement text; selecting the first character lets the next keystroke
                ' overwrite it.
                activeTextBox.Text = StringTable.BP()
                activeTextBox.Select(0, 1)
                activeTextBox.Focus()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Load shows no interactive session: it fills the inputs from the main form, runs LOAD so the
    ''' results reach the main form, then closes.
    ''' </summary>
    Private Sub MaterialService_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = StringTable.GetString1703()
        HIDE_SOP()
        Me.Width = Calculator.SmallWidth
        Me.Height = Calculator.SmallHeight

        ' Pressure = (reading × pressureScale + pressureOffset) × pressureFactor. An index outside
        ' 0–8 leaves pressureFactor at 0, so the pressure becomes 0 and LOAD stops at its zero
        ' check.
        Dim pressureFactor As Double
        If Forms2.FormFactory.MainForm.PressureUnitCbox.SelectedIndex = 0 Then pressureFactor = 1
        If Forms2.FormFactory.MainForm.PressureUnitCbox.SelectedIndex = 1 Then pressureFactor = 0.001
        If Forms2.FormFactory.MainForm.PressureUnitCbox.SelectedIndex = 2 Then pressureFactor = 0.101325
        If Forms2.FormFactory.MainForm.PressureUnitCbox.SelectedIndex = 3 Then pressureFactor = 0.1
        Dim temperatureOffset As Double
        Dim pressureOffset As Double = 0
        ' Index 4 adds an offset before scaling: a reading of 5 gives (5 + 1.01325) × 0.1 =
        ' 0.601325.
        If Forms2.FormFactory.MainForm.PressureUnitCbox.SelectedIndex = 4 Then
            pressureFactor = 0.1
            pressureOffset = 1.01325
        End If
        If Forms2.FormFactory.MainForm.PressureUnitCbox.SelectedIndex = 5 Then pressureFactor = 0.006894757293
        Dim pressureScale As Double = 1
        ' Index 6 scales, offsets, then applies the factor: 10 gives (10 × 0.06894757293 +
        ' 1.01325) × 0.1 ≈ 0.17027.
        If Forms2.FormFactory.MainForm.PressureUnitCbox.SelectedIndex = 6 Then
            pressureScale = 0.06894757293
            pressureOffset = 1.01325
            pressureFactor = 0.1
        End If
        If Forms2.FormFactory.MainForm.PressureUnitCbox.SelectedIndex = 7 Then pressureFactor = 0.0980665
        ' Index 8 follows the same pattern with 0.980665: 2 gives (1.96133 + 1.01325) × 0.1 ≈
        ' 0.29746.
        If Forms2.FormFactory.MainForm.PressureUnitCbox.SelectedIndex = 8 Then
            pressureScale = 0.980665
            pressureOffset = 1.01325
            pressureFactor = 0.1
        End If

        ' Temperature = (reading + temperatureOffset) × temperatureScale. Index 1 turns 25 into
        ' 298.15, index 2 turns 32 into 491.67 × 5/9 = 273.15, and any other index leaves the
        ' reading unchanged.
        If Forms2.FormFactory.MainForm.TemperatureUnitCbox.SelectedIndex = 0 Then temperatureOffset = 0
        If Forms2.FormFactory.MainForm.TemperatureUnitCbox.SelectedIndex = 1 Then temperatureOffset = 273.15
        Dim temperatureScale As Double = 1
        If Forms2.FormFactory.MainForm.TemperatureUnitCbox.SelectedIndex = 2 Then
            temperatureOffset = 459.67
            temperatureScale = 5 / 9
        End If

        ' CDbl throws if the main form's text is not numeric, which aborts Load before LOAD runs.
        Dim pressure As Double = CDbl(Forms2.FormFactory.MainForm.P1Txt.Text)
        Dim temperature As Double = CDbl(Forms2.FormFactory.MainForm.T1Txt.Text)
        pressure = (pressure * pressureScale + pressureOffset) * pressureFactor
        temperature = (temperature + temperatureOffset) * temperatureScale
        TextBox6.Text = pressure
        TextBox7.Text = temperature
        ' The three inputs pass through CDbl so they are normalised numbers; each assignment also
        ' fires TEXTBOX_RESTRICTION.
        TextBox5.Text = CDbl(Forms2.FormFactory.MainForm.TextBox18.Text)
        TextBox4.Text = CDbl(Forms2.FormFactory.MainForm.TextBox19.Text)
        TextBox3.Text = CDbl(Forms2.FormFactory.MainForm.TextBox3.Text)
        ' LOAD must run before Close, because it is LOAD that writes the results back into the
        ' main form's fields.
        LOAD()
        Close()
    End Sub

    ''' <summary>
    ''' Resets the form to its initial state. TextBox29 is not cleared, so the chosen threshold
    ''' survives a Clear.
    ''' </summary>
    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.Width = Calculator.SmallWidth
        Me.Height = Calculator.SmallHeight
        RichTextBox1.Text = StringTable.p()
        TextBox1.Text = StringTable.p()
        TextBox2.Text = StringTable.p()

        TextBox3.Text = StringTable.p()
        TextBox4.Text = StringTable.p()
        TextBox5.Text = StringTable.p()

        TextBox6.Text = StringTable.p()
        TextBox7.Text = StringTable.p()
        TextBox8.Text = StringTable.p()
        TextBox9.Text = StringTable.p()
        TextBox10.Text = StringTable.p()

        TextBox11.Text = StringTable.p()
        TextBox12.Text = StringTable.p()
        TextBox13.Text = StringTable.p()
        TextBox14.Text = StringTable.p()
        TextBox15.Text = StringTable.p()
        TextBox16.Text = StringTable.p()
        TextBox17.Text = StringTable.p()
        TextBox18.Text = StringTable.p()
        TextBox19.Text = StringTable.p()
        TextBox20.Text = StringTable.p()
        TextBox21.Text = StringTable.p()
        TextBox22.Text = StringTable.p()
        TextBox23.Text = StringTable.p()
        TextBox24.Text = StringTable.p()
        TextBox25.Text = StringTable.p()
        TextBox26.Text = StringTable.p()
        TextBox27.Text = StringTable.p()
        TextBox28.Text = StringTable.p()
        TextBox30.Text = StringTable.p()
        ' With the file path cleared, Save is disabled until a Save As or Import provides a new
        ' path.
        SAVEToolStripMenuItem.Enabled = False
        SETTLEOUTCONDITIONToolStripMenuItem.Checked = False
        HIDE_SOP()
        TextBox31.Text = StringTable.p()
        TextBox32.Text = StringTable.p()
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        Label213.Text = 0
        Label214.Text = 0
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False
        ' Restores the first-pass modes so no settle-out setting carries into the next run.
        Calculator.ViewMode = 0
        Calculator.SkipPlot = 0


    End Sub

    ''' <summary>
    ''' Exports the report text, replacing every occurrence of StringTable.X() with
    ''' Environment.NewLine before writing.
    ''' </summary>
    Private Sub SaveFileDialog(sender As System.Object, e As System.EventArgs) Handles SAVETOFILEToolStripMenuItem.Click

        SaveFileDialog1.Filter = StringTable.GetString1704()

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim TextWriter As New System.IO.StreamWriter(
            SaveFileDialog1.OpenFile()
            )

            If TextWriter IsNot Nothing Then
                Dim TextContent As String =
                    RichTextBox1.Text.Replace(StringTable.X(), Environment.NewLine)

                TextWriter.Write(TextContent)
                TextWriter.Close()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Save As: writes the eleven-line input file that Import and the Save button read and write in
    ''' the same fixed order, so all three must change together.
    ''' </summary>
    Private Sub SAVE(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        SaveFileDialog1.Filter = StringTable.GetString1704()
        ' The input name in TextBox10 is offered as the default file name and is also the first
        ' line of the file.
        SaveFileDialog1.FileName = TextBox10.Text

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim InputDevice As New System.IO.StreamWriter(
            SaveFileDialog1.OpenFile()
            )
            ' The chosen path is remembered in TextBox30 for later plain saves through Button6.
            TextBox30.Text = SaveFileDialog1.FileName


            If InputDevice IsNot Nothing Then


                ' Line order: name, TextBox3–TextBox9, ComboBox2 index, ComboBox1 index, then the
                ' settle-out flag written as the Boolean's text.
                InputDevice.WriteLine(TextBox10.Text)
                InputDevice.WriteLine(TextBox3.Text)
                InputDevice.WriteLine(TextBox4.Text)
                InputDevice.WriteLine(TextBox5.Text)
                InputDevice.WriteLine(TextBox6.Text)
                InputDevice.WriteLine(TextBox7.Text)
                InputDevice.WriteLine(TextBox8.Text)
                InputDevice.WriteLine(TextBox9.Text)
                InputDevice.WriteLine(ComboBox2.SelectedIndex)
                InputDevice.WriteLine(ComboBox1.SelectedIndex)
                InputDevice.WriteLine(SETTLEOUTCONDITIONToolStripMenuItem.Checked)

                InputDevice.Close()

            End If

        End If

        ' Save is enabled only once a path is known; a cancelled dialog leaves a previous path in
        ' place.
        If TextBox30.Text <> StringTable.p() Then SAVEToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Import restores the inputs only; it does not call LOAD, so the results stay as they were
    ''' until the next calculation.
    ''' </summary>
    Private Sub IMPORTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        OpenFileDialog1.Filter = StringTable.GetString1704()
        OpenFileDialog1.FileName = StringTable.p()

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox30.Text = OpenFileDialog1.FileName
            ' Using disposes the reader even if a conversion below throws partway, but fields
            ' already assigned keep their new values.
            Using fileNum As New System.IO.StreamReader(OpenFileDialog1.FileName)


            If fileNum IsNot Nothing Then
                TextBox10.Text = fileNum.ReadLine
                TextBox3.Text = fileNum.ReadLine
                TextBox4.Text = fileNum.ReadLine
                TextBox5.Text = fileNum.ReadLine
                TextBox6.Text = fileNum.ReadLine
                TextBox7.Text = fileNum.ReadLine
                TextBox8.Text = fileNum.ReadLine
                TextBox9.Text = fileNum.ReadLine
                ' CInt throws on non-numeric text, and an index outside the combo's item range
                ' makes SelectedIndex throw.
                ComboBox2.SelectedIndex = CInt(fileNum.ReadLine)
                ComboBox1.SelectedIndex = CInt(fileNum.ReadLine)


                ' The flag is compared in lower case against GetString1705. ReadLine returns
                ' Nothing once the file runs out, so a file shorter than eleven lines gets Nothing
                ' here and ToLower raises NullReferenceException.
                If fileNum.ReadLine.ToLower = StringTable.GetString1705() Then
                    SETTLEOUTCONDITIONToolStripMenuItem.Checked = True
                    BK()

                Else
                    SETTLEOUTCONDITIONToolStripMenuItem.Checked = False
                    HIDE_SOP()
                End If

            End If
            End Using


        End If

        If TextBox30.Text <> StringTable.p() Then SAVEToolStripMenuItem.Enabled = True

    End Sub

    ''' <summary>
    ''' Plain save: overwrites the file at TextBox30 without a dialog, in the same eleven-line order
    ''' used by Save As and Import.
    ''' </summary>
    Private Sub SAVEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If TextBox30.Text <> StringTable.p() Then
            Dim outputFileNum As New System.IO.StreamWriter(TextBox30.Text)
            If outputFileNum IsNot Nothing Then

                outputFileNum.WriteLine(TextBox10.Text)
                outputFileNum.WriteLine(TextBox3.Text)
                outputFileNum.WriteLine(TextBox4.Text)
                outputFileNum.WriteLine(TextBox5.Text)
                outputFileNum.WriteLine(TextBox6.Text)
                outputFileNum.WriteLine(TextBox7.Text)
                outputFileNum.WriteLine(TextBox8.Text)
                outputFileNum.WriteLine(TextBox9.Text)
                outputFileNum.WriteLine(ComboBox2.SelectedIndex)
                outputFileNum.WriteLine(ComboBox1.SelectedIndex)
                outputFileNum.WriteLine(SETTLEOUTCONDITIONToolStripMenuItem.Checked)

                outputFileNum.Close()
            End If
        End If
    End Sub

    Private Sub QUITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' The Save As menu item forwards to Button4, the dialog-based save.
    ''' </summary>
    Private Sub NEWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEASToolStripMenuItem.Click
        Button4.PerformClick()
    End Sub

    ''' <summary>
    ''' The Save menu item forwards to Button6, which writes to the remembered path.
    ''' </summary>
    Private Sub SAVEASToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEToolStripMenuItem.Click
        Button6.PerformClick()
    End Sub

    ''' <summary>
    ''' Import menu item forwards to Button5.
    ''' </summary>
    Private Sub IMPORTToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMPORTToolStripMenuItem.Click
        Button5.PerformClick()
    End Sub

    ''' <summary>
    ''' Quit menu item forwards to Button1, which closes and disposes the form.
    ''' </summary>
    Private Sub ELFSTANDARDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QUITToolStripMenuItem.Click
        Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' Mirrors the ELF standard menu item's check state into CheckBox1.
    ''' </summary>
    Private Sub DEFAULTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ELFSTANDARDToolStripMenuItem.Click
        CheckBox1.Checked = ELFSTANDARDToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' Mirrors the diagram option into CheckBox2 and reruns LOAD, which reads CheckBox2 to pick the
    ''' form size.
    ''' </summary>
    Private Sub SHOWDIAGRAMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHOWDIAGRAMToolStripMenuItem.Click
        CheckBox2.Checked = SHOWDIAGRAMToolStripMenuItem.Checked
        LOAD()
    End Sub

    ''' <summary>
    ''' Clear menu item forwards to Button3.
    ''' </summary>
    Private Sub HUMIDITYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLEARToolStripMenuItem1.Click
        Button3.PerformClick()
    End Sub

    ''' <summary>
    ''' This item and ToolStripMenuItem2 and ToolStripMenuItem3 act as one exclusive group setting
    ''' TextBox29 to 80, 70 or 60; Calculator.Threshold takes the value on the next LOAD.
    ''' </summary>
    Private Sub DEFAULTToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEFAULTToolStripMenuItem.Click


        If DEFAULTToolStripMenuItem.Checked = True Then
            ToolStripMenuItem2.Checked = False
            ToolStripMenuItem3.Checked = False
            TextBox29.Text = 80
        End If

        ' If this click left all three items unchecked, the clicked item is checked again, so the
        ' group is not left empty.
        If DEFAULTToolStripMenuItem.Checked = False And ToolStripMenuItem2.Checked = False And ToolStripMenuItem3.Checked = False Then
            DEFAULTToolStripMenuItem.Checked = True

        End If
    End Sub
    ''' <summary>
    ''' Selects the threshold 70 and unchecks the other two items; the second test re-checks this
    ''' item if all three end up unchecked.
    ''' </summary>
    Private Sub TwiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click


        If ToolStripMenuItem2.Checked = True Then
            DEFAULTToolStripMenuItem.Checked = False
            ToolStripMenuItem3.Checked = False
            TextBox29.Text = 70
        End If
        If DEFAULTToolStripMenuItem.Checked = False And ToolStripMenuItem2.Checked = False And ToolStripMenuItem3.Checked = False Then

            ToolStripMenuItem2.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' Selects the threshold 60 with the same exclusive-group handling as the two handlers above.
    ''' </summary>
    Private Sub FivetimesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        If ToolStripMenuItem3.Checked = True Then
            DEFAULTToolStripMenuItem.Checked = False
            ToolStripMenuItem2.Checked = False
            TextBox29.Text = 60
        End If
        If DEFAULTToolStripMenuItem.Checked = False And ToolStripMenuItem2.Checked = False And ToolStripMenuItem3.Checked = False Then

            ToolStripMenuItem3.Checked = True

        End If

    End Sub

    Private Sub CloseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABOUTToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Shows the settle-out inputs and result boxes. HIDE_SOP hides exactly the same eighteen
    ''' controls, so the two lists must stay in step.
    ''' </summary>
    Private Sub BK()
        TextBox8.Visible = True
        TextBox9.Visible = True
        Label10.Visible = True
        Label20.Visible = True
        Label22.Visible = True
        Label23.Visible = True
        Label35.Visible = True
        Label36.Visible = True
        TextBox12.Visible = True
        TextBox25.Visible = True
        TextBox21.Visible = True
        TextBox17.Visible = True
        TextBox32.Visible = True
        TextBox14.Visible = True
        TextBox19.Visible = True
        TextBox16.Visible = True
        TextBox23.Visible = True
        TextBox28.Visible = True
    End Sub
    ''' <summary>
    ''' Public, and also called from Load, Clear, Import and the settle-out menu handler to hide the
    ''' settle-out controls.
    ''' </summary>
    Public Sub HIDE_SOP()
        TextBox8.Visible = False
        TextBox9.Visible = False
        Label10.Visible = False
        Label20.Visible = False
        Label22.Visible = False
        Label23.Visible = False
        Label35.Visible = False
        Label36.Visible = False
        TextBox12.Visible = False
        TextBox25.Visible = False
        TextBox21.Visible = False
        TextBox17.Visible = False
        TextBox32.Visible = False
        TextBox14.Visible = False
        TextBox19.Visible = False
        TextBox16.Visible = False
        TextBox23.Visible = False
        TextBox28.Visible = False


    End Sub

    ''' <summary>
    ''' Changes visibility only; whether LOAD runs the settle-out pass is decided by the Checked
    ''' state itself at calculation time.
    ''' </summary>
    Private Sub SETTLEOUTCONDITIONToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SETTLEOUTCONDITIONToolStripMenuItem.Click
        If SETTLEOUTCONDITIONToolStripMenuItem.Checked = True Then BK()
        If SETTLEOUTCONDITIONToolStripMenuItem.Checked = False Then HIDE_SOP()
    End Sub

    Private Sub Chart3_Click(sender As Object, e As EventArgs) Handles Chart3.Click

    End Sub
End Class
