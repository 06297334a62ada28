Namespace Analysis
Partial Module CompressorSolver
    ''' <summary>
    ''' Geometry and flow results of one case (CalculationModule.vb:213, :531): called like the other
    ''' entry points of the native calculation library, so it is declared with them.
    ''' </summary>
    <Runtime.InteropServices.DllImport("MAIN_ENTRY.dll", EntryPoint:="z_valori", ExactSpelling:=True, CharSet:=Runtime.InteropServices.CharSet.Ansi, SetLastError:=True)>
    Public Sub z_valori(ByRef diam As Double, ByRef qpr As Double, ByRef lenQ As Double, ByRef qdalpha As Double, ByRef rad As Double,
                        ByRef ek As Double, ByRef qt As Double, ByRef ey As Double, ByRef b As Double, ByRef beta As Double,
                        ByRef phi As Double, ByRef b2 As Double, ByRef vact As Double, ByRef volT As Double, ByRef res1 As Double,
                        ByRef ekRes As Double, ByRef qRes As Double, ByRef res4 As Double, ByRef res5 As Double, ByRef res6 As Double,
                        ByRef res7 As Double, ByRef res8 As Double, ByRef res9 As Double, ByRef alfa As Double, ByRef mode As Integer)
    End Sub
End Module
End Namespace
