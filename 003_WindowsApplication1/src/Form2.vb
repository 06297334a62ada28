''' <summary>
''' Runs a batch calculation over a nine-column grid: each row's inputs go into HelpForm's text
''' boxes, HelpForm.calc is called, and the results in its text boxes are copied back into the row.
''' ComboBox1 and ComboBox2 together choose one of four modes, and each mode fixes five input
''' columns. Coloumn paints those headers light blue, ValidateGV checks them and CALCgv fills the
''' other columns. Button1 drives the row loop, Button2 loads tab-separated rows from a file and
''' keeps a non-numeric line as the header, and Button3 writes the grid back to that same path with
''' the header first. RecentUpdate holds back recolouring until Form2_Load has built the columns.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Stays 0 while Form2_Load sets the combo boxes, whose SelectedIndexChanged handlers would
    ''' otherwise run Coloumn and index Columns(0) to Columns(8) before those columns exist.
    ''' </summary>
    Dim RecentUpdate As Integer = 0 'Initializing the variable for column new names recognition
    ''' <summary>
    ''' Holds nine copies of the GetString30 value until Button2 reads a row whose first field is
    ''' not numeric; Button3 writes whatever it holds as the first line of the saved file.
    ''' </summary>
    Dim columnarray() As String = {Localization.StringTable.GetString30(), Localization.StringTable.GetString30(), Localization.StringTable.GetString30(), Localization.StringTable.GetString30(), Localization.StringTable.GetString30(), Localization.StringTable.GetString30(), Localization.StringTable.GetString30(), Localization.StringTable.GetString30(), Localization.StringTable.GetString30()} 'Same for unit recognition
    Sub New()
        InitializeComponent()
    End Sub
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 0 'Setting combo boxes to default choice
        ComboBox2.SelectedIndex = 0
        ' Column indexes 0 to 8 are fixed from here on: CALCgv, ValidateGV and Coloumn all address
        ' cells and headers by these positions, not by name.
        DataGridView1.ColumnCount = 9 - 1 + 1 'Loading the grid with the necessary number of columns
        DataGridView1.Columns(0).Name = "Pressure (Bar)"
        DataGridView1.Columns(1).Name = "Temperature (°C)"
        DataGridView1.Columns(2).Name = "Density (Kg/m³)"
        DataGridView1.Columns(3).Name = "Unsual Pressure Unit"
        DataGridView1.Columns(4).Name = "Unsual Temperature Unit"
        DataGridView1.Columns(5).Name = "Molecular Mass (g/mol)"
        DataGridView1.Columns(6).Name = "Liquid mol frac"
        DataGridView1.Columns(7).Name = "Flow Speed (m/s)"
        DataGridView1.Columns(8).Name = "Supercritical mol frac"
        RecentUpdate = 1 'Turning reading out of combobox codes
        ' WinForms ignores a header cell's Style.BackColor while visual styles are on, so this is
        ' needed for the colours set in Coloumn to show.
        DataGridView1.EnableHeadersVisualStyles = False

        Coloumn() 'Applying right collumn colors
    End Sub
    ''' <summary>
    ''' Handles grid row I; valid is set to 1 and becomes 0 only when ValidateGV rejects the grid.
    ''' ComboBox2 picks the speed side: at 0, column 7 is input and column 6 = column 7 /
    ''' HelpForm.TextBox2; at 1, column 6 is input and column 7 = column 6 * TextBox2. ComboBox1
    ''' picks the other side: at 0, column 5 goes to TextBox49 and column 8 comes back from
    ''' TextBox52; at 1, column 8 goes to TextBox48 and column 5 comes back from TextBox51. The four
    ''' pairs map to validation modes 2, 1, 4 and 3.
    ''' </summary>
    Sub CALCgv(ByRef I As Integer, ByRef valid As Integer)
        Dim ValidationCheck As Integer
        valid = 1
        If ComboBox2.SelectedIndex = 0 Then
            If ComboBox1.SelectedIndex = 0 Then 'Pressure out or temp out by density pressure in
                ValidationCheck = 2
                ' ValidateGV scans every filled row, not only row I, so one missing input anywhere
                ' stops the calculation for every row.
                If ValidateGV(ValidationCheck) = 0 Then
                    valid = 0
                    Exit Sub
                End If
                ' A row whose first cell holds the GetString30 value is left untouched, while its
                ' neighbours are still calculated.
                If DataGridView1.Rows(I).Cells(0).Value <> Localization.StringTable.GetString30() Then
                    HelpForm.TextBox5.Text = CDbl(DataGridView1.Rows(I).Cells(0).Value)
                    HelpForm.TextBox6.Text = CDbl(DataGridView1.Rows(I).Cells(1).Value)
                    HelpForm.TextBox3.Text = CDbl(DataGridView1.Rows(I).Cells(2).Value)
                    HelpForm.TextBox49.Text = CDbl(DataGridView1.Rows(I).Cells(5).Value)
                    HelpForm.TextBox7.Text = CDbl(DataGridView1.Rows(I).Cells(7).Value)
                    HelpForm.calc()

                    DataGridView1.Rows(I).Cells(3).Value = CDbl(HelpForm.TextBox1.Text)
                    DataGridView1.Rows(I).Cells(4).Value = CDbl(HelpForm.TextBox4.Text)
                    DataGridView1.Rows(I).Cells(8).Value = CDbl(HelpForm.TextBox52.Text)
                    ' Worked example: speed 2.0 in column 7 with TextBox2 reading 4 after calc
                    ' gives 2.0 / 4 = 0.5 in column 6.
                    DataGridView1.Rows(I).Cells(6).Value = CDbl(DataGridView1.Rows(I).Cells(7).Value) / CDbl(HelpForm.TextBox2.Text)
                End If
            End If
            If ComboBox1.SelectedIndex = 1 Then 'Same for density calculation
                ValidationCheck = 1
                ' Mode 1 requires columns 0, 1, 2, 7 and 8, matching the headers Coloumn colours
                ' for this pair.
                If ValidateGV(ValidationCheck) = 0 Then
                    valid = 0
                    Exit Sub
                End If
                If DataGridView1.Rows(I).Cells(0).Value <> Localization.StringTable.GetString30() Then
                    HelpForm.TextBox5.Text = CDbl(DataGridView1.Rows(I).Cells(0).Value)
                    HelpForm.TextBox6.Text = CDbl(DataGridView1.Rows(I).Cells(1).Value)
                    HelpForm.TextBox3.Text = CDbl(DataGridView1.Rows(I).Cells(2).Value)
                    ' Column 8 is the input here, through TextBox48, and column 5 becomes an
                    ' output through TextBox51, the reverse of the branch above.
                    HelpForm.TextBox48.Text = CDbl(DataGridView1.Rows(I).Cells(8).Value)
                    HelpForm.TextBox7.Text = CDbl(DataGridView1.Rows(I).Cells(7).Value)
                    HelpForm.calc()

                    DataGridView1.Rows(I).Cells(3).Value = CDbl(HelpForm.TextBox1.Text)
                    DataGridView1.Rows(I).Cells(4).Value = CDbl(HelpForm.TextBox4.Text)
                    DataGridView1.Rows(I).Cells(5).Value = CDbl(HelpForm.TextBox51.Text)
                    DataGridView1.Rows(I).Cells(6).Value = CDbl(DataGridView1.Rows(I).Cells(7).Value) / CDbl(HelpForm.TextBox2.Text)
                End If
            End If
        End If
        If ComboBox2.SelectedIndex = 1 Then
            If ComboBox1.SelectedIndex = 0 Then 'Pressure out or temp out by density pressure in
                ValidationCheck = 4
                ' Mode 4 requires columns 0, 1, 2, 5 and 6; column 7 is not needed because it is
                ' derived below.
                If ValidateGV(ValidationCheck) = 0 Then
                    valid = 0
                    Exit Sub
                End If
                If DataGridView1.Rows(I).Cells(0).Value <> Localization.StringTable.GetString30() Then
                    HelpForm.TextBox5.Text = CDbl(DataGridView1.Rows(I).Cells(0).Value)
                    HelpForm.TextBox6.Text = CDbl(DataGridView1.Rows(I).Cells(1).Value)
                    HelpForm.TextBox3.Text = CDbl(DataGridView1.Rows(I).Cells(2).Value)
                    HelpForm.TextBox49.Text = CDbl(DataGridView1.Rows(I).Cells(5).Value)
                    ' TextBox7 is not filled before calc in this mode, so calc sees whatever
                    ' TextBox7 held from an earlier row or run.
                    HelpForm.calc()

                    DataGridView1.Rows(I).Cells(3).Value = CDbl(HelpForm.TextBox1.Text)
                    DataGridView1.Rows(I).Cells(4).Value = CDbl(HelpForm.TextBox4.Text)
                    DataGridView1.Rows(I).Cells(8).Value = CDbl(HelpForm.TextBox52.Text)

                    ' Worked example: 0.5 in column 6 with TextBox2 reading 4 gives 0.5 * 4 = 2.0
                    ' in column 7.
                    DataGridView1.Rows(I).Cells(7).Value = CDbl(DataGridView1.Rows(I).Cells(6).Value) * CDbl(HelpForm.TextBox2.Text)
                    ' Pushes the derived speed into HelpForm only after calc, which leaves
                    ' HelpForm showing the same speed as the grid.
                    HelpForm.TextBox7.Text = CDbl(DataGridView1.Rows(I).Cells(7).Value)
                End If
            End If
            If ComboBox1.SelectedIndex = 1 Then 'Same for density calculation
                ValidationCheck = 3
                ' Mode 3 requires columns 0, 1, 2, 6 and 8, with both column 5 and column 7
                ' produced as outputs.
                If ValidateGV(ValidationCheck) = 0 Then
                    valid = 0
                    Exit Sub
                End If
                If DataGridView1.Rows(I).Cells(0).Value <> Localization.StringTable.GetString30() Then
                    HelpForm.TextBox5.Text = CDbl(DataGridView1.Rows(I).Cells(0).Value)
                    HelpForm.TextBox6.Text = CDbl(DataGridView1.Rows(I).Cells(1).Value)
                    HelpForm.TextBox3.Text = CDbl(DataGridView1.Rows(I).Cells(2).Value)
                    HelpForm.TextBox48.Text = CDbl(DataGridView1.Rows(I).Cells(8).Value)
                    HelpForm.calc()

                    DataGridView1.Rows(I).Cells(3).Value = CDbl(HelpForm.TextBox1.Text)
                    DataGridView1.Rows(I).Cells(4).Value = CDbl(HelpForm.TextBox4.Text)
                    DataGridView1.Rows(I).Cells(5).Value = CDbl(HelpForm.TextBox51.Text)
                    DataGridView1.Rows(I).Cells(7).Value = CDbl(DataGridView1.Rows(I).Cells(6).Value) * CDbl(HelpForm.TextBox2.Text)
                    HelpForm.TextBox7.Text = CDbl(DataGridView1.Rows(I).Cells(7).Value)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Walks every grid row, the last one included, and stops at the first failed validation with a
    ''' message. Rows already processed keep their new values.
    ''' </summary>
    Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ValidationFailureP As Integer
        For COUNTTER_In_For_GV = 0 To DataGridView1.RowCount - 1 Step +1
            CALCgv(COUNTTER_In_For_GV, ValidationFailureP)
            ' CALCgv runs twice for each row, and only the flag left by the second run decides
            ' whether the loop stops.
            CALCgv(COUNTTER_In_For_GV, ValidationFailureP)
            If ValidationFailureP = 0 Then
                MsgBox(Localization.StringTable.GetString290())
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns 1 unless a required cell in any checked row equals the GetString30 value, in which
    ''' case the result is 0. The loop does not stop early, so once 0 is set it stays 0.
    ''' </summary>
    Function ValidateGV(ByRef mode As Integer) As Integer
        Dim VALIDATION_WARNING As Integer = 1
        ' The upper bound RowCount - 2 leaves out the last grid row. With a single row the loop
        ' never runs and the result is 1, and the same holds for any mode outside 1 to 4.
        For ROW_COUNTTER_VALIDATE = 0 To DataGridView1.RowCount - 2 Step +1
            If mode = 1 Then
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(0).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(1).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(2).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(7).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(8).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
            End If
            If mode = 2 Then
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(0).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(1).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(2).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(5).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(7).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
            End If
            If mode = 3 Then
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(0).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(1).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(2).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(6).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(8).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
            End If
            If mode = 4 Then
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(0).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(1).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(2).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(5).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
                If CStr(DataGridView1.Rows(ROW_COUNTTER_VALIDATE).Cells(6).Value) = Localization.StringTable.GetString30() Then VALIDATION_WARNING = 0
            End If
        Next
        Return VALIDATION_WARNING
    End Function
    ''' <summary>
    ''' Keeps HelpForm's radio selection in step with ComboBox1, so the choice is already made when
    ''' CALCgv later calls HelpForm.calc.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex = 0 Then
            HelpForm.RadioButton1.Checked = True
        End If
        If ComboBox1.SelectedIndex = 1 Then
            HelpForm.RadioButton7.Checked = True
        End If
        If RecentUpdate = 1 Then Coloumn() 'New font colors for fill in
    End Sub
    ''' <summary>
    ''' First resets every header to light gray, so that headers coloured for the previous mode do
    ''' not stay blue. It then marks in light blue the five input columns of the current
    ''' ComboBox1/ComboBox2 pair, the same columns ValidateGV demands.
    ''' </summary>
    Private Sub Coloumn()
        For i = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).HeaderCell.Style.BackColor = Color.LightGray
        Next
        If ComboBox1.SelectedIndex = 0 And ComboBox2.SelectedIndex = 0 Then
            DataGridView1.Columns(0).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(1).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(2).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(5).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(7).HeaderCell.Style.BackColor = Color.LightBlue
        End If
        If ComboBox1.SelectedIndex = 1 And ComboBox2.SelectedIndex = 0 Then
            DataGridView1.Columns(0).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(1).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(2).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(8).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(7).HeaderCell.Style.BackColor = Color.LightBlue
        End If
        If ComboBox1.SelectedIndex = 0 And ComboBox2.SelectedIndex = 1 Then
            DataGridView1.Columns(0).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(1).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(2).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(5).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(6).HeaderCell.Style.BackColor = Color.LightBlue
        End If
        If ComboBox1.SelectedIndex = 1 And ComboBox2.SelectedIndex = 1 Then
            DataGridView1.Columns(0).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(1).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(2).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(8).HeaderCell.Style.BackColor = Color.LightBlue
            DataGridView1.Columns(6).HeaderCell.Style.BackColor = Color.LightBlue
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim fileDialog As New OpenFileDialog
        Dim PathFile As String
        ' If the dialog is cancelled, PathFile is never assigned by this branch.
        If fileDialog.ShowDialog = DialogResult.OK Then '---FOR OPENING FILES---

            PathFile = fileDialog.FileName 'Tests if a file was selected and takes the path
        End If
        If PathFile <> Localization.StringTable.GetString30() Then 'Catches false input
            Dim objReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(PathFile)
            ' TextBox1 keeps the path of the loaded file, and Button3 later writes back to that
            ' same path.
            TextBox1.Text = PathFile 'Puts path in file

            ' Fields are split on tabs only, so each line of the file becomes one array of cell
            ' strings.
            objReader.Delimiters = New String() {ControlChars.Tab}
            'Every newline is a new entrance in the array/grid
            While Not objReader.EndOfData 'Loops through file
                Dim currentRow As String()

                currentRow = objReader.ReadFields() 'Reads line and puts it in array

                'Makes the grid
                If DataGridView1.Columns.Count = 0 Then 'Makes sure file is reading
                    ' Columns are created only when the grid has none, one per field of the row
                    ' just read, named "Column 1", "Column 2" and so on.
                    If currentRow.Count > 0 Then

                        Dim iv As Integer
                        For iv = 0 To currentRow.Count - 1 Step +1 'Creates horizontal length

                            DataGridView1.Columns.Add("Column " & (iv + 1), "Column " & (iv + 1))

                        Next
                    End If
                End If

                ' Rows.Add returns the index of the new row, which is kept so the row can be
                ' inspected and, if it holds headers, removed again.
                Dim addedRow As Integer = DataGridView1.Rows.Add(currentRow)  'Makes vertical length

                ' This is checked after every added row, not only the first. Whenever the added row
                ' starts with a non-numeric value, that row is taken as the header line and kept for
                ' saving.
                If IsNumeric(DataGridView1.Rows(addedRow).Cells(0).Value) = False Then  'If column head names exist they are
                    columnarray = currentRow                                            'temporarily stored
                    DataGridView1.Rows.RemoveAt(addedRow)                               'And removed from the grid
                End If

            End While
            ' Closing the parser releases the file, which Button3 needs before it can open the
            ' same path for writing.
            objReader.Close()
        End If
    End Sub

    ''' <summary>
    ''' Only recolours the headers; unlike ComboBox1, this choice is not passed on to HelpForm.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If RecentUpdate = 1 Then Coloumn() 'Turning column header fill colors
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim headers As String() = (From column As DataGridViewColumn In DataGridView1.Columns Select column.HeaderText).ToArray()
        ' This query is deferred, so cell values are read during the write loop below. Each
        ' non-new row becomes a string array in which empty cells are written as the GetString30
        ' value.
        Dim rows = From dgrow As DataGridViewRow In DataGridView1.Rows Where Not dgrow.IsNewRow Select Array.ConvertAll(dgrow.Cells.Cast(Of DataGridViewCell)().ToArray, Function(cell) If(cell.Value IsNot Nothing, cell.Value.ToString(), Localization.StringTable.GetString30()))
        ' Without a loaded path there is nowhere to write, so nothing happens.
        If String.IsNullOrEmpty(TextBox1.Text) Then Exit Sub
        Using sw As New System.IO.StreamWriter(TextBox1.Text) 'Looping through the lines to write the file. Uses tabs and newlines
            ' The header line comes from columnarray, not from the grid's column headers. If no
            ' header row was read from the file, it is the nine GetString30 values joined by tabs.
            sw.WriteLine(String.Join(ControlChars.Tab, columnarray))
            For Each row As String() In rows
                ' Worked example: a row with cells 5, 20 and an empty third cell is written as
                ' "5", a tab, "20", a tab, and then the GetString30 value.
                sw.WriteLine(String.Join(ControlChars.Tab, row))
            Next
        End Using
    End Sub
End Class
