' Stand-in for the program's hidden string table: the product's texts stay hidden, so each
' member returns a placeholder (its own name), or the plainest value of the form its callers
' need where they parse, format, filter or look controls up by it.
Namespace TextResources

    Public NotInheritable Class StringTable

        Public Shared Function GetText12() As String
            Return NameOf(GetText12)
        End Function

        Public Shared Function GetText13() As String
            Return NameOf(GetText13)
        End Function

        Public Shared Function GetText14() As String
            Return NameOf(GetText14)
        End Function

        Public Shared Function GetText15() As String
            Return NameOf(GetText15)
        End Function

        Public Shared Function GetText16() As String
            Return NameOf(GetText16)
        End Function

        Public Shared Function GetText17() As String
            Return NameOf(GetText17)
        End Function

        Public Shared Function GetText18() As String
            Return NameOf(GetText18)
        End Function

        Public Shared Function GetText20() As String
            Return NameOf(GetText20)
        End Function

        Public Shared Function GetText22() As String
            Return NameOf(GetText22)
        End Function

        Public Shared Function GetText24() As String
            Return NameOf(GetText24)
        End Function

        Public Shared Function GetText26() As String
            Return GetText200() & 1
        End Function

        Public Shared Function GetText27() As String
            Return GetText200() & 2
        End Function

        Public Shared Function GetText28() As String
            Return NameOf(GetText28)
        End Function

        Public Shared Function GetText30() As String
            Return GetText200() & 3
        End Function

        Public Shared Function GetText32() As String
            Return NameOf(GetText32)
        End Function

        Public Shared Function GetText34() As String
            Return GetText200() & 5
        End Function

        Public Shared Function GetText36() As String
            Return NameOf(GetText36)
        End Function

        Public Shared Function GetText49() As String
            Return ""
        End Function

        Public Shared Function GetText60() As String
            Return NameOf(GetText60)
        End Function

        Public Shared Function GetText61() As String
            Return NameOf(GetText61)
        End Function

        Public Shared Function GetText62() As String
            Return NameOf(GetText62)
        End Function

        Public Shared Function GetText63() As String
            Return NameOf(GetText63)
        End Function

        Public Shared Function GetText64() As String
            Return NameOf(GetText64)
        End Function

        Public Shared Function GetText65() As String
            Return NameOf(GetText65)
        End Function

        Public Shared Function GetText66() As String
            Return NameOf(GetText66)
        End Function

        Public Shared Function GetText67() As String
            Return NameOf(GetText67)
        End Function

        Public Shared Function GetText68() As String
            Return NameOf(GetText68)
        End Function

        Public Shared Function GetText69() As String
            Return NameOf(GetText69)
        End Function

        Public Shared Function GetText70() As String
            Return NameOf(GetText70)
        End Function

        Public Shared Function GetText71() As String
            Return NameOf(GetText71)
        End Function

        Public Shared Function GetText72() As String
            Return NameOf(GetText72)
        End Function

        Public Shared Function GetText73() As String
            Return NameOf(GetText73)
        End Function

        Public Shared Function GetText74() As String
            Return NameOf(GetText74)
        End Function

        Public Shared Function GetText75() As String
            Return NameOf(GetText75)
        End Function

        Public Shared Function GetText76() As String
            Return NameOf(GetText76)
        End Function

        Public Shared Function GetText77() As String
            Return NameOf(GetText77)
        End Function

        Public Shared Function GetText78() As String
            Return NameOf(GetText78)
        End Function

        Public Shared Function GetText79() As String
            Return NameOf(GetText79)
        End Function

        Public Shared Function GetText80() As String
            Return NameOf(GetText80)
        End Function

        Public Shared Function GetText81() As String
            Return NameOf(GetText81)
        End Function

        Public Shared Function GetText82() As String
            Return NameOf(GetText82)
        End Function

        Public Shared Function GetText83() As String
            Return NameOf(GetText83)
        End Function

        Public Shared Function GetText84() As String
            Return NameOf(GetText84)
        End Function

        Public Shared Function GetText85() As String
            Return NameOf(GetText85)
        End Function

        Public Shared Function GetText86() As String
            Return NameOf(GetText86)
        End Function

        Public Shared Function GetText87() As String
            Return NameOf(GetText87)
        End Function

        Public Shared Function GetText88() As String
            Return NameOf(GetText88)
        End Function

        Public Shared Function GetText89() As String
            Return NameOf(GetText89)
        End Function

        Public Shared Function GetText90() As String
            Return NameOf(GetText90)
        End Function

        Public Shared Function GetText91() As String
            Return NameOf(GetText91)
        End Function

        Public Shared Function GetText92() As String
            Return NameOf(GetText92)
        End Function

        Public Shared Function GetText93() As String
            Return NameOf(GetText93)
        End Function

        Public Shared Function GetText94() As String
            Return NameOf(GetText94)
        End Function

        Public Shared Function GetText95() As String
            Return GetText200() & 4
        End Function

        Public Shared Function GetText96() As String
            Return GetText200() & 6
        End Function

        Public Shared Function GetText97() As String
            Return GetText200() & 7
        End Function

        Public Shared Function GetText98() As String
            Return GetText200() & 8
        End Function

        Public Shared Function GetText99() As String
            Return GetText200() & 9
        End Function

        Public Shared Function GetText100() As String
            Return GetText200() & 10
        End Function

        Public Shared Function GetText101() As String
            Return GetText200() & 11
        End Function

        Public Shared Function GetText102() As String
            Return GetText200() & 12
        End Function

        Public Shared Function GetText103() As String
            Return GetText200() & 13
        End Function

        Public Shared Function GetText104() As String
            Return GetText200() & 14
        End Function

        Public Shared Function GetText105() As String
            Return GetText200() & 15
        End Function

        Public Shared Function GetText106() As String
            Return GetText200() & 16
        End Function

        Public Shared Function GetText107() As String
            Return GetText200() & 17
        End Function

        Public Shared Function GetText108() As String
            Return GetText200() & 18
        End Function

        Public Shared Function GetText109() As String
            Return GetText200() & 19
        End Function

        Public Shared Function GetText110() As String
            Return GetText200() & 20
        End Function

        Public Shared Function GetText111() As String
            Return GetText200() & 21
        End Function

        Public Shared Function GetText112() As String
            Return GetText200() & 22
        End Function

        Public Shared Function GetText113() As String
            Return GetText200() & 23
        End Function

        Public Shared Function GetText114() As String
            Return GetText200() & 24
        End Function

        Public Shared Function GetText115() As String
            Return GetText200() & 25
        End Function

        Public Shared Function GetText116() As String
            Return GetText200() & 26
        End Function

        Public Shared Function GetText117() As String
            Return GetText200() & 27
        End Function

        Public Shared Function GetText118() As String
            Return GetText200() & 28
        End Function

        Public Shared Function GetText119() As String
            Return GetText200() & 29
        End Function

        Public Shared Function GetText120() As String
            Return GetText200() & 30
        End Function

        Public Shared Function GetText121() As String
            Return GetText200() & 31
        End Function

        Public Shared Function GetText122() As String
            Return GetText200() & 32
        End Function

        Public Shared Function GetText123() As String
            Return GetText200() & 33
        End Function

        Public Shared Function GetText124() As String
            Return GetText200() & 34
        End Function

        Public Shared Function GetText125() As String
            Return GetText200() & 35
        End Function

        Public Shared Function GetText126() As String
            Return GetText200() & 36
        End Function

        Public Shared Function GetText127() As String
            Return NameOf(GetText127)
        End Function

        Public Shared Function GetText128() As String
            Return NameOf(GetText128)
        End Function

        Public Shared Function GetText129() As String
            Return NameOf(GetText129)
        End Function

        Public Shared Function GetText130() As String
            Return NameOf(GetText130)
        End Function

        Public Shared Function GetText131() As String
            Return NameOf(GetText131)
        End Function

        Public Shared Function GetText132() As String
            Return GetText200() & 46
        End Function

        Public Shared Function GetText133() As String
            Return "0"
        End Function

        Public Shared Function GetText134() As String
            Return NameOf(GetText134)
        End Function

        Public Shared Function GetText135() As String
            Return NameOf(GetText135)
        End Function

        Public Shared Function GetText136() As String
            Return GetText200() & 37
        End Function

        Public Shared Function GetText137() As String
            Return GetText200() & 38
        End Function

        Public Shared Function GetText138() As String
            Return GetText200() & 39
        End Function

        Public Shared Function GetText139() As String
            Return GetText200() & 40
        End Function

        Public Shared Function GetText140() As String
            Return GetText200() & 41
        End Function

        Public Shared Function GetText141() As String
            Return GetText200() & 42
        End Function

        Public Shared Function GetText142() As String
            Return GetText200() & 43
        End Function

        Public Shared Function GetText143() As String
            Return GetText200() & 44
        End Function

        Public Shared Function GetText144() As String
            Return GetText200() & 45
        End Function

        Public Shared Function GetText145() As String
            Return NameOf(GetText145)
        End Function

        Public Shared Function GetText146() As String
            Return NameOf(GetText146)
        End Function

        Public Shared Function GetText147() As String
            Return NameOf(GetText147)
        End Function

        Public Shared Function GetText148() As String
            Return NameOf(GetText148)
        End Function

        Public Shared Function GetText149() As String
            Return NameOf(GetText149)
        End Function

        Public Shared Function GetText150() As String
            Return NameOf(GetText150)
        End Function

        Public Shared Function GetText151() As String
            Return NameOf(GetText151)
        End Function

        Public Shared Function GetText152() As String
            Return NameOf(GetText152)
        End Function

        Public Shared Function GetText153() As String
            Return NameOf(GetText153)
        End Function

        Public Shared Function GetText154() As String
            Return NameOf(GetText154)
        End Function

        Public Shared Function GetText155() As String
            Return NameOf(GetText155)
        End Function

        Public Shared Function GetText156() As String
            Return NameOf(GetText156)
        End Function

        Public Shared Function GetText157() As String
            Return NameOf(GetText157)
        End Function

        Public Shared Function GetText158() As String
            Return NameOf(GetText158)
        End Function

        Public Shared Function GetText159() As String
            Return NameOf(GetText159)
        End Function

        Public Shared Function GetText160() As String
            Return NameOf(GetText160)
        End Function

        Public Shared Function GetText161() As String
            Return NameOf(GetText161)
        End Function

        Public Shared Function GetText162() As String
            Return GetText200() & 47
        End Function

        Public Shared Function GetText163() As String
            Return GetText200() & 48
        End Function

        Public Shared Function GetText164() As String
            Return GetText200() & 49
        End Function

        Public Shared Function GetText165() As String
            Return GetText200() & 50
        End Function

        Public Shared Function GetText166() As String
            Return GetText200() & 51
        End Function

        Public Shared Function GetText167() As String
            Return GetText200() & 52
        End Function

        Public Shared Function GetText168() As String
            Return GetText200() & 53
        End Function

        Public Shared Function GetText169() As String
            Return GetText200() & 54
        End Function

        Public Shared Function GetText170() As String
            Return GetText200() & 55
        End Function

        Public Shared Function GetText171() As String
            Return GetText200() & 56
        End Function

        Public Shared Function GetText172() As String
            Return GetText200() & 57
        End Function

        Public Shared Function GetText173() As String
            Return GetText200() & 58
        End Function

        Public Shared Function GetText174() As String
            Return GetText200() & 59
        End Function

        Public Shared Function GetText175() As String
            Return GetText200() & 60
        End Function

        Public Shared Function GetText176() As String
            Return GetText200() & 61
        End Function

        Public Shared Function GetText177() As String
            Return GetText200() & 62
        End Function

        Public Shared Function GetText178() As String
            Return GetText200() & 63
        End Function

        Public Shared Function GetText179() As String
            Return GetText200() & 64
        End Function

        Public Shared Function GetText180() As String
            Return NameOf(GetText180)
        End Function

        Public Shared Function GetText181() As String
            Return NameOf(GetText181)
        End Function

        Public Shared Function GetText182() As String
            Return GetText200() & 65
        End Function

        Public Shared Function GetText183() As String
            Return GetText200() & 66
        End Function

        Public Shared Function GetText184() As String
            Return GetText200() & 67
        End Function

        Public Shared Function GetText185() As String
            Return GetText200() & 68
        End Function

        Public Shared Function GetText186() As String
            Return GetText200() & 69
        End Function

        Public Shared Function GetText187() As String
            Return GetText200() & 70
        End Function

        Public Shared Function GetText188() As String
            Return GetText200() & 71
        End Function

        Public Shared Function GetText189() As String
            Return GetText200() & 72
        End Function

        Public Shared Function GetText190() As String
            Return GetText200() & 73
        End Function

        Public Shared Function GetText191() As String
            Return NameOf(GetText191)
        End Function

        Public Shared Function GetText192() As String
            Return NameOf(GetText192)
        End Function

        Public Shared Function GetText193() As String
            Return NameOf(GetText193)
        End Function

        Public Shared Function GetText194() As String
            Return NameOf(GetText194)
        End Function

        Public Shared Function GetText195() As String
            Return NameOf(GetText195)
        End Function

        Public Shared Function GetText196() As String
            Return NameOf(GetText196)
        End Function

        Public Shared Function GetText197() As String
            Return NameOf(GetText197)
        End Function

        Public Shared Function GetText198() As String
            Return NameOf(GetText198)
        End Function

        Public Shared Function GetText199() As String
            Return NameOf(GetText199)
        End Function

        Public Shared Function GetText200() As String
            Return "Box"
        End Function

        Public Shared Function GetText201() As String
            Return "0"
        End Function

        Public Shared Function GetText202() As String
            Return IO.Path.DirectorySeparatorChar & "materials.csv"
        End Function

        Public Shared Function GetText203() As String
            Return NameOf(GetText203)
        End Function

        Public Shared Function GetText204() As String
            Return ","
        End Function

        Public Shared Function GetText205() As String
            Return NameOf(GetText205)
        End Function

        Public Shared Function GetText206() As String
            Return NameOf(GetText206)
        End Function

        Public Shared Function GetText207() As String
            Return NameOf(GetText207)
        End Function

        Public Shared Function GetText208() As String
            Return "0.00"
        End Function

        Public Shared Function GetText209() As String
            Return NameOf(GetText209)
        End Function

        Public Shared Function GetText210() As String
            Return NameOf(GetText210)
        End Function

        Public Shared Function GetText211() As String
            Return "0.00"
        End Function

        Public Shared Function GetText212() As String
            Return NameOf(GetText212)
        End Function

        Public Shared Function GetText213() As String
            Return NameOf(GetText213)
        End Function

        Public Shared Function GetText214() As String
            Return NameOf(GetText214)
        End Function

        Public Shared Function GetText215() As String
            Return NameOf(GetText215)
        End Function

        Public Shared Function GetText216() As String
            Return NameOf(GetText216)
        End Function

        Public Shared Function GetText217() As String
            Return NameOf(GetText217)
        End Function

        Public Shared Function GetText218() As String
            Return NameOf(GetText218)
        End Function

        Public Shared Function GetText219() As String
            Return NameOf(GetText219)
        End Function

        Public Shared Function GetText220() As String
            Return NameOf(GetText220)
        End Function

        Public Shared Function GetText221() As String
            Return IO.Path.DirectorySeparatorChar & "install.id"
        End Function

        Public Shared Function GetText222() As String
            Return String.Concat(Enumerable.Repeat(NameOf(GetText222), 26))
        End Function

        Public Shared Function GetText223() As String
            Return "X2"
        End Function

        Public Shared Function GetText224() As String
            Return NameOf(GetText224)
        End Function

        Public Shared Function GetText225() As String
            Return String.Concat(Enumerable.Repeat(NameOf(GetText225), 26))
        End Function

        Public Shared Function GetText226() As String
            Return NameOf(GetText226)
        End Function

        Public Shared Function GetText227() As String
            Return NameOf(GetText227)
        End Function

        Public Shared Function GetText228() As String
            Return NameOf(GetText228)
        End Function

        Public Shared Function GetText229() As String
            Return NameOf(GetText229)
        End Function

        Public Shared Function GetText230() As String
            Return NameOf(GetText230)
        End Function

        Public Shared Function GetText231() As String
            Return NameOf(GetText231)
        End Function

        Public Shared Function GetText232() As String
            Return NameOf(GetText232)
        End Function

        Public Shared Function GetText233() As String
            Return NameOf(GetText233)
        End Function

        Public Shared Function GetText234() As String
            Return "HKEY_CURRENT_USER\Software\ImpellerStress"
        End Function

        Public Shared Function GetText235() As String
            Return NameOf(GetText235)
        End Function

        Public Shared Function GetText236() As String
            Return NameOf(GetText236)
        End Function

        Public Shared Function GetText237() As String
            Return NameOf(GetText237)
        End Function

        Public Shared Function GetText238() As String
            Return NameOf(GetText238)
        End Function

        Public Shared Function GetText239() As String
            Return NameOf(GetText239)
        End Function

        Public Shared Function GetText240() As String
            Return NameOf(GetText240)
        End Function

        Public Shared Function GetText241() As String
            Return NameOf(GetText241)
        End Function

        Public Shared Function GetText242() As String
            Return NameOf(GetText242)
        End Function

        Public Shared Function GetText243() As String
            Return NameOf(GetText243)
        End Function

        Public Shared Function GetText244() As String
            Return NameOf(GetText244)
        End Function

        Public Shared Function GetText245() As String
            Return "yyyyMMddHHmmss"
        End Function

        Public Shared Function GetText246() As String
            Return "X2"
        End Function

        Public Shared Function GetText247() As String
            Return "00010101000000"
        End Function

        Public Shared Function GetText248() As String
            Return "localhost"
        End Function

        Public Shared Function GetText249() As String
            Return "localhost"
        End Function

        Public Shared Function GetText250() As String
            Return NameOf(GetText250).Substring(0, 9)
        End Function

        Public Shared Function GetText251() As String
            Return NameOf(GetText251)
        End Function

        Public Shared Function GetText252() As String
            Return NameOf(GetText252)
        End Function

        Public Shared Function GetText253() As String
            Return NameOf(GetText253)
        End Function

    End Class

End Namespace
