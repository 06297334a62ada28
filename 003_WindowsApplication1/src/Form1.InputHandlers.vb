' Turns 21 component amounts into percentages of their total, keeps a set of check boxes and
' fields consistent with each other, saves and reloads the form's inputs as a line-per-field text
' file, and derives TextBox65 from TextBox54 and TextBox23. The check box handlers affect each
' other: setting Checked on another box raises that box's CheckedChanged handler before the next
' line runs, so several handlers set TextBox53 again after such a change. SaveToFile and
' LoadFromFile share one fixed 31-line layout, matched by position. ComponentValue is the common
' parser for the component fields.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub CalculatePercentages(sender As Object, e As System.EventArgs) Handles Button3.Click

        ' Index 0 of val is never used; indices 1 to 21 match TextBox1 to TextBox21 and the
        ' numeric suffix of the output control names.
        Dim val(21), sum As Double

        ' An empty field counts as zero. CDbl uses the current culture and throws
        ' InvalidCastException on non-numeric text.
        val(1) = ComponentValue(TextBox1.Text)
        val(2) = ComponentValue(TextBox2.Text)
        val(3) = ComponentValue(TextBox3.Text)
        val(4) = ComponentValue(TextBox4.Text)
        val(5) = ComponentValue(TextBox5.Text)
        val(6) = ComponentValue(TextBox6.Text)
        val(7) = ComponentValue(TextBox7.Text)
        val(8) = ComponentValue(TextBox8.Text)
        val(9) = ComponentValue(TextBox9.Text)
        val(10) = ComponentValue(TextBox10.Text)
        val(11) = ComponentValue(TextBox11.Text)
        val(12) = ComponentValue(TextBox12.Text)
        val(13) = ComponentValue(TextBox13.Text)
        val(14) = ComponentValue(TextBox14.Text)
        val(15) = ComponentValue(TextBox15.Text)
        val(16) = ComponentValue(TextBox16.Text)
        val(17) = ComponentValue(TextBox17.Text)
        val(18) = ComponentValue(TextBox18.Text)
        val(19) = ComponentValue(TextBox19.Text)
        val(20) = ComponentValue(TextBox20.Text)
        val(21) = ComponentValue(TextBox21.Text)

        For i = 1 To 21
            sum = sum + val(i)
        Next i

        ' A zero total, from all fields blank or zero or from entries cancelling out, leaves every
        ' output unchanged and avoids dividing by zero.
        If sum <> 0 Then

            For i = 1 To 21
                ' Example: 2, 3 and 5 in three fields with the rest blank give a sum of 10 and
                ' shares of 20, 30 and 50.
                val(i) = 100 * val(i) / sum
            Next i

            For i = 1 To 21
                ' Output controls are found by name, the string-table prefix followed by the
                ' index, searching nested containers too; element (0) throws
                ' IndexOutOfRangeException if no control matches. Zero shares stay as the plain
                ' number, and only non-zero shares get the string-table format.
                Me.Controls.Find(Localization.StringTable.GetString61() & i, True)(0).Text = val(i)
                If val(i) <> 0 Then Me.Controls.Find(Localization.StringTable.GetString61() & i, True)(0).Text = Format(val(i), Localization.StringTable.GetString62())
            Next i

            ' Adding the normalized shares gives 100 up to floating-point rounding, and TextBox22
            ' shows that total unformatted.
            Dim Sume As Double = 0

            For i As Integer = 1 To 21
                Sume = Sume + val(i)
            Next i
            TextBox22.Text = Sume

        End If


    End Sub

    Private Function ComponentValue(text As String) As Double
        ' Whitespace-only text also counts as zero, not just empty text; anything else goes to
        ' CDbl.
        If String.IsNullOrWhiteSpace(text) Then Return 0
        Return CDbl(text)
    End Function

    Private Sub ApplyModeToggle(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

        ' Checking CheckBox1 enables TextBox63 and CheckBox4 and disables TextBox56 and TextBox53;
        ' unchecking reverses all four.
        TextBox63.Enabled = CheckBox1.Checked
        TextBox56.Enabled = Not CheckBox1.Checked
        TextBox53.Enabled = Not CheckBox1.Checked
        CheckBox4.Enabled = CheckBox1.Checked

        ' While CheckBox3 is clear, CheckBox1 and GasPowerChk exclude each other. Clearing a
        ' checked GasPowerChk runs ApplySecondModeToggle, which re-enables TextBox53, so the next
        ' line disables it again.
        If Not CheckBox3.Checked AndAlso CheckBox1.Checked Then
            GasPowerChk.Checked = Not CheckBox1.Checked
            TextBox53.Enabled = Not CheckBox1.Checked
        End If

    End Sub
    Private Sub ApplyFlagStateChange(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged

        ' Checking CheckBox3 disables this group and unchecking re-enables it, while GasPowerChk
        ' is cleared either way.
        Button6.Enabled = Not CheckBox3.Checked
        TextBox52.Enabled = Not CheckBox3.Checked
        TextBox53.Enabled = Not CheckBox3.Checked
        TextBox54.Enabled = Not CheckBox3.Checked
        CheckBox1.Enabled = Not CheckBox3.Checked
        GasPowerChk.Enabled = Not CheckBox3.Checked
        ' If GasPowerChk was checked, this runs ApplySecondModeToggle, which changes CheckBox4 and
        ' TextBox53; the assignments below run afterwards and set their final state.
        GasPowerChk.Checked = False

        CheckBox4.Enabled = Not CheckBox3.Checked

        ' With the block below, CheckBox4 ends enabled only when CheckBox1 is checked and
        ' CheckBox3 is not.
        CheckBox4.Enabled = CheckBox1.Checked

        If CheckBox1.Checked And CheckBox3.Checked Then

            CheckBox4.Enabled = False

        End If

        If CheckBox3.Checked Then

            ' Clearing a checked CheckBox1 runs ApplyModeToggle, which re-enables TextBox53 and
            ' TextBox56; TextBox53 is then disabled again here.
            CheckBox1.Checked = False
            TextBox53.Enabled = False

        End If
    End Sub
    Private Sub SaveToFile(sender As Object, e As EventArgs) Handles Button4.Click

        ' LoadFromFile uses the same string-table filter, so both dialogs offer the same file
        ' types.
        SaveFileDialog1.Filter = Localization.StringTable.GetString63()


        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then


            ' OpenFile creates the chosen file or overwrites an existing one.
            Dim a As New System.IO.StreamWriter(SaveFileDialog1.OpenFile)

            Dim fn As String = System.IO.Path.GetFileName(SaveFileDialog1.FileName)

            ' TextBox66 shows the file name with one string-table substring replaced, the same
            ' change LoadFromFile makes.
            fn = Replace(fn, Localization.StringTable.GetString64(), Localization.StringTable.GetString30())

            TextBox66.Text = fn

            If a IsNot Nothing Then

                ' Thirty-one lines in fixed order: the 21 component fields, then TextBox52, 53,
                ' 54, 37, 38 and 63, then the four check boxes. LoadFromFile reads them back by
                ' position, so any change in order or count must be made in both methods.
                a.WriteLine(TextBox1.Text)
                a.WriteLine(TextBox2.Text)
                a.WriteLine(TextBox3.Text)
                a.WriteLine(TextBox4.Text)
                a.WriteLine(TextBox5.Text)
                a.WriteLine(TextBox6.Text)
                a.WriteLine(TextBox7.Text)
                a.WriteLine(TextBox8.Text)
                a.WriteLine(TextBox9.Text)
                a.WriteLine(TextBox10.Text)
                a.WriteLine(TextBox11.Text)
                a.WriteLine(TextBox12.Text)
                a.WriteLine(TextBox13.Text)
                a.WriteLine(TextBox14.Text)
                a.WriteLine(TextBox15.Text)
                a.WriteLine(TextBox16.Text)
                a.WriteLine(TextBox17.Text)
                a.WriteLine(TextBox18.Text)
                a.WriteLine(TextBox19.Text)
                a.WriteLine(TextBox20.Text)
                a.WriteLine(TextBox21.Text)
                a.WriteLine(TextBox52.Text)
                a.WriteLine(TextBox53.Text)
                a.WriteLine(TextBox54.Text)
                a.WriteLine(TextBox37.Text)
                a.WriteLine(TextBox38.Text)
                a.WriteLine(TextBox63.Text)
                ' Booleans are written as True or False, which the Checked assignments in
                ' LoadFromFile convert back.
                a.WriteLine(CheckBox1.Checked)
                a.WriteLine(CheckBox2.Checked)
                a.WriteLine(CheckBox3.Checked)
                a.WriteLine(CheckBox4.Checked)

                a.Close()

            End If

        End If

    End Sub

    Private Sub LoadFromFile(sender As Object, e As EventArgs) Handles Button5.Click


        OpenFileDialog1.Filter = Localization.StringTable.GetString63()
        OpenFileDialog1.FileName = Localization.StringTable.GetString30()

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then




            Dim fn As String = System.IO.Path.GetFileName(OpenFileDialog1.FileName)

            fn = Replace(fn, Localization.StringTable.GetString64(), Localization.StringTable.GetString30())

            TextBox66.Text = fn

            Dim a As New System.IO.StreamReader(OpenFileDialog1.FileName)

            If a IsNot Nothing Then
                ' The Finally closes the reader even if a line fails to convert; fields set before
                ' the failure keep their new values.
                Try

                TextBox1.Text = a.ReadLine
                TextBox2.Text = a.ReadLine
                TextBox3.Text = a.ReadLine
                TextBox4.Text = a.ReadLine
                TextBox5.Text = a.ReadLine
                TextBox6.Text = a.ReadLine
                TextBox7.Text = a.ReadLine
                TextBox8.Text = a.ReadLine
                TextBox9.Text = a.ReadLine
                TextBox10.Text = a.ReadLine
                TextBox11.Text = a.ReadLine
                TextBox12.Text = a.ReadLine
                TextBox13.Text = a.ReadLine
                TextBox14.Text = a.ReadLine
                TextBox15.Text = a.ReadLine
                TextBox16.Text = a.ReadLine
                TextBox17.Text = a.ReadLine
                TextBox18.Text = a.ReadLine
                TextBox19.Text = a.ReadLine
                TextBox20.Text = a.ReadLine
                TextBox21.Text = a.ReadLine
                TextBox52.Text = a.ReadLine()
                TextBox53.Text = a.ReadLine()
                TextBox54.Text = a.ReadLine()
                TextBox37.Text = a.ReadLine()
                TextBox38.Text = a.ReadLine()
                TextBox63.Text = a.ReadLine()
                ' Each Checked assignment converts the line to Boolean and, when the value
                ' changes, runs that box's handler at once. So a file with CheckBox1 and CheckBox3
                ' both True, loaded while CheckBox3 is clear, ends with CheckBox1 cleared by
                ' ApplyFlagStateChange.
                CheckBox1.Checked = a.ReadLine()
                CheckBox2.Checked = a.ReadLine()
                CheckBox3.Checked = a.ReadLine()
                CheckBox4.Checked = a.ReadLine()


                Finally
                    a.Close()
                End Try

            End If

        End If


    End Sub

    Private Sub CalculateMolarVolume(sender As Object, e As EventArgs) Handles TextBox23.TextChanged

        ' Runs only when TextBox23 changes, not TextBox54. When both differ from the string-table
        ' value, the result is TextBox54 divided by TextBox23 times 22.414; for example 10 and 2
        ' give 5 × 22.414 = 112.07. A zero in TextBox23 yields an infinite or NaN double instead
        ' of an exception, while non-numeric text makes CDbl throw.
        If TextBox23.Text <> Localization.StringTable.GetString30() And TextBox54.Text <> Localization.StringTable.GetString30() Then TextBox65.Text = Format((CDbl(TextBox54.Text) / CDbl(TextBox23.Text)) * 22.414, Localization.StringTable.GetString60())

    End Sub

    Private Sub PaintPanel(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub ApplySecondModeToggle(sender As Object, e As EventArgs) Handles GasPowerChk.CheckedChanged

        ' Mirrors ApplyModeToggle for GasPowerChk, with RevGasPower in place of TextBox63.
        RevGasPower.Enabled = GasPowerChk.Checked
        TextBox56.Enabled = Not GasPowerChk.Checked
        TextBox53.Enabled = Not GasPowerChk.Checked
        CheckBox4.Enabled = GasPowerChk.Checked

        ' Checking GasPowerChk while CheckBox3 is clear clears CheckBox1, whose handler re-enables
        ' TextBox53, so TextBox53 is disabled again after it.
        If Not CheckBox3.Checked AndAlso Not CheckBox3.Checked AndAlso GasPowerChk.Checked Then
            CheckBox1.Checked = Not GasPowerChk.Checked
            TextBox53.Enabled = Not GasPowerChk.Checked
        End If

    End Sub

    Private Sub OpenHelpForm(sender As Object, e As EventArgs) Handles Button6.Click

        ' HelpForm is the form's default instance, and Show opens it without blocking this form.
        HelpForm.Show()

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            ' Designer components are released only on an explicit Dispose, and the Finally still
            ' disposes the base form if that throws.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
