' Collects flow meter, pipe and gas inputs on a form, converts the selected pressure, temperature
' and differential units, and passes everything to the native fmd_delta routine. The results are
' written as text into RichTextBox1. Button1 validates the inputs and converts units before
' calling CalculateFmd, which reads most other values straight from the text boxes, so the form
' controls are the state the two share. CheckBox1 chooses mode 1, driven by the 21 XI composition
' entries, or mode 2, driven by TextBox35–37, and its handler enables only the matching fields.
' Button3 and Button4 write and read one fixed 42-line layout, so their field order must stay
' identical.
Imports App.Text

Public Class Form35

    ''' <summary>
    ''' Set once in the constructor; Load and Shown compare it with ResourceText277 to decide the
    ''' title and which fields are locked.
    ''' </summary>
    Public demo_version As String

    ''' <summary>
    ''' Every argument is ByRef, so the native routine receives addresses and can write back into
    ''' the caller's variables. CalculateFmd relies on this for DENS, fmdw, fmdq and FMDREC, and in
    ''' mode 1 for MW, FMDZ and FMDK, none of which it sets before the call. The parameter order
    ''' must match the routine's exported signature exactly.
    ''' </summary>
    Public Declare Ansi Sub fmd_delta Lib "FMD_INSTR.dll" (ByRef FMDDP0 As Double, ByRef XI As Double, ByRef FMDTREF As Double, ByRef FMDAPE As Double, ByRef FMDAP As Double, ByRef FMDMU As Double, ByRef FMDLOC As Integer, ByRef FMDTYPE As Integer, ByRef FMDA As Double, ByRef FMDW As Double, ByRef FMDQ As Double, ByRef DPIPE As Double, ByRef DFMD As Double, ByRef FMDREG As Double, ByRef FMDREC As Double, ByRef MW As Double, ByRef FMDZ As Double, ByRef FMDK As Double, ByRef MODE As Integer, ByRef CCPS As Double, ByRef CCPD As Double, ByRef CCTS As Double, ByRef CCTD As Double, ByRef INF As Double, ByRef SUP As Double, ByRef DENS As Double)

    Sub New()

        ' Assigned before InitializeComponent so the value is ready when the Load and Shown
        ' handlers run.
        demo_version = StringTable.ResourceText59()
        InitializeComponent()

    End Sub


    Private Sub Form35_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The base title is set first and is replaced only when demo_version equals
        ' ResourceText277.
        Me.Text = StringTable.ResourceText276()


        If demo_version = StringTable.ResourceText277() Then
            Me.Text = StringTable.ResourceText278()
        End If

    End Sub
    ''' <summary>
    ''' Receives the differential already converted by Button1, the composition array indexed 1..21,
    ''' and the converted pressure and temperature pairs. Every other value is parsed here from the
    ''' text boxes with CDbl, which throws on text that is not a number. Returns fmdw after filling
    ''' RichTextBox1.
    ''' </summary>
    Public Function CalculateFmd(ByVal FMDDP0 As Double, ByVal section As Integer, ByVal XI() As Double, ByVal ccps As Double, ByVal ccpd As Double, ByVal ccts As Double, ByVal cctd As Double) As Double

        Dim fmdtref, fmdape, fmdap, fmdmu As Double
        ' Fixed at 1 and passed to the routine as FMDLOC.
        Dim LOC As Integer = 1
        ' Combo index 0 becomes type 1; Button1 checks that an item is selected, so this is at
        ' least 1.
        Dim FMDType As Integer = Me.ComboBox2.SelectedIndex + 1
        fmdape = CDbl(Me.TextBox3.Text)
        fmdap = CDbl(Me.TextBox4.Text)
        fmdtref = CDbl(Me.TextBox5.Text)
        fmdmu = CDbl(Me.TextBox6.Text)
        Dim fmda, fmdw, fmdq As Double
        Dim Dpipe As Double = CDbl(Me.TextBox2.Text)
        Dim Dfmd As Double = CDbl(Me.TextBox1.Text)
        Dim FMDREG As Double = CDbl(Me.TextBox7.Text)
        Dim FMDREC, MW, FMDZ, FMDK As Double
        Dim FMDMODE As Integer
        Dim INF As Double
        Dim SUP As Double = CDbl(Me.TextBox8.Text)
        INF = CDbl(Me.TextBox9.Text)
        fmda = CDbl(Me.TextBox10.Text)
        ' The native call always receives fmda as 0; a non-zero TextBox10 value is applied only
        ' after the call, in the block below.
        fmda = 0
        ' Mode 2 takes Z, K and MW from TextBox37, TextBox35 and TextBox36; in mode 1 these stay 0
        ' unless the native routine writes them.
        If Me.CheckBox1.Checked Then
            FMDMODE = 1
        Else
            FMDMODE = 2
            FMDZ = CDbl(Me.TextBox37.Text)
            FMDK = CDbl(Me.TextBox35.Text)
            MW = CDbl(Me.TextBox36.Text)
        End If
        Dim DENS As Double

        ' Only XI(1) is passed by reference, so the routine is given the address of the first
        ' composition entry; index 0 of the array is never filled.
        fmd_delta(FMDDP0, XI(1),
                        fmdtref, fmdape, fmdap, fmdmu, LOC,
                        FMDType, fmda, fmdw, fmdq,
                        Dpipe, Dfmd, FMDREG, FMDREC,
                        MW, FMDZ, FMDK, FMDMODE, ccps,
                        ccpd, ccts, cctd, INF, SUP,
                        DENS)

        ' A non-zero TextBox10 entry replaces the routine's fmdw, fmdq and FMDREC, using the DENS
        ' the routine returned. Example: fmda 2, DENS 50 and FMDDP0 2 give fmdw = 2 × √100 = 20
        ' and fmdq = 20 / 50 = 0.4.
        If CDbl(Me.TextBox10.Text) <> 0 Then
            fmda = CDbl(Me.TextBox10.Text)
            fmdw = fmda * (DENS * FMDDP0) ^ 0.5
            fmdq = fmdw / DENS
            ' Continuing the example with fmdmu 0.01 and Dpipe 100: 44.72136 × 20 / (0.01 × 100 ×
            ' 0.1264467) is about 7074. A zero viscosity or diameter gives an infinite Double
            ' rather than an exception.
            FMDREC = 44.72136 * fmdw / (fmdmu * Dpipe * 0.1264467)
        End If

        ' Example: fmdw 20 and MW 16 give 1.25 × 22.414 = 28.0175. With MW at 0, the Double
        ' division yields Infinity or NaN instead of throwing, and that value is printed.
        Dim GOR As Double = fmdw / MW * 22.414
        ' Write result
        Me.RichTextBox1.Text = StringTable.ResourceText49()
        ' Exactly one of the two mode lines is appended, since FMDMODE is only set to 1 or 2
        ' above.
        If FMDMODE = 1 Then
            Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText258() & CStr(FMDMODE) & StringTable.ResourceText259()
        End If
        If FMDMODE = 2 Then
            Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText258() & CStr(FMDMODE) & StringTable.ResourceText260()
        End If

        ' Each result line is a label, then the value in its own format string, then the shared
        ' ResourceText262 suffix; the ten lines always appear in this order.
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText261() & Format(MW, StringTable.ResourceText181()) & StringTable.ResourceText262()
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText263() & Format(fmdmu, StringTable.ResourceText264()) & StringTable.ResourceText262()
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText265() & Format(FMDZ, StringTable.ResourceText266()) & StringTable.ResourceText262()
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText267() & Format(DENS, StringTable.ResourceText266()) & StringTable.ResourceText262()
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText268() & Format(FMDK, StringTable.ResourceText266()) & StringTable.ResourceText262()
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText269() & Format(fmda, StringTable.ResourceText270()) & StringTable.ResourceText262()
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText271() & Format(FMDREC, StringTable.ResourceText272()) & StringTable.ResourceText262()
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText273() & Format(fmdq, StringTable.ResourceText270()) & StringTable.ResourceText262()
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText274() & Format(GOR, StringTable.ResourceText270()) & StringTable.ResourceText262()
        Me.RichTextBox1.Text = Me.RichTextBox1.Text & StringTable.ResourceText275() & Format(fmdw, StringTable.ResourceText270()) & StringTable.ResourceText262()

        ' Button1 discards this value; the result reaches the user through RichTextBox1.
        Return fmdw

    End Function

    ''' <summary>
    ''' Validates the inputs, converts units and runs one calculation. Each failed check shows a
    ''' message and exits before any value is parsed.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Me.ComboBox2.SelectedIndex = -1 Then

            MsgBox(StringTable.ResourceText279())
            Exit Sub
        End If

        ' The check only compares the text with ResourceText49; CDbl later still throws on text
        ' that is not a number.
        If Me.TextBox1.Text = StringTable.ResourceText49() Or Me.TextBox2.Text = StringTable.ResourceText49() Then
            MsgBox(StringTable.ResourceText280())
            Exit Sub
        End If

        ' TextBox32–34 are required in both modes; mode 2 also requires TextBox35–37, the fields
        ' CalculateFmd reads only in that mode.
        If Me.CheckBox1.Checked = True Then
            If Me.TextBox32.Text = StringTable.ResourceText49() Or Me.TextBox33.Text = StringTable.ResourceText49() Or Me.TextBox34.Text = StringTable.ResourceText49() Then
                MsgBox(StringTable.ResourceText280())
                Exit Sub
            End If
        Else
            If Me.TextBox32.Text = StringTable.ResourceText49() Or Me.TextBox33.Text = StringTable.ResourceText49() Or Me.TextBox34.Text = StringTable.ResourceText49() Then
                MsgBox(StringTable.ResourceText280())
                Exit Sub
            End If
            If Me.TextBox37.Text = StringTable.ResourceText49() Or Me.TextBox35.Text = StringTable.ResourceText49() Or Me.TextBox36.Text = StringTable.ResourceText49() Then
                MsgBox(StringTable.ResourceText280())
                Exit Sub
            End If
        End If


        Dim ccpd, cctd As Double
        ' Sized 0..21 so the entries use indices 1..21 in TextBox11–31 order; XI(0) stays 0.
        Dim XI(21) As Double

        Dim ccps As Double = CDbl(Me.TextBox33.Text)
        Dim ccts As Double = CDbl(Me.TextBox32.Text)
        XI(1) = CDbl(Me.TextBox11.Text)
        XI(2) = CDbl(Me.TextBox12.Text)
        XI(3) = CDbl(Me.TextBox13.Text)
        XI(4) = CDbl(Me.TextBox14.Text)
        XI(5) = CDbl(Me.TextBox15.Text)
        XI(6) = CDbl(Me.TextBox16.Text)
        XI(7) = CDbl(Me.TextBox17.Text)
        XI(8) = CDbl(Me.TextBox18.Text)
        XI(9) = CDbl(Me.TextBox19.Text)
        XI(10) = CDbl(Me.TextBox20.Text)
        XI(11) = CDbl(Me.TextBox21.Text)
        XI(12) = CDbl(Me.TextBox22.Text)
        XI(13) = CDbl(Me.TextBox23.Text)
        XI(14) = CDbl(Me.TextBox24.Text)
        XI(15) = CDbl(Me.TextBox25.Text)
        XI(16) = CDbl(Me.TextBox26.Text)
        XI(17) = CDbl(Me.TextBox27.Text)
        XI(18) = CDbl(Me.TextBox28.Text)
        XI(19) = CDbl(Me.TextBox29.Text)
        XI(20) = CDbl(Me.TextBox30.Text)
        XI(21) = CDbl(Me.TextBox31.Text)

        Dim total As Double = 0
        Dim faktp, factt, TPRES, faktcc, fakttemp As Double

        ' The sum is checked only in mode 1, where a total of 0 stops the run; in mode 2 the
        ' composition may be all zero.
        For i As Integer = 1 To 21

            total += XI(i)

        Next

        If Me.CheckBox1.Checked = True Then
            If (total = 0) Then
                MsgBox(StringTable.ResourceText281())
                Exit Sub
            End If
        End If

        ' Setting index 0 requires ComboBox1 to hold at least one item; otherwise WinForms throws
        ' ArgumentOutOfRangeException.
        Me.ComboBox1.SelectedIndex = 0

        ' Pressure becomes (entry × faktcc + TPRES) × faktp. If no index matches, faktp keeps its
        ' default of 0 and the pressure becomes 0.
        If Me.ComboPRUnit.SelectedIndex = 0 Then
            faktp = 1.0
        End If
        If Me.ComboPRUnit.SelectedIndex = 1 Then
            faktp = 0.001
        End If
        If Me.ComboPRUnit.SelectedIndex = 2 Then
            faktp = 0.101325
        End If
        If Me.ComboPRUnit.SelectedIndex = 3 Then
            faktp = 0.1
        End If
        TPRES = 0
        If Me.ComboPRUnit.SelectedIndex = 4 Then
            faktp = 0.1
            TPRES = 1.01325
        End If
        If Me.ComboPRUnit.SelectedIndex = 5 Then
            faktp = 0.006894757293
        End If
        ' Example for index 6: entry 100 gives (100 × 0.06894757293 + 1.01325) × 0.1 =
        ' 0.7908007293. For index 4, entry 5 gives (5 + 1.01325) × 0.1 = 0.601325.
        faktcc = 1.0
        If Me.ComboPRUnit.SelectedIndex = 6 Then
            faktcc = 0.06894757293
            TPRES = 1.01325
            faktp = 0.1
        End If
        If Me.ComboPRUnit.SelectedIndex = 7 Then
            faktp = 0.0980665
        End If
        If Me.ComboPRUnit.SelectedIndex = 8 Then
            faktcc = 0.980665
            TPRES = 1.01325
            faktp = 0.1
        End If
        '
        If Me.ComboTunit.SelectedIndex = 0 Then
            factt = 0.0
        End If
        ' Temperature becomes (entry + factt) × fakttemp. Index 1 turns 15 into 288.15, and index
        ' 2 turns 60 into 519.67 / 1.8 ≈ 288.706.
        If Me.ComboTunit.SelectedIndex = 1 Then
            factt = 273.15
        End If
        fakttemp = 1.0
        If Me.ComboTunit.SelectedIndex = 2 Then
            factt = 459.67
            fakttemp = 1 / 1.8
        End If
        '
        ccps = (ccps * faktcc + TPRES) * faktp
        ' Both formulas overwrite ccps and ccts in place, so the raw entries are no longer
        ' available after this point.
        ccts = (ccts + factt) * fakttemp

        ' Each pair's second pressure and temperature get the same converted values as the first,
        ' so the routine sees equal values for both.
        ccpd = ccps
        cctd = ccts

        Dim ddp1 As Double
        ' Each index scales TextBox34 by its own factor before the call: index 4 turns 2.5 into
        ' 250, and index 0 turns 1000 into 9.80665. Only one branch can match; with no match, no
        ' calculation runs and RichTextBox1 keeps its old text.
        If Me.ComboFLUnit.SelectedIndex = 0 Then
            ddp1 = 0.00980665 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 1 Then
            ddp1 = 98.0665 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 2 Then
            ddp1 = 0.1 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 3 Then
            ddp1 = 101.325 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 4 Then
            ddp1 = 100 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 5 Then
            ' Index 5 passes the entry unchanged.
            ddp1 = CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 6 Then
            ddp1 = 0.001 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 7 Then
            ddp1 = 6.894757293 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 8 Then
            ddp1 = 0.1333223684 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 9 Then
            ddp1 = 3.386388158 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If
        If Me.ComboFLUnit.SelectedIndex = 10 Then
            ddp1 = 0.24884 * CDbl(Me.TextBox34.Text)
            CalculateFmd(ddp1, 1, XI, ccps, ccpd, ccts, cctd)
        End If

    End Sub
    ''' <summary>
    ''' Runs before the form is first shown. AppState.delete_folders is called first, then the three
    ''' unit combos default to their first entries, so Button1's conversion branches find a match
    ''' for the defaults.
    ''' </summary>
    Private Sub Form35_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        AppState.delete_folders()
        Me.ComboPRUnit.SelectedIndex = 0
        Me.ComboFLUnit.SelectedIndex = 0
        Me.ComboTunit.SelectedIndex = 0

        ' In this case TextBox36 is fixed to 16.042 and made read-only, and CheckBox1 is forced
        ' off and disabled, so only mode 2 can be used and its MW field cannot be typed into.
        ' Unchecking raises CheckedChanged only if the box was checked.
        If demo_version = StringTable.ResourceText277() Then
            Me.TextBox36.Text = CStr(16.042)
            Me.TextBox36.ReadOnly = True
            Me.CheckBox1.Checked = False
            Me.CheckBox1.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Keeps the enabled fields in line with the mode CalculateFmd will use. Checked (mode 1)
    ''' disables TextBox35–37 and shows Label46; unchecked does the reverse.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If Me.CheckBox1.Checked = False Then
            Me.TextBox35.Enabled = True
            Me.TextBox36.Enabled = True
            Me.TextBox37.Enabled = True
            Me.Label46.Visible = False
        Else
            Me.TextBox35.Enabled = False
            Me.TextBox36.Enabled = False
            Me.TextBox37.Enabled = False
            Me.Label46.Visible = True
        End If


        ' The composition entries TextBox11–31 follow the checkbox. When they are disabled in mode
        ' 2, Button1 still parses them, so they must keep numeric text.
        If Me.CheckBox1.Checked Then
            Me.TextBox11.Enabled = True
            Me.TextBox12.Enabled = True
            Me.TextBox13.Enabled = True
            Me.TextBox14.Enabled = True
            Me.TextBox15.Enabled = True
            Me.TextBox16.Enabled = True
            Me.TextBox17.Enabled = True
            Me.TextBox18.Enabled = True
            Me.TextBox19.Enabled = True
            Me.TextBox20.Enabled = True
            Me.TextBox21.Enabled = True
            Me.TextBox22.Enabled = True
            Me.TextBox23.Enabled = True
            Me.TextBox24.Enabled = True
            Me.TextBox25.Enabled = True
            Me.TextBox26.Enabled = True
            Me.TextBox27.Enabled = True
            Me.TextBox28.Enabled = True
            Me.TextBox29.Enabled = True
            Me.TextBox30.Enabled = True
            Me.TextBox31.Enabled = True
        Else
            Me.TextBox11.Enabled = False
            Me.TextBox12.Enabled = False
            Me.TextBox13.Enabled = False
            Me.TextBox14.Enabled = False
            Me.TextBox15.Enabled = False
            Me.TextBox16.Enabled = False
            Me.TextBox17.Enabled = False
            Me.TextBox18.Enabled = False
            Me.TextBox19.Enabled = False
            Me.TextBox20.Enabled = False
            Me.TextBox21.Enabled = False
            Me.TextBox22.Enabled = False
            Me.TextBox23.Enabled = False
            Me.TextBox24.Enabled = False
            Me.TextBox25.Enabled = False
            Me.TextBox26.Enabled = False
            Me.TextBox27.Enabled = False
            Me.TextBox28.Enabled = False
            Me.TextBox29.Enabled = False
            Me.TextBox30.Enabled = False
            Me.TextBox31.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Writes the 37 text fields in order, then the four combo indices and the checkbox state, one
    ''' value per line. This is the exact order Button4 reads back.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        SaveFileDialog1.Filter = StringTable.ResourceText282()


        ' The chosen path is shown in TextBox38 before any field is written.
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim myStream As System.IO.StreamWriter
            myStream = New System.IO.StreamWriter(SaveFileDialog1.OpenFile())
            Me.TextBox38.Text = SaveFileDialog1.FileName


            If Not (myStream Is Nothing) Then


                myStream.WriteLine(Me.TextBox1.Text)
                myStream.WriteLine(Me.TextBox2.Text)
                myStream.WriteLine(Me.TextBox3.Text)
                myStream.WriteLine(Me.TextBox4.Text)
                myStream.WriteLine(Me.TextBox5.Text)
                myStream.WriteLine(Me.TextBox6.Text)
                myStream.WriteLine(Me.TextBox7.Text)
                myStream.WriteLine(Me.TextBox8.Text)
                myStream.WriteLine(Me.TextBox9.Text)
                myStream.WriteLine(Me.TextBox10.Text)

                myStream.WriteLine(Me.TextBox11.Text)
                myStream.WriteLine(Me.TextBox12.Text)
                myStream.WriteLine(Me.TextBox13.Text)
                myStream.WriteLine(Me.TextBox14.Text)
                myStream.WriteLine(Me.TextBox15.Text)
                myStream.WriteLine(Me.TextBox16.Text)
                myStream.WriteLine(Me.TextBox17.Text)
                myStream.WriteLine(Me.TextBox18.Text)
                myStream.WriteLine(Me.TextBox19.Text)
                myStream.WriteLine(Me.TextBox20.Text)
                myStream.WriteLine(Me.TextBox21.Text)
                myStream.WriteLine(Me.TextBox22.Text)
                myStream.WriteLine(Me.TextBox23.Text)
                myStream.WriteLine(Me.TextBox24.Text)
                myStream.WriteLine(Me.TextBox25.Text)
                myStream.WriteLine(Me.TextBox26.Text)
                myStream.WriteLine(Me.TextBox27.Text)
                myStream.WriteLine(Me.TextBox28.Text)
                myStream.WriteLine(Me.TextBox29.Text)
                myStream.WriteLine(Me.TextBox30.Text)
                myStream.WriteLine(Me.TextBox31.Text)

                myStream.WriteLine(Me.TextBox32.Text)
                myStream.WriteLine(Me.TextBox33.Text)
                myStream.WriteLine(Me.TextBox34.Text)
                myStream.WriteLine(Me.TextBox35.Text)
                myStream.WriteLine(Me.TextBox36.Text)
                myStream.WriteLine(Me.TextBox37.Text)

                myStream.WriteLine(Me.ComboBox2.SelectedIndex)
                myStream.WriteLine(Me.ComboPRUnit.SelectedIndex)
                myStream.WriteLine(Me.ComboTunit.SelectedIndex)
                myStream.WriteLine(Me.ComboFLUnit.SelectedIndex)

                ' A Boolean is written as its text form, which CBool in Button4 turns back into
                ' the same value.
                myStream.WriteLine(Me.CheckBox1.Checked)

                myStream.Close()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the same 42-line layout. Lines are assigned by position, so a file with fields in
    ''' another order puts values in the wrong boxes.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OpenFileDialog1.Filter = StringTable.ResourceText282()
        OpenFileDialog1.FileName = StringTable.ResourceText49()
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Me.TextBox38.Text = OpenFileDialog1.FileName
            Dim sr As New System.IO.StreamReader(OpenFileDialog1.FileName)
            ' The Finally closes the reader even when a CInt or CBool conversion throws; the
            ' exception still reaches the caller.
            Try
            If Not (sr Is Nothing) Then
                Me.TextBox1.Text = sr.ReadLine()
                Me.TextBox2.Text = sr.ReadLine()
                Me.TextBox3.Text = sr.ReadLine()
                Me.TextBox4.Text = sr.ReadLine()
                Me.TextBox5.Text = sr.ReadLine()
                Me.TextBox6.Text = sr.ReadLine()
                Me.TextBox7.Text = sr.ReadLine()
                Me.TextBox8.Text = sr.ReadLine()
                Me.TextBox9.Text = sr.ReadLine()
                Me.TextBox10.Text = sr.ReadLine()

                Me.TextBox11.Text = sr.ReadLine()
                Me.TextBox12.Text = sr.ReadLine()
                Me.TextBox13.Text = sr.ReadLine()
                Me.TextBox14.Text = sr.ReadLine()
                Me.TextBox15.Text = sr.ReadLine()
                Me.TextBox16.Text = sr.ReadLine()
                Me.TextBox17.Text = sr.ReadLine()
                Me.TextBox18.Text = sr.ReadLine()
                Me.TextBox19.Text = sr.ReadLine()
                Me.TextBox20.Text = sr.ReadLine()
                Me.TextBox21.Text = sr.ReadLine()
                Me.TextBox22.Text = sr.ReadLine()
                Me.TextBox23.Text = sr.ReadLine()
                Me.TextBox24.Text = sr.ReadLine()
                Me.TextBox25.Text = sr.ReadLine()
                Me.TextBox26.Text = sr.ReadLine()
                Me.TextBox27.Text = sr.ReadLine()
                Me.TextBox28.Text = sr.ReadLine()
                Me.TextBox29.Text = sr.ReadLine()
                Me.TextBox30.Text = sr.ReadLine()
                Me.TextBox31.Text = sr.ReadLine()

                Me.TextBox32.Text = sr.ReadLine()
                Me.TextBox33.Text = sr.ReadLine()
                Me.TextBox34.Text = sr.ReadLine()
                Me.TextBox35.Text = sr.ReadLine()
                Me.TextBox36.Text = sr.ReadLine()
                Me.TextBox37.Text = sr.ReadLine()

                ' Assigning SelectedIndex throws if the stored index is outside the combo's item
                ' range.
                Me.ComboBox2.SelectedIndex = CInt(sr.ReadLine())
                Me.ComboPRUnit.SelectedIndex = CInt(sr.ReadLine())
                Me.ComboTunit.SelectedIndex = CInt(sr.ReadLine())
                Me.ComboFLUnit.SelectedIndex = CInt(sr.ReadLine())
                ' Setting Checked raises CheckedChanged when the value differs from the current
                ' state, which updates field enablement to match the loaded mode.
                Me.CheckBox1.Checked = CBool(sr.ReadLine())
            End If
            Finally
                sr.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Closes the form without saving; inputs are kept only if written out through Button3.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
