' Holds the form's fixed-size per-entry arrays and handles its construction and disposal,
' releasing designer components before the base form.
Imports System.ComponentModel

Namespace CaldeZo
Partial Public Class Form33
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim _firstVisibleIndex As Integer = 1
    Dim _sampleIndex As Integer = 0

    ''' <summary>
    ''' Upper bound 20 gives each array 21 slots, indices 0 to 20.
    ''' </summary>
    Dim _labelNames(20) As String
    Dim _inputNames(20) As String
    Dim _notes(20) As String
    Dim _primaryValues(20) As Double
    Dim _enabledFlags(20) As Boolean
    Dim _indexValues(20) As Integer
    Dim _minimums(20) As Double
    Dim _limitValues(20) As Double
    Dim _toolTip As New ToolTip()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures MyBase.Dispose runs even if releasing components throws.
        Try
            ' Components are released only on an explicit Dispose, not when disposing is False.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
