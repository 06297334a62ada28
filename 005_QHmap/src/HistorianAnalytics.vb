' Holds a Windows Forms window whose fields are menu items, text boxes, labels and a train button,
' plus three data tables, name arrays and run state such as file names, an iteration counter, a
' random source and a plot index. Three native routines in HST_ANN.dll are declared here: one
' reads a configuration, one maps four inputs to one output, and one trains. The constructor
' builds the controls, and Dispose releases the component container before the base form cleans
' up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class HistorianAnalytics
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declare binds by position, so the order and the ByRef/ByVal choice of each argument must
    ''' match the DLL export. Scalars passed ByRef let the native side write values back. Each
    ''' character buffer is paired with a ByRef length, and CASEL1 and CASEL go by value at the end.
    ''' </summary>
    Declare Sub read_ann_config Lib "HST_ANN.dll" (ByRef indim As Integer, ByRef mth As Integer, ByRef hid1 As Integer,
                                                   ByRef err1 As Double, ByRef psec As Integer, ByRef guid As Integer, ByRef OPCASEL1 As Integer, ByVal OPCASE1() As Char, ByRef OPCASEL As Integer, ByVal OPCASE() As Char, ByVal CASEL1 As Integer, ByVal CASEL As Integer)
    ''' <summary>
    ''' out1 is passed ByRef, so the DLL can place its result in the caller's variable. The trailing
    ''' character buffers and lengths follow the same layout as read_ann_config.
    ''' </summary>
    Declare Sub jnet_inout Lib "HST_ANN.dll" (ByRef in1 As Double, ByRef in2 As Double, ByRef in3 As Double, ByRef in4 As Double, ByRef out1 As Double, ByRef SECTION As Integer, ByRef OPCASEL1 As Integer, ByVal OPCASE1() As Char, ByRef OPCASEL As Integer, ByVal OPCASE() As Char, ByVal CASEL1 As Integer, ByVal CASEL As Integer)
    ''' <summary>
    ''' rmse, eres and iter are ByRef, so any values the DLL writes to them are visible to the
    ''' caller after the call.
    ''' </summary>
    Declare Sub train_ann Lib "HST_ANN.dll" (ByRef eres As Double, ByRef VIN1 As Double, ByRef VIN2 As Double, ByRef VIN3 As Double, ByRef VIN4 As Double, ByRef VOUT1 As Double, ByRef ntrain As Integer, ByRef ninp As Integer, ByRef iter As Integer, ByRef nunits As Integer, ByRef rmse As Double, ByRef upmthd As Integer, ByRef SECTION As Integer, ByRef guid As Integer, ByRef OPCASEL1 As Integer, ByVal OPCASE1() As Char, ByRef OPCASEL As Integer, ByVal OPCASE() As Char, ByVal CASEL1 As Integer, ByVal CASEL As Integer)

    'Required by the Windows Form Designer

    Friend WithEvents PinToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TinToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SpeedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OrificeDpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents PowerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MolWeightToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EfficiencyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VolumeFlowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents ANNPredictedTemperatureToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents MapPredictedPowerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MapPredictedEfficiencyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MapPredictedTemperatureToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MapDeviationTemperatureToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MapDeviationEfficiencyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents NewWindowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents StartLabel2 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TrainButton2 As Button
    Friend WithEvents Label3 As Label

    ''' <summary>
    ''' These tables are created at field initialization, before the constructor runs, so they are
    ''' never Nothing.
    ''' </summary>
    Dim TrainingDataTable As DataTable = New DataTable
    Dim DatasetTable As DataTable = New DataTable
    Dim ValidRangesTable As DataTable = New DataTable

    ''' <summary>
    ''' VB array bounds are upper indexes, so these arrays hold 16 and 11 entries.
    ''' </summary>
    Dim LabelNames(15) As String
    Dim ParameterNames(10) As String

    Dim SelectedMethod As Integer = 5

    Dim ConfigFileName As String
    Dim DataFileName As String

    Dim CurrentIteration As Integer
    ''' <summary>
    ''' One Random instance serves the whole form rather than a new one per use.
    ''' </summary>
    Dim Random As System.Random = New System.Random()
    Dim PlotIndex As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run before any WithEvents control is touched, or those fields stay
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if releasing Components throws.
        Try
            ' When disposing is False, managed components are left alone and only the base cleanup
            ' runs.
            If disposing AndAlso Components IsNot Nothing Then
                Components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
