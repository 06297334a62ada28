Imports System.Drawing.Printing

' Stand-in for a printer. Mono prints through CUPS, and without an installed printer neither Print
' nor its preview runs (InvalidPrinterException). Where no printer is installed, Print draws the
' document's pages on blank A4 sheets, turned and with the margins that its page settings give,
' and shows them in a preview window; with one, it prints.
' The pages are drawn as BeginPrint is raised, which then cancels the printer's job, so a call
' through a variable typed PrintDocument (a form's field, the chart's PrintingManager) reaches it.
Public Class PreviewPrintDocument
    Inherits PrintDocument

    Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
        MyBase.OnBeginPrint(e)
        If PrinterSettings.IsValid OrElse e.Cancel Then Return
        e.Cancel = True
        ' Without a printer Mono's Landscape and Margins getters throw, but Bounds answers: the A4
        ' paper less the margins, placed at the left and top margins, its width and height swapped
        ' on a landscape page. Reaching past a portrait sheet's width, it is landscape; as Mono takes
        ' the left and right margins off the short side before the swap, the two sides' difference
        ' is moved from the height to the width.
        Dim sheet As New Rectangle(0, 0, 827, 1169)
        Dim area As Rectangle = DefaultPageSettings.Bounds
        If area.Right > sheet.Width Then
            Dim turn As Integer = sheet.Height - sheet.Width
            area = New Rectangle(area.X, area.Y, area.Height + turn, area.Width - turn)
            sheet = New Rectangle(0, 0, sheet.Height, sheet.Width)
        End If
        Dim pages As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True}
        Dim more As Boolean = True
        While more
            Dim page As New Bitmap(sheet.Width, sheet.Height)
            Using g As Graphics = Graphics.FromImage(page)
                g.Clear(Color.White)
                Dim args As New PrintPageEventArgs(g, area, sheet, DefaultPageSettings)
                OnPrintPage(args)
                more = args.HasMorePages
            End Using
            pages.Controls.Add(New PictureBox With {.Image = page, .SizeMode = PictureBoxSizeMode.AutoSize, .BorderStyle = BorderStyle.FixedSingle})
        End While
        OnEndPrint(New PrintEventArgs())
        Dim preview As New Form With {.Text = DocumentName, .AutoScroll = True, .Size = New Size(sheet.Width + 50, 900)}
        preview.Controls.Add(pages)
        preview.Show()
    End Sub

End Class
