' Fills this form's read-outs from rows of the grid DataGridView19 on form E, with the time unit,
' start date and selections also taken from E. Each loop pass overwrites the same text boxes, so
' when it ends the boxes show the last row processed. The number in the scan column is read as
' seconds: it is rescaled to the chosen unit and added to the start date.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Web.Mail
Imports System.Data.Common
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting

Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Mime.MediaTypeNames

Namespace CaldeZo
Partial Public Class Form33
    Inherits System.Windows.Forms.Form

    Public Sub plot_scanonly(Optional lastscan As Integer = 0)

        Me.Text = AppText.UiStrings.TitlePrefix & CInt(TXTCYCLE.Text) & AppText.UiStrings.TitleSeparator & CStr(Analysis.MyServices.Forms.E.DataGridView2.Item(1, 0).Value)
        ' Only a single row means no data row, since the loop never reaches the final row.
        If Analysis.MyServices.Forms.E.DataGridView19.Rows.Count() = 1 Then Exit Sub

        LBLTOTALSHOTS.Visible = False

        ' By default every row from index 0 up to the second-to-last is processed.
        Dim i As Integer = Analysis.MyServices.Forms.E.DataGridView19.Rows.Count - 2

        ' The argument's value only acts as a flag; any nonzero value narrows the range to the
        ' final N_PS rows before the last. For example, 12 rows and N_PS 4 give j from 7 to 10.
        If lastscan <> 0 Then
            lastscan = Analysis.MyServices.Forms.E.DataGridView19.Rows.Count - Drag_Drop.N_PS - 1
            i = lastscan + (Drag_Drop.N_PS - 1)
        End If

        For j As Integer = lastscan To i

            Me.TXTSCAN.Text = Analysis.MyServices.Forms.E.DataGridView19.Item(1, j).Value

            TXTDATE.Text = Analysis.MyServices.Forms.E.statusTextBox.Text

            Dim sscale As String = AppText.UiStrings.BlankText
            Dim iscale As Integer

            ' iscale is the number of seconds in the chosen unit. For example, 7200 seconds shown
            ' in hours (index 2) is 7200 / 3600 = 2.
            If Analysis.MyServices.Forms.E.TimeUnitCombo.SelectedIndex = 0 Then iscale = 1 : sscale = AppText.UiStrings.SecondsLabel
            If Analysis.MyServices.Forms.E.TimeUnitCombo.SelectedIndex = 1 Then iscale = 60 : sscale = AppText.UiStrings.MinutesLabel
            If Analysis.MyServices.Forms.E.TimeUnitCombo.SelectedIndex = 2 Then iscale = 60 * 60 : sscale = AppText.UiStrings.HoursLabel
            If Analysis.MyServices.Forms.E.TimeUnitCombo.SelectedIndex = 3 Then iscale = 60 * 60 * 24 : sscale = AppText.UiStrings.DaysLabel

            TXTTIME.Text = Format(CDbl(Me.TXTSCAN.Text) / iscale, AppText.UiStrings.DecimalFormat)
            TXTWITHLETTER.Text = sscale

            ' An empty status box skips the timestamp. Otherwise it must match DateFormat exactly,
            ' and the scan seconds are added to it.
            If TXTDATE.Text <> AppText.UiStrings.BlankText Then
                Dim date1 As DateTime = DateTime.ParseExact(TXTDATE.Text, AppText.UiStrings.DateFormat, System.Globalization.CultureInfo.InvariantCulture)
                Dim scanSpan As TimeSpan = TimeSpan.FromSeconds(CDbl(Me.TXTSCAN.Text))
                TXTCOMMENT.Text = date1.AddSeconds(scanSpan.TotalSeconds)
            End If

            TXTGLYCOL.Text = Analysis.MyServices.Forms.E.DataGridView19.Item(22, j).Value
            TXTGLYCOL.ForeColor = Color.Blue

            TXTCYCLENO.Text = TXTCYCLE.Text
            ' Columns 7 and 2 to 6 each take their own display format. CDbl needs every one of
            ' these cells to hold a number.
            TXTLEVELEN.Text = Format(CDbl(Analysis.MyServices.Forms.E.DataGridView19.Item(7, j).Value), AppText.UiStrings.LevelFormat)
            TXTTEMPEN.Text = Format(CDbl(Analysis.MyServices.Forms.E.DataGridView19.Item(2, j).Value), AppText.UiStrings.TemperatureFormat)
            TXTPH1.Text = Format(CDbl(Analysis.MyServices.Forms.E.DataGridView19.Item(3, j).Value), AppText.UiStrings.DecimalFormat)
            TXTTEM2.Text = Format(CDbl(Analysis.MyServices.Forms.E.DataGridView19.Item(4, j).Value), AppText.UiStrings.TemperatureFormat)
            TXTTEM1.Text = Format(CDbl(Analysis.MyServices.Forms.E.DataGridView19.Item(5, j).Value), AppText.UiStrings.DecimalFormat)
            TXTSENSOUT.Text = Format(CDbl(Analysis.MyServices.Forms.E.DataGridView19.Item(6, j).Value), AppText.UiStrings.SensorFormat)

            TXTSHIFT.Text = Analysis.MyServices.Forms.E.nc.SelectedItem.ToString
            TXTCULTYPE.Text = Analysis.MyServices.Forms.E.nb.SelectedItem.ToString

            ' The inoculation shift and type repeat the same nc and nb selections shown just
            ' above.
            TXTINOCSHIFT.Text = Analysis.MyServices.Forms.E.nc.SelectedItem.ToString
            TXTINOCTYPE.Text = Analysis.MyServices.Forms.E.nb.SelectedItem.ToString
            TXTINOCMED.Text = Analysis.MyServices.Forms.E.na.SelectedItem.ToString

        Next

    End Sub

End Class
End Namespace
