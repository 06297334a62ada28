' Computes a stress utilization percentage for up to nine numbered stages from a delimited
' material file plus values typed on the form, and shows the results in text boxes and progress
' bars. READ_MATERIAL runs when the form is shown and loads the first field of each file row into
' all nine combo boxes. stress_calc, run by Button1, reads the same file again and treats each
' combo's SelectedIndex as a 0-based row number to copy that row's fields into text boxes. It then
' computes tip speeds, stresses and utilizations, and stores the count of filled stages in the
' class-level nimp.
Imports App.Resources

Partial Public Class StressAnalysis
    Inherits System.Windows.Forms.Form

    Private Sub OnCloseClick(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' CheckBox1 starts with the main form's NaceChk setting. When it is checked, stress_calc takes
    ''' a material's third field instead of its second.
    ''' </summary>
    Public Sub Form24_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckBox1.Checked = App.Calculation.Forms2.FormFactory.MainForm().NaceChk.Checked
    End Sub

    ''' <summary>
    ''' Runs in three passes: copy the selected material rows into text boxes, find how many leading
    ''' stages are complete (nimp), then compute and display results for stages 1 to nimp. Any
    ''' non-numeric entry in a text box it parses makes CDbl throw.
    ''' </summary>
    Public Sub stress_calc()

        Dim row, vt, i As Integer
        Dim yieldStr(10) As Double
        Dim fname3 As String
        Dim fieldsArray() As String
        Dim rowText As String
        fname3 = Application.StartupPath & StringTable.GetString1939()
        If Not System.IO.File.Exists(fname3) Then
            MsgBox(StringTable.GetString1940())
            Exit Sub
        End If
        Dim speed, overspeed2, overspeed1 As Double
        Dim tipSpeed(), utilization(), ratio(), diameter(), shapeFactor(), stress() As Double
        Dim nbcol = 10
        ' Every bar is reset to green at its minimum on each run, so a red bar or value from an
        ' earlier run never carries over, and stages past nimp stay empty.
        ProgressBar1.ForeColor = Color.Green
        ProgressBar2.ForeColor = Color.Green
        ProgressBar3.ForeColor = Color.Green
        ProgressBar4.ForeColor = Color.Green
        ProgressBar5.ForeColor = Color.Green
        ProgressBar6.ForeColor = Color.Green
        ProgressBar7.ForeColor = Color.Green
        ProgressBar8.ForeColor = Color.Green
        ProgressBar9.ForeColor = Color.Green
        ProgressBar1.Value = ProgressBar1.Minimum
        ProgressBar2.Value = ProgressBar2.Minimum
        ProgressBar3.Value = ProgressBar3.Minimum
        ProgressBar4.Value = ProgressBar4.Minimum
        ProgressBar5.Value = ProgressBar5.Minimum
        ProgressBar6.Value = ProgressBar6.Minimum
        ProgressBar7.Value = ProgressBar7.Minimum
        ProgressBar8.Value = ProgressBar8.Minimum
        ProgressBar9.Value = ProgressBar9.Minimum
        Using reader As New FileIO.TextFieldParser(fname3)
            reader.TextFieldType = FileIO.FieldType.Delimited
            reader.SetDelimiters(StringTable.Q())
            reader.HasFieldsEnclosedInQuotes = True
            ' row is raised only after ReadFields succeeds, so malformed lines take no index.
            ' READ_MATERIAL also adds no combo item for them, which keeps row aligned with
            ' SelectedIndex.
            row = -1
            While Not reader.EndOfData

                vt = 0
                Try
                    fieldsArray = reader.ReadFields
                    row = row + 1
                    For Each rowText In fieldsArray
                        vt = vt + 1
                        ' A combo with no selection has SelectedIndex -1 and matches no row, so
                        ' its text boxes keep their previous contents.
                        If row = ComboBox1.SelectedIndex Then
                            If vt = 2 Then TextBox1.Text = rowText
                            ' Field 3 comes after field 2 in the same loop, so when CheckBox1 is
                            ' checked it overwrites the value field 2 just wrote.
                            If CheckBox1.Checked And vt = 3 Then TextBox1.Text = rowText
                            ' Field 4 goes into a descending series: combo 1 writes TextBox64 and
                            ' combo 9 writes TextBox56.
                            If vt = 4 Then TextBox64.Text = rowText
                        End If
                        If row = ComboBox2.SelectedIndex Then
                            If vt = 2 Then TextBox2.Text = rowText
                            If CheckBox1.Checked And vt = 3 Then TextBox2.Text = rowText
                            If vt = 4 Then TextBox63.Text = rowText
                        End If
                        If row = ComboBox3.SelectedIndex Then
                            If vt = 2 Then TextBox3.Text = rowText
                            If CheckBox1.Checked And vt = 3 Then TextBox3.Text = rowText
                            If vt = 4 Then TextBox62.Text = rowText
                        End If
                        If row = ComboBox4.SelectedIndex Then
                            If vt = 2 Then TextBox4.Text = rowText
                            If CheckBox1.Checked And vt = 3 Then TextBox4.Text = rowText
                            If vt = 4 Then TextBox61.Text = rowText
                        End If
                        If row = ComboBox5.SelectedIndex Then
                            If vt = 2 Then TextBox5.Text = rowText
                            If CheckBox1.Checked And vt = 3 Then TextBox5.Text = rowText
                            If vt = 4 Then TextBox60.Text = rowText
                        End If
                        If row = ComboBox6.SelectedIndex Then
                            If vt = 2 Then TextBox6.Text = rowText
                            If CheckBox1.Checked And vt = 3 Then TextBox6.Text = rowText
                            If vt = 4 Then TextBox59.Text = rowText
                        End If
                        If row = ComboBox7.SelectedIndex Then
                            If vt = 2 Then TextBox7.Text = rowText
                            If CheckBox1.Checked And vt = 3 Then TextBox7.Text = rowText
                            If vt = 4 Then TextBox58.Text = rowText
                        End If
                        If row = ComboBox8.SelectedIndex Then
                            If vt = 2 Then TextBox8.Text = rowText
                            If CheckBox1.Checked And vt = 3 Then TextBox8.Text = rowText
                            If vt = 4 Then TextBox57.Text = rowText
                        End If
                        If row = ComboBox9.SelectedIndex Then
                            If vt = 2 Then TextBox9.Text = rowText
                            If CheckBox1.Checked And vt = 3 Then TextBox9.Text = rowText
                            If vt = 4 Then TextBox56.Text = rowText
                        End If
                    Next

                Catch ex As FileIO.MalformedLineException
                    MsgBox(StringTable.al() & ex.Message & StringTable.aM())
                End Try
            End While
        End Using

        ReDim tipSpeed(10)
        ReDim utilization(10)
        ReDim ratio(9)
        ReDim diameter(9)
        For i = 1 To 9
            ' Each stage i reads two controls, numbers i+46 and 74-i. For example, stage 1 reads
            ' 47 and 73, and stage 9 reads 55 and 65. Both must differ from StringTable.p() for
            ' the stage to be parsed.
            If Me.Controls.Find(StringTable.CachedText583() & (i + 46), True)(0).Text <> StringTable.p() And Me.Controls.Find(StringTable.CachedText583() & (74 - i), True)(0).Text <> StringTable.p() Then
                ratio(i) = CDbl(Me.Controls.Find(StringTable.CachedText583() & (i + 46), True)(0).Text)
                diameter(i) = CDbl(Me.Controls.Find(StringTable.CachedText583() & (74 - i), True)(0).Text)
            End If
            If Me.Controls.Find(StringTable.CachedText583() & (i + 46), True)(0).Text = StringTable.p() Or Me.Controls.Find(StringTable.CachedText583() & (74 - i), True)(0).Text = StringTable.p() Then
                ' nimp counts the leading stages that are complete. For example, if stages 1 to 3
                ' are filled and stage 4 has an entry equal to StringTable.p(), the loop stops
                ' with nimp = 3. Later stages are then ignored even if they are filled.
                nimp = i - 1
                Exit For
            End If
            nimp = i
        Next
        ' Clears the four output series (numbers i+9, i+18, i+27 and i+36) for stages beyond nimp,
        ' so values from an earlier, longer run do not remain.
        For i = nimp + 1 To 9
            Me.Controls.Find(StringTable.CachedText583() & (i + 9), True)(0).Text = String.Empty
            Me.Controls.Find(StringTable.CachedText583() & (i + 18), True)(0).Text = String.Empty
            Me.Controls.Find(StringTable.CachedText583() & (i + 27), True)(0).Text = String.Empty
            Me.Controls.Find(StringTable.CachedText583() & (i + 36), True)(0).Text = String.Empty
        Next
        speed = CDbl(TextBox46.Text)
        ' overspeed1 is 1 when CheckBox3 is checked, otherwise 1.05, and overspeed2 is always 15%
        ' above it, giving 1.15 or 1.2075.
        If CheckBox3.Checked Then
            overspeed1 = 1
            overspeed2 = overspeed1 * 1.15
        Else
            overspeed1 = 1.05
            overspeed2 = overspeed1 * 1.15
        End If
        ' The factor is first rounded through the Cs format and then multiplied by 100 for
        ' display.
        Label10.Text = StringTable.GetString1941() & CDbl(Format(overspeed1, StringTable.Cs())) * 100 & StringTable.GetString1942()
        Label13.Text = StringTable.GetString1943() & CDbl(Format(overspeed2, StringTable.Cs())) * 100 & StringTable.GetString1942()
        For i = 1 To nimp
            ' The tip speed is π·diameter·speed·0.001/60. With diameter 300 and speed 3000 this
            ' gives 47.12; the i+9 series scales it by overspeed1 and the i+18 series by
            ' overspeed2.
            Me.Controls.Find(StringTable.CachedText583() & (i + 36), True)(0).Text = Format(Math.PI * diameter(i) * speed * 0.001 / 60, StringTable.CachedText470())
            Me.Controls.Find(StringTable.CachedText583() & (i + 9), True)(0).Text = Format(Math.PI * diameter(i) * speed * 0.001 / 60 * overspeed1, StringTable.CachedText470())
            Me.Controls.Find(StringTable.CachedText583() & (i + 18), True)(0).Text = Format(Math.PI * diameter(i) * speed * 0.001 / 60 * overspeed2, StringTable.CachedText470())
            ' Only the overspeed2 value feeds the stress. In the example above with overspeed2 =
            ' 1.2075 it is about 56.90.
            tipSpeed(i) = Math.PI * diameter(i) * speed * 0.001 / 60 * overspeed2
        Next
        ' After the loop above, i equals nimp+1, so this array has room for indices 1 to nimp.
        ReDim shapeFactor(i)
        ReDim stress(10)
        For i = 1 To nimp
            ' The divisor comes from control 65-i, which is 64 for stage 1 and 56 for stage 9. For
            ' example, ratio 0.4 gives a numerator of 522688.12, and a divisor entry of 7.85 gives
            ' a shapeFactor of about 66.58.
            shapeFactor(i) = (-2854838.7 * ratio(i) + 1664623.6) / (1000 * CDbl(Me.Controls.Find(StringTable.CachedText583() & (65 - i), True)(0).Text))
            ' A stage whose control i equals StringTable.p() keeps utilization 0, so its bar stays
            ' at the minimum.
            If Me.Controls.Find(StringTable.CachedText583() & i, True)(0).Text <> StringTable.p() Then
                yieldStr(i) = CDbl(Me.Controls.Find(StringTable.CachedText583() & i, True)(0).Text)
                stress(i) = tipSpeed(i) ^ 2 / shapeFactor(i)
                ' Continuing the example, 56.90² / 66.58 gives a stress of about 48.62. With a
                ' yield entry of 200, utilization is about 24.31, which is shown through the Cs
                ' format.
                utilization(i) = 100 * stress(i) / yieldStr(i)
                Me.Controls.Find(StringTable.CachedText583() & (i + 27), True)(0).Text = Format(utilization(i), StringTable.Cs())
            End If
        Next
        If nimp >= 1 Then
            If utilization(1) <= 100 Then
                ' Math.Max raises a negative utilization to the bar's minimum before it is
                ' assigned, because ProgressBar.Value throws for values below Minimum. CInt then
                ' rounds to a whole percent.
                ProgressBar1.Value = CInt(Math.Max(utilization(1), ProgressBar1.Minimum))
            Else
                ' Above 100% the bar is capped at 100 and turned red to flag the overload.
                ProgressBar1.Value = 100
                ProgressBar1.ForeColor = Color.Red
            End If
        End If
        If nimp >= 2 Then
            If utilization(2) <= 100 Then
                ProgressBar2.Value = CInt(Math.Max(utilization(2), ProgressBar2.Minimum))
            Else
                ProgressBar2.Value = 100
                ProgressBar2.ForeColor = Color.Red
            End If
        End If
        If nimp >= 3 Then
            If utilization(3) <= 100 Then
                ProgressBar3.Value = CInt(Math.Max(utilization(3), ProgressBar3.Minimum))
            Else
                ProgressBar3.Value = 100
                ProgressBar3.ForeColor = Color.Red
            End If
        End If
        If nimp >= 4 Then
            If utilization(4) <= 100 Then
                ProgressBar4.Value = CInt(Math.Max(utilization(4), ProgressBar4.Minimum))
            Else
                ProgressBar4.Value = 100
                ProgressBar4.ForeColor = Color.Red
            End If
        End If
        If nimp >= 5 Then
            If utilization(5) <= 100 Then
                ProgressBar5.Value = CInt(Math.Max(utilization(5), ProgressBar5.Minimum))
            Else
                ProgressBar5.Value = 100
                ProgressBar5.ForeColor = Color.Red
            End If
        End If
        If nimp >= 6 Then
            If utilization(6) <= 100 Then
                ProgressBar6.Value = CInt(Math.Max(utilization(6), ProgressBar6.Minimum))
            Else
                ProgressBar6.Value = 100
                ProgressBar6.ForeColor = Color.Red
            End If
        End If
        If nimp >= 7 Then
            If utilization(7) <= 100 Then
                ProgressBar7.Value = CInt(Math.Max(utilization(7), ProgressBar7.Minimum))
            Else
                ProgressBar7.Value = 100
                ProgressBar7.ForeColor = Color.Red
            End If
        End If
        If nimp >= 8 Then
            If utilization(8) <= 100 Then
                ProgressBar8.Value = CInt(Math.Max(utilization(8), ProgressBar8.Minimum))
            Else
                ProgressBar8.Value = 100
                ProgressBar8.ForeColor = Color.Red
            End If
        End If
        If nimp = 9 Then
            If utilization(9) <= 100 Then
                ProgressBar9.Value = CInt(Math.Max(utilization(9), ProgressBar9.Minimum))
            Else
                ProgressBar9.Value = 100
                ProgressBar9.ForeColor = Color.Red
            End If
        End If

    End Sub


    ''' <summary>
    ''' Fills each combo's list in file order, one item per readable row, so item index n is the
    ''' n-th readable row that stress_calc will count. Items are appended without clearing the
    ''' existing lists.
    ''' </summary>
    Public Sub READ_MATERIAL()

        Dim column As Integer
        Dim row As Integer
        Dim fname3 As String
        Dim rowText As String
        Dim fieldsArray() As String

        fname3 = Application.StartupPath & StringTable.GetString1939()
        If Not System.IO.File.Exists(fname3) Then
            MsgBox(StringTable.GetString1940())
            Exit Sub
        End If
        Dim nbcol = 10

        Using reader As New FileIO.TextFieldParser(fname3)
            reader.TextFieldType = FileIO.FieldType.Delimited
            reader.SetDelimiters(StringTable.Q())
            reader.HasFieldsEnclosedInQuotes = True
            row = 0
            While Not reader.EndOfData
                ' Here the counter is raised before the read, but it is never used for indexing.
                ' The combo items alone carry the row order.
                row = row + 1
                column = 0
                Try
                    fieldsArray = reader.ReadFields
                    For Each rowText In fieldsArray
                        column = column + 1
                        ' Only the first field of a row is used as the display name. It is added
                        ' to all nine combos so every stage can choose from the same list.
                        If column = 1 Then
                            ComboBox1.Items.Add(rowText)
                            ComboBox2.Items.Add(rowText)
                            ComboBox3.Items.Add(rowText)
                            ComboBox4.Items.Add(rowText)
                            ComboBox5.Items.Add(rowText)
                            ComboBox6.Items.Add(rowText)
                            ComboBox7.Items.Add(rowText)
                            ComboBox8.Items.Add(rowText)
                            ComboBox9.Items.Add(rowText)

                        End If
                    Next
                Catch ex As FileIO.MalformedLineException
                    MsgBox(StringTable.al() & ex.Message & StringTable.aM())
                End Try
            End While
        End Using
    End Sub

    ''' <summary>
    ''' Runs on Shown rather than on a button click, so the lists are filled before the user can
    ''' pick a material.
    ''' </summary>
    Private Sub OnReadMaterialClick(sender As Object, e As EventArgs) Handles Me.Shown
        READ_MATERIAL()
    End Sub

    ''' <summary>
    ''' Button1 starts the calculation, which expects READ_MATERIAL to have filled the combos
    ''' already.
    ''' </summary>
    Private Sub OnStressCalcClick(sender As Object, e As EventArgs) Handles Button1.Click
        stress_calc()

    End Sub

    Private Sub OnEmptyClick(sender As Object, e As EventArgs) Handles Button3.Click

    End Sub

    Private Sub OnComboSelectionChanged(sender As Object, e As EventArgs) Handles ComboBox8.SelectedIndexChanged, ComboBox9.SelectedIndexChanged

    End Sub
End Class
