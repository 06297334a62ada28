' Declares a Windows Forms window built around a chart, text boxes, list boxes, buttons and
' context menus, and binds three native routines from HST_ANN.dll. Each native routine takes a
' trailing group of case-name character arrays with their lengths. The form keeps its working
' state in class-level fields: three data tables, name arrays, a chart mode, a selected file path
' and name, and counters. The constructor builds the controls first. Dispose releases the
' component container before handing off to the base form, so the controls and native declarations
' share the form's lifetime.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.IO.Compression
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Namespace CaldeZo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HistorianAnalytics
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if releasing the components throws, so the
        ' window handle is still freed.
        Try
            ' When disposing is False the call comes from finalization, and managed objects must
            ' not be touched. The container can also be Nothing if no components were ever added
            ' to it.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' This must run last, after the form's own components are released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls through Handles clauses. Assigning a new
    ''' instance to one of these fields moves those handlers to the new object. Friend makes each
    ''' control reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Startlbl As System.Windows.Forms.Label
    Friend WithEvents Train As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ZoomXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FreezeRangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrificeDpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MapPredictedPowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapPredictedEfficiencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapPredictedTemperatureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MapDeviationEfficiencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapDeviationTemperatureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainNetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ANNPredictedTemperatureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents NetworkSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ViewNetworkConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadExistingNeuralNetworkConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewDatasetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewMinMaxRangesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' A Declare without a character-set modifier marshals as Ansi. Every ByRef argument passes an
    ''' address that the native code can read or overwrite. The case names go in as Char arrays,
    ''' each paired with a ByRef length and a ByVal length. This routine's argument list points to
    ''' it filling the caller's variables with a stored network configuration: input dimension,
    ''' method, hidden units, error and section.
    ''' </summary>
    Public Declare Sub read_ann_config Lib "HST_ANN.dll" (ByRef indim As Integer, ByRef mth As Integer, ByRef hid1 As Integer, ByRef err1 As Double, ByRef psec As Integer, ByRef guid As Integer, ByRef OPCASEL1 As Integer, ByVal OPCASE1 As Char(), ByRef OPCASEL As Integer, ByVal OPCASE As Char(), ByVal CASEL1 As Integer, ByVal CASEL As Integer)
    ''' <summary>
    ''' Takes four Double inputs and one Double output, each by reference, for a chosen SECTION. The
    ''' result comes back through out1 rather than a return value, so the caller must pass a
    ''' variable and not a constant.
    ''' </summary>
    Public Declare Sub jnet_inout Lib "HST_ANN.dll" (ByRef in1 As Double, ByRef in2 As Double, ByRef in3 As Double, ByRef in4 As Double, ByRef out1 As Double, ByRef SECTION As Integer, ByRef OPCASEL1 As Integer, ByVal OPCASE1 As Char(), ByRef OPCASEL As Integer, ByVal OPCASE As Char(), ByVal CASEL1 As Integer, ByVal CASEL As Integer)
    ''' <summary>
    ''' Takes the training vectors as ByRef Doubles along with counts for samples, inputs,
    ''' iterations and units. rmse is passed ByRef, so the caller's variable can hold a value
    ''' written back by the native side after the call.
    ''' </summary>
    Public Declare Sub train_ann Lib "HST_ANN.dll" (ByRef eres As Double, ByRef VIN1 As Double, ByRef VIN2 As Double, ByRef VIN3 As Double, ByRef VIN4 As Double, ByRef VOUT1 As Double, ByRef ntrain As Integer, ByRef ninp As Integer, ByRef iter As Integer, ByRef nunits As Integer, ByRef rmse As Double, ByRef upmthd As Integer, ByRef SECTION As Integer, ByRef guid As Integer, ByRef OPCASEL1 As Integer, ByVal OPCASE1 As Char(), ByRef OPCASEL As Integer, ByVal OPCASE As Char(), ByVal CASEL1 As Integer, ByVal CASEL As Integer)

    ''' <summary>
    ''' All three tables are created when the form is constructed, so they are empty rather than
    ''' Nothing before any data is loaded.
    ''' </summary>
    Dim _trainingData As New DataTable
    Dim _dataTable As New DataTable
    Dim _testData As New DataTable
    ''' <summary>
    ''' VB array bounds are inclusive. (15) gives 16 slots, indexed 0 to 15, and every slot starts
    ''' as Nothing.
    ''' </summary>
    Dim _channelNames(15) As String
    ''' <summary>
    ''' (10) gives 11 slots, indexed 0 to 10, and each starts as Nothing.
    ''' </summary>
    Dim _unitNames(10) As String
    ''' <summary>
    ''' Starts at 5, not at the Integer default of 0.
    ''' </summary>
    Dim _chartMode As Integer = 5
    ''' <summary>
    ''' Nothing until assigned, so any code that reads it before a file is chosen must allow for
    ''' Nothing.
    ''' </summary>
    Dim _selectedFilePath As String
    Dim _selectedFileName As String
    ''' <summary>
    ''' Starts at 0, the Integer default.
    ''' </summary>
    Dim _currentIndex As Integer
    ''' <summary>
    ''' A single Random is kept for the form's lifetime. Repeated Next calls therefore continue one
    ''' sequence instead of creating new instances that could start from the same time-based seed.
    ''' </summary>
    Dim _colorRandom As New Random
    ''' <summary>
    ''' Set explicitly to 0, the same value the Integer default would give.
    ''' </summary>
    Dim _pendingCount As Integer = 0

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent runs. Any setup that touches them
    ''' must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class

End Namespace
