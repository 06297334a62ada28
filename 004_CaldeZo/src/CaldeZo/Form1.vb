' Prints chart reports and routes menu, checkbox and theme events on the main form to the analysis
' routines. Each of the three print handlers saves Chart1 as a PNG, passes the bitmap through the
' clipboard, and draws it under a header block of captions and text-box values. The two multi-page
' handlers draw at most two charts per page. Between charts they advance ComboBox30's selection,
' and the first handler also moves ComboBox3 on to its next item, so printing changes which
' selection the form shows. The theme handlers set SettingsForm's theme combo box to match the
' menu item's check state before redrawing or applying the theme. The processing handlers run a
' fixed chain of save, acquire, check and draw calls for one scheme node. RunAllSchemeNodes
' repeats that chain for every node and then reselects the node that was current when it started.
Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one page of two charts per call, picking up at whatever index ComboBox30 holds. While
    ''' the page is drawn, the form is set to a fixed 1090 by 810 size, and the saved size is put
    ''' back when the second chart is done. Across calls the pages cover ComboBox30 indices 0–1, 2–3
    ''' and so on up to 10–11 for each ComboBox3 item in turn. Printing ends on the page that starts
    ''' at index 10 of ComboBox3's last item.
    ''' </summary>
    Private Sub PrintChartPages(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim savedWidth As Integer = Me.Width
        Dim savedHeight As Integer = Me.Height
        Me.Width = 1090
        Me.Height = 810
        Dim pageIndex As Integer

        Dim chartCount As Integer
        Dim caption As String
        Dim firstChartLine1 As String = AppText.UiStrings.BlankText()
        Dim secondChartLine1 As String = AppText.UiStrings.BlankText()
        Dim firstChartLine2 As String = AppText.UiStrings.BlankText()
        Dim secondChartLine2 As String = AppText.UiStrings.BlankText()
        chartCount = 0

        ' Ask for another page by default. The checks below clear it only when ComboBox3 is on its
        ' last item, so the earlier items keep printing.
        e.HasMorePages = True
        ' Example: ComboBox3 is on its last item and ComboBox30 is at 10. This page prints charts
        ' 10 and 11 and is marked as the final page. `And` is not short-circuited, so both
        ' comparisons are always evaluated.
        If ComboBox3.SelectedIndex = ComboBox3.Items.Count - 1 And ComboBox30.SelectedIndex = 10 Then
            e.HasMorePages = False
        End If
        ' Starting at 12 on the last ComboBox3 item leaves nothing to draw, so the page is given
        ' up before any drawing and before the form size is restored.
        If ComboBox3.SelectedIndex = ComboBox3.Items.Count - 1 And ComboBox30.SelectedIndex = 12 Then
            e.HasMorePages = False
            Exit Sub
        End If
        ' Index 12 means the previous page used up this ComboBox3 item. Move on to the next item
        ' and start its charts again from index 0.
        If ComboBox30.SelectedIndex = 12 Then
            ComboBox3.SelectedIndex = ComboBox3.SelectedIndex + 1
            ComboBox30.SelectedIndex = 0
        End If
        ' The range 0 to 12 is only an upper bound. The chartCount = 2 exit below ends the loop on
        ' its second pass, so each page holds at most two charts.
        For pageIndex = 0 To 12
            chartCount += 1
            Dim chartImage As Bitmap
            Dim imageStream As New System.IO.MemoryStream()
            ' The chart is captured before ComboBox30 is advanced below, so each image shows the
            ' selection that was current when its pass began.
            Chart1.SaveImage(imageStream, System.Drawing.Imaging.ImageFormat.Png)
            ' The bitmap is put on the clipboard and read back as a Bitmap with automatic
            ' conversion. When the read-back gives Nothing, the bitmap decoded from the PNG stream
            ' is drawn instead.
            Clipboard.SetDataObject(New Bitmap(imageStream))
            Dim dataObject As IDataObject = Clipboard.GetDataObject()
            chartImage = dataObject.GetData(AppText.UiStrings.BitmapFormatName(), True)
            ' Mono's clipboard keeps no images: the chart's own bitmap is drawn then.
            If chartImage Is Nothing Then chartImage = New Bitmap(imageStream)


            ' Only the first chart of a page draws the page header. The header holds the report
            ' title, the chart title from ComboBox3, a line from DataGridView2's first row (column
            ' 1, then column 0), two footer lines near y 1050–1065, and a three-row block of
            ' label, colon, value and unit at x offsets 570, 610, 630 and 680.
            If chartCount = 1 Then
                caption = AppText.UiStrings.ReportTitle()
                Dim format As New StringFormat(StringFormatFlags.LineLimit)
                format.LineAlignment = StringAlignment.Near
                format.Trimming = StringTrimming.EllipsisCharacter
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 10, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left - 40, 40)
                caption = AppText.UiStrings.ChartTitlePrefix() & ComboBox3.Text & AppText.UiStrings.TitleSuffix()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 11, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left - 40 + 290, 77)
                caption = AppText.UiStrings.HeaderPrefix() & DataGridView2.Item(1, 0).Value & AppText.UiStrings.HeaderSeparator() & DataGridView2.Item(0, 0).Value & AppText.UiStrings.TitleSuffix()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 7, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 25)
                caption = AppText.UiStrings.FooterNote()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 1065)
                caption = AppText.UiStrings.FooterPrefix() & ComboBox38.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 1050)

                caption = AppText.UiStrings.ProjectInfoPrefix() & TextBox73.Text & AppText.UiStrings.ProjectInfoSeparator() & TextBox69.Text & AppText.UiStrings.ProjectInfoSeparator() & TextBox70.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 80)
                caption = AppText.UiStrings.StatusLabel1()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 50)
                caption = AppText.UiStrings.StatusLabel2()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 65)
                caption = AppText.UiStrings.StatusLabel3()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 80)
                caption = AppText.UiStrings.StatusColon()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 40, 50)
                caption = AppText.UiStrings.StatusColon()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 40, 65)
                caption = AppText.UiStrings.StatusColon()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 40, 80)
                caption = TextBox66.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 60, 50)
                caption = TextBox64.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 60, 65)
                caption = TextBox62.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 60, 80)
                caption = AppText.UiStrings.StatusUnit1()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 110, 50)
                caption = AppText.UiStrings.StatusUnit2()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 110, 65)
                caption = AppText.UiStrings.StatusUnit3()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 110, 80)
                ' The note lines are built here, but they are drawn only after the chart image, so
                ' they sit on top of the chart's right-hand side.
                firstChartLine1 = AppText.UiStrings.ChartNotePrefix() & TextBox77.Text
                firstChartLine2 = AppText.UiStrings.ChartNote2Prefix() & TextBox75.Text
            End If
            If chartCount = 2 Then
                secondChartLine1 = AppText.UiStrings.ChartNotePrefix() & TextBox77.Text
                secondChartLine2 = AppText.UiStrings.ChartNote2Prefix() & TextBox75.Text
            End If

            ' Advance the selection now so the next pass, or the next page, continues from the
            ' following index.
            ComboBox30.SelectedIndex = ComboBox30.SelectedIndex + 1
            ' The vertical scale also applies to the y position. Chart 1 at y 115 lands at about
            ' 101, and chart 2 at 115 + 540 = 655 lands at about 576, so both charts fit in the
            ' page height.
            e.Graphics.ScaleTransform(1, 0.88)
            e.Graphics.DrawImage(chartImage, e.MarginBounds.Left - 40, 115 + (chartCount - 1) * 540)

            ' Undo the 0.88 scale so the note text and any later drawing use unscaled coordinates
            ' again.
            e.Graphics.ScaleTransform(1, 1 / 0.88)

            chartImage.Dispose()
            If chartCount = 1 Then
                ' The first chart's notes go at y 114 and 124, which sits inside the top of the
                ' scaled chart at about 101.
                e.Graphics.DrawString(firstChartLine1, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 114)
                e.Graphics.DrawString(firstChartLine2, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 124)
            End If
            If chartCount = 2 Then
                ' The second chart's notes go at y 592 and 602, just below the scaled start of
                ' chart 2 at about 576.
                e.Graphics.DrawString(secondChartLine1, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 592)
                e.Graphics.DrawString(secondChartLine2, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 602)
            End If
            ' The second chart completes the page. Put back the user's form size before leaving
            ' the handler.
            If chartCount = 2 Then
                Me.Width = savedWidth
                Me.Height = savedHeight
                Exit Sub
            End If
        Next

        Me.Width = savedWidth
        Me.Height = savedHeight
    End Sub
    ''' <summary>
    ''' Same two-charts-per-page layout as PrintChartPages, but it stays on the current ComboBox3
    ''' item. The page that starts at ComboBox30 index 10 is the last one, and a start at 12 prints
    ''' nothing. The form is resized the same way, and a start at 12 leaves before the saved size is
    ''' restored.
    ''' </summary>
    Private Sub PrintChartPagesScaled(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim savedWidth As Integer = Me.Width
        Dim savedHeight As Integer = Me.Height
        Me.Width = 1090
        Me.Height = 810

        Dim pageIndex As Integer

        Dim chartCount As Integer
        Dim firstChartLine1 As String = AppText.UiStrings.BlankText()
        Dim secondChartLine1 As String = AppText.UiStrings.BlankText()
        Dim firstChartLine2 As String = AppText.UiStrings.BlankText()
        Dim secondChartLine2 As String = AppText.UiStrings.BlankText()
        chartCount = 0
        e.HasMorePages = True
        If ComboBox30.SelectedIndex = 10 Then
            e.HasMorePages = False
        End If
        If ComboBox30.SelectedIndex = 12 Then
            e.HasMorePages = False
            Exit Sub
        End If
        For pageIndex = 0 To 12
            chartCount += 1
            Dim caption As String
            Dim chartImage As Bitmap
            Dim imageStream As New System.IO.MemoryStream()
            Chart1.SaveImage(imageStream, System.Drawing.Imaging.ImageFormat.Png)
            Dim scaledImage As Bitmap
            ' The chart bitmap is stamped with 600 dpi before it goes to the clipboard.
            ' DrawImage(image, x, y) sizes an image from its resolution: for example, 1000 pixels
            ' at 600 dpi is about 1.67 inches, against about 10.4 inches at 96 dpi.
            scaledImage = New System.Drawing.Bitmap(imageStream)
            scaledImage.SetResolution(600, 600)
            Clipboard.SetDataObject(scaledImage)

            Dim dataObject As IDataObject = Clipboard.GetDataObject()
            ' When the clipboard gives back nothing, the 600-dpi bitmap itself is drawn, and it is
            ' disposed with chartImage further down.
            chartImage = dataObject.GetData(AppText.UiStrings.BitmapFormatName(), True)
            ' Mono's clipboard keeps no images: the chart's own bitmap is drawn then.
            If chartImage Is Nothing Then chartImage = scaledImage


            ' The header block matches PrintChartPages exactly, including positions and font
            ' sizes.
            If chartCount = 1 Then
                caption = AppText.UiStrings.ReportTitle()
                Dim format As New StringFormat(StringFormatFlags.LineLimit)
                format.LineAlignment = StringAlignment.Near
                format.Trimming = StringTrimming.EllipsisCharacter
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 10, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left - 40, 40)
                caption = AppText.UiStrings.ChartTitlePrefix() & ComboBox3.Text & AppText.UiStrings.TitleSuffix()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 11, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left - 40 + 290, 77)
                caption = AppText.UiStrings.HeaderPrefix() & DataGridView2.Item(1, 0).Value & AppText.UiStrings.HeaderSeparator() & DataGridView2.Item(0, 0).Value & AppText.UiStrings.TitleSuffix()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 7, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 25)
                caption = AppText.UiStrings.FooterNote()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 1065)
                caption = AppText.UiStrings.FooterPrefix() & ComboBox38.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 1050)

                caption = AppText.UiStrings.ProjectInfoPrefix() & TextBox73.Text & AppText.UiStrings.ProjectInfoSeparator() & TextBox69.Text & AppText.UiStrings.ProjectInfoSeparator() & TextBox70.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 80)
                caption = AppText.UiStrings.StatusLabel1()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 50)
                caption = AppText.UiStrings.StatusLabel2()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 65)
                caption = AppText.UiStrings.StatusLabel3()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 80)
                caption = AppText.UiStrings.StatusColon()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 40, 50)
                caption = AppText.UiStrings.StatusColon()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 40, 65)
                caption = AppText.UiStrings.StatusColon()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 40, 80)
                caption = TextBox66.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 60, 50)
                caption = TextBox64.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 60, 65)
                caption = TextBox62.Text
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 60, 80)
                caption = AppText.UiStrings.StatusUnit1()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 110, 50)
                caption = AppText.UiStrings.StatusUnit2()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 110, 65)
                caption = AppText.UiStrings.StatusUnit3()
                e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 110, 80)
                firstChartLine1 = AppText.UiStrings.ChartNotePrefix() & TextBox77.Text
                firstChartLine2 = AppText.UiStrings.ChartNote2Prefix() & TextBox75.Text
            End If
            If chartCount = 2 Then
                secondChartLine1 = AppText.UiStrings.ChartNotePrefix() & TextBox77.Text
                secondChartLine2 = AppText.UiStrings.ChartNote2Prefix() & TextBox75.Text
            End If

            ' As in PrintChartPages, the selection is advanced after the capture, so the next pass
            ' starts from the following ComboBox30 index.
            ComboBox30.SelectedIndex = ComboBox30.SelectedIndex + 1
            e.Graphics.ScaleTransform(1, 0.88)
            e.Graphics.DrawImage(chartImage, e.MarginBounds.Left - 40, 115 + (chartCount - 1) * 540)

            e.Graphics.ScaleTransform(1, 1 / 0.88)

            chartImage.Dispose()
            If chartCount = 1 Then
                e.Graphics.DrawString(firstChartLine1, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 114)
                e.Graphics.DrawString(firstChartLine2, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 124)
            End If
            If chartCount = 2 Then
                e.Graphics.DrawString(secondChartLine1, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 592)
                e.Graphics.DrawString(secondChartLine2, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 602)
            End If
            ' The second chart ends the page and puts back the saved form size.
            If chartCount = 2 Then
                Me.Width = savedWidth
                Me.Height = savedHeight
                Exit Sub
            End If
        Next

        Me.Width = savedWidth
        Me.Height = savedHeight
    End Sub
    ''' <summary>
    ''' Prints a single page holding one chart. HasMorePages is never set here, so it keeps its
    ''' default of False. Unlike the paged handlers, it neither resizes the form nor changes any
    ''' combo box selection.
    ''' </summary>
    Private Sub PrintChartSummary(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        Dim caption As String

        Dim chartImage As Bitmap
        Dim imageStream As New System.IO.MemoryStream()
        Chart1.SaveImage(imageStream, System.Drawing.Imaging.ImageFormat.Png)
        Dim scaledImage As Bitmap
        scaledImage = New System.Drawing.Bitmap(imageStream)
        Dim format As New StringFormat(StringFormatFlags.LineLimit)
        ' The same 600-dpi stamping as PrintChartPagesScaled, so the chart's printed size follows
        ' from its pixel size divided by 600.
        scaledImage.SetResolution(600, 600)
        Clipboard.SetDataObject(scaledImage)
        Dim dataObject As IDataObject = Clipboard.GetDataObject()
        chartImage = dataObject.GetData(AppText.UiStrings.BitmapFormatName(), True)
        ' Mono's clipboard keeps no images: the chart's own bitmap is drawn then.
        If chartImage Is Nothing Then chartImage = scaledImage

        caption = AppText.UiStrings.ReportTitle()
        format.LineAlignment = StringAlignment.Near
        format.Trimming = StringTrimming.EllipsisCharacter
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 10, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left - 40, 40)
        ' The summary title uses its own prefix and a smaller 8-point bold font, at x offset 280
        ' instead of 290.
        caption = AppText.UiStrings.SummaryTitlePrefix() & ComboBox3.Text & AppText.UiStrings.TitleSuffix()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left - 40 + 280, 77)
        caption = AppText.UiStrings.HeaderPrefix() & DataGridView2.Item(1, 0).Value & AppText.UiStrings.HeaderSeparator() & DataGridView2.Item(0, 0).Value & AppText.UiStrings.TitleSuffix()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 7, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 25)
        caption = AppText.UiStrings.FooterNote()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 1065)
        caption = AppText.UiStrings.FooterPrefix() & ComboBox38.Text
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 1050)

        caption = AppText.UiStrings.ProjectInfoPrefix() & TextBox73.Text & AppText.UiStrings.ProjectInfoSeparator() & TextBox69.Text & AppText.UiStrings.ProjectInfoSeparator() & TextBox70.Text
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40, 80)
        caption = AppText.UiStrings.StatusLabel1()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 50)
        caption = AppText.UiStrings.StatusLabel2()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 65)
        caption = AppText.UiStrings.StatusLabel3()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570, 80)
        caption = AppText.UiStrings.StatusColon()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 40, 50)
        caption = AppText.UiStrings.StatusColon()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 40, 65)
        caption = AppText.UiStrings.StatusColon()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 40, 80)
        caption = TextBox66.Text
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 60, 50)
        caption = TextBox64.Text
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 60, 65)
        caption = TextBox62.Text
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 60, 80)
        caption = AppText.UiStrings.StatusUnit1()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 110, 50)
        caption = AppText.UiStrings.StatusUnit2()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 110, 65)
        caption = AppText.UiStrings.StatusUnit3()
        e.Graphics.DrawString(caption, New Font(AppText.UiStrings.ReportFontName(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left - 40 + 570 + 110, 80)

        ' With a single chart at y 115, the 0.88 scale places it at about 101, below the three-row
        ' header block that ends near y 80.
        e.Graphics.ScaleTransform(1, 0.88)
        e.Graphics.DrawImage(chartImage, e.MarginBounds.Left - 40, 115)
        e.Graphics.ScaleTransform(1, 1 / 0.88)

        chartImage.Dispose()
    End Sub
    ''' <summary>
    ''' A click on the theme menu item applies the dark theme module directly. The check-state
    ''' syncing happens separately in OnModeChanged2.
    ''' </summary>
    Private Sub OnExportRequested(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchThemeColorToolStripMenuItem.Click
        Call Analysis.DarkThemeModule.ApplyDarkTheme()
    End Sub

    ''' <summary>
    ''' Keeps SettingsForm's theme combo box in step with the menu check: unchecked selects index 0,
    ''' checked selects index 1. When Tab is on page 3, Label37 is set to "0" and the chart is
    ''' redrawn so it picks up the change.
    ''' </summary>
    Private Sub OnModeChanged2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchThemeColorToolStripMenuItem.CheckedChanged
        If Not SwitchThemeColorToolStripMenuItem.Checked Then
            My.Forms.SettingsForm.ThemeComboBox.SelectedIndex = 0
        End If
        If SwitchThemeColorToolStripMenuItem.Checked Then
            My.Forms.SettingsForm.ThemeComboBox.SelectedIndex = 1
        End If
        If Tab.SelectedIndex = 3 Then
            Label37.Text = 0
            Analysis.ModeRefresher.DrawChart()
        End If
    End Sub
    ''' <summary>
    ''' Performs the same check-to-index syncing as OnModeChanged2, but then applies the dark theme
    ''' instead of redrawing the chart.
    ''' </summary>
    Private Sub ApplyModeAndExport()
        If Not SwitchThemeColorToolStripMenuItem.Checked Then
            My.Forms.SettingsForm.ThemeComboBox.SelectedIndex = 0
        End If
        If SwitchThemeColorToolStripMenuItem.Checked Then
            My.Forms.SettingsForm.ThemeComboBox.SelectedIndex = 1
        End If

        Analysis.DarkThemeModule.ApplyDarkTheme()
    End Sub
    Private Sub OnLedgerRefresh(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformanceSummaryToolStripMenuItem.Click
        Analysis.ReportBuilder.BuildReportGrid()
    End Sub

    Private Sub OnPlaceholderEventA(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' The detail fields are revealed or hidden together with CheckBox8.
    ''' </summary>
    Private Sub ToggleDetailControls(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        ' When both detail boxes read zero, they are seeded from TextBox132 and TextBox133 before
        ' being shown. The comparison with 0 is numeric, so text such as "0" or "0.0" counts as
        ' zero.
        If TextBox56.Text = 0 And TextBox85.Text = 0 Then
            TextBox56.Text = TextBox132.Text
            TextBox85.Text = TextBox133.Text
        End If
        ' Both branches switch the same sixteen controls. Any control added to one list must also
        ' be added to the other, or it will stay visible or hidden out of step with the rest.
        If CheckBox8.Checked = True Then
            TextBox85.Visible = True
            Label194.Visible = True
            Label78.Visible = True
            Label196.Visible = True
            TextBox56.Visible = True
            Label195.Visible = True
            TextBox109.Visible = True
            Label203.Visible = True
            Label208.Visible = True
            TextBox112.Visible = True
            Label207.Visible = True
            TextBox111.Visible = True
            Label209.Visible = True
            TextBox110.Visible = True
            Label206.Visible = True
            Label211.Visible = True
        End If
        If CheckBox8.Checked = False Then
            TextBox85.Visible = False
            Label194.Visible = False
            Label78.Visible = False
            Label196.Visible = False
            TextBox56.Visible = False
            Label195.Visible = False
            TextBox109.Visible = False
            Label203.Visible = False
            Label208.Visible = False
            TextBox112.Visible = False
            Label207.Visible = False
            TextBox111.Visible = False
            Label209.Visible = False
            TextBox110.Visible = False
            Label206.Visible = False
            Label211.Visible = False
        End If
    End Sub

    Private Sub OnPlaceholderEventB(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OnPlaceholderEventC(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub OnReloadClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Analysis.FormWorkflow.SaveTrendData()
    End Sub
    Private Sub OnReloadRequested(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Analysis.FormWorkflow.SaveTrendData()
    End Sub
    ''' <summary>
    ''' Runs one scheme when the value box is not showing the root node text, or when there is
    ''' exactly one scheme. For example, with the root selected and N_PS = 3 nothing happens, while
    ''' with the root selected and N_PS = 1 the single scheme is processed.
    ''' </summary>
    Private Sub OnProcessStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles processMenuItem.Click, ToolStripMenuItem1.Click
        If ValueBox.Text <> AppText.UiStrings.RootNodeText() Or Drag_Drop.N_PS = 1 Then
            ' StepCode 1 marks a single-scheme run. RunAllSchemeNodes sets 2 before calling the
            ' same ProcessSchemeData.
            Analysis.CompressorSolver.StepCode = 1
            ProcessSchemeData()
        End If
    End Sub
    ''' <summary>
    ''' Runs the fixed processing chain for the scheme that is currently selected. TabControl2 is
    ''' moved off page 1 first. SaveTrendData and Data_Aquisition_Process each run twice, before and
    ''' after the variable check and the optional peak-value step.
    ''' </summary>
    Private Sub ProcessSchemeData()
        If TabControl2.SelectedIndex = 1 Then
            TabControl2.SelectedIndex = 0
        End If
        Analysis.FormWorkflow.SaveTrendData()
        Analysis.FormWorkflow.Data_Aquisition_Process()
        Analysis.SchemeLoader.Variable_Checked()
        ' ShowPeakValue runs only when ComboBox1 shows the export-mode text. Otherwise the chain
        ' goes straight to the second save and acquire.
        If ComboBox1.Text = AppText.UiStrings.ExportModeText() Then Analysis.ReportBuilder.ShowPeakValue()
        Analysis.FormWorkflow.SaveTrendData()
        Analysis.FormWorkflow.Data_Aquisition_Process()
        ' The scheme data is copied only after the second acquisition, and Label37 is reset to "0"
        ' before DrawChart, so the chart is drawn from the state left by every earlier step.
        Drag_Drop.Copy_Data_Process_Scheme()
        Label37.Text = 0
        Analysis.ModeRefresher.DrawChart()
    End Sub
    ''' <summary>
    ''' Processes every scheme node in turn. The run is refused when the root text is shown while
    ''' more than one scheme exists. The current scheme index is kept so it can be reselected at the
    ''' end.
    ''' </summary>
    Private Sub RunAllSchemeNodes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If ValueBox.Text = AppText.UiStrings.RootNodeText() And Drag_Drop.N_PS > 1 Then
            Exit Sub
        End If
        Dim currentScheme As Integer = Drag_Drop.C_PS
        ' TrendStart stays 1 for the whole loop and is set back to 0 afterwards. StepCode 2 is
        ' left in place after the loop ends.
        Analysis.CompressorSolver.TrendStart = 1
        Analysis.CompressorSolver.StepCode = 2

        ' PhaseCode 1 skips nodes. If it is still 1 when the loop reaches the last node, it is
        ' reset to 0 and the loop stops without processing that node. Example: N_PS = 3 with
        ' PhaseCode 1 throughout means nodes 1 and 2 are skipped and node 3 only resets the flag.
        For nodeIndex = 1 To Drag_Drop.N_PS
            If Analysis.CompressorSolver.PhaseCode = 1 And nodeIndex = Drag_Drop.N_PS Then
                Analysis.CompressorSolver.PhaseCode = 0
                Exit For
            End If
            If Analysis.CompressorSolver.PhaseCode <> 1 Then


                ' Nodes are looked up by key, so the root's children must be keyed "1" through
                ' N_PS. Selecting each node before ProcessSchemeData makes the chain work on that
                ' scheme.
                TreeView2.SelectedNode = TreeView2.Nodes.Item(AppText.UiStrings.RootNodeKey()).Nodes.Item(CStr(nodeIndex))
                ProcessSchemeData()

            End If
        Next
        Analysis.CompressorSolver.TrendStart = 0
        ' Reselect the scheme that was current before the loop, using the same key lookup.
        TreeView2.SelectedNode = TreeView2.Nodes.Item(AppText.UiStrings.RootNodeKey()).Nodes.Item(CStr(currentScheme))

    End Sub
    Private Sub OnRefreshClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Analysis.FormWorkflow.SaveTrendData()
    End Sub
    Private Sub SwitchToPanelEight(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Tab.SelectedIndex = 8
    End Sub
    Private Sub OnPlaceholderEventD(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OnPlaceholderEventE(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub OnViewRefresh(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Analysis.FormWorkflow.SaveTrendData()
    End Sub
    Private Sub SwitchToPanelSeven(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Tab.SelectedIndex = 7
    End Sub
    Private Sub SwitchToPanelNine(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Tab.SelectedIndex = 9
    End Sub

    Private Sub OnPlaceholderEventF(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
End Namespace
