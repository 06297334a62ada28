' Holds the application's shared run state (counters, status flags, interface strings, gas and
' stage parameters, curve buffers, display settings) and declares the native routines called in
' MAIN_ENTRY.dll and, for shaft_end, ROTOR_DEF.dll. Because they are Public members of a Module,
' each field exists once and any code in the project can read or write it; nothing here serializes
' that access. The native declarations have empty bodies because DllImport routes each call to the
' exported entry point. Nearly every argument is ByRef, so the routine gets an address and can
' overwrite the caller's variable. Field initializers run once, in declaration order, when the
' module initializes.
Namespace Analysis
''' <summary>
''' Module members are implicitly Shared, so callers in the Analysis namespace can use these names
''' unqualified, and a local or class member with the same name hides the one declared here.
''' </summary>
Module CompressorSolver
    ''' <summary>
    ''' No DllImport attribute in this module references this constant. They name only the bare
    ''' file, so the Windows loader finds the library by its normal search order, not at this fixed
    ''' location.
    ''' </summary>
    Public Const MainEntryFullPath As String = "C:\g95\bin\MAIN_ENTRY.dll"
    ''' <summary>
    ''' Matches the literal written in the DllImport attributes, but they repeat that text instead
    ''' of using this constant, so renaming the library means editing each attribute as well.
    ''' </summary>
    Public Const MainEntryFileName As String = "MAIN_ENTRY.dll"
    Public ActiveCase As Integer = 0
    Public IsCalculationRunning As Boolean = False
    Public IsDirty As Boolean = False
    Public CaseCount As Integer = 0
    Public LoopCount As Integer = 0
    ''' <summary>
    ''' Fields without an initializer, from here on, start at their type default: 0 for Integer and
    ''' Double, Nothing for String and arrays declared without bounds, Date.MinValue for Date.
    ''' </summary>
    Public ShaftStageCount As Integer
    Public BladeRowCount As Integer
    Public StageIndex As Integer
    Public DesignPointIndex As Integer
    Public DesignMode As Integer
    ''' <summary>
    ''' Starts as Nothing rather than an empty string. The &amp; operator treats Nothing as empty,
    ''' but calling a String method on it before assignment throws NullReferenceException.
    ''' </summary>
    Public ProjectName As String
    Public ProjectDate As Date
    Public ErrorCode As Integer
    Public WarningCount As Integer
    Public LastSaveDate As Date
    ''' <summary>
    ''' Being a Const, its text is copied into each compiled caller. Its form, beginning with the
    ''' hive name HKEY_CURRENT_USER, is the one Registry.GetValue and Registry.SetValue accept, and
    ''' keys under that hive are kept separately for each Windows user.
    ''' </summary>
    Public Const RegistryRootKey As String = "HKEY_CURRENT_USER\SOFTWARE\Centrifugal Compressor\CaldeZo"
    Public UserName As String
    Public UserRole As String
    Public PhaseCode As Integer = 0
    Public StepCode As Integer = 0
    Public RowCounter As Integer
    Public Const SupportEmail As String = "help@mailhost.example"
    Public TrendStart As Integer = 0
    Public TrendEnd As Integer = 0
    ''' <summary>
    ''' Has no initializer and so starts at 0, unlike MaxSteps further down, which starts at 100000.
    ''' </summary>
    Public IterationLimit As Integer

    '++++        for WF LOSS MODEL    ++++
    Public TitleLabel As String = AppText.UiStrings.TitleText()
    Public PlotCount As Integer = 0
    ''' <summary>
    ''' Like TitleLabel above, this is fetched from UiStrings once at module initialization, so
    ''' later changes in what UiStrings returns reach the field only if it is reassigned. If any of
    ''' these initializer calls throws, initialization fails and every later access to the module
    ''' raises TypeInitializationException.
    ''' </summary>
    Public CaptionText As String = AppText.UiStrings.CaptionValue()
    ''' <summary>
    ''' The &amp; operator inserts no path separator between StartupPath and the returned name, so
    ''' the result lies inside the startup folder only if that name begins with a separator; a
    ''' folder ending in Bin and a name data.txt would give a path ending in Bindata.txt.
    ''' </summary>
    Public AppDataFilePath As String = Application.StartupPath & AppText.UiStrings.DataFileName()
    ''' <summary>
    ''' Application.StartupPath is the folder of the running executable, not the current working
    ''' directory, so this path is the same however the program is launched; the separator rule of
    ''' the line above applies here too.
    ''' </summary>
    Public AppAuxFilePath As String = Application.StartupPath & AppText.UiStrings.AuxFileName()
    ''' <summary>
    ''' No folder prefix is added to these seven values, unlike the two paths above; each field
    ''' holds exactly the text UiStrings returns.
    ''' </summary>
    Public SettingsTitle As String = AppText.UiStrings.SettingsTitleText() 'GQN file for data clear in MODEL-16-x
    Public HelpText As String = AppText.UiStrings.HelpTextValue() 'result file for Absolute velocity vs radius-wf 16-1
    Public LabelTextA As String = AppText.UiStrings.LabelAText() 'result file for Absolute angle vs radius-wf16-1
    Public LabelTextB As String = AppText.UiStrings.LabelBText() 'result file for performance, absolute velocity and angle   vs. j/U2^2 for model 16-2
    Public MessageText As String = AppText.UiStrings.MessageTextValue() 'GQN file for absolute velocity and angle
    Public MessageCaption As String = AppText.UiStrings.MessageCaptionValue() 'result file (sdx.chd) for model 16-2 spline draw and REPRINT file
    Public DisplayLabel As String = AppText.UiStrings.DisplayLabelText() 'GQN file for data clear in MODEL-15
    '++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++

    Public ExportCount As Integer = 0
    ''' <summary>
    ''' ResultsGridPopulator compares grid cells against AppText.UiStrings.Delimiter() directly
    ''' rather than reading this field, so reassigning UnitsLabel does not change those comparisons.
    ''' </summary>
    Public UnitsLabel As String = AppText.UiStrings.Delimiter() 'data delimiter


    '--- new universal parameter passing method replacing comn.inp
    Public InletPressure As Double
    ''' <summary>
    ''' These parameters, like InletPressure above, are fields rather than properties. Passing one
    ''' to a ByRef parameter of the native routines below therefore hands over the field's own
    ''' address, and any value the routine writes lands directly in the field.
    ''' </summary>
    Public InletTemperature As Double
    Public OutletPressure As Double
    Public OutletTemperature As Double
    Public MassFlowRate As Double
    Public VolumeFlowRate As Double
    Public PolytropicEfficiency As Double
    Public IsentropicEfficiency As Double
    Public ShaftPower As Double
    ''' <summary>
    ''' Integer is 32 bits, matching the ByRef Integer parameters of the native declarations, which
    ''' pass a 4-byte value by address.
    ''' </summary>
    Public FluidIndex As Integer
    Public MolecularWeight As Double
    Public SpecificHeatRatio As Double
    Public Compressibility As Double
    Public GasConstant As Double
    Public CriticalPressure As Double
    Public CriticalTemperature As Double
    Public ReducedPressure As Double
    Public ReducedTemperature As Double
    Public HeadCoefficient As Double
    Public FlowCoefficient As Double
    Public TipSpeed As Double
    Public ImpellerDiameter As Double
    Public ImpellerWidth As Double
    Public ReynoldsNumber As Double
    Public SurgeMargin As Double
    Public ChokeMargin As Double
    Public StonewallFlow As Double
    Public SpeedRatio As Double
    ''' <summary>
    ''' An upper bound of 20 gives 21 elements, indices 0 to 20. StageLoadValues has the same bound,
    ''' so any index valid in one is valid in the other.
    ''' </summary>
    Public StageBladeCounts(20) As Integer
    Public StageLoadValues(20) As Double
    ''' <summary>
    ''' An upper bound of 10 gives 11 elements, indices 0 to 10, the same as SectionTypes further
    ''' down.
    ''' </summary>
    Public SectionAreas(10) As Double
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until code assigns an array. The native
    ''' declarations take Char() ByVal, and under their Ansi charset each Char is converted to a
    ''' single byte on the way to native code.
    ''' </summary>
    Public FluidNameBuffer() As Char 'limiting control
    Public HeadDelta As Double
    Public EfficiencyDelta As Double
    Public LossCoefficient As Double
    Public ClearanceRatio As Double
    Public LeakageRate As Double
    Public DiffuserAngle As Double
    Public PointCount As Integer
    Public SectionTypes(10) As Integer
    Public SelectedPoint As Integer
    Public ExpanderLoad As Double
    Public RotorMass As Double
    Public RotorStiffness As Double
    Public BearingSpan As Double
    Public BearingDamping As Double
    '----------------

    'for STEP15 heat exchange calculations
    Public CurveX(2000) As Double
    ''' <summary>
    ''' Each of the eleven curve arrays, from CurveX through HeatCapacityCurve, has upper bound 2000
    ''' and so holds 2001 Doubles. At 8 bytes each that is about 16 KB per array and about 176 KB
    ''' together, all allocated at module initialization. Because they share one bound, an index
    ''' valid in one is valid in all.
    ''' </summary>
    Public CurveY(2000) As Double
    Public CurveZ(2000) As Double
    Public PressureCurve(2000) As Double
    Public TemperatureCurve(2000) As Double
    Public EnthalpyCurve(2000) As Double
    Public EntropyCurve(2000) As Double
    Public DensityCurve(2000) As Double
    Public ViscosityCurve(2000) As Double
    Public ConductivityCurve(2000) As Double
    Public HeatCapacityCurve(2000) As Double
    '++++++++++++++++++++++++++++++++++++++

    'for STEP16 impeller design
    '               IMPELLER INPUT VARIABLE
    Public BoundaryValues(4) As Double
    ''' <summary>
    ''' An upper bound of 4 gives five elements, indices 0 to 4, the same as BoundaryValues.
    ''' </summary>
    Public BoundaryLimits(4) As Double
    ''' <summary>
    ''' Starts at 1, whereas FluidIndex above starts at 0 because it has no initializer.
    ''' </summary>
    Public DefaultUnitSystem As Integer = 1
    Public DefaultFluidIndex As Integer = 1
    Public SolverStatus As Integer
    Public ConvergenceFlag As Integer
    Public RetryCount As Integer
    Public ExportMode As Integer = 0
    Public ImportMode As Integer = 0
    Public ViewMode As Integer = 0
    Public ModelVersion As String
    Public AxialLength As Double
    Public RadialLength As Double
    Public PressureRatio As Double
    Public TemperatureRatio As Double
    Public DecimalPlaces As Integer = 2
    Public PlotMode As Integer = 0
    Public LineStyle As Integer = 0
    Public MarkerStyle As Integer = 0
    Public PrecisionLevel As Integer = 2
    Public GridLines As Integer = 1
    Public SortOrder As Integer = 0
    Public FilterMode As Integer = 0
    ''' <summary>
    ''' Inside a Form or control class, an unqualified TabIndex resolves to that class's own
    ''' TabIndex property before this module field, so such code must write
    ''' CompressorSolver.TabIndex to reach it.
    ''' </summary>
    Public TabIndex As Integer = 0
    Public SelectedTab As Integer = 0
    Public ZoomLevel As Integer = 0
    ''' <summary>
    ''' Holds Date.MinValue until assigned, like ProjectDate and LastSaveDate.
    ''' </summary>
    Public LastCalculationTime As Date
    Public PanOffset As Integer = 0
    Public RotationAngle As Integer = 0
    Public FrameCount As Integer = 0
    ''' <summary>
    ''' MaxSteps, Tolerance (0.001) and RetryLimit (3) start nonzero, while IterationLimit and
    ''' RetryCount start at 0 because they have no initializer.
    ''' </summary>
    Public MaxSteps As Integer = 100000
    Public Tolerance As Double = 0.001
    Public ErrorCount As Integer = 0
    Public RetryLimit As Integer = 3
    Public ColumnIndex As Integer
    Public ReportTitle As String
    Public ReportSubtitle As String
    Public ShowGrid As Boolean = False
    ''' <summary>
    ''' AutoSave is the only Boolean in this module that starts True.
    ''' </summary>
    Public AutoSave As Boolean = True
    Public SelectionStart As Integer = 0
    Public SelectionEnd As Integer = 0

    Public ReportFooter As String
    Public ReportAuthor As String
    Public ReportNotes As String
    Public RowIndex As Integer
    '++++++++++++++++++++++++++++++++++++++

    '**************************************************************************************************************************
    'DLL versions for release for binary conversion (BC)
    '1.subroutine eostype
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="eostype", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Eostype(ByRef a As Integer)

    End Sub
    '6.sub cspline
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="cspline", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Cspline(ByRef a As Double, ByRef b As Double, ByRef c As Double, ByRef d As Double, ByRef e As Integer, ByRef f As Integer, ByRef g As Double)

    End Sub

    '7.sub fet
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="fet", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Fet(ByRef a As Single, ByRef b As Single, ByRef c As Single, ByRef d As Single, ByRef e As Integer, ByRef f As Integer, ByRef g As Integer, ByRef h As Integer, ByRef i As Integer, ByRef j As Single, ByRef k As Single, ByRef l As Single, ByRef m As Integer)

    End Sub

    '10' TRAIN_ANN
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="train_ann", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub TrainAnn(ByRef a As Double, ByRef b As Double, ByRef c As Integer, ByRef d As Double, ByRef e As Double, ByRef f As Double, ByRef g As Double, ByRef h As Double, ByRef i As Double, ByRef j As Double, ByRef k As Double, ByRef l As Integer, ByVal m() As Char, ByVal Val13 As Integer)

    End Sub

    '11. p2t2head_sd_pc for suction demper reverse intergration up to suction port
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="p2t2head_sd_pc", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub P2t2headSdPc(ByRef a As Double, ByRef b As Double, ByRef c As Double, ByRef d As Double, ByRef e As Double, ByRef f As Double, ByRef g As Integer, ByRef h As Double)

    End Sub

    '11.sub p2t2head, reverse intergration
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="p2t2head", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub P2t2head(ByRef a As Double, ByRef b As Double, ByRef c As Double, ByRef d As Double, ByRef e As Double, ByRef f As Double, ByRef g As Double)

    End Sub

    '12.        TABLE(8)    
    '               NACE ZONE CALCULATIONS
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="nacezone", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Nacezone(ByRef a As Double, ByRef b As Double, ByRef c As Double, ByRef d As Double, ByRef e As Double, ByRef f As Integer)

    End Sub

    '13. sub h3pt
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="h3pt", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub H3pt(ByRef a As Double, ByRef b As Double, ByRef c As Double, ByRef d As Double, ByRef e As Double, ByRef f As Double, ByRef g As Double)

    End Sub

    '14. adv_aero
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="adv_aero", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub AdvAero(ByRef a As Double, ByRef b As Double, ByRef c As Double, ByRef d As Double, ByRef e As Double, ByRef f As Double, ByRef g As Double, ByRef h As Double, ByRef i As Double, ByRef j As Double, ByRef k As Double, ByRef l As Double, ByRef m As Double, ByRef n As Double, ByRef o As Double, ByRef p As Double, ByRef q As Double, ByRef r As Double, ByRef s As Double, ByRef t As Integer)

    End Sub

    '15. molx
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="molx", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Molx(ByRef a As Double, ByRef b As Double, ByRef c As Double)

    End Sub

    '22.sub maindes, design point calculations
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="maindes", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub MainDesign(ByRef a As Double, ByRef b As Double, ByRef c As Double, ByRef d As Double, ByRef e As Double, ByRef f As Double, ByRef g As Double, ByRef h As Double, ByRef i As Double, ByRef j As Double, ByRef k As Double, ByRef l As Integer, ByRef m As Double, ByRef n As Double, ByRef o As Integer, ByRef p As Double, ByRef q As Double, ByRef r As Double, ByRef s As Double, ByRef t As Integer,
                     ByRef u As Double, ByRef v As Double, ByRef w As Double, ByRef x As Double,
                     ByRef y As Double, ByRef z As Double, ByRef aa As Double, ByRef bb As Double,
                     ByRef cc As Double, ByRef dd As Double, ByRef ee As Double, ByRef ff As Double,
                     ByRef gg As Double, ByRef hh As Double, ByRef ii As Double, ByRef jj As Double,
                     ByRef kk As Integer, ByVal ll() As Char, ByVal mm As Integer)

    End Sub

    '24.  Performance calculations of REV posts (MAIN_entry)
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="mainperf", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Mainperf(ByRef a As Double, ByRef b As Double,
                     ByRef c As Double, ByRef d As Double,
                     ByRef e As Double, ByRef f As Double,
                     ByRef g As Double, ByRef j As Double,
                     ByRef h As Double, ByRef i As Double,
                     ByRef k As Integer, ByRef l As Double,
                     ByRef m As Double, ByRef n As Integer,
                     ByRef o As Double, ByRef p As Double,
                     ByRef q As Double, ByRef r As Double,
                     ByRef s As Double, ByRef t As Integer,
                     ByRef u As Double, ByRef v As Double,
                     ByRef w As Double, ByRef x As Double,
                     ByRef y As Integer, ByRef z As Double,
                     ByRef aa As Double, ByRef bb As Integer,
                     ByRef cc As Double, ByRef dd As Integer,
                     ByVal ee() As Char, ByRef ff As Integer,
                     ByVal ggS() As Char, ByVal gg As Integer, ByVal hh As Integer)

    End Sub


    '25.  Performance calculations of REV posts (MAIN_entry)
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="mainrpmlist", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Mainrpmlist(ByRef a As Double, ByRef b As Double,
                     ByRef c As Double, ByRef d As Double,
                     ByRef e As Double, ByRef f As Double,
                     ByRef g As Double, ByRef h As Double,
                     ByRef i As Double, ByRef j As Double,
                     ByRef k As Integer, ByRef l As Double,
                     ByRef m As Double, ByRef n As Double,
                     ByRef o As Double, ByRef p As Integer,
                     ByRef q As Double, ByRef r As Double,
                     ByRef s As Double, ByRef t As Double,
                     ByRef u As Integer, ByRef v As Double,
                     ByRef w As Double, ByRef x As Integer,
                     ByVal y() As Char, ByRef z As Integer,
                     ByVal aaS() As Char, ByVal bb As Integer, ByVal cc As Integer)

    End Sub

    'sub trend, FTU output
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="trend", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Maindes(ByRef a As Double, ByRef b As Double,
                     ByRef c As Double, ByRef d As Double,
                     ByRef e As Double, ByRef f As Double,
                     ByRef g As Double, ByRef h As Double,
                     ByRef i As Double, ByRef j As Double,
                     ByRef k As Double, ByRef l As Double,
                     ByRef m As Double, ByRef n As Double,
                     ByRef o As Double, ByRef p As Integer,
                     ByRef q As Double, ByRef r As Double,
                     ByRef s As Double, ByRef t As Double,
                     ByRef u As Integer, ByRef v As Double,
                     ByRef w As Double, ByRef x As Double,
                     ByRef y As Double, ByRef z As Double,
                     ByRef aa As Double, ByRef bb As Double,
                     ByRef cc As Integer, ByRef dd As Double,
                     ByRef ee As Double, ByRef ff As Integer,
                     ByVal gg() As Char, ByRef hh As Integer,
                     ByVal iiS() As Char, ByVal jj As Integer, ByVal kk As Integer)

    End Sub

    '37.  sub_auto
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="sub_auto", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub SubAuto(ByRef a As Double,
                     ByRef b As Double,
                     ByRef c As Double)

    End Sub

    '38.  comphc, 
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="comphc", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Comphc(ByRef a As Double,
                    ByRef b As Double,
                    ByRef c As Double,
                    ByRef d As Double,
                    ByRef e As Double,
                    ByRef f As Double,
                    ByRef g As Double,
                    ByRef h As Double,
                    ByRef i As Double,
                    ByRef j As Double,
                    ByRef k As Double,
                    ByRef l As Double,
                    ByRef m As Double,
                    ByRef n As Double,
                    ByRef o As Double,
                    ByRef p As Double,
                    ByRef q As Double,
                    ByRef r As Double,
                    ByRef s As Double,
                    ByRef t As Double,
                    ByRef u As Double,
                    ByRef v As Double,
                    ByRef w As Double,
                    ByRef x As Double,
                    ByRef y As Integer)

    End Sub

    '19. SHAFT END DLL
    <Runtime.InteropServices.DllImport("ROTOR_DEF.dll", EntryPoint:="shaft_end", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub ShaftEnd(ByRef a As Double,
                     ByRef b As Double)

    End Sub
    '26.  FMD_DELTA calculations
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="fmd_delta", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub FmdDelta(ByRef a As Double,
                     ByRef b As Double,
                     ByRef c As Double,
                     ByRef d As Double,
                     ByRef e As Double,
                     ByRef f As Double,
                     ByRef g As Integer,
                     ByRef h As Integer,
                     ByRef i As Double,
                     ByRef j As Double,
                     ByRef k As Double,
                     ByRef l As Double,
                     ByRef m As Double,
                     ByRef n As Double,
                     ByRef o As Double,
                     ByRef p As Double,
                     ByRef q As Double,
                     ByRef r As Double,
                     ByRef s As Integer,
                     ByRef t As Double,
                     ByRef u As Double,
                     ByRef v As Double,
                     ByRef w As Double,
                     ByRef x As Double,
                     ByRef y As Double)

    End Sub


    '39      sub hotpx(p1,t1,capflow,hpint)
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="hotpx", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Hotpx(ByRef a As Double,
                 ByRef b As Double,
                 ByRef c As Double,
                 ByRef d As Double)
    End Sub

    '40      sub wotpx
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="wotpx", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Wotpx(ByRef a As Double,
                 ByRef b As Double,
                 ByRef c As Double,
                 ByRef d As Double)

    End Sub
    '41-42.      sub captotpx
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="captotpx", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Captotpx(ByRef a As Double,
                 ByRef b As Double,
                 ByRef c As Double,
                 ByRef d As Double)

    End Sub
    '42-46.      sub capvotpx
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="capvotpx", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Capvotpx(ByRef a As Double,
                 ByRef b As Double,
                 ByRef c As Double,
                 ByRef d As Double)

    End Sub
    '43-50.      sub zotpx   
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="zotpx", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Zotpx(ByRef a As Double,
                 ByRef b As Double,
                 ByRef c As Double,
                 ByRef d As Double)

    End Sub
    '44-51.  DOTPX, SD open, calculatios HERE
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="dotpx", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub Dotpx(ByRef a As Double,
                ByRef b As Double,
                ByRef cc As Double,
                ByRef d As Double)

    End Sub

End Module
End Namespace
