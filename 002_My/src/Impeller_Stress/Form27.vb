' Lets the user pick a material for each of up to nine impeller stages from a delimited file
' beside the executable, then computes per-stage speeds and a percentage stress ratio and shows
' them in text boxes and nine progress bars. When the form is shown, READ_MATERIAL fills all nine
' combo boxes from that file. Button06 runs stress_calc, which re-reads the same file and copies
' fields of each selected row into the stage boxes, relying on a combo index equalling the index
' of a parsed row. Most inputs and outputs are found by a shared name prefix plus a number, one
' block of nine numbers per quantity. nimp is the form-level stage count that stress_calc sets and
' then uses to bound its own loops.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports TextResources

Namespace Impeller_Stress
Partial Public Class Form27
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Compared during Load against a StringTable text; when they match, the form switches to its
    ''' restricted mode, so it only has an effect if it is assigned before the form loads.
    ''' </summary>
    Public demo As String
    ''' <summary>
    ''' Count of leading stages whose factor (controls 47 to 55) and diameter (controls 73 down to
    ''' 65) are both filled, from 0 to 9; stress_calc sets it and uses it to bound its calculation
    ''' and progress-bar loops.
    ''' </summary>
    Public nimp As Integer
    Private Sub ExitClick(ByVal sender As Object, ByVal e As EventArgs) Handles Button04.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' The license check runs before anything else on the form. In demo mode, controls 47 to 55 are
    ''' the same boxes stress_calc later reads as factor(1) to factor(9), so filling them with fixed
    ''' text and disabling them leaves every stage with a factor the user cannot edit.
    ''' </summary>
    Public Sub Form24_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ImpellerStress.LicenseGuard.RunStartup()
        If demo = StringTable.GetText198() Then
            Me.Text = StringTable.GetText199()
            For i = 1 To 9
                Me.Controls.Find(StringTable.GetText200() & (i + 46), True)(0).Text = StringTable.GetText201()
                Me.Controls.Find(StringTable.GetText200() & (i + 46), True)(0).Enabled = False
            Next
        End If

    End Sub

    ''' <summary>
    ''' Runs in three phases: clear the old results, copy the selected rows of the material file
    ''' into the stage boxes, then compute speeds, limits and ratios for the first nimp stages and
    ''' draw the bars.
    ''' </summary>
    Sub stress_calc()
        Dim flg, fld As Integer
        Dim i As Integer
        Dim fldd(10) As Double
        ' This is the same file READ_MATERIAL lists; if it is missing the method exits before
        ' anything is cleared, so the previous results stay on screen.
        Dim pth As String = Application.StartupPath & StringTable.GetText202()
        If File.Exists(pth) Then
        Else
            MsgBox(StringTable.GetText203())
            Exit Sub
        End If
        Dim D, Dr, numRPM As Double
        Dim factor(), machlimit(), Q(), dia(), Qbym2(), ns() As Double
10:
        ' Each bar is reset to green and zero because the ratio step only turns bars red and only
        ' touches the first nimp bars, so without the reset an earlier red or stale value would
        ' stay.
        ProgressBar20.ForeColor = Color.Green
        ProgressBar21.ForeColor = Color.Green
        ProgressBar22.ForeColor = Color.Green
        ProgressBar23.ForeColor = Color.Green
        ProgressBar24.ForeColor = Color.Green
        ProgressBar25.ForeColor = Color.Green
        ProgressBar26.ForeColor = Color.Green
        ProgressBar27.ForeColor = Color.Green
        ProgressBar28.ForeColor = Color.Green
        ProgressBar20.Value = 0
        ProgressBar21.Value = 0
        ProgressBar22.Value = 0
        ProgressBar23.Value = 0
        ProgressBar24.Value = 0
        ProgressBar25.Value = 0
        ProgressBar26.Value = 0
        ProgressBar27.Value = 0
        ProgressBar28.Value = 0
        ' Clears the four output blocks 10-18, 19-27, 28-36 and 37-45 so that stages beyond the
        ' new nimp show nothing from a previous run.
        For i = 1 To 9
            Me.Controls.Find(StringTable.GetText200() & (i + 9), True)(0).Text = String.Empty
            Me.Controls.Find(StringTable.GetText200() & (i + 18), True)(0).Text = String.Empty
            Me.Controls.Find(StringTable.GetText200() & (i + 27), True)(0).Text = String.Empty
            Me.Controls.Find(StringTable.GetText200() & (i + 36), True)(0).Text = String.Empty
        Next
        Using MyReader1 As New Microsoft.VisualBasic.FileIO.TextFieldParser(pth)
            Dim currentRow1 As String()
            MyReader1.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
            MyReader1.SetDelimiters(StringTable.GetText204())
            MyReader1.HasFieldsEnclosedInQuotes = True
            ' flg starts at -1 and is raised only after ReadFields succeeds, so the first good row
            ' is 0; READ_MATERIAL also adds a combo item only for rows that parse, so combo index
            ' and flg name the same row even when malformed lines are skipped. An unselected combo
            ' (-1) never matches.
            flg = -1
            While MyReader1.EndOfData = False
                fld = 0
                Try
                    currentRow1 = MyReader1.ReadFields()
                    flg = flg + 1
                    ' Loop through all fields in the file. 
                    ' If any lines are corrupt, report an error and continue parsing. 
                    Dim currentField1 As String
                    For Each currentField1 In currentRow1
                        fld = fld + 1
                        ' For combo N, field 2 goes to TextBoxN; with CheckBox05 checked, field 3
                        ' comes later in the same row and overwrites it. Field 4 goes to
                        ' TextBox(49-N), e.g. combo 1 to TextBox48 and combo 9 to TextBox40.
                        ' Several combos may pick the same row and each gets its own copy.
                        If flg = ComboBox1.SelectedIndex Then
                            If fld = 2 Then
                                TextBox1.Text = currentField1
                            End If
                            If CheckBox05.Checked Then
                                If fld = 3 Then
                                    TextBox1.Text = currentField1
                                End If
                            End If
                            If fld = 4 Then
                                TextBox48.Text = currentField1
                            End If
                        End If
                        If flg = ComboBox2.SelectedIndex Then
                            If fld = 2 Then
                                TextBox2.Text = currentField1
                            End If
                            If CheckBox05.Checked Then
                                If fld = 3 Then
                                    TextBox2.Text = currentField1
                                End If
                            End If
                            If fld = 4 Then
                                TextBox47.Text = currentField1
                            End If
                        End If
                        If flg = ComboBox3.SelectedIndex Then
                            If fld = 2 Then
                                TextBox3.Text = currentField1
                            End If
                            If CheckBox05.Checked Then
                                If fld = 3 Then
                                    TextBox3.Text = currentField1
                                End If
                            End If
                            If fld = 4 Then
                                TextBox46.Text = currentField1
                            End If
                        End If
                        If flg = ComboBox4.SelectedIndex Then
                            If fld = 2 Then
                                TextBox4.Text = currentField1
                            End If
                            If CheckBox05.Checked Then
                                If fld = 3 Then
                                    TextBox4.Text = currentField1
                                End If
                            End If
                            If fld = 4 Then
                                TextBox45.Text = currentField1
                            End If
                        End If
                        If flg = ComboBox5.SelectedIndex Then
                            If fld = 2 Then
                                TextBox5.Text = currentField1
                            End If
                            If CheckBox05.Checked Then
                                If fld = 3 Then
                                    TextBox5.Text = currentField1
                                End If
                            End If
                            If fld = 4 Then
                                TextBox44.Text = currentField1
                            End If
                        End If
                        If flg = ComboBox6.SelectedIndex Then
                            If fld = 2 Then
                                TextBox6.Text = currentField1
                            End If
                            If CheckBox05.Checked Then
                                If fld = 3 Then
                                    TextBox6.Text = currentField1
                                End If
                            End If
                            If fld = 4 Then
                                TextBox43.Text = currentField1
                            End If
                        End If
                        If flg = ComboBox7.SelectedIndex Then
                            If fld = 2 Then
                                TextBox7.Text = currentField1
                            End If
                            If CheckBox05.Checked Then
                                If fld = 3 Then
                                    TextBox7.Text = currentField1
                                End If
                            End If
                            If fld = 4 Then
                                TextBox42.Text = currentField1
                            End If
                        End If
                        If flg = ComboBox8.SelectedIndex Then
                            If fld = 2 Then
                                TextBox8.Text = currentField1
                            End If
                            If CheckBox05.Checked Then
                                If fld = 3 Then
                                    TextBox8.Text = currentField1
                                End If
                            End If
                            If fld = 4 Then
                                TextBox41.Text = currentField1
                            End If
                        End If
                        If flg = ComboBox9.SelectedIndex Then
                            If fld = 2 Then
                                TextBox9.Text = currentField1
                            End If
                            If CheckBox05.Checked Then
                                If fld = 3 Then
                                    TextBox9.Text = currentField1
                                End If
                            End If
                            If fld = 4 Then
                                TextBox40.Text = currentField1
                            End If
                        End If
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox(StringTable.GetText205() & ex.Message & StringTable.GetText206())
                End Try

            End While

        End Using
        ' Arrays are indexed from 1 to match stage numbers; element 0 is never used, and ns stays
        ' 0 for any stage the ratio step skips.
        ReDim Q(10), ns(10), factor(9), dia(9)
        For i = 1 To 9
            ' Stages are counted only while both inputs are filled: if stages 1 to 3 are complete
            ' and stage 4 has a blank factor, nimp becomes 3 and stages 5 to 9 are ignored even if
            ' filled.
            If Me.Controls.Find(StringTable.GetText200() & (i + 46), True)(0).Text <> StringTable.GetText49() And Me.Controls.Find(StringTable.GetText200() & (74 - i), True)(0).Text <> StringTable.GetText49() Then
                factor(i) = CDbl(Me.Controls.Find(StringTable.GetText200() & (i + 46), True)(0).Text)
                dia(i) = CDbl(Me.Controls.Find(StringTable.GetText200() & (74 - i), True)(0).Text)
            End If
            If Me.Controls.Find(StringTable.GetText200() & (i + 46), True)(0).Text = StringTable.GetText49() Or Me.Controls.Find(StringTable.GetText200() & (74 - i), True)(0).Text = StringTable.GetText49() Then
                nimp = i - 1
                Exit For
            Else
                nimp = i
            End If
        Next
        ' The text is converted to Double implicitly, so non-numeric RPM text raises a conversion
        ' error here.
        numRPM = (TextBox07.Text)
        ' Dr is 1 when CheckBox39 is checked and 1.05 otherwise, and D is always Dr times 1.15, so
        ' the unchecked case gives D = 1.2075.
        If CheckBox39.Checked Then
            Dr = 1
            D = Dr * 1.15
        Else
            Dr = 1.05
            D = Dr * 1.15
        End If
        Me.Label10.Text = StringTable.GetText207() & CDbl(Format(Dr, StringTable.GetText208())) * 100 & StringTable.GetText209()
        Me.Label13.Text = StringTable.GetText210() & CDbl(Format(D, StringTable.GetText208())) * 100 & StringTable.GetText209()
        ' Worked case: dia 1000 and 1500 RPM give π·1000·1500·0.001/60 ≈ 78.54 in block 37-45,
        ' times Dr 1.05 ≈ 82.47 in block 10-18, and times D 1.2075 ≈ 94.84 in block 19-27.
        For i = 1 To nimp
            Me.Controls.Find(StringTable.GetText200() & (i + 36), True)(0).Text = Format((Math.PI * dia(i) * numRPM * 0.001 / 60), StringTable.GetText211())
            Me.Controls.Find(StringTable.GetText200() & (i + 9), True)(0).Text = Format((Math.PI * dia(i) * numRPM * 0.001 / 60 * Dr), StringTable.GetText211())
            Me.Controls.Find(StringTable.GetText200() & (i + 18), True)(0).Text = Format((Math.PI * dia(i) * numRPM * 0.001 / 60 * D), StringTable.GetText211())
            ' Q keeps the D-scaled speed unrounded; the displayed values are only formatted
            ' copies.
            Q(i) = Math.PI * dia(i) * numRPM * 0.001 / 60 * D
        Next
        ' After a completed For loop i equals nimp + 1, so machlimit gets indices up to nimp + 1,
        ' enough for stages 1 to nimp; with nimp = 0 the loop does not run and i is 1.
        ReDim machlimit(i), Qbym2(10)
        For i = 1 To nimp
            ' The numerator falls linearly with factor and reaches zero near factor 0.5831
            ' (1.6646236 / 2.8548387), turning negative above that. The divisor is 1000 times the
            ' number in control 64 down to 56, whose text is converted implicitly and so must be
            ' numeric.
            machlimit(i) = (-2.8548387 * 10 ^ 6 * factor(i) + 1.6646236 * 10 ^ 6) / (1000 * Me.Controls.Find(StringTable.GetText200() & (65 - i), True)(0).Text)
            If Me.Controls.Find(StringTable.GetText200() & (i), True)(0).Text <> StringTable.GetText49() Then
                ' fldd is a Double array, so the allowable value from controls 1 to 9 is used as a
                ' divisor without rounding.
                fldd(i) = CDbl(Me.Controls.Find(StringTable.GetText200() & (i), True)(0).Text)
                ' The ratio is 100·Q²/(machlimit·allowable). It is computed and shown only when
                ' control i holds a value, so a stage with a blank allowable keeps ns = 0.
                Qbym2(i) = ((Q(i)) ^ 2 / machlimit(i))
                ns(i) = 100 * Qbym2(i) / fldd(i)
                Me.Controls.Find(StringTable.GetText200() & (i + 27), True)(0).Text = Format(ns(i), StringTable.GetText208())
            End If
        Next
        ' Each bar shows its stage ratio when it is at most 100, with negatives raised to the bar
        ' minimum and the value rounded by CInt. Above 100 the bar is pinned at 100 and turns red,
        ' and bars past nimp keep the reset state.
        If nimp >= 1 Then
            If ns(1) <= 100 Then
                ProgressBar20.Value = CInt(Math.Max(ns(1), ProgressBar20.Minimum))
            Else
                ProgressBar20.Value = 100
                ProgressBar20.ForeColor = Color.Red
            End If

        End If
        If nimp >= 2 Then
            If ns(2) <= 100 Then
                ProgressBar21.Value = CInt(Math.Max(ns(2), ProgressBar21.Minimum))
            Else
                ProgressBar21.Value = 100
                ProgressBar21.ForeColor = Color.Red
            End If
        End If
        If nimp >= 3 Then
            If ns(3) <= 100 Then
                ProgressBar22.Value = CInt(Math.Max(ns(3), ProgressBar22.Minimum))
            Else
                ProgressBar22.Value = 100
                ProgressBar22.ForeColor = Color.Red
            End If

        End If
        If nimp >= 4 Then
            If ns(4) <= 100 Then
                ProgressBar23.Value = CInt(Math.Max(ns(4), ProgressBar23.Minimum))
            Else
                ProgressBar23.Value = 100
                ProgressBar23.ForeColor = Color.Red
            End If

        End If
        If nimp >= 5 Then
            If ns(5) <= 100 Then
                ProgressBar24.Value = CInt(Math.Max(ns(5), ProgressBar24.Minimum))
            Else
                ProgressBar24.Value = 100
                ProgressBar24.ForeColor = Color.Red
            End If

        End If
        If nimp >= 6 Then
            If ns(6) <= 100 Then
                ProgressBar25.Value = CInt(Math.Max(ns(6), ProgressBar25.Minimum))
            Else
                ProgressBar25.Value = 100
                ProgressBar25.ForeColor = Color.Red
            End If

        End If
        If nimp >= 7 Then
            If ns(7) <= 100 Then
                ProgressBar26.Value = CInt(Math.Max(ns(7), ProgressBar26.Minimum))
            Else
                ProgressBar26.Value = 100
                ProgressBar26.ForeColor = Color.Red
            End If

        End If
        If nimp >= 8 Then
            If ns(8) <= 100 Then
                ProgressBar27.Value = CInt(Math.Max(ns(8), ProgressBar27.Minimum))
            Else
                ProgressBar27.Value = 100
                ProgressBar27.ForeColor = Color.Red
            End If

        End If
        ' Written as equality, but since nimp never exceeds 9 it behaves like the >= tests above.
        If nimp = 9 Then
            If ns(9) <= 100 Then
                ProgressBar28.Value = CInt(Math.Max(ns(9), ProgressBar28.Minimum))
            Else
                ProgressBar28.Value = 100
                ProgressBar28.ForeColor = Color.Red
            End If

        End If
    End Sub
    ''' <summary>
    ''' Items are appended without clearing the lists, so each call adds the names again; it is
    ''' called only from the Shown handler.
    ''' </summary>
    Sub READ_MATERIAL()
        Dim flg, fld As Integer
        Dim pth As String = Application.StartupPath & StringTable.GetText202()
        If File.Exists(pth) Then
        Else
            MsgBox(StringTable.GetText203())
            Exit Sub
        End If
10:
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(pth)
            Dim currentRow As String()
            MyReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
            MyReader.SetDelimiters(StringTable.GetText204())
            MyReader.HasFieldsEnclosedInQuotes = True
            flg = 0

            While MyReader.EndOfData = False
                flg = flg + 1
                fld = 0
                Try
                    currentRow = MyReader.ReadFields()
                    ' Loop through all fields in the file. 
                    ' If any lines are corrupt, report an error and continue parsing. 
                    Dim currentField As String
                    For Each currentField In currentRow
                        fld = fld + 1
                        ' Only the first field of each row is listed, and every combo receives the
                        ' same sequence, so a given index means the same file row in all nine
                        ' combos and in stress_calc.
                        If fld = 1 Then
                            ComboBox1.Items.Add(currentField)
                            ComboBox2.Items.Add(currentField)
                            ComboBox3.Items.Add(currentField)
                            ComboBox4.Items.Add(currentField)
                            ComboBox5.Items.Add(currentField)
                            ComboBox6.Items.Add(currentField)
                            ComboBox7.Items.Add(currentField)
                            ComboBox8.Items.Add(currentField)
                            ComboBox9.Items.Add(currentField)
                        End If
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox(StringTable.GetText205() & ex.Message & StringTable.GetText206())
                End Try

            End While

        End Using

    End Sub

    ''' <summary>
    ''' Shown fires after Load, so the license check and demo setup finish before the lists are
    ''' filled.
    ''' </summary>
    Private Sub LoadMaterialClick(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        READ_MATERIAL()
    End Sub
    ''' <summary>
    ''' Recomputes from scratch on every click, so changing a combo or input has no effect until the
    ''' button is pressed again.
    ''' </summary>
    Private Sub CalculateClick(ByVal sender As Object, ByVal e As EventArgs) Handles Button06.Click
        stress_calc()

    End Sub

    Private Sub PlaceholderClick(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

    End Sub
    Private Sub IdleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox8.SelectedIndexChanged, ComboBox9.SelectedIndexChanged
    End Sub
End Class
End Namespace
