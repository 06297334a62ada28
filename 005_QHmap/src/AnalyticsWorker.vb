Imports System.Threading

' Runs a HistorianAnalytics window with its own message loop on the STA thread that
' MainForm.OpenHistorianAnalytics starts; the ThreadStart is kept for the next call.
Public Class AnalyticsWorker

    Public Shared AppThreadStart As ThreadStart
    Public Shared ReadOnly Instance As New AnalyticsWorker

    Public Sub RunApplication()
        Application.Run(New HistorianAnalytics())
    End Sub

End Class
