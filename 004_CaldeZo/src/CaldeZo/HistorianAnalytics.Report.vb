' Builds a plain-text statistics report on the AnalysisReport form. ShowReport prepares the
' analysis, takes a record count and, when it is non-zero, has two fill routines load five
' parallel value arrays in turn. After each fill it appends each series' minimum and maximum to
' ReportBox. The arrays are reused between the two passes, so each block of text reads the values
' left by the most recent fill.
Imports System.Math
Imports System.Windows.Forms.CheckedListBox
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.VisualBasic.PowerPacks
Namespace CaldeZo
Partial Public Class HistorianAnalytics
    Inherits System.Windows.Forms.Form

    Private Sub ShowReport(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call PrepareAnalysis()
        Dim count As Integer
        CountRecords(count)

        ' A count of zero skips the whole report, so the form is not shown and no arrays are
        ' built.
        If count = 0 Then
        Else
            My.Forms.AnalysisReport.Show()
            My.Forms.AnalysisReport.ReportBox.Text = AppText.UiStrings.ReportTitle
            ' VB array bounds are upper limits, so each array holds count + 1 slots, indices 0 to
            ' count, which matches the inclusive range that Minimum and max are given.
            Dim timeStamps(count) As String
            Dim firstValues(count) As Double
            Dim secondValues(count) As Double
            Dim thirdValues(count) As Double
            Dim fourthValues(count) As Double
            Dim fifthValues(count) As Double
            FillStatisticsPrimary(timeStamps, firstValues, secondValues, thirdValues, fourthValues, fifthValues, count)
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & AppText.UiStrings.ReportIntro
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & AppText.UiStrings.PrimaryHeader
            ' Each line pairs a fixed channel name index with a unit name index: the first two
            ' series use unit 2, the third and fourth use unit 1, and the fifth uses unit 3.
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & _channelNames(3) & AppText.UiStrings.UnitSeparator & _unitNames(2) & AppText.UiStrings.MinimumLabel & Minimum(firstValues, count) & AppText.UiStrings.MaximumLabel & max(firstValues, count) & AppText.UiStrings.LineEnd
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & _channelNames(6) & AppText.UiStrings.UnitSeparator & _unitNames(2) & AppText.UiStrings.MinimumLabel & Minimum(secondValues, count) & AppText.UiStrings.MaximumLabel & max(secondValues, count) & AppText.UiStrings.LineEnd
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & _channelNames(11) & AppText.UiStrings.UnitSeparator & _unitNames(1) & AppText.UiStrings.MinimumLabel & Minimum(thirdValues, count) & AppText.UiStrings.MaximumLabel & max(thirdValues, count) & AppText.UiStrings.LineEnd
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & _channelNames(12) & AppText.UiStrings.UnitSeparator & _unitNames(1) & AppText.UiStrings.MinimumLabel & Minimum(fourthValues, count) & AppText.UiStrings.MaximumLabel & max(fourthValues, count) & AppText.UiStrings.LineEnd
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & _channelNames(13) & AppText.UiStrings.UnitSeparator & _unitNames(3) & AppText.UiStrings.MinimumLabel & Minimum(fifthValues, count) & AppText.UiStrings.MaximumLabel & max(fifthValues, count) & AppText.UiStrings.LineEnd

            ' The second fill writes into the same arrays, so the primary lines must be appended
            ' before this call; afterwards only the first, second and fifth series are reported.
            FillStatisticsSecondary(timeStamps, firstValues, secondValues, thirdValues, fourthValues, fifthValues, count)
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & AppText.UiStrings.SecondaryFirstLabel & Minimum(firstValues, count) & AppText.UiStrings.MaximumLabel & max(firstValues, count) & AppText.UiStrings.LineEnd
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & AppText.UiStrings.SecondarySecondLabel & Minimum(secondValues, count) & AppText.UiStrings.SecondaryMaximumLabel & max(secondValues, count) & AppText.UiStrings.LineEnd
            My.Forms.AnalysisReport.ReportBox.Text = My.Forms.AnalysisReport.ReportBox.Text & AppText.UiStrings.SecondaryThirdLabel & Minimum(fifthValues, count) & AppText.UiStrings.SecondaryMaximumLabel & max(fifthValues, count) & AppText.UiStrings.ReportEnd

        End If


    End Sub
    ''' <summary>
    ''' Returns the largest of vector(0) to vector(dimension).
    ''' </summary>
    Function max(ByRef vector As Array, ByRef dimension As Integer) As Double
        Dim aux As Double = vector(0)
        ' The loop starts at 1 because element 0 seeds the running maximum, and the bound is
        ' inclusive. With dimension 2 and values 3, 7, 5, aux moves from 3 to 7 and stays there,
        ' so 7 is returned.
        For ais = 1 To dimension
            If vector(ais) > aux Then
                aux = vector(ais)
            End If
        Next ais
        max = aux
    End Function

End Class

End Namespace
