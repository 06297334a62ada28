' Stand-in for the program's hidden string table: the product's texts stay hidden, so each
' member returns a placeholder (its own name), or the plainest value of the form its callers
' need where they parse, format, filter or look controls up by it.
Namespace Global.Localization

    Public NotInheritable Class StringTable

        Public Shared Function GetString1() As String
            Return NameOf(GetString1)
        End Function

        Public Shared Function GetString3() As String
            Return NameOf(GetString3)
        End Function

        Public Shared Function GetString5() As String
            Return NameOf(GetString5)
        End Function

        Public Shared Function GetString7() As String
            Return GetString61() & 1
        End Function

        Public Shared Function GetString8() As String
            Return GetString61() & 2
        End Function

        Public Shared Function GetString9() As String
            Return NameOf(GetString9)
        End Function

        Public Shared Function GetString11() As String
            Return GetString61() & 3
        End Function

        Public Shared Function GetString13() As String
            Return NameOf(GetString13)
        End Function

        Public Shared Function GetString15() As String
            Return GetString61() & 5
        End Function

        Public Shared Function GetString17() As String
            Return NameOf(GetString17)
        End Function

        Public Shared Function GetString30() As String
            Return ""
        End Function

        Public Shared Function GetString40() As String
            Return NameOf(GetString40)
        End Function

        Public Shared Function GetString41() As String
            Return NameOf(GetString41)
        End Function

        Public Shared Function GetString42() As String
            Return GetString40()
        End Function

        Public Shared Function GetString43() As String
            Return NameOf(GetString43)
        End Function

        Public Shared Function GetString44() As String
            Return NameOf(GetString44)
        End Function

        Public Shared Function GetString45() As String
            Return NameOf(GetString45)
        End Function

        Public Shared Function GetString46() As String
            Return NameOf(GetString46)
        End Function

        Public Shared Function GetString47() As String
            Return NameOf(GetString47)
        End Function

        Public Shared Function GetString48() As String
            Return NameOf(GetString48)
        End Function

        Public Shared Function GetString49() As String
            Return NameOf(GetString49)
        End Function

        Public Shared Function GetString50() As String
            Return "G"
        End Function

        Public Shared Function GetString51() As String
            Return "G"
        End Function

        Public Shared Function GetString52() As String
            Return "G"
        End Function

        Public Shared Function GetString53() As String
            Return "G"
        End Function

        Public Shared Function GetString54() As String
            Return "G"
        End Function

        Public Shared Function GetString55() As String
            Return "G"
        End Function

        Public Shared Function GetString56() As String
            Return "G"
        End Function

        Public Shared Function GetString57() As String
            Return "G"
        End Function

        Public Shared Function GetString58() As String
            Return "G"
        End Function

        Public Shared Function GetString59() As String
            Return "G"
        End Function

        Public Shared Function GetString60() As String
            Return "G"
        End Function

        Public Shared Function GetString61() As String
            Return NameOf(GetString61)
        End Function

        Public Shared Function GetString62() As String
            Return "G"
        End Function

        Public Shared Function GetString63() As String
            Return "Files|*.*"
        End Function

        Public Shared Function GetString64() As String
            Return NameOf(GetString64)
        End Function

        Public Shared Function GetString65() As String
            Return "0"
        End Function

        Public Shared Function GetString66() As String
            Return GetString61() & 4
        End Function

        Public Shared Function GetString67() As String
            Return GetString61() & 6
        End Function

        Public Shared Function GetString68() As String
            Return GetString61() & 7
        End Function

        Public Shared Function GetString69() As String
            Return GetString61() & 8
        End Function

        Public Shared Function GetString70() As String
            Return GetString61() & 9
        End Function

        Public Shared Function GetString71() As String
            Return GetString61() & 10
        End Function

        Public Shared Function GetString72() As String
            Return GetString61() & 11
        End Function

        Public Shared Function GetString73() As String
            Return GetString61() & 12
        End Function

        Public Shared Function GetString74() As String
            Return GetString61() & 13
        End Function

        Public Shared Function GetString75() As String
            Return GetString61() & 14
        End Function

        Public Shared Function GetString76() As String
            Return GetString61() & 15
        End Function

        Public Shared Function GetString77() As String
            Return GetString61() & 16
        End Function

        Public Shared Function GetString78() As String
            Return GetString61() & 17
        End Function

        Public Shared Function GetString79() As String
            Return GetString61() & 18
        End Function

        Public Shared Function GetString80() As String
            Return GetString61() & 19
        End Function

        Public Shared Function GetString81() As String
            Return GetString61() & 20
        End Function

        Public Shared Function GetString82() As String
            Return GetString61() & 21
        End Function

        Public Shared Function GetString83() As String
            Return NameOf(GetString83)
        End Function

        Public Shared Function GetString84() As String
            Return NameOf(GetString84)
        End Function

        Public Shared Function GetString85() As String
            Return NameOf(GetString85)
        End Function

        Public Shared Function GetString86() As String
            Return NameOf(GetString86)
        End Function

        Public Shared Function GetString87() As String
            Return NameOf(GetString87)
        End Function

        Public Shared Function GetString88() As String
            Return NameOf(GetString88)
        End Function

        Public Shared Function GetString89() As String
            Return NameOf(GetString89)
        End Function

        Public Shared Function GetString90() As String
            Return NameOf(GetString90)
        End Function

        Public Shared Function GetString91() As String
            Return NameOf(GetString91)
        End Function

        Public Shared Function GetString92() As String
            Return NameOf(GetString92)
        End Function

        Public Shared Function GetString93() As String
            Return NameOf(GetString93)
        End Function

        Public Shared Function GetString94() As String
            Return NameOf(GetString94)
        End Function

        Public Shared Function GetString95() As String
            Return NameOf(GetString95)
        End Function

        Public Shared Function GetString96() As String
            Return NameOf(GetString96)
        End Function

        Public Shared Function GetString97() As String
            Return NameOf(GetString97)
        End Function

        Public Shared Function GetString98() As String
            Return NameOf(GetString98)
        End Function

        Public Shared Function GetString99() As String
            Return NameOf(GetString99)
        End Function

        Public Shared Function GetString100() As String
            Return NameOf(GetString100)
        End Function

        Public Shared Function GetString101() As String
            Return NameOf(GetString101)
        End Function

        Public Shared Function GetString102() As String
            Return NameOf(GetString102)
        End Function

        Public Shared Function GetString103() As String
            Return NameOf(GetString103)
        End Function

        Public Shared Function GetString104() As String
            Return NameOf(GetString104)
        End Function

        Public Shared Function GetString105() As String
            Return NameOf(GetString105)
        End Function

        Public Shared Function GetString106() As String
            Return NameOf(GetString106)
        End Function

        Public Shared Function GetString107() As String
            Return NameOf(GetString107)
        End Function

        Public Shared Function GetString108() As String
            Return NameOf(GetString108)
        End Function

        Public Shared Function GetString109() As String
            Return NameOf(GetString109)
        End Function

        Public Shared Function GetString110() As String
            Return NameOf(GetString110)
        End Function

        Public Shared Function GetString111() As String
            Return NameOf(GetString111)
        End Function

        Public Shared Function GetString112() As String
            Return NameOf(GetString112)
        End Function

        Public Shared Function GetString113() As String
            Return NameOf(GetString113)
        End Function

        Public Shared Function GetString114() As String
            Return NameOf(GetString114)
        End Function

        Public Shared Function GetString115() As String
            Return NameOf(GetString115)
        End Function

        Public Shared Function GetString116() As String
            Return NameOf(GetString116)
        End Function

        Public Shared Function GetString117() As String
            Return NameOf(GetString117)
        End Function

        Public Shared Function GetString118() As String
            Return NameOf(GetString118)
        End Function

        Public Shared Function GetString119() As String
            Return NameOf(GetString119)
        End Function

        Public Shared Function GetString120() As String
            Return NameOf(GetString120)
        End Function

        Public Shared Function GetString121() As String
            Return NameOf(GetString121)
        End Function

        Public Shared Function GetString122() As String
            Return NameOf(GetString122)
        End Function

        Public Shared Function GetString123() As String
            Return NameOf(GetString123)
        End Function

        Public Shared Function GetString124() As String
            Return NameOf(GetString124)
        End Function

        Public Shared Function GetString125() As String
            Return NameOf(GetString125)
        End Function

        Public Shared Function GetString126() As String
            Return NameOf(GetString126)
        End Function

        Public Shared Function GetString127() As String
            Return NameOf(GetString127)
        End Function

        Public Shared Function GetString128() As String
            Return NameOf(GetString128)
        End Function

        Public Shared Function GetString129() As String
            Return NameOf(GetString129)
        End Function

        Public Shared Function GetString130() As String
            Return NameOf(GetString130)
        End Function

        Public Shared Function GetString131() As String
            Return NameOf(GetString131)
        End Function

        Public Shared Function GetString132() As String
            Return NameOf(GetString132)
        End Function

        Public Shared Function GetString133() As String
            Return NameOf(GetString133)
        End Function

        Public Shared Function GetString134() As String
            Return NameOf(GetString134)
        End Function

        Public Shared Function GetString135() As String
            Return NameOf(GetString135)
        End Function

        Public Shared Function GetString136() As String
            Return NameOf(GetString136)
        End Function

        Public Shared Function GetString137() As String
            Return NameOf(GetString137)
        End Function

        Public Shared Function GetString138() As String
            Return NameOf(GetString138)
        End Function

        Public Shared Function GetString139() As String
            Return NameOf(GetString139)
        End Function

        Public Shared Function GetString140() As String
            Return NameOf(GetString140)
        End Function

        Public Shared Function GetString141() As String
            Return NameOf(GetString141)
        End Function

        Public Shared Function GetString142() As String
            Return NameOf(GetString142)
        End Function

        Public Shared Function GetString143() As String
            Return NameOf(GetString143)
        End Function

        Public Shared Function GetString144() As String
            Return NameOf(GetString144)
        End Function

        Public Shared Function GetString145() As String
            Return NameOf(GetString145)
        End Function

        Public Shared Function GetString146() As String
            Return NameOf(GetString146)
        End Function

        Public Shared Function GetString147() As String
            Return NameOf(GetString147)
        End Function

        Public Shared Function GetString148() As String
            Return NameOf(GetString148)
        End Function

        Public Shared Function GetString149() As String
            Return NameOf(GetString149)
        End Function

        Public Shared Function GetString150() As String
            Return NameOf(GetString150)
        End Function

        Public Shared Function GetString151() As String
            Return NameOf(GetString151)
        End Function

        Public Shared Function GetString152() As String
            Return NameOf(GetString152)
        End Function

        Public Shared Function GetString153() As String
            Return NameOf(GetString153)
        End Function

        Public Shared Function GetString154() As String
            Return NameOf(GetString154)
        End Function

        Public Shared Function GetString155() As String
            Return NameOf(GetString155)
        End Function

        Public Shared Function GetString156() As String
            Return NameOf(GetString156)
        End Function

        Public Shared Function GetString157() As String
            Return NameOf(GetString157)
        End Function

        Public Shared Function GetString158() As String
            Return NameOf(GetString158)
        End Function

        Public Shared Function GetString159() As String
            Return NameOf(GetString159)
        End Function

        Public Shared Function GetString160() As String
            Return NameOf(GetString160)
        End Function

        Public Shared Function GetString161() As String
            Return NameOf(GetString161)
        End Function

        Public Shared Function GetString162() As String
            Return NameOf(GetString162)
        End Function

        Public Shared Function GetString163() As String
            Return NameOf(GetString163)
        End Function

        Public Shared Function GetString164() As String
            Return NameOf(GetString164)
        End Function

        Public Shared Function GetString165() As String
            Return NameOf(GetString165)
        End Function

        Public Shared Function GetString166() As String
            Return NameOf(GetString166)
        End Function

        Public Shared Function GetString167() As String
            Return NameOf(GetString167)
        End Function

        Public Shared Function GetString168() As String
            Return NameOf(GetString168)
        End Function

        Public Shared Function GetString169() As String
            Return NameOf(GetString169)
        End Function

        Public Shared Function GetString170() As String
            Return NameOf(GetString170)
        End Function

        Public Shared Function GetString171() As String
            Return NameOf(GetString171)
        End Function

        Public Shared Function GetString172() As String
            Return NameOf(GetString172)
        End Function

        Public Shared Function GetString173() As String
            Return NameOf(GetString173)
        End Function

        Public Shared Function GetString174() As String
            Return NameOf(GetString174)
        End Function

        Public Shared Function GetString175() As String
            Return NameOf(GetString175)
        End Function

        Public Shared Function GetString176() As String
            Return NameOf(GetString176)
        End Function

        Public Shared Function GetString177() As String
            Return NameOf(GetString177)
        End Function

        Public Shared Function GetString178() As String
            Return NameOf(GetString178)
        End Function

        Public Shared Function GetString179() As String
            Return NameOf(GetString179)
        End Function

        Public Shared Function GetString180() As String
            Return NameOf(GetString180)
        End Function

        Public Shared Function GetString181() As String
            Return NameOf(GetString181)
        End Function

        Public Shared Function GetString182() As String
            Return NameOf(GetString182)
        End Function

        Public Shared Function GetString183() As String
            Return NameOf(GetString183)
        End Function

        Public Shared Function GetString184() As String
            Return NameOf(GetString184)
        End Function

        Public Shared Function GetString185() As String
            Return NameOf(GetString185)
        End Function

        Public Shared Function GetString186() As String
            Return NameOf(GetString186)
        End Function

        Public Shared Function GetString187() As String
            Return NameOf(GetString187)
        End Function

        Public Shared Function GetString188() As String
            Return NameOf(GetString188)
        End Function

        Public Shared Function GetString189() As String
            Return NameOf(GetString189)
        End Function

        Public Shared Function GetString190() As String
            Return NameOf(GetString190)
        End Function

        Public Shared Function GetString191() As String
            Return NameOf(GetString191)
        End Function

        Public Shared Function GetString192() As String
            Return NameOf(GetString192)
        End Function

        Public Shared Function GetString193() As String
            Return NameOf(GetString193)
        End Function

        Public Shared Function GetString194() As String
            Return NameOf(GetString194)
        End Function

        Public Shared Function GetString195() As String
            Return NameOf(GetString195)
        End Function

        Public Shared Function GetString196() As String
            Return NameOf(GetString196)
        End Function

        Public Shared Function GetString197() As String
            Return NameOf(GetString197)
        End Function

        Public Shared Function GetString198() As String
            Return NameOf(GetString198)
        End Function

        Public Shared Function GetString199() As String
            Return NameOf(GetString199)
        End Function

        Public Shared Function GetString200() As String
            Return NameOf(GetString200)
        End Function

        Public Shared Function GetString201() As String
            Return NameOf(GetString201)
        End Function

        Public Shared Function GetString202() As String
            Return NameOf(GetString202)
        End Function

        Public Shared Function GetString203() As String
            Return NameOf(GetString203)
        End Function

        Public Shared Function GetString204() As String
            Return NameOf(GetString204)
        End Function

        Public Shared Function GetString205() As String
            Return NameOf(GetString205)
        End Function

        Public Shared Function GetString206() As String
            Return NameOf(GetString206)
        End Function

        Public Shared Function GetString207() As String
            Return NameOf(GetString207)
        End Function

        Public Shared Function GetString208() As String
            Return NameOf(GetString208)
        End Function

        Public Shared Function GetString209() As String
            Return NameOf(GetString209)
        End Function

        Public Shared Function GetString210() As String
            Return NameOf(GetString210)
        End Function

        Public Shared Function GetString211() As String
            Return NameOf(GetString211)
        End Function

        Public Shared Function GetString212() As String
            Return NameOf(GetString212)
        End Function

        Public Shared Function GetString213() As String
            Return NameOf(GetString213)
        End Function

        Public Shared Function GetString214() As String
            Return NameOf(GetString214)
        End Function

        Public Shared Function GetString215() As String
            Return NameOf(GetString215)
        End Function

        Public Shared Function GetString216() As String
            Return NameOf(GetString216)
        End Function

        Public Shared Function GetString217() As String
            Return NameOf(GetString217)
        End Function

        Public Shared Function GetString218() As String
            Return NameOf(GetString218)
        End Function

        Public Shared Function GetString219() As String
            Return NameOf(GetString219)
        End Function

        Public Shared Function GetString220() As String
            Return NameOf(GetString220)
        End Function

        Public Shared Function GetString221() As String
            Return NameOf(GetString221)
        End Function

        Public Shared Function GetString222() As String
            Return NameOf(GetString222)
        End Function

        Public Shared Function GetString223() As String
            Return NameOf(GetString223)
        End Function

        Public Shared Function GetString224() As String
            Return NameOf(GetString224)
        End Function

        Public Shared Function GetString225() As String
            Return NameOf(GetString225)
        End Function

        Public Shared Function GetString226() As String
            Return NameOf(GetString226)
        End Function

        Public Shared Function GetString227() As String
            Return NameOf(GetString227)
        End Function

        Public Shared Function GetString228() As String
            Return NameOf(GetString228)
        End Function

        Public Shared Function GetString229() As String
            Return NameOf(GetString229)
        End Function

        Public Shared Function GetString230() As String
            Return NameOf(GetString230)
        End Function

        Public Shared Function GetString231() As String
            Return NameOf(GetString231)
        End Function

        Public Shared Function GetString232() As String
            Return NameOf(GetString232)
        End Function

        Public Shared Function GetString233() As String
            Return NameOf(GetString233)
        End Function

        Public Shared Function GetString234() As String
            Return NameOf(GetString234)
        End Function

        Public Shared Function GetString235() As String
            Return NameOf(GetString235)
        End Function

        Public Shared Function GetString236() As String
            Return NameOf(GetString236)
        End Function

        Public Shared Function GetString237() As String
            Return NameOf(GetString237)
        End Function

        Public Shared Function GetString238() As String
            Return NameOf(GetString238)
        End Function

        Public Shared Function GetString239() As String
            Return NameOf(GetString239)
        End Function

        Public Shared Function GetString240() As String
            Return NameOf(GetString240)
        End Function

        Public Shared Function GetString241() As String
            Return NameOf(GetString241)
        End Function

        Public Shared Function GetString242() As String
            Return NameOf(GetString242)
        End Function

        Public Shared Function GetString243() As String
            Return NameOf(GetString243)
        End Function

        Public Shared Function GetString244() As String
            Return NameOf(GetString244)
        End Function

        Public Shared Function GetString245() As String
            Return NameOf(GetString245)
        End Function

        Public Shared Function GetString246() As String
            Return NameOf(GetString246)
        End Function

        Public Shared Function GetString247() As String
            Return NameOf(GetString247)
        End Function

        Public Shared Function GetString248() As String
            Return NameOf(GetString248)
        End Function

        Public Shared Function GetString249() As String
            Return NameOf(GetString249)
        End Function

        Public Shared Function GetString250() As String
            Return NameOf(GetString250)
        End Function

        Public Shared Function GetString251() As String
            Return NameOf(GetString251)
        End Function

        Public Shared Function GetString252() As String
            Return NameOf(GetString252)
        End Function

        Public Shared Function GetString253() As String
            Return NameOf(GetString253)
        End Function

        Public Shared Function GetString254() As String
            Return NameOf(GetString254)
        End Function

        Public Shared Function GetString255() As String
            Return NameOf(GetString255)
        End Function

        Public Shared Function GetString256() As String
            Return NameOf(GetString256)
        End Function

        Public Shared Function GetString257() As String
            Return NameOf(GetString257)
        End Function

        Public Shared Function GetString258() As String
            Return NameOf(GetString258)
        End Function

        Public Shared Function GetString259() As String
            Return NameOf(GetString259)
        End Function

        Public Shared Function GetString260() As String
            Return NameOf(GetString260)
        End Function

        Public Shared Function GetString261() As String
            Return NameOf(GetString261)
        End Function

        Public Shared Function GetString262() As String
            Return NameOf(GetString262)
        End Function

        Public Shared Function GetString263() As String
            Return NameOf(GetString263)
        End Function

        Public Shared Function GetString264() As String
            Return NameOf(GetString264)
        End Function

        Public Shared Function GetString265() As String
            Return NameOf(GetString265)
        End Function

        Public Shared Function GetString266() As String
            Return NameOf(GetString266)
        End Function

        Public Shared Function GetString267() As String
            Return NameOf(GetString267)
        End Function

        Public Shared Function GetString268() As String
            Return NameOf(GetString268)
        End Function

    End Class

End Namespace
