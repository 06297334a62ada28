' Stand-in for the program's hidden string table: the product's texts stay hidden, so each
' member returns a placeholder (its own name), or the plainest value of the form its callers
' need where they parse, format, filter or look controls up by it.
Namespace Global.App.Text

    Public NotInheritable Class StringTable

        Public Shared Function ResourceText20() As String
            Return NameOf(ResourceText20)
        End Function

        Public Shared Function ResourceText22() As String
            Return NameOf(ResourceText22)
        End Function

        Public Shared Function ResourceText24() As String
            Return NameOf(ResourceText24)
        End Function

        Public Shared Function ResourceText26() As String
            Return NameOf(ResourceText26)
        End Function

        Public Shared Function ResourceText27() As String
            Return NameOf(ResourceText27)
        End Function

        Public Shared Function ResourceText28() As String
            Return NameOf(ResourceText28)
        End Function

        Public Shared Function ResourceText30() As String
            Return NameOf(ResourceText30)
        End Function

        Public Shared Function ResourceText32() As String
            Return NameOf(ResourceText32)
        End Function

        Public Shared Function ResourceText34() As String
            Return NameOf(ResourceText34)
        End Function

        Public Shared Function ResourceText36() As String
            Return NameOf(ResourceText36)
        End Function

        Public Shared Function ResourceText49() As String
            Return ""
        End Function

        Public Shared Function ResourceText59() As String
            Return NameOf(ResourceText277)
        End Function

        Public Shared Function ResourceText60() As String
            Return NameOf(ResourceText60)
        End Function

        Public Shared Function ResourceText61() As String
            Return NameOf(ResourceText61)
        End Function

        Public Shared Function ResourceText62() As String
            Return NameOf(ResourceText62)
        End Function

        Public Shared Function ResourceText63() As String
            Return NameOf(ResourceText63)
        End Function

        Public Shared Function ResourceText64() As String
            Return NameOf(ResourceText64)
        End Function

        Public Shared Function ResourceText65() As String
            Return NameOf(ResourceText65)
        End Function

        Public Shared Function ResourceText66() As String
            Return "0"
        End Function

        Public Shared Function ResourceText67() As String
            Return NameOf(ResourceText67)
        End Function

        Public Shared Function ResourceText68() As String
            Return NameOf(ResourceText68)
        End Function

        Public Shared Function ResourceText69() As String
            Return NameOf(ResourceText69)
        End Function

        Public Shared Function ResourceText70() As String
            Return NameOf(ResourceText70)
        End Function

        Public Shared Function ResourceText71() As String
            Return "0"
        End Function

        Public Shared Function ResourceText72() As String
            Return NameOf(ResourceText72)
        End Function

        Public Shared Function ResourceText73() As String
            Return NameOf(ResourceText73)
        End Function

        Public Shared Function ResourceText74() As String
            Return NameOf(ResourceText74)
        End Function

        Public Shared Function ResourceText75() As String
            Return NameOf(ResourceText75)
        End Function

        Public Shared Function ResourceText76() As String
            Return NameOf(ResourceText76)
        End Function

        Public Shared Function ResourceText77() As String
            Return NameOf(ResourceText77)
        End Function

        Public Shared Function ResourceText78() As String
            Return NameOf(ResourceText78)
        End Function

        Public Shared Function ResourceText79() As String
            Return NameOf(ResourceText79)
        End Function

        Public Shared Function ResourceText80() As String
            Return NameOf(ResourceText80)
        End Function

        Public Shared Function ResourceText81() As String
            Return NameOf(ResourceText81)
        End Function

        Public Shared Function ResourceText82() As String
            Return NameOf(ResourceText82)
        End Function

        Public Shared Function ResourceText83() As String
            Return NameOf(ResourceText83)
        End Function

        Public Shared Function ResourceText84() As String
            Return NameOf(ResourceText84)
        End Function

        Public Shared Function ResourceText85() As String
            Return NameOf(ResourceText85)
        End Function

        Public Shared Function ResourceText86() As String
            Return NameOf(ResourceText86)
        End Function

        Public Shared Function ResourceText87() As String
            Return NameOf(ResourceText87)
        End Function

        Public Shared Function ResourceText88() As String
            Return NameOf(ResourceText88)
        End Function

        Public Shared Function ResourceText89() As String
            Return NameOf(ResourceText89)
        End Function

        Public Shared Function ResourceText90() As String
            Return NameOf(ResourceText90)
        End Function

        Public Shared Function ResourceText91() As String
            Return NameOf(ResourceText91)
        End Function

        Public Shared Function ResourceText92() As String
            Return NameOf(ResourceText92)
        End Function

        Public Shared Function ResourceText93() As String
            Return NameOf(ResourceText93)
        End Function

        Public Shared Function ResourceText94() As String
            Return NameOf(ResourceText94)
        End Function

        Public Shared Function ResourceText95() As String
            Return NameOf(ResourceText95)
        End Function

        Public Shared Function ResourceText96() As String
            Return NameOf(ResourceText96)
        End Function

        Public Shared Function ResourceText97() As String
            Return NameOf(ResourceText97)
        End Function

        Public Shared Function ResourceText98() As String
            Return NameOf(ResourceText98)
        End Function

        Public Shared Function ResourceText99() As String
            Return NameOf(ResourceText99)
        End Function

        Public Shared Function ResourceText100() As String
            Return NameOf(ResourceText100)
        End Function

        Public Shared Function ResourceText101() As String
            Return NameOf(ResourceText101)
        End Function

        Public Shared Function ResourceText102() As String
            Return NameOf(ResourceText102)
        End Function

        Public Shared Function ResourceText103() As String
            Return NameOf(ResourceText103)
        End Function

        Public Shared Function ResourceText104() As String
            Return NameOf(ResourceText104)
        End Function

        Public Shared Function ResourceText105() As String
            Return NameOf(ResourceText105)
        End Function

        Public Shared Function ResourceText106() As String
            Return NameOf(ResourceText106)
        End Function

        Public Shared Function ResourceText107() As String
            Return NameOf(ResourceText107)
        End Function

        Public Shared Function ResourceText108() As String
            Return NameOf(ResourceText108)
        End Function

        Public Shared Function ResourceText109() As String
            Return NameOf(ResourceText109)
        End Function

        Public Shared Function ResourceText110() As String
            Return NameOf(ResourceText110)
        End Function

        Public Shared Function ResourceText111() As String
            Return NameOf(ResourceText111)
        End Function

        Public Shared Function ResourceText112() As String
            Return NameOf(ResourceText112)
        End Function

        Public Shared Function ResourceText113() As String
            Return NameOf(ResourceText113)
        End Function

        Public Shared Function ResourceText114() As String
            Return NameOf(ResourceText114)
        End Function

        Public Shared Function ResourceText115() As String
            Return NameOf(ResourceText115)
        End Function

        Public Shared Function ResourceText116() As String
            Return NameOf(ResourceText116)
        End Function

        Public Shared Function ResourceText117() As String
            Return NameOf(ResourceText117)
        End Function

        Public Shared Function ResourceText118() As String
            Return NameOf(ResourceText118)
        End Function

        Public Shared Function ResourceText119() As String
            Return NameOf(ResourceText119)
        End Function

        Public Shared Function ResourceText120() As String
            Return NameOf(ResourceText120)
        End Function

        Public Shared Function ResourceText121() As String
            Return NameOf(ResourceText121)
        End Function

        Public Shared Function ResourceText122() As String
            Return NameOf(ResourceText122)
        End Function

        Public Shared Function ResourceText123() As String
            Return NameOf(ResourceText123)
        End Function

        Public Shared Function ResourceText124() As String
            Return NameOf(ResourceText124)
        End Function

        Public Shared Function ResourceText125() As String
            Return NameOf(ResourceText125)
        End Function

        Public Shared Function ResourceText126() As String
            Return NameOf(ResourceText126)
        End Function

        Public Shared Function ResourceText127() As String
            Return NameOf(ResourceText127)
        End Function

        Public Shared Function ResourceText128() As String
            Return NameOf(ResourceText128)
        End Function

        Public Shared Function ResourceText129() As String
            Return NameOf(ResourceText129)
        End Function

        Public Shared Function ResourceText130() As String
            Return NameOf(ResourceText130)
        End Function

        Public Shared Function ResourceText131() As String
            Return NameOf(ResourceText131)
        End Function

        Public Shared Function ResourceText132() As String
            Return NameOf(ResourceText132)
        End Function

        Public Shared Function ResourceText133() As String
            Return NameOf(ResourceText133)
        End Function

        Public Shared Function ResourceText134() As String
            Return NameOf(ResourceText134)
        End Function

        Public Shared Function ResourceText135() As String
            Return NameOf(ResourceText135)
        End Function

        Public Shared Function ResourceText136() As String
            Return NameOf(ResourceText136)
        End Function

        Public Shared Function ResourceText137() As String
            Return "0"
        End Function

        Public Shared Function ResourceText138() As String
            Return NameOf(ResourceText138)
        End Function

        Public Shared Function ResourceText139() As String
            Return "0"
        End Function

        Public Shared Function ResourceText140() As String
            Return NameOf(ResourceText140)
        End Function

        Public Shared Function ResourceText141() As String
            Return "0"
        End Function

        Public Shared Function ResourceText142() As String
            Return NameOf(ResourceText142)
        End Function

        Public Shared Function ResourceText143() As String
            Return NameOf(ResourceText143)
        End Function

        Public Shared Function ResourceText144() As String
            Return NameOf(ResourceText144)
        End Function

        Public Shared Function ResourceText145() As String
            Return NameOf(ResourceText145)
        End Function

        Public Shared Function ResourceText146() As String
            Return NameOf(ResourceText146)
        End Function

        Public Shared Function ResourceText147() As String
            Return NameOf(ResourceText147)
        End Function

        Public Shared Function ResourceText148() As String
            Return NameOf(ResourceText148)
        End Function

        Public Shared Function ResourceText149() As String
            Return NameOf(ResourceText149)
        End Function

        Public Shared Function ResourceText150() As String
            Return NameOf(ResourceText150)
        End Function

        Public Shared Function ResourceText151() As String
            Return NameOf(ResourceText151)
        End Function

        Public Shared Function ResourceText152() As String
            Return NameOf(ResourceText152)
        End Function

        Public Shared Function ResourceText153() As String
            Return NameOf(ResourceText153)
        End Function

        Public Shared Function ResourceText154() As String
            Return NameOf(ResourceText154)
        End Function

        Public Shared Function ResourceText155() As String
            Return NameOf(ResourceText155)
        End Function

        Public Shared Function ResourceText156() As String
            Return NameOf(ResourceText156)
        End Function

        Public Shared Function ResourceText157() As String
            Return NameOf(ResourceText157)
        End Function

        Public Shared Function ResourceText158() As String
            Return NameOf(ResourceText158)
        End Function

        Public Shared Function ResourceText159() As String
            Return NameOf(ResourceText159)
        End Function

        Public Shared Function ResourceText160() As String
            Return NameOf(ResourceText160)
        End Function

        Public Shared Function ResourceText161() As String
            Return NameOf(ResourceText161)
        End Function

        Public Shared Function ResourceText162() As String
            Return NameOf(ResourceText162)
        End Function

        Public Shared Function ResourceText163() As String
            Return NameOf(ResourceText163)
        End Function

        Public Shared Function ResourceText164() As String
            Return NameOf(ResourceText164)
        End Function

        Public Shared Function ResourceText165() As String
            Return NameOf(ResourceText165)
        End Function

        Public Shared Function ResourceText166() As String
            Return NameOf(ResourceText166)
        End Function

        Public Shared Function ResourceText167() As String
            Return NameOf(ResourceText167)
        End Function

        Public Shared Function ResourceText168() As String
            Return NameOf(ResourceText168)
        End Function

        Public Shared Function ResourceText169() As String
            Return NameOf(ResourceText169)
        End Function

        Public Shared Function ResourceText170() As String
            Return NameOf(ResourceText170)
        End Function

        Public Shared Function ResourceText171() As String
            Return NameOf(ResourceText171)
        End Function

        Public Shared Function ResourceText172() As String
            Return NameOf(ResourceText172)
        End Function

        Public Shared Function ResourceText173() As String
            Return NameOf(ResourceText173)
        End Function

        Public Shared Function ResourceText174() As String
            Return NameOf(ResourceText174)
        End Function

        Public Shared Function ResourceText175() As String
            Return NameOf(ResourceText175)
        End Function

        Public Shared Function ResourceText176() As String
            Return NameOf(ResourceText176)
        End Function

        Public Shared Function ResourceText177() As String
            Return NameOf(ResourceText177)
        End Function

        Public Shared Function ResourceText178() As String
            Return NameOf(ResourceText178)
        End Function

        Public Shared Function ResourceText179() As String
            Return NameOf(ResourceText179)
        End Function

        Public Shared Function ResourceText180() As String
            Return NameOf(ResourceText180)
        End Function

        Public Shared Function ResourceText181() As String
            Return "0"
        End Function

        Public Shared Function ResourceText182() As String
            Return NameOf(ResourceText182)
        End Function

        Public Shared Function ResourceText183() As String
            Return NameOf(ResourceText183)
        End Function

        Public Shared Function ResourceText184() As String
            Return NameOf(ResourceText184)
        End Function

        Public Shared Function ResourceText185() As String
            Return NameOf(ResourceText185)
        End Function

        Public Shared Function ResourceText186() As String
            Return NameOf(ResourceText186)
        End Function

        Public Shared Function ResourceText187() As String
            Return NameOf(ResourceText187)
        End Function

        Public Shared Function ResourceText188() As String
            Return NameOf(ResourceText188)
        End Function

        Public Shared Function ResourceText189() As String
            Return NameOf(ResourceText189)
        End Function

        Public Shared Function ResourceText190() As String
            Return NameOf(ResourceText190)
        End Function

        Public Shared Function ResourceText191() As String
            Return NameOf(ResourceText191)
        End Function

        Public Shared Function ResourceText192() As String
            Return NameOf(ResourceText192)
        End Function

        Public Shared Function ResourceText193() As String
            Return NameOf(ResourceText193)
        End Function

        Public Shared Function ResourceText194() As String
            Return NameOf(ResourceText194)
        End Function

        Public Shared Function ResourceText195() As String
            Return NameOf(ResourceText195)
        End Function

        Public Shared Function ResourceText196() As String
            Return NameOf(ResourceText196)
        End Function

        Public Shared Function ResourceText197() As String
            Return NameOf(ResourceText197)
        End Function

        Public Shared Function ResourceText198() As String
            Return NameOf(ResourceText198)
        End Function

        Public Shared Function ResourceText199() As String
            Return NameOf(ResourceText199)
        End Function

        Public Shared Function ResourceText200() As String
            Return NameOf(ResourceText200)
        End Function

        Public Shared Function ResourceText201() As String
            Return NameOf(ResourceText201)
        End Function

        Public Shared Function ResourceText202() As String
            Return NameOf(ResourceText202)
        End Function

        Public Shared Function ResourceText203() As String
            Return NameOf(ResourceText203)
        End Function

        Public Shared Function ResourceText204() As String
            Return NameOf(ResourceText204)
        End Function

        Public Shared Function ResourceText205() As String
            Return NameOf(ResourceText205)
        End Function

        Public Shared Function ResourceText206() As String
            Return NameOf(ResourceText206)
        End Function

        Public Shared Function ResourceText207() As String
            Return NameOf(ResourceText207)
        End Function

        Public Shared Function ResourceText208() As String
            Return NameOf(ResourceText208)
        End Function

        Public Shared Function ResourceText209() As String
            Return NameOf(ResourceText209)
        End Function

        Public Shared Function ResourceText210() As String
            Return NameOf(ResourceText210)
        End Function

        Public Shared Function ResourceText211() As String
            Return NameOf(ResourceText211)
        End Function

        Public Shared Function ResourceText212() As String
            Return NameOf(ResourceText212)
        End Function

        Public Shared Function ResourceText213() As String
            Return NameOf(ResourceText213)
        End Function

        Public Shared Function ResourceText214() As String
            Return NameOf(ResourceText214)
        End Function

        Public Shared Function ResourceText215() As String
            Return NameOf(ResourceText215)
        End Function

        Public Shared Function ResourceText216() As String
            Return NameOf(ResourceText216)
        End Function

        Public Shared Function ResourceText217() As String
            Return NameOf(ResourceText217)
        End Function

        Public Shared Function ResourceText218() As String
            Return NameOf(ResourceText218)
        End Function

        Public Shared Function ResourceText219() As String
            Return NameOf(ResourceText219)
        End Function

        Public Shared Function ResourceText220() As String
            Return NameOf(ResourceText220)
        End Function

        Public Shared Function ResourceText221() As String
            Return NameOf(ResourceText221)
        End Function

        Public Shared Function ResourceText222() As String
            Return NameOf(ResourceText222)
        End Function

        Public Shared Function ResourceText223() As String
            Return NameOf(ResourceText223)
        End Function

        Public Shared Function ResourceText224() As String
            Return NameOf(ResourceText224)
        End Function

        Public Shared Function ResourceText225() As String
            Return NameOf(ResourceText225)
        End Function

        Public Shared Function ResourceText226() As String
            Return NameOf(ResourceText226)
        End Function

        Public Shared Function ResourceText227() As String
            Return NameOf(ResourceText227)
        End Function

        Public Shared Function ResourceText228() As String
            Return NameOf(ResourceText228)
        End Function

        Public Shared Function ResourceText229() As String
            Return NameOf(ResourceText229)
        End Function

        Public Shared Function ResourceText230() As String
            Return NameOf(ResourceText230)
        End Function

        Public Shared Function ResourceText231() As String
            Return NameOf(ResourceText231)
        End Function

        Public Shared Function ResourceText232() As String
            Return NameOf(ResourceText232)
        End Function

        Public Shared Function ResourceText233() As String
            Return NameOf(ResourceText233)
        End Function

        Public Shared Function ResourceText234() As String
            Return NameOf(ResourceText234)
        End Function

        Public Shared Function ResourceText235() As String
            Return NameOf(ResourceText235)
        End Function

        Public Shared Function ResourceText236() As String
            Return NameOf(ResourceText236)
        End Function

        Public Shared Function ResourceText237() As String
            Return NameOf(ResourceText237)
        End Function

        Public Shared Function ResourceText238() As String
            Return NameOf(ResourceText238)
        End Function

        Public Shared Function ResourceText239() As String
            Return NameOf(ResourceText239)
        End Function

        Public Shared Function ResourceText240() As String
            Return NameOf(ResourceText240)
        End Function

        Public Shared Function ResourceText241() As String
            Return NameOf(ResourceText241)
        End Function

        Public Shared Function ResourceText242() As String
            Return NameOf(ResourceText242)
        End Function

        Public Shared Function ResourceText243() As String
            Return NameOf(ResourceText243)
        End Function

        Public Shared Function ResourceText244() As String
            Return NameOf(ResourceText244)
        End Function

        Public Shared Function ResourceText245() As String
            Return NameOf(ResourceText245)
        End Function

        Public Shared Function ResourceText246() As String
            Return NameOf(ResourceText246)
        End Function

        Public Shared Function ResourceText247() As String
            Return NameOf(ResourceText247)
        End Function

        Public Shared Function ResourceText248() As String
            Return NameOf(ResourceText248)
        End Function

        Public Shared Function ResourceText249() As String
            Return NameOf(ResourceText249)
        End Function

        Public Shared Function ResourceText250() As String
            Return NameOf(ResourceText250)
        End Function

        Public Shared Function ResourceText251() As String
            Return NameOf(ResourceText251)
        End Function

        Public Shared Function ResourceText252() As String
            Return NameOf(ResourceText252)
        End Function

        Public Shared Function ResourceText253() As String
            Return NameOf(ResourceText253)
        End Function

        Public Shared Function ResourceText254() As String
            Return NameOf(ResourceText254)
        End Function

        Public Shared Function ResourceText255() As String
            Return NameOf(ResourceText255)
        End Function

        Public Shared Function ResourceText256() As String
            Return NameOf(ResourceText256)
        End Function

        Public Shared Function ResourceText257() As String
            Return NameOf(ResourceText257)
        End Function

        Public Shared Function ResourceText258() As String
            Return NameOf(ResourceText258)
        End Function

        Public Shared Function ResourceText259() As String
            Return NameOf(ResourceText259)
        End Function

        Public Shared Function ResourceText260() As String
            Return NameOf(ResourceText260)
        End Function

        Public Shared Function ResourceText261() As String
            Return NameOf(ResourceText261)
        End Function

        Public Shared Function ResourceText262() As String
            Return NameOf(ResourceText262)
        End Function

        Public Shared Function ResourceText263() As String
            Return NameOf(ResourceText263)
        End Function

        Public Shared Function ResourceText264() As String
            Return "G"
        End Function

        Public Shared Function ResourceText265() As String
            Return NameOf(ResourceText265)
        End Function

        Public Shared Function ResourceText266() As String
            Return "G"
        End Function

        Public Shared Function ResourceText267() As String
            Return NameOf(ResourceText267)
        End Function

        Public Shared Function ResourceText268() As String
            Return NameOf(ResourceText268)
        End Function

        Public Shared Function ResourceText269() As String
            Return NameOf(ResourceText269)
        End Function

        Public Shared Function ResourceText270() As String
            Return "G"
        End Function

        Public Shared Function ResourceText271() As String
            Return NameOf(ResourceText271)
        End Function

        Public Shared Function ResourceText272() As String
            Return "G"
        End Function

        Public Shared Function ResourceText273() As String
            Return NameOf(ResourceText273)
        End Function

        Public Shared Function ResourceText274() As String
            Return NameOf(ResourceText274)
        End Function

        Public Shared Function ResourceText275() As String
            Return NameOf(ResourceText275)
        End Function

        Public Shared Function ResourceText276() As String
            Return NameOf(ResourceText276)
        End Function

        Public Shared Function ResourceText277() As String
            Return NameOf(ResourceText277)
        End Function

        Public Shared Function ResourceText278() As String
            Return NameOf(ResourceText278)
        End Function

        Public Shared Function ResourceText279() As String
            Return NameOf(ResourceText279)
        End Function

        Public Shared Function ResourceText280() As String
            Return NameOf(ResourceText280)
        End Function

        Public Shared Function ResourceText281() As String
            Return NameOf(ResourceText281)
        End Function

        Public Shared Function ResourceText282() As String
            Return "Files|*.*"
        End Function

    End Class

End Namespace
