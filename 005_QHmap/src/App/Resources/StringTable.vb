' Stand-in for the program's hidden string table: the product's texts stay hidden, so each
' member returns a placeholder (its own name), or the plainest value of the form its callers
' need where they parse, format, filter or look controls up by it.
Namespace Global.App.Resources

    Public NotInheritable Class StringTable

        Public Shared Function aB() As String
            Return NameOf(aB)
        End Function

        Public Shared Function aC() As String
            Return NameOf(aC)
        End Function

        Public Shared Function AcceptButtonText() As String
            Return NameOf(AcceptButtonText)
        End Function

        Public Shared Function AgreeCheckBoxText() As String
            Return NameOf(AgreeCheckBoxText)
        End Function

        Public Shared Function aI() As String
            Return "G"
        End Function

        Public Shared Function aJ() As String
            Return "G"
        End Function

        Public Shared Function al() As String
            Return NameOf(al)
        End Function

        Public Shared Function aM() As String
            Return NameOf(aM)
        End Function

        Public Shared Function an() As String
            Return NameOf(an)
        End Function

        Public Shared Function aO() As String
            Return NameOf(aO)
        End Function

        Public Shared Function aP() As String
            Return NameOf(aP)
        End Function

        Public Shared Function aQ() As String
            Return NameOf(aQ)
        End Function

        Public Shared Function aR() As String
            Return NameOf(aR)
        End Function

        Public Shared Function [aS]() As String
            Return NameOf([aS])
        End Function

        Public Shared Function aT() As String
            Return NameOf(aT)
        End Function

        Public Shared Function aU() As String
            Return NameOf(aU)
        End Function

        Public Shared Function aV() As String
            Return NameOf(aV)
        End Function

        Public Shared Function aW() As String
            Return NameOf(aW)
        End Function

        Public Shared Function aX() As String
            Return "Microsoft Sans Serif"
        End Function

        Public Shared Function aZ() As String
            Return NameOf(aZ)
        End Function

        Public Shared Function B() As String
            Return NameOf(B)
        End Function

        Public Shared Function Ba() As String
            Return NameOf(Ba)
        End Function

        Public Shared Function bb() As String
            Return NameOf(bb)
        End Function

        Public Shared Function bd() As String
            Return NameOf(bd)
        End Function

        Public Shared Function be() As String
            Return NameOf(be)
        End Function

        Public Shared Function bf() As String
            Return NameOf(bf)
        End Function

        Public Shared Function bG() As String
            Return NameOf(bG)
        End Function

        Public Shared Function bI() As String
            Return NameOf(bI)
        End Function

        Public Shared Function Bj() As String
            Return NameOf(Bj)
        End Function

        Public Shared Function bK() As String
            Return NameOf(bK)
        End Function

        Public Shared Function Blank() As String
            Return ""
        End Function

        Public Shared Function BlankText() As String
            Return ""
        End Function

        Public Shared Function bM() As String
            Return NameOf(bM)
        End Function

        Public Shared Function BO() As String
            Return NameOf(BO)
        End Function

        Public Shared Function BP() As String
            Return "0"
        End Function

        Public Shared Function Bq() As String
            Return NameOf(Bq)
        End Function

        Public Shared Function br() As String
            Return NameOf(br)
        End Function

        Public Shared Function BS() As String
            Return NameOf(BS)
        End Function

        Public Shared Function BT() As String
            Return NameOf(BT)
        End Function

        Public Shared Function Bu() As String
            Return NameOf(Bu)
        End Function

        Public Shared Function Button1Name() As String
            Return NameOf(Button1Name)
        End Function

        Public Shared Function Button2Name() As String
            Return NameOf(Button2Name)
        End Function

        Public Shared Function bV() As String
            Return NameOf(bV)
        End Function

        Public Shared Function [BY]() As String
            Return NameOf([BY])
        End Function

        Public Shared Function C() As String
            Return NameOf(C)
        End Function

        Public Shared Function CachedText59() As String
            Return NameOf(CachedText59)
        End Function

        Public Shared Function CachedText74() As String
            Return NameOf(CachedText74)
        End Function

        Public Shared Function CachedText241() As String
            Return NameOf(CachedText241)
        End Function

        Public Shared Function CachedText295() As String
            Return NameOf(CachedText295)
        End Function

        Public Shared Function CachedText346() As String
            Return NameOf(CachedText346)
        End Function

        Public Shared Function CachedText347() As String
            Return NameOf(CachedText347)
        End Function

        Public Shared Function CachedText348() As String
            Return NameOf(CachedText348)
        End Function

        Public Shared Function CachedText349() As String
            Return NameOf(CachedText349)
        End Function

        Public Shared Function CachedText350() As String
            Return NameOf(CachedText350)
        End Function

        Public Shared Function CachedText351() As String
            Return NameOf(CachedText351)
        End Function

        Public Shared Function CachedText352() As String
            Return NameOf(CachedText352)
        End Function

        Public Shared Function CachedText353() As String
            Return NameOf(CachedText353)
        End Function

        Public Shared Function CachedText354() As String
            Return NameOf(CachedText354)
        End Function

        Public Shared Function CachedText355() As String
            Return NameOf(CachedText355)
        End Function

        Public Shared Function CachedText356() As String
            Return NameOf(CachedText356)
        End Function

        Public Shared Function CachedText357() As String
            Return NameOf(CachedText357)
        End Function

        Public Shared Function CachedText358() As String
            Return NameOf(CachedText358)
        End Function

        Public Shared Function CachedText359() As String
            Return NameOf(CachedText359)
        End Function

        Public Shared Function CachedText360() As String
            Return NameOf(CachedText360)
        End Function

        Public Shared Function CachedText361() As String
            Return NameOf(CachedText361)
        End Function

        Public Shared Function CachedText362() As String
            Return NameOf(CachedText362)
        End Function

        Public Shared Function CachedText363() As String
            Return NameOf(CachedText363)
        End Function

        Public Shared Function CachedText364() As String
            Return NameOf(CachedText364)
        End Function

        Public Shared Function CachedText365() As String
            Return NameOf(CachedText365)
        End Function

        Public Shared Function CachedText366() As String
            Return NameOf(CachedText366)
        End Function

        Public Shared Function CachedText367() As String
            Return NameOf(CachedText367)
        End Function

        Public Shared Function CachedText368() As String
            Return NameOf(CachedText368)
        End Function

        Public Shared Function CachedText369() As String
            Return NameOf(CachedText369)
        End Function

        Public Shared Function CachedText370() As String
            Return NameOf(CachedText370)
        End Function

        Public Shared Function CachedText371() As String
            Return NameOf(CachedText371)
        End Function

        Public Shared Function CachedText372() As String
            Return NameOf(CachedText372)
        End Function

        Public Shared Function CachedText373() As String
            Return NameOf(CachedText373)
        End Function

        Public Shared Function CachedText374() As String
            Return NameOf(CachedText374)
        End Function

        Public Shared Function CachedText375() As String
            Return NameOf(CachedText375)
        End Function

        Public Shared Function CachedText376() As String
            Return NameOf(CachedText376)
        End Function

        Public Shared Function CachedText377() As String
            Return NameOf(CachedText377)
        End Function

        Public Shared Function CachedText378() As String
            Return NameOf(CachedText378)
        End Function

        Public Shared Function CachedText379() As String
            Return NameOf(CachedText379)
        End Function

        Public Shared Function CachedText380() As String
            Return NameOf(CachedText380)
        End Function

        Public Shared Function CachedText381() As String
            Return NameOf(CachedText381)
        End Function

        Public Shared Function CachedText382() As String
            Return NameOf(CachedText382)
        End Function

        Public Shared Function CachedText383() As String
            Return NameOf(CachedText383)
        End Function

        Public Shared Function CachedText384() As String
            Return NameOf(CachedText384)
        End Function

        Public Shared Function CachedText385() As String
            Return NameOf(CachedText385)
        End Function

        Public Shared Function CachedText386() As String
            Return NameOf(CachedText386)
        End Function

        Public Shared Function CachedText387() As String
            Return NameOf(CachedText387)
        End Function

        Public Shared Function CachedText388() As String
            Return NameOf(CachedText388)
        End Function

        Public Shared Function CachedText389() As String
            Return NameOf(CachedText389)
        End Function

        Public Shared Function CachedText390() As String
            Return NameOf(CachedText390)
        End Function

        Public Shared Function CachedText391() As String
            Return NameOf(CachedText391)
        End Function

        Public Shared Function CachedText392() As String
            Return NameOf(CachedText392)
        End Function

        Public Shared Function CachedText393() As String
            Return NameOf(CachedText393)
        End Function

        Public Shared Function CachedText394() As String
            Return NameOf(CachedText394)
        End Function

        Public Shared Function CachedText395() As String
            Return NameOf(CachedText395)
        End Function

        Public Shared Function CachedText396() As String
            Return NameOf(CachedText396)
        End Function

        Public Shared Function CachedText397() As String
            Return NameOf(CachedText397)
        End Function

        Public Shared Function CachedText398() As String
            Return NameOf(CachedText398)
        End Function

        Public Shared Function CachedText399() As String
            Return NameOf(CachedText399)
        End Function

        Public Shared Function CachedText400() As String
            Return NameOf(CachedText400)
        End Function

        Public Shared Function CachedText401() As String
            Return NameOf(CachedText401)
        End Function

        Public Shared Function CachedText402() As String
            Return NameOf(CachedText402)
        End Function

        Public Shared Function CachedText403() As String
            Return NameOf(CachedText403)
        End Function

        Public Shared Function CachedText404() As String
            Return NameOf(CachedText404)
        End Function

        Public Shared Function CachedText405() As String
            Return NameOf(CachedText405)
        End Function

        Public Shared Function CachedText406() As String
            Return NameOf(CachedText406)
        End Function

        Public Shared Function CachedText407() As String
            Return NameOf(CachedText407)
        End Function

        Public Shared Function CachedText408() As String
            Return NameOf(CachedText408)
        End Function

        Public Shared Function CachedText409() As String
            Return NameOf(CachedText409)
        End Function

        Public Shared Function CachedText410() As String
            Return NameOf(CachedText410)
        End Function

        Public Shared Function CachedText411() As String
            Return NameOf(CachedText411)
        End Function

        Public Shared Function CachedText412() As String
            Return NameOf(CachedText412)
        End Function

        Public Shared Function CachedText413() As String
            Return NameOf(CachedText413)
        End Function

        Public Shared Function CachedText414() As String
            Return NameOf(CachedText414)
        End Function

        Public Shared Function CachedText415() As String
            Return NameOf(CachedText415)
        End Function

        Public Shared Function CachedText416() As String
            Return NameOf(CachedText416)
        End Function

        Public Shared Function CachedText417() As String
            Return NameOf(CachedText417)
        End Function

        Public Shared Function CachedText418() As String
            Return NameOf(CachedText418)
        End Function

        Public Shared Function CachedText419() As String
            Return NameOf(CachedText419)
        End Function

        Public Shared Function CachedText420() As String
            Return NameOf(CachedText420)
        End Function

        Public Shared Function CachedText421() As String
            Return NameOf(CachedText421)
        End Function

        Public Shared Function CachedText422() As String
            Return NameOf(CachedText422)
        End Function

        Public Shared Function CachedText423() As String
            Return NameOf(CachedText423)
        End Function

        Public Shared Function CachedText424() As String
            Return NameOf(CachedText424)
        End Function

        Public Shared Function CachedText425() As String
            Return NameOf(CachedText425)
        End Function

        Public Shared Function CachedText426() As String
            Return NameOf(CachedText426)
        End Function

        Public Shared Function CachedText427() As String
            Return NameOf(CachedText427)
        End Function

        Public Shared Function CachedText428() As String
            Return NameOf(CachedText428)
        End Function

        Public Shared Function CachedText429() As String
            Return NameOf(CachedText429)
        End Function

        Public Shared Function CachedText430() As String
            Return NameOf(CachedText430)
        End Function

        Public Shared Function CachedText431() As String
            Return NameOf(CachedText431)
        End Function

        Public Shared Function CachedText432() As String
            Return NameOf(CachedText432)
        End Function

        Public Shared Function CachedText433() As String
            Return NameOf(CachedText433)
        End Function

        Public Shared Function CachedText434() As String
            Return NameOf(CachedText434)
        End Function

        Public Shared Function CachedText435() As String
            Return NameOf(CachedText435)
        End Function

        Public Shared Function CachedText440() As String
            Return NameOf(CachedText440)
        End Function

        Public Shared Function CachedText441() As String
            Return NameOf(CachedText441)
        End Function

        Public Shared Function CachedText442() As String
            Return "ann_config_"
        End Function

        Public Shared Function CachedText445() As String
            Return NameOf(CachedText445)
        End Function

        Public Shared Function CachedText446() As String
            Return IO.Path.DirectorySeparatorChar
        End Function

        Public Shared Function CachedText447() As String
            Return ".log"
        End Function

        Public Shared Function CachedText448() As String
            Return NameOf(CachedText448)
        End Function

        Public Shared Function CachedText449() As String
            Return NameOf(CachedText449)
        End Function

        Public Shared Function CachedText450() As String
            Return NameOf(CachedText450)
        End Function

        Public Shared Function CachedText451() As String
            Return NameOf(CachedText451)
        End Function

        Public Shared Function CachedText452() As String
            Return NameOf(CachedText452)
        End Function

        Public Shared Function CachedText470() As String
            Return "0.00"
        End Function

        Public Shared Function CachedText472() As String
            Return NameOf(CachedText472)
        End Function

        Public Shared Function CachedText475() As String
            Return NameOf(CachedText475)
        End Function

        Public Shared Function CachedText484() As String
            Return NameOf(CachedText484)
        End Function

        Public Shared Function CachedText485() As String
            Return NameOf(CachedText485)
        End Function

        Public Shared Function CachedText486() As String
            Return NameOf(CachedText486)
        End Function

        Public Shared Function CachedText487() As String
            Return "*" & CachedText447()
        End Function

        Public Shared Function CachedText488() As String
            Return NameOf(CachedText488)
        End Function

        Public Shared Function CachedText489() As String
            Return "yyyyMMdd"
        End Function

        Public Shared Function CachedText490() As String
            Return NameOf(CachedText490)
        End Function

        Public Shared Function CachedText491() As String
            Return NameOf(CachedText491)
        End Function

        Public Shared Function CachedText492() As String
            Return NameOf(CachedText492)
        End Function

        Public Shared Function CachedText493() As String
            Return NameOf(CachedText493)
        End Function

        Public Shared Function CachedText494() As String
            Return NameOf(CachedText494)
        End Function

        Public Shared Function CachedText495() As String
            Return NameOf(CachedText495)
        End Function

        Public Shared Function CachedText496() As String
            Return NameOf(CachedText496)
        End Function

        Public Shared Function CachedText497() As String
            Return NameOf(CachedText497)
        End Function

        Public Shared Function CachedText498() As String
            Return NameOf(CachedText498)
        End Function

        Public Shared Function CachedText499() As String
            Return NameOf(CachedText499)
        End Function

        Public Shared Function CachedText500() As String
            Return NameOf(CachedText500)
        End Function

        Public Shared Function CachedText501() As String
            Return NameOf(CachedText501)
        End Function

        Public Shared Function CachedText502() As String
            Return NameOf(CachedText502)
        End Function

        Public Shared Function CachedText503() As String
            Return NameOf(CachedText503)
        End Function

        Public Shared Function CachedText504() As String
            Return NameOf(CachedText504)
        End Function

        Public Shared Function CachedText505() As String
            Return ".dat"
        End Function

        Public Shared Function CachedText506() As String
            Return ".lst"
        End Function

        Public Shared Function CachedText507() As String
            Return NameOf(CachedText507)
        End Function

        Public Shared Function CachedText508() As String
            Return ","
        End Function

        Public Shared Function CachedText509() As String
            Return NameOf(CachedText509)
        End Function

        Public Shared Function CachedText518() As String
            Return NameOf(CachedText518)
        End Function

        Public Shared Function CachedText519() As String
            Return "Data Source=localhost;Initial Catalog=QHmap;Integrated Security=True"
        End Function

        Public Shared Function CachedText520() As String
            Return NameOf(CachedText520)
        End Function

        Public Shared Function CachedText521() As String
            Return NameOf(CachedText521)
        End Function

        Public Shared Function CachedText522() As String
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "version.txt")
        End Function

        Public Shared Function CachedText523() As String
            Return NameOf(CachedText523)
        End Function

        Public Shared Function CachedText524() As String
            Return NameOf(CachedText524)
        End Function

        Public Shared Function CachedText525() As String
            Return NameOf(CachedText525)
        End Function

        Public Shared Function CachedText526() As String
            Return NameOf(CachedText526)
        End Function

        Public Shared Function CachedText527() As String
            Return NameOf(CachedText527)
        End Function

        Public Shared Function CachedText528() As String
            Return NameOf(CachedText528)
        End Function

        Public Shared Function CachedText529() As String
            Return NameOf(CachedText529)
        End Function

        Public Shared Function CachedText530() As String
            Return NameOf(CachedText530)
        End Function

        Public Shared Function CachedText531() As String
            Return NameOf(CachedText531)
        End Function

        Public Shared Function CachedText532() As String
            Return NameOf(CachedText532)
        End Function

        Public Shared Function CachedText533() As String
            Return NameOf(CachedText533)
        End Function

        Public Shared Function CachedText534() As String
            Return NameOf(CachedText534)
        End Function

        Public Shared Function CachedText535() As String
            Return NameOf(CachedText535)
        End Function

        Public Shared Function CachedText536() As String
            Return NameOf(CachedText536)
        End Function

        Public Shared Function CachedText537() As String
            Return NameOf(CachedText537)
        End Function

        Public Shared Function CachedText538() As String
            Return NameOf(CachedText538)
        End Function

        Public Shared Function CachedText539() As String
            Return NameOf(CachedText539)
        End Function

        Public Shared Function CachedText540() As String
            Return NameOf(CachedText540)
        End Function

        Public Shared Function CachedText541() As String
            Return NameOf(CachedText541)
        End Function

        Public Shared Function CachedText542() As String
            Return NameOf(CachedText542)
        End Function

        Public Shared Function CachedText543() As String
            Return NameOf(CachedText543)
        End Function

        Public Shared Function CachedText544() As String
            Return NameOf(CachedText544)
        End Function

        Public Shared Function CachedText545() As String
            Return NameOf(CachedText545)
        End Function

        Public Shared Function CachedText546() As String
            Return NameOf(CachedText546)
        End Function

        Public Shared Function CachedText547() As String
            Return NameOf(CachedText547)
        End Function

        Public Shared Function CachedText548() As String
            Return NameOf(CachedText548)
        End Function

        Public Shared Function CachedText549() As String
            Return NameOf(CachedText549)
        End Function

        Public Shared Function CachedText550() As String
            Return NameOf(CachedText550)
        End Function

        Public Shared Function CachedText551() As String
            Return NameOf(CachedText551)
        End Function

        Public Shared Function CachedText552() As String
            Return NameOf(CachedText552)
        End Function

        Public Shared Function CachedText553() As String
            Return NameOf(CachedText553)
        End Function

        Public Shared Function CachedText554() As String
            Return NameOf(CachedText554)
        End Function

        Public Shared Function CachedText555() As String
            Return NameOf(CachedText555)
        End Function

        Public Shared Function CachedText556() As String
            Return NameOf(CachedText556)
        End Function

        Public Shared Function CachedText557() As String
            Return NameOf(CachedText557)
        End Function

        Public Shared Function CachedText558() As String
            Return NameOf(CachedText558)
        End Function

        Public Shared Function CachedText559() As String
            Return NameOf(CachedText559)
        End Function

        Public Shared Function CachedText560() As String
            Return NameOf(CachedText560)
        End Function

        Public Shared Function CachedText561() As String
            Return NameOf(CachedText561)
        End Function

        Public Shared Function CachedText562() As String
            Return NameOf(CachedText562)
        End Function

        Public Shared Function CachedText563() As String
            Return NameOf(CachedText563)
        End Function

        Public Shared Function CachedText564() As String
            Return NameOf(CachedText564)
        End Function

        Public Shared Function CachedText565() As String
            Return NameOf(CachedText565)
        End Function

        Public Shared Function CachedText566() As String
            Return NameOf(CachedText566)
        End Function

        Public Shared Function CachedText567() As String
            Return NameOf(CachedText567)
        End Function

        Public Shared Function CachedText568() As String
            Return NameOf(CachedText568)
        End Function

        Public Shared Function CachedText569() As String
            Return NameOf(CachedText569)
        End Function

        Public Shared Function CachedText570() As String
            Return NameOf(CachedText570)
        End Function

        Public Shared Function CachedText571() As String
            Return NameOf(CachedText571)
        End Function

        Public Shared Function CachedText572() As String
            Return NameOf(CachedText572)
        End Function

        Public Shared Function CachedText573() As String
            Return "G"
        End Function

        Public Shared Function CachedText574() As String
            Return "G"
        End Function

        Public Shared Function CachedText575() As String
            Return "G"
        End Function

        Public Shared Function CachedText576() As String
            Return "G"
        End Function

        Public Shared Function CachedText577() As String
            Return "G"
        End Function

        Public Shared Function CachedText578() As String
            Return "G"
        End Function

        Public Shared Function CachedText579() As String
            Return NameOf(CachedText579)
        End Function

        Public Shared Function CachedText580() As String
            Return "G"
        End Function

        Public Shared Function CachedText581() As String
            Return "G"
        End Function

        Public Shared Function CachedText582() As String
            Return NameOf(CachedText582)
        End Function

        Public Shared Function CachedText583() As String
            Return NameOf(CachedText583)
        End Function

        Public Shared Function CachedText584() As String
            Return "G"
        End Function

        Public Shared Function CachedText585() As String
            Return NameOf(CachedText585)
        End Function

        Public Shared Function CachedText586() As String
            Return NameOf(CachedText586) & "|*" & CachedText587()
        End Function

        Public Shared Function CachedText587() As String
            Return ".txt"
        End Function

        Public Shared Function CachedText588() As String
            Return NameOf(CachedText588)
        End Function

        Public Shared Function CachedText589() As String
            Return NameOf(CachedText589)
        End Function

        Public Shared Function CachedText590() As String
            Return NameOf(CachedText590)
        End Function

        Public Shared Function CachedText591() As String
            Return NameOf(CachedText591)
        End Function

        Public Shared Function CachedText592() As String
            Return NameOf(CachedText592)
        End Function

        Public Shared Function CachedText593() As String
            Return NameOf(CachedText593)
        End Function

        Public Shared Function CachedText594() As String
            Return "HKEY_CURRENT_USER\Software\QHmap"
        End Function

        Public Shared Function CachedText595() As String
            Return NameOf(CachedText595)
        End Function

        Public Shared Function CachedText596() As String
            Return "Substring"
        End Function

        Public Shared Function CachedText597() As String
            Return NameOf(CachedText597)
        End Function

        Public Shared Function CachedText598() As String
            Return NameOf(CachedText598)
        End Function

        Public Shared Function CachedText599() As String
            Return NameOf(CachedText599)
        End Function

        Public Shared Function CachedText600() As String
            Return NameOf(CachedText600)
        End Function

        Public Shared Function CachedText601() As String
            Return NameOf(CachedText601)
        End Function

        Public Shared Function CachedText602() As String
            Return NameOf(CachedText602)
        End Function

        Public Shared Function CachedText603() As String
            Return NameOf(CachedText603)
        End Function

        Public Shared Function CachedText604() As String
            Return vbTab
        End Function

        Public Shared Function CachedText605() As String
            Return "Value"
        End Function

        Public Shared Function CachedText606() As String
            Return "1"
        End Function

        Public Shared Function CachedText607() As String
            Return "2"
        End Function

        Public Shared Function CachedText608() As String
            Return "3"
        End Function

        Public Shared Function CachedText609() As String
            Return "7"
        End Function

        Public Shared Function CachedText610() As String
            Return "8"
        End Function

        Public Shared Function CachedText611() As String
            Return "9"
        End Function

        Public Shared Function CachedText612() As String
            Return "10"
        End Function

        Public Shared Function CachedText613() As String
            Return NameOf(CachedText613)
        End Function

        Public Shared Function CachedText614() As String
            Return NameOf(CachedText614)
        End Function

        Public Shared Function CachedText615() As String
            Return "http://localhost/QHmap/version.txt"
        End Function

        Public Shared Function CachedText616() As String
            Return NameOf(CachedText616)
        End Function

        Public Shared Function CachedText617() As String
            Return NameOf(CachedText617)
        End Function

        Public Shared Function CachedText618() As String
            Return "http://localhost/QHmap/"
        End Function

        Public Shared Function CachedText619() As String
            Return NameOf(CachedText619)
        End Function

        Public Shared Function CachedText620() As String
            Return NameOf(CachedText620)
        End Function

        Public Shared Function CachedText621() As String
            Return NameOf(CachedText621)
        End Function

        Public Shared Function CachedText622() As String
            Return NameOf(CachedText622)
        End Function

        Public Shared Function CachedText623() As String
            Return NameOf(CachedText623)
        End Function

        Public Shared Function CachedText624() As String
            Return "Microsoft Sans Serif"
        End Function

        Public Shared Function CachedText625() As String
            Return NameOf(CachedText625)
        End Function

        Public Shared Function CachedText626() As String
            Return "G"
        End Function

        Public Shared Function CachedText627() As String
            Return "G"
        End Function

        Public Shared Function CachedText628() As String
            Return "G"
        End Function

        Public Shared Function CachedText629() As String
            Return NameOf(CachedText629)
        End Function

        Public Shared Function CachedText630() As String
            Return NameOf(CachedText630)
        End Function

        Public Shared Function CachedText631() As String
            Return NameOf(CachedText631)
        End Function

        Public Shared Function CachedText632() As String
            Return NameOf(CachedText632)
        End Function

        Public Shared Function CachedText633() As String
            Return NameOf(CachedText633)
        End Function

        Public Shared Function CachedText634() As String
            Return NameOf(CachedText634)
        End Function

        Public Shared Function CachedText635() As String
            Return NameOf(CachedText635)
        End Function

        Public Shared Function CachedText636() As String
            Return NameOf(CachedText636)
        End Function

        Public Shared Function CachedText637() As String
            Return NameOf(CachedText637)
        End Function

        Public Shared Function CachedText638() As String
            Return NameOf(CachedText638)
        End Function

        Public Shared Function CachedText639() As String
            Return NameOf(CachedText639) & "|*" & CachedText447()
        End Function

        Public Shared Function CachedText640() As String
            Return NameOf(CachedText640)
        End Function

        Public Shared Function CachedText641() As String
            Return NameOf(CachedText641)
        End Function

        Public Shared Function CachedText642() As String
            Return NameOf(CachedText642)
        End Function

        Public Shared Function CachedText643() As String
            Return NameOf(CachedText643)
        End Function

        Public Shared Function CachedText644() As String
            Return NameOf(CachedText644)
        End Function

        Public Shared Function CachedText645() As String
            Return NameOf(CachedText645)
        End Function

        Public Shared Function CachedText646() As String
            Return NameOf(CachedText646)
        End Function

        Public Shared Function CachedText647() As String
            Return NameOf(CachedText647)
        End Function

        Public Shared Function CachedText648() As String
            Return NameOf(CachedText648)
        End Function

        Public Shared Function CachedText649() As String
            Return NameOf(CachedText649)
        End Function

        Public Shared Function CachedText650() As String
            Return NameOf(CachedText650)
        End Function

        Public Shared Function CachedText651() As String
            Return NameOf(CachedText651)
        End Function

        Public Shared Function CachedText652() As String
            Return NameOf(CachedText652)
        End Function

        Public Shared Function CachedText653() As String
            Return NameOf(CachedText653)
        End Function

        Public Shared Function CachedText654() As String
            Return NameOf(CachedText654)
        End Function

        Public Shared Function CachedText657() As String
            Return NameOf(CachedText657)
        End Function

        Public Shared Function CachedText672() As String
            Return NameOf(CachedText672)
        End Function

        Public Shared Function CachedText675() As String
            Return NameOf(CachedText675)
        End Function

        Public Shared Function CachedText681() As String
            Return NameOf(CachedText681)
        End Function

        Public Shared Function CachedText683() As String
            Return NameOf(CachedText683)
        End Function

        Public Shared Function CachedText694() As String
            Return NameOf(CachedText694)
        End Function

        Public Shared Function CachedText696() As String
            Return NameOf(CachedText696)
        End Function

        Public Shared Function CachedText698() As String
            Return NameOf(CachedText698)
        End Function

        Public Shared Function CachedText700() As String
            Return NameOf(CachedText700)
        End Function

        Public Shared Function CachedText702() As String
            Return NameOf(CachedText702)
        End Function

        Public Shared Function CachedText704() As String
            Return NameOf(CachedText704)
        End Function

        Public Shared Function CachedText706() As String
            Return NameOf(CachedText706)
        End Function

        Public Shared Function CachedText708() As String
            Return NameOf(CachedText708)
        End Function

        Public Shared Function CachedText710() As String
            Return NameOf(CachedText710)
        End Function

        Public Shared Function CachedText713() As String
            Return NameOf(CachedText713)
        End Function

        Public Shared Function CachedText716() As String
            Return NameOf(CachedText716)
        End Function

        Public Shared Function CachedText719() As String
            Return NameOf(CachedText719)
        End Function

        Public Shared Function CachedText722() As String
            Return NameOf(CachedText722)
        End Function

        Public Shared Function CachedText727() As String
            Return NameOf(CachedText727)
        End Function

        Public Shared Function CachedText729() As String
            Return NameOf(CachedText729)
        End Function

        Public Shared Function CachedTextReplacement() As String
            Return ""
        End Function

        Public Shared Function CancelButtonText() As String
            Return NameOf(CancelButtonText)
        End Function

        Public Shared Function Ce() As String
            Return NameOf(Ce)
        End Function

        Public Shared Function CG() As String
            Return NameOf(CG)
        End Function

        Public Shared Function CH() As String
            Return NameOf(CH)
        End Function

        Public Shared Function ChartFontName() As String
            Return "Microsoft Sans Serif"
        End Function

        Public Shared Function CheckBox1Name() As String
            Return NameOf(CheckBox1Name)
        End Function

        Public Shared Function cn() As String
            Return NameOf(cn)
        End Function

        Public Shared Function CO() As String
            Return "G"
        End Function

        Public Shared Function ContourProgressBarName() As String
            Return NameOf(ContourProgressBarName)
        End Function

        Public Shared Function ContourProgressBarTitle() As String
            Return NameOf(ContourProgressBarTitle)
        End Function

        Public Shared Function CostSummaryFormat() As String
            Return "G"
        End Function

        Public Shared Function cp() As String
            Return NameOf(cp)
        End Function

        Public Shared Function cq() As String
            Return NameOf(cq)
        End Function

        Public Shared Function cR() As String
            Return NameOf(cR)
        End Function

        Public Shared Function Cs() As String
            Return "0.00"
        End Function

        Public Shared Function cX() As String
            Return NameOf(cX)
        End Function

        Public Shared Function cy() As String
            Return NameOf(cy)
        End Function

        Public Shared Function D() As String
            Return NameOf(D)
        End Function

        Public Shared Function DaysText() As String
            Return NameOf(DaysText)
        End Function

        Public Shared Function DC() As String
            Return NameOf(DC)
        End Function

        Public Shared Function DD() As String
            Return NameOf(DD)
        End Function

        Public Shared Function De() As String
            Return NameOf(De)
        End Function

        Public Shared Function DefaultAdjustValue() As String
            Return "1"
        End Function

        Public Shared Function DefaultFontName() As String
            Return NameOf(DefaultFontName)
        End Function

        Public Shared Function DefaultText() As String
            Return ""
        End Function

        Public Shared Function DemoMaskText() As String
            Return "0"
        End Function

        Public Shared Function DeviationAxisTitle() As String
            Return NameOf(DeviationAxisTitle)
        End Function

        Public Shared Function DeviationLabel() As String
            Return NameOf(DeviationLabel)
        End Function

        Public Shared Function DF() As String
            Return NameOf(DF)
        End Function

        Public Shared Function DG() As String
            Return NameOf(DG)
        End Function

        Public Shared Function Dh() As String
            Return NameOf(Dh)
        End Function

        Public Shared Function Di() As String
            Return NameOf(Di)
        End Function

        Public Shared Function DisclaimerFilePath() As String
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "disclaimer.txt")
        End Function

        Public Shared Function DisclaimerFontName() As String
            Return NameOf(DisclaimerFontName)
        End Function

        Public Shared Function DisclaimerName() As String
            Return NameOf(DisclaimerName)
        End Function

        Public Shared Function DisclaimerTitle() As String
            Return NameOf(DisclaimerTitle)
        End Function

        Public Shared Function DJ() As String
            Return NameOf(DJ)
        End Function

        Public Shared Function DK() As String
            Return NameOf(DK)
        End Function

        Public Shared Function DR() As String
            Return NameOf(DR)
        End Function

        Public Shared Function Dy() As String
            Return NameOf(Dy)
        End Function

        Public Shared Function E() As String
            Return NameOf(E)
        End Function

        Public Shared Function EfficiencyFormat() As String
            Return "G"
        End Function

        Public Shared Function EmptyText() As String
            Return ""
        End Function

        Public Shared Function EndItemText() As String
            Return NameOf(EndItemText)
        End Function

        Public Shared Function EndPointLabel() As String
            Return NameOf(EndPointLabel)
        End Function

        Public Shared Function F() As String
            Return NameOf(F)
        End Function

        Public Shared Function FieldDelimiter() As String
            Return ","
        End Function

        Public Shared Function FirstActivationName() As String
            Return NameOf(FirstActivationName)
        End Function

        Public Shared Function FirstActivationTitle() As String
            Return NameOf(FirstActivationTitle)
        End Function

        Public Shared Function FirstLabelText() As String
            Return NameOf(FirstLabelText)
        End Function

        Public Shared Function FlowCoefFormat() As String
            Return "G"
        End Function

        Public Shared Function FrameSizeText4() As String
            Return "4"
        End Function

        Public Shared Function FrameSizeText5() As String
            Return "5"
        End Function

        Public Shared Function FrameSizeText6() As String
            Return "6"
        End Function

        Public Shared Function G() As String
            Return NameOf(G)
        End Function

        Public Shared Function GetString2() As String
            Return NameOf(GetString2)
        End Function

        Public Shared Function GetString4() As String
            Return NameOf(GetString4)
        End Function

        Public Shared Function GetString6() As String
            Return NameOf(GetString6)
        End Function

        Public Shared Function GetString8() As String
            Return CachedText583() & "1"
        End Function

        Public Shared Function GetString9() As String
            Return CachedText583() & "2"
        End Function

        Public Shared Function GetString10() As String
            Return NameOf(GetString10)
        End Function

        Public Shared Function GetString12() As String
            Return CachedText583() & "3"
        End Function

        Public Shared Function GetString14() As String
            Return NameOf(GetString14)
        End Function

        Public Shared Function GetString17() As String
            Return CachedText583() & "5"
        End Function

        Public Shared Function GetString19() As String
            Return NameOf(GetString19)
        End Function

        Public Shared Function GetString53() As String
            Return NameOf(GetString53)
        End Function

        Public Shared Function GetString59() As String
            Return NameOf(GetString59)
        End Function

        Public Shared Function GetString84() As String
            Return NameOf(GetString84)
        End Function

        Public Shared Function GetString87() As String
            Return NameOf(GetString87)
        End Function

        Public Shared Function GetString96() As String
            Return NameOf(GetString96)
        End Function

        Public Shared Function GetString98() As String
            Return NameOf(GetString98)
        End Function

        Public Shared Function GetString102() As String
            Return NameOf(GetString102)
        End Function

        Public Shared Function GetString106() As String
            Return NameOf(GetString106)
        End Function

        Public Shared Function GetString123() As String
            Return NameOf(GetString123)
        End Function

        Public Shared Function GetString124() As String
            Return NameOf(GetString124)
        End Function

        Public Shared Function GetString132() As String
            Return NameOf(GetString132)
        End Function

        Public Shared Function GetString134() As String
            Return "0"
        End Function

        Public Shared Function GetString135() As String
            Return NameOf(GetString135)
        End Function

        Public Shared Function GetString137() As String
            Return CachedText583() & "4"
        End Function

        Public Shared Function GetString138() As String
            Return NameOf(GetString138)
        End Function

        Public Shared Function GetString140() As String
            Return NameOf(GetString140)
        End Function

        Public Shared Function GetString142() As String
            Return NameOf(GetString142)
        End Function

        Public Shared Function GetString145() As String
            Return NameOf(GetString145)
        End Function

        Public Shared Function GetString152() As String
            Return NameOf(GetString152)
        End Function

        Public Shared Function GetString156() As String
            Return CachedText583() & "13"
        End Function

        Public Shared Function GetString157() As String
            Return NameOf(GetString157)
        End Function

        Public Shared Function GetString159() As String
            Return NameOf(GetString159)
        End Function

        Public Shared Function GetString162() As String
            Return CachedText583() & "8"
        End Function

        Public Shared Function GetString163() As String
            Return NameOf(GetString163)
        End Function

        Public Shared Function GetString165() As String
            Return CachedText583() & "12"
        End Function

        Public Shared Function GetString167() As String
            Return CachedText583() & "14"
        End Function

        Public Shared Function GetString168() As String
            Return NameOf(GetString168)
        End Function

        Public Shared Function GetString172() As String
            Return CachedText583() & "7"
        End Function

        Public Shared Function GetString174() As String
            Return CachedText583() & "10"
        End Function

        Public Shared Function GetString176() As String
            Return CachedText583() & "11"
        End Function

        Public Shared Function GetString177() As String
            Return NameOf(GetString177)
        End Function

        Public Shared Function GetString180() As String
            Return NameOf(GetString180)
        End Function

        Public Shared Function GetString191() As String
            Return CachedText583() & "6"
        End Function

        Public Shared Function GetString197() As String
            Return CachedText583() & "9"
        End Function

        Public Shared Function GetString198() As String
            Return NameOf(GetString198)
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

        Public Shared Function GetString217() As String
            Return NameOf(GetString217)
        End Function

        Public Shared Function GetString287() As String
            Return CachedText583() & "32"
        End Function

        Public Shared Function GetString291() As String
            Return CachedText583() & "23"
        End Function

        Public Shared Function GetString292() As String
            Return CachedText583() & "24"
        End Function

        Public Shared Function GetString293() As String
            Return CachedText583() & "25"
        End Function

        Public Shared Function GetString294() As String
            Return CachedText583() & "26"
        End Function

        Public Shared Function GetString295() As String
            Return CachedText583() & "27"
        End Function

        Public Shared Function GetString297() As String
            Return CachedText583() & "28"
        End Function

        Public Shared Function GetString309() As String
            Return NameOf(GetString309)
        End Function

        Public Shared Function GetString316() As String
            Return CachedText583() & "31"
        End Function

        Public Shared Function GetString318() As String
            Return CachedText583() & "30"
        End Function

        Public Shared Function GetString321() As String
            Return CachedText583() & "21"
        End Function

        Public Shared Function GetString322() As String
            Return CachedText583() & "22"
        End Function

        Public Shared Function GetString327() As String
            Return CachedText583() & "15"
        End Function

        Public Shared Function GetString328() As String
            Return CachedText583() & "16"
        End Function

        Public Shared Function GetString329() As String
            Return CachedText583() & "17"
        End Function

        Public Shared Function GetString330() As String
            Return CachedText583() & "18"
        End Function

        Public Shared Function GetString331() As String
            Return CachedText583() & "19"
        End Function

        Public Shared Function GetString332() As String
            Return CachedText583() & "20"
        End Function

        Public Shared Function GetString805() As String
            Return NameOf(GetString805)
        End Function

        Public Shared Function GetString828() As String
            Return NameOf(GetString828)
        End Function

        Public Shared Function GetString879() As String
            Return NameOf(GetString879)
        End Function

        Public Shared Function GetString901() As String
            Return "0.85,0.88,0.91,0.94,0.96,0.98,0.99,1,0.995"
        End Function

        Public Shared Function GetString903() As String
            Return "0.3,0.4,0.5,0.6,0.7,0.8,0.9,1,1.05"
        End Function

        Public Shared Function GetString905() As String
            Return "0.7,0.8,0.9,1,1.1,1.2,1.3"
        End Function

        Public Shared Function GetString907() As String
            Return "0.9,0.95,0.99,1,0.98,0.93,0.85"
        End Function

        Public Shared Function GetString909() As String
            Return "1.1,1.08,1.05,1,0.93,0.84,0.72"
        End Function

        Public Shared Function GetString912() As String
            Return NameOf(GetString912)
        End Function

        Public Shared Function GetString974() As String
            Return "80"
        End Function

        Public Shared Function GetString1223() As String
            Return CachedText583() & "50"
        End Function

        Public Shared Function GetString1255() As String
            Return CachedText583() & "29"
        End Function

        Public Shared Function GetString1256() As String
            Return CachedText583() & "33"
        End Function

        Public Shared Function GetString1257() As String
            Return CachedText583() & "34"
        End Function

        Public Shared Function GetString1258() As String
            Return CachedText583() & "35"
        End Function

        Public Shared Function GetString1259() As String
            Return CachedText583() & "36"
        End Function

        Public Shared Function GetString1260() As String
            Return CachedText583() & "37"
        End Function

        Public Shared Function GetString1261() As String
            Return CachedText583() & "38"
        End Function

        Public Shared Function GetString1262() As String
            Return CachedText583() & "39"
        End Function

        Public Shared Function GetString1263() As String
            Return CachedText583() & "40"
        End Function

        Public Shared Function GetString1264() As String
            Return CachedText583() & "41"
        End Function

        Public Shared Function GetString1265() As String
            Return NameOf(GetString1265)
        End Function

        Public Shared Function GetString1266() As String
            Return NameOf(GetString1266)
        End Function

        Public Shared Function GetString1267() As String
            Return NameOf(GetString1267)
        End Function

        Public Shared Function GetString1268() As String
            Return NameOf(GetString1268)
        End Function

        Public Shared Function GetString1269() As String
            Return NameOf(GetString1269)
        End Function

        Public Shared Function GetString1270() As String
            Return NameOf(GetString1270)
        End Function

        Public Shared Function GetString1271() As String
            Return NameOf(GetString1271)
        End Function

        Public Shared Function GetString1274() As String
            Return CachedText583() & "47"
        End Function

        Public Shared Function GetString1279() As String
            Return CachedText583() & "46"
        End Function

        Public Shared Function GetString1282() As String
            Return CachedText583() & "45"
        End Function

        Public Shared Function GetString1286() As String
            Return CachedText583() & "48"
        End Function

        Public Shared Function GetString1290() As String
            Return CachedText583() & "49"
        End Function

        Public Shared Function GetString1298() As String
            Return CachedText583() & "43"
        End Function

        Public Shared Function GetString1300() As String
            Return CachedText583() & "42"
        End Function

        Public Shared Function GetString1301() As String
            Return CachedText583() & "44"
        End Function

        Public Shared Function GetString1376() As String
            Return NameOf(GetString1376)
        End Function

        Public Shared Function GetString1378() As String
            Return NameOf(GetString1378)
        End Function

        Public Shared Function GetString1382() As String
            Return NameOf(GetString1382)
        End Function

        Public Shared Function GetString1384() As String
            Return NameOf(GetString1384)
        End Function

        Public Shared Function GetString1386() As String
            Return NameOf(GetString1386)
        End Function

        Public Shared Function GetString1388() As String
            Return NameOf(GetString1388)
        End Function

        Public Shared Function GetString1390() As String
            Return NameOf(GetString1390)
        End Function

        Public Shared Function GetString1414() As String
            Return NameOf(GetString1414)
        End Function

        Public Shared Function GetString1416() As String
            Return NameOf(GetString1416)
        End Function

        Public Shared Function GetString1537() As String
            Return NameOf(GetString1537)
        End Function

        Public Shared Function GetString1554() As String
            Return NameOf(GetString1554)
        End Function

        Public Shared Function GetString1555() As String
            Return NameOf(GetString1555)
        End Function

        Public Shared Function GetString1556() As String
            Return NameOf(GetString1556)
        End Function

        Public Shared Function GetString1558() As String
            Return NameOf(GetString1558)
        End Function

        Public Shared Function GetString1559() As String
            Return NameOf(GetString1559)
        End Function

        Public Shared Function GetString1560() As String
            Return NameOf(GetString1560)
        End Function

        Public Shared Function GetString1561() As String
            Return NameOf(GetString1561)
        End Function

        Public Shared Function GetString1562() As String
            Return NameOf(GetString1562)
        End Function

        Public Shared Function GetString1563() As String
            Return NameOf(GetString1563)
        End Function

        Public Shared Function GetString1564() As String
            Return NameOf(GetString1564)
        End Function

        Public Shared Function GetString1565() As String
            Return NameOf(GetString1565)
        End Function

        Public Shared Function GetString1566() As String
            Return NameOf(GetString1566)
        End Function

        Public Shared Function GetString1567() As String
            Return NameOf(GetString1567)
        End Function

        Public Shared Function GetString1569() As String
            Return NameOf(GetString1569)
        End Function

        Public Shared Function GetString1570() As String
            Return NameOf(GetString1570)
        End Function

        Public Shared Function GetString1571() As String
            Return NameOf(GetString1571)
        End Function

        Public Shared Function GetString1572() As String
            Return NameOf(GetString1572)
        End Function

        Public Shared Function GetString1584() As String
            Return NameOf(GetString1584)
        End Function

        Public Shared Function GetString1587() As String
            Return NameOf(GetString1587)
        End Function

        Public Shared Function GetString1588() As String
            Return GetString907()
        End Function

        Public Shared Function GetString1589() As String
            Return GetString901()
        End Function

        Public Shared Function GetString1590() As String
            Return GetString909()
        End Function

        Public Shared Function GetString1591() As String
            Return GetString905()
        End Function

        Public Shared Function GetString1592() As String
            Return GetString901()
        End Function

        Public Shared Function GetString1593() As String
            Return GetString907()
        End Function

        Public Shared Function GetString1594() As String
            Return GetString909()
        End Function

        Public Shared Function GetString1595() As String
            Return GetString905()
        End Function

        Public Shared Function GetString1596() As String
            Return GetString901()
        End Function

        Public Shared Function GetString1597() As String
            Return GetString907()
        End Function

        Public Shared Function GetString1598() As String
            Return GetString909()
        End Function

        Public Shared Function GetString1599() As String
            Return GetString905()
        End Function

        Public Shared Function GetString1600() As String
            Return NameOf(GetString1600)
        End Function

        Public Shared Function GetString1601() As String
            Return NameOf(GetString1601)
        End Function

        Public Shared Function GetString1602() As String
            Return NameOf(GetString1602)
        End Function

        Public Shared Function GetString1603() As String
            Return NameOf(GetString1603)
        End Function

        Public Shared Function GetString1604() As String
            Return NameOf(GetString1604)
        End Function

        Public Shared Function GetString1605() As String
            Return NameOf(GetString1605)
        End Function

        Public Shared Function GetString1606() As String
            Return NameOf(GetString1606)
        End Function

        Public Shared Function GetString1607() As String
            Return NameOf(GetString1607)
        End Function

        Public Shared Function GetString1608() As String
            Return NameOf(GetString1608)
        End Function

        Public Shared Function GetString1609() As String
            Return NameOf(GetString1609)
        End Function

        Public Shared Function GetString1610() As String
            Return NameOf(GetString1610)
        End Function

        Public Shared Function GetString1611() As String
            Return NameOf(GetString1611)
        End Function

        Public Shared Function GetString1612() As String
            Return NameOf(GetString1612)
        End Function

        Public Shared Function GetString1613() As String
            Return NameOf(GetString1613)
        End Function

        Public Shared Function GetString1614() As String
            Return NameOf(GetString1614)
        End Function

        Public Shared Function GetString1615() As String
            Return NameOf(GetString1615)
        End Function

        Public Shared Function GetString1616() As String
            Return NameOf(GetString1616)
        End Function

        Public Shared Function GetString1617() As String
            Return NameOf(GetString1617)
        End Function

        Public Shared Function GetString1618() As String
            Return NameOf(GetString1618)
        End Function

        Public Shared Function GetString1619() As String
            Return NameOf(GetString1619)
        End Function

        Public Shared Function GetString1620() As String
            Return NameOf(GetString1620)
        End Function

        Public Shared Function GetString1621() As String
            Return NameOf(GetString1621)
        End Function

        Public Shared Function GetString1622() As String
            Return NameOf(GetString1622)
        End Function

        Public Shared Function GetString1623() As String
            Return NameOf(GetString1623)
        End Function

        Public Shared Function GetString1624() As String
            Return NameOf(GetString1624)
        End Function

        Public Shared Function GetString1625() As String
            Return NameOf(GetString1625)
        End Function

        Public Shared Function GetString1626() As String
            Return NameOf(GetString1626)
        End Function

        Public Shared Function GetString1627() As String
            Return NameOf(GetString1627)
        End Function

        Public Shared Function GetString1628() As String
            Return NameOf(GetString1628)
        End Function

        Public Shared Function GetString1629() As String
            Return NameOf(GetString1629)
        End Function

        Public Shared Function GetString1630() As String
            Return NameOf(GetString1630)
        End Function

        Public Shared Function GetString1631() As String
            Return NameOf(GetString1631)
        End Function

        Public Shared Function GetString1632() As String
            Return NameOf(GetString1632)
        End Function

        Public Shared Function GetString1633() As String
            Return NameOf(GetString1633)
        End Function

        Public Shared Function GetString1634() As String
            Return NameOf(GetString1634)
        End Function

        Public Shared Function GetString1635() As String
            Return NameOf(GetString1635)
        End Function

        Public Shared Function GetString1636() As String
            Return NameOf(GetString1636)
        End Function

        Public Shared Function GetString1637() As String
            Return NameOf(GetString1637)
        End Function

        Public Shared Function GetString1638() As String
            Return NameOf(GetString1638)
        End Function

        Public Shared Function GetString1639() As String
            Return NameOf(GetString1639)
        End Function

        Public Shared Function GetString1640() As String
            Return NameOf(GetString1640)
        End Function

        Public Shared Function GetString1641() As String
            Return NameOf(GetString1641)
        End Function

        Public Shared Function GetString1642() As String
            Return NameOf(GetString1642)
        End Function

        Public Shared Function GetString1643() As String
            Return NameOf(GetString1643)
        End Function

        Public Shared Function GetString1644() As String
            Return NameOf(GetString1644)
        End Function

        Public Shared Function GetString1645() As String
            Return NameOf(GetString1645)
        End Function

        Public Shared Function GetString1646() As String
            Return NameOf(GetString1646)
        End Function

        Public Shared Function GetString1647() As String
            Return NameOf(GetString1647)
        End Function

        Public Shared Function GetString1648() As String
            Return NameOf(GetString1648)
        End Function

        Public Shared Function GetString1649() As String
            Return NameOf(GetString1649)
        End Function

        Public Shared Function GetString1650() As String
            Return NameOf(GetString1650)
        End Function

        Public Shared Function GetString1651() As String
            Return NameOf(GetString1651)
        End Function

        Public Shared Function GetString1652() As String
            Return NameOf(GetString1652)
        End Function

        Public Shared Function GetString1653() As String
            Return NameOf(GetString1653)
        End Function

        Public Shared Function GetString1654() As String
            Return NameOf(GetString1654)
        End Function

        Public Shared Function GetString1655() As String
            Return NameOf(GetString1655)
        End Function

        Public Shared Function GetString1656() As String
            Return NameOf(GetString1656)
        End Function

        Public Shared Function GetString1657() As String
            Return NameOf(GetString1657)
        End Function

        Public Shared Function GetString1658() As String
            Return NameOf(GetString1658)
        End Function

        Public Shared Function GetString1659() As String
            Return NameOf(GetString1659)
        End Function

        Public Shared Function GetString1660() As String
            Return NameOf(GetString1660)
        End Function

        Public Shared Function GetString1661() As String
            Return NameOf(GetString1661)
        End Function

        Public Shared Function GetString1662() As String
            Return NameOf(GetString1662)
        End Function

        Public Shared Function GetString1663() As String
            Return NameOf(GetString1663)
        End Function

        Public Shared Function GetString1664() As String
            Return NameOf(GetString1664)
        End Function

        Public Shared Function GetString1665() As String
            Return NameOf(GetString1665)
        End Function

        Public Shared Function GetString1666() As String
            Return NameOf(GetString1666)
        End Function

        Public Shared Function GetString1667() As String
            Return NameOf(GetString1667)
        End Function

        Public Shared Function GetString1668() As String
            Return NameOf(GetString1668)
        End Function

        Public Shared Function GetString1669() As String
            Return NameOf(GetString1669)
        End Function

        Public Shared Function GetString1670() As String
            Return NameOf(GetString1670)
        End Function

        Public Shared Function GetString1671() As String
            Return NameOf(GetString1671)
        End Function

        Public Shared Function GetString1672() As String
            Return NameOf(GetString1672)
        End Function

        Public Shared Function GetString1673() As String
            Return NameOf(GetString1673)
        End Function

        Public Shared Function GetString1674() As String
            Return NameOf(GetString1674)
        End Function

        Public Shared Function GetString1675() As String
            Return NameOf(GetString1675)
        End Function

        Public Shared Function GetString1676() As String
            Return NameOf(GetString1676)
        End Function

        Public Shared Function GetString1677() As String
            Return NameOf(GetString1677)
        End Function

        Public Shared Function GetString1678() As String
            Return NameOf(GetString1678)
        End Function

        Public Shared Function GetString1679() As String
            Return NameOf(GetString1679)
        End Function

        Public Shared Function GetString1680() As String
            Return NameOf(GetString1680)
        End Function

        Public Shared Function GetString1681() As String
            Return NameOf(GetString1681)
        End Function

        Public Shared Function GetString1682() As String
            Return NameOf(GetString1682)
        End Function

        Public Shared Function GetString1683() As String
            Return NameOf(GetString1683)
        End Function

        Public Shared Function GetString1684() As String
            Return NameOf(GetString1684)
        End Function

        Public Shared Function GetString1685() As String
            Return NameOf(GetString1685)
        End Function

        Public Shared Function GetString1686() As String
            Return NameOf(GetString1686)
        End Function

        Public Shared Function GetString1687() As String
            Return NameOf(GetString1687)
        End Function

        Public Shared Function GetString1688() As String
            Return NameOf(GetString1688)
        End Function

        Public Shared Function GetString1689() As String
            Return NameOf(GetString1689)
        End Function

        Public Shared Function GetString1690() As String
            Return NameOf(GetString1690)
        End Function

        Public Shared Function GetString1691() As String
            Return NameOf(GetString1691)
        End Function

        Public Shared Function GetString1692() As String
            Return NameOf(GetString1692)
        End Function

        Public Shared Function GetString1693() As String
            Return NameOf(GetString1693)
        End Function

        Public Shared Function GetString1694() As String
            Return NameOf(GetString1694)
        End Function

        Public Shared Function GetString1695() As String
            Return NameOf(GetString1695)
        End Function

        Public Shared Function GetString1696() As String
            Return NameOf(GetString1696)
        End Function

        Public Shared Function GetString1697() As String
            Return NameOf(GetString1697)
        End Function

        Public Shared Function GetString1698() As String
            Return NameOf(GetString1698)
        End Function

        Public Shared Function GetString1699() As String
            Return NameOf(GetString1699)
        End Function

        Public Shared Function GetString1700() As String
            Return NameOf(GetString1700)
        End Function

        Public Shared Function GetString1701() As String
            Return NameOf(GetString1701)
        End Function

        Public Shared Function GetString1702() As String
            Return "G"
        End Function

        Public Shared Function GetString1703() As String
            Return NameOf(GetString1703)
        End Function

        Public Shared Function GetString1704() As String
            Return NameOf(GetString1704) & "|*.*"
        End Function

        Public Shared Function GetString1705() As String
            Return "true"
        End Function

        Public Shared Function GetString1706() As String
            Return NameOf(GetString1706)
        End Function

        Public Shared Function GetString1707() As String
            Return NameOf(GetString1707)
        End Function

        Public Shared Function GetString1708() As String
            Return NameOf(GetString1708)
        End Function

        Public Shared Function GetString1709() As String
            Return NameOf(GetString1709)
        End Function

        Public Shared Function GetString1710() As String
            Return NameOf(GetString1710)
        End Function

        Public Shared Function GetString1711() As String
            Return NameOf(GetString1711)
        End Function

        Public Shared Function GetString1712() As String
            Return NameOf(GetString1712)
        End Function

        Public Shared Function GetString1713() As String
            Return NameOf(GetString1713)
        End Function

        Public Shared Function GetString1714() As String
            Return NameOf(GetString1714)
        End Function

        Public Shared Function GetString1715() As String
            Return NameOf(GetString1715)
        End Function

        Public Shared Function GetString1716() As String
            Return NameOf(GetString1716)
        End Function

        Public Shared Function GetString1717() As String
            Return NameOf(GetString1717)
        End Function

        Public Shared Function GetString1718() As String
            Return NameOf(GetString1718)
        End Function

        Public Shared Function GetString1719() As String
            Return NameOf(GetString1719)
        End Function

        Public Shared Function GetString1720() As String
            Return NameOf(GetString1720)
        End Function

        Public Shared Function GetString1721() As String
            Return NameOf(GetString1721)
        End Function

        Public Shared Function GetString1722() As String
            Return NameOf(GetString1722)
        End Function

        Public Shared Function GetString1723() As String
            Return NameOf(GetString1723)
        End Function

        Public Shared Function GetString1724() As String
            Return NameOf(GetString1724)
        End Function

        Public Shared Function GetString1725() As String
            Return NameOf(GetString1725)
        End Function

        Public Shared Function GetString1726() As String
            Return NameOf(GetString1726)
        End Function

        Public Shared Function GetString1727() As String
            Return NameOf(GetString1727)
        End Function

        Public Shared Function GetString1728() As String
            Return NameOf(GetString1728)
        End Function

        Public Shared Function GetString1729() As String
            Return NameOf(GetString1729)
        End Function

        Public Shared Function GetString1730() As String
            Return "G"
        End Function

        Public Shared Function GetString1731() As String
            Return NameOf(GetString1731)
        End Function

        Public Shared Function GetString1732() As String
            Return NameOf(GetString1732)
        End Function

        Public Shared Function GetString1733() As String
            Return NameOf(GetString1733)
        End Function

        Public Shared Function GetString1734() As String
            Return NameOf(GetString1734)
        End Function

        Public Shared Function GetString1735() As String
            Return NameOf(GetString1735)
        End Function

        Public Shared Function GetString1736() As String
            Return NameOf(GetString1736)
        End Function

        Public Shared Function GetString1737() As String
            Return NameOf(GetString1737)
        End Function

        Public Shared Function GetString1738() As String
            Return NameOf(GetString1738)
        End Function

        Public Shared Function GetString1739() As String
            Return NameOf(GetString1739)
        End Function

        Public Shared Function GetString1740() As String
            Return NameOf(GetString1740)
        End Function

        Public Shared Function GetString1741() As String
            Return NameOf(GetString1741)
        End Function

        Public Shared Function GetString1742() As String
            Return NameOf(GetString1742)
        End Function

        Public Shared Function GetString1743() As String
            Return NameOf(GetString1743)
        End Function

        Public Shared Function GetString1744() As String
            Return NameOf(GetString1744)
        End Function

        Public Shared Function GetString1745() As String
            Return NameOf(GetString1745)
        End Function

        Public Shared Function GetString1746() As String
            Return NameOf(GetString1746)
        End Function

        Public Shared Function GetString1747() As String
            Return NameOf(GetString1747)
        End Function

        Public Shared Function GetString1748() As String
            Return NameOf(GetString1748)
        End Function

        Public Shared Function GetString1749() As String
            Return NameOf(GetString1749)
        End Function

        Public Shared Function GetString1750() As String
            Return NameOf(GetString1750)
        End Function

        Public Shared Function GetString1751() As String
            Return NameOf(GetString1751)
        End Function

        Public Shared Function GetString1752() As String
            Return NameOf(GetString1752)
        End Function

        Public Shared Function GetString1753() As String
            Return NameOf(GetString1753)
        End Function

        Public Shared Function GetString1754() As String
            Return NameOf(GetString1754)
        End Function

        Public Shared Function GetString1755() As String
            Return NameOf(GetString1755)
        End Function

        Public Shared Function GetString1756() As String
            Return NameOf(GetString1756)
        End Function

        Public Shared Function GetString1757() As String
            Return NameOf(GetString1757)
        End Function

        Public Shared Function GetString1758() As String
            Return NameOf(GetString1758)
        End Function

        Public Shared Function GetString1759() As String
            Return NameOf(GetString1759)
        End Function

        Public Shared Function GetString1760() As String
            Return NameOf(GetString1760)
        End Function

        Public Shared Function GetString1761() As String
            Return NameOf(GetString1761)
        End Function

        Public Shared Function GetString1762() As String
            Return NameOf(GetString1762)
        End Function

        Public Shared Function GetString1763() As String
            Return NameOf(GetString1763)
        End Function

        Public Shared Function GetString1764() As String
            Return NameOf(GetString1764)
        End Function

        Public Shared Function GetString1765() As String
            Return "G"
        End Function

        Public Shared Function GetString1766() As String
            Return NameOf(GetString1766)
        End Function

        Public Shared Function GetString1767() As String
            Return NameOf(GetString1767)
        End Function

        Public Shared Function GetString1768() As String
            Return NameOf(GetString1768)
        End Function

        Public Shared Function GetString1769() As String
            Return NameOf(GetString1769)
        End Function

        Public Shared Function GetString1770() As String
            Return NameOf(GetString1770)
        End Function

        Public Shared Function GetString1771() As String
            Return NameOf(GetString1771)
        End Function

        Public Shared Function GetString1772() As String
            Return NameOf(GetString1772)
        End Function

        Public Shared Function GetString1773() As String
            Return NameOf(GetString1773)
        End Function

        Public Shared Function GetString1774() As String
            Return NameOf(GetString1774)
        End Function

        Public Shared Function GetString1775() As String
            Return NameOf(GetString1775)
        End Function

        Public Shared Function GetString1776() As String
            Return NameOf(GetString1776)
        End Function

        Public Shared Function GetString1777() As String
            Return NameOf(GetString1777)
        End Function

        Public Shared Function GetString1778() As String
            Return NameOf(GetString1778)
        End Function

        Public Shared Function GetString1779() As String
            Return "/"
        End Function

        Public Shared Function GetString1782() As String
            Return NameOf(GetString1782)
        End Function

        Public Shared Function GetString1803() As String
            Return NameOf(GetString1803)
        End Function

        Public Shared Function GetString1804() As String
            Return NameOf(GetString1804)
        End Function

        Public Shared Function GetString1805() As String
            Return NameOf(GetString1805)
        End Function

        Public Shared Function GetString1806() As String
            Return NameOf(GetString1806)
        End Function

        Public Shared Function GetString1807() As String
            Return NameOf(GetString1807)
        End Function

        Public Shared Function GetString1808() As String
            Return NameOf(GetString1808)
        End Function

        Public Shared Function GetString1809() As String
            Return NameOf(GetString1809)
        End Function

        Public Shared Function GetString1810() As String
            Return GetString1833() & "70"
        End Function

        Public Shared Function GetString1811() As String
            Return GetString1833() & "80"
        End Function

        Public Shared Function GetString1812() As String
            Return GetString1833() & "90"
        End Function

        Public Shared Function GetString1813() As String
            Return GetString1833() & "60"
        End Function

        Public Shared Function GetString1814() As String
            Return GetString1833() & "50"
        End Function

        Public Shared Function GetString1815() As String
            Return GetString1833() & "40"
        End Function

        Public Shared Function GetString1816() As String
            Return GetString1833() & "30"
        End Function

        Public Shared Function GetString1817() As String
            Return NameOf(GetString1817)
        End Function

        Public Shared Function GetString1818() As String
            Return NameOf(GetString1818)
        End Function

        Public Shared Function GetString1819() As String
            Return NameOf(GetString1819)
        End Function

        Public Shared Function GetString1820() As String
            Return NameOf(GetString1820)
        End Function

        Public Shared Function GetString1821() As String
            Return NameOf(GetString1821)
        End Function

        Public Shared Function GetString1822() As String
            Return NameOf(GetString1822)
        End Function

        Public Shared Function GetString1823() As String
            Return NameOf(GetString1823)
        End Function

        Public Shared Function GetString1824() As String
            Return NameOf(GetString1824)
        End Function

        Public Shared Function GetString1825() As String
            Return NameOf(GetString1825)
        End Function

        Public Shared Function GetString1826() As String
            Return NameOf(GetString1826)
        End Function

        Public Shared Function GetString1827() As String
            Return NameOf(GetString1827)
        End Function

        Public Shared Function GetString1828() As String
            Return NameOf(GetString1828)
        End Function

        Public Shared Function GetString1829() As String
            Return NameOf(GetString1829)
        End Function

        Public Shared Function GetString1830() As String
            Return NameOf(GetString1830)
        End Function

        Public Shared Function GetString1831() As String
            Return NameOf(GetString1831)
        End Function

        Public Shared Function GetString1832() As String
            Return NameOf(GetString1832)
        End Function

        Public Shared Function GetString1833() As String
            Return NameOf(GetString1833)
        End Function

        Public Shared Function GetString1834() As String
            Return NameOf(GetString1834)
        End Function

        Public Shared Function GetString1835() As String
            Return NameOf(GetString1835)
        End Function

        Public Shared Function GetString1836() As String
            Return NameOf(GetString1836)
        End Function

        Public Shared Function GetString1837() As String
            Return NameOf(GetString1837)
        End Function

        Public Shared Function GetString1838() As String
            Return NameOf(GetString1838)
        End Function

        Public Shared Function GetString1839() As String
            Return NameOf(GetString1839)
        End Function

        Public Shared Function GetString1840() As String
            Return NameOf(GetString1840)
        End Function

        Public Shared Function GetString1841() As String
            Return NameOf(GetString1841)
        End Function

        Public Shared Function GetString1842() As String
            Return NameOf(GetString1842)
        End Function

        Public Shared Function GetString1843() As String
            Return NameOf(GetString1843)
        End Function

        Public Shared Function GetString1844() As String
            Return NameOf(GetString1844)
        End Function

        Public Shared Function GetString1845() As String
            Return NameOf(GetString1845)
        End Function

        Public Shared Function GetString1846() As String
            Return NameOf(GetString1846)
        End Function

        Public Shared Function GetString1847() As String
            Return NameOf(GetString1847)
        End Function

        Public Shared Function GetString1848() As String
            Return NameOf(GetString1848)
        End Function

        Public Shared Function GetString1849() As String
            Return NameOf(GetString1849)
        End Function

        Public Shared Function GetString1850() As String
            Return NameOf(GetString1850)
        End Function

        Public Shared Function GetString1891() As String
            Return NameOf(GetString1891)
        End Function

        Public Shared Function GetString1892() As String
            Return NameOf(GetString1892)
        End Function

        Public Shared Function GetString1893() As String
            Return NameOf(GetString1893)
        End Function

        Public Shared Function GetString1894() As String
            Return NameOf(GetString1894)
        End Function

        Public Shared Function GetString1895() As String
            Return CachedText583() & "65"
        End Function

        Public Shared Function GetString1896() As String
            Return CachedText583() & "56"
        End Function

        Public Shared Function GetString1897() As String
            Return NameOf(GetString1897)
        End Function

        Public Shared Function GetString1898() As String
            Return NameOf(GetString1898)
        End Function

        Public Shared Function GetString1899() As String
            Return NameOf(GetString1899)
        End Function

        Public Shared Function GetString1900() As String
            Return CachedText583() & "57"
        End Function

        Public Shared Function GetString1901() As String
            Return NameOf(GetString1901)
        End Function

        Public Shared Function GetString1902() As String
            Return CachedText583() & "66"
        End Function

        Public Shared Function GetString1903() As String
            Return NameOf(GetString1903)
        End Function

        Public Shared Function GetString1904() As String
            Return CachedText583() & "58"
        End Function

        Public Shared Function GetString1905() As String
            Return NameOf(GetString1905)
        End Function

        Public Shared Function GetString1906() As String
            Return NameOf(GetString1906)
        End Function

        Public Shared Function GetString1907() As String
            Return NameOf(GetString1907)
        End Function

        Public Shared Function GetString1908() As String
            Return CachedText583() & "59"
        End Function

        Public Shared Function GetString1909() As String
            Return NameOf(GetString1909)
        End Function

        Public Shared Function GetString1910() As String
            Return NameOf(GetString1910)
        End Function

        Public Shared Function GetString1911() As String
            Return NameOf(GetString1911)
        End Function

        Public Shared Function GetString1912() As String
            Return CachedText583() & "60"
        End Function

        Public Shared Function GetString1913() As String
            Return CachedText583() & "67"
        End Function

        Public Shared Function GetString1914() As String
            Return CachedText583() & "61"
        End Function

        Public Shared Function GetString1915() As String
            Return NameOf(GetString1915)
        End Function

        Public Shared Function GetString1916() As String
            Return CachedText583() & "62"
        End Function

        Public Shared Function GetString1917() As String
            Return CachedText583() & "68"
        End Function

        Public Shared Function GetString1918() As String
            Return CachedText583() & "63"
        End Function

        Public Shared Function GetString1919() As String
            Return NameOf(GetString1919)
        End Function

        Public Shared Function GetString1920() As String
            Return CachedText583() & "55"
        End Function

        Public Shared Function GetString1921() As String
            Return CachedText583() & "69"
        End Function

        Public Shared Function GetString1922() As String
            Return CachedText583() & "54"
        End Function

        Public Shared Function GetString1923() As String
            Return NameOf(GetString1923)
        End Function

        Public Shared Function GetString1924() As String
            Return CachedText583() & "53"
        End Function

        Public Shared Function GetString1925() As String
            Return CachedText583() & "70"
        End Function

        Public Shared Function GetString1926() As String
            Return CachedText583() & "52"
        End Function

        Public Shared Function GetString1927() As String
            Return NameOf(GetString1927)
        End Function

        Public Shared Function GetString1928() As String
            Return CachedText583() & "51"
        End Function

        Public Shared Function GetString1929() As String
            Return NameOf(GetString1929)
        End Function

        Public Shared Function GetString1930() As String
            Return CachedText583() & "72"
        End Function

        Public Shared Function GetString1931() As String
            Return NameOf(GetString1931)
        End Function

        Public Shared Function GetString1932() As String
            Return CachedText583() & "73"
        End Function

        Public Shared Function GetString1933() As String
            Return CachedText583() & "64"
        End Function

        Public Shared Function GetString1934() As String
            Return CachedText583() & "71"
        End Function

        Public Shared Function GetString1935() As String
            Return NameOf(GetString1935)
        End Function

        Public Shared Function GetString1936() As String
            Return NameOf(GetString1936)
        End Function

        Public Shared Function GetString1937() As String
            Return NameOf(GetString1937)
        End Function

        Public Shared Function GetString1938() As String
            Return NameOf(GetString1938)
        End Function

        Public Shared Function GetString1939() As String
            Return IO.Path.DirectorySeparatorChar & "materials.csv"
        End Function

        Public Shared Function GetString1940() As String
            Return NameOf(GetString1940)
        End Function

        Public Shared Function GetString1941() As String
            Return NameOf(GetString1941)
        End Function

        Public Shared Function GetString1942() As String
            Return NameOf(GetString1942)
        End Function

        Public Shared Function GetString1943() As String
            Return NameOf(GetString1943)
        End Function

        Public Shared Function GetString1950() As String
            Return NameOf(GetString1950)
        End Function

        Public Shared Function H() As String
            Return NameOf(H)
        End Function

        Public Shared Function HeadCoefFormat() As String
            Return "G"
        End Function

        Public Shared Function HoursText() As String
            Return NameOf(HoursText)
        End Function

        Public Shared Function i() As String
            Return NameOf(i)
        End Function

        Public Shared Function IconResourceKey() As String
            Return NameOf(IconResourceKey)
        End Function

        Public Shared Function j() As String
            Return NameOf(j)
        End Function

        Public Shared Function Label1Name() As String
            Return NameOf(Label1Name)
        End Function

        Public Shared Function Label2Name() As String
            Return NameOf(Label2Name)
        End Function

        Public Shared Function LicenseCheckValue() As String
            Return NameOf(LicenseCheckValue)
        End Function

        Public Shared Function LicenseKeyFile() As String
            Return NameOf(LicenseKeyFile)
        End Function

        Public Shared Function LineBreakText() As String
            Return vbCrLf
        End Function

        Public Shared Function MalformedLinePrefix() As String
            Return NameOf(MalformedLinePrefix)
        End Function

        Public Shared Function MalformedLineSuffix() As String
            Return NameOf(MalformedLineSuffix)
        End Function

        Public Shared Function MinutesText() As String
            Return NameOf(MinutesText)
        End Function

        Public Shared Function MissingValueText() As String
            Return ""
        End Function

        Public Shared Function NotAvailableText() As String
            Return NameOf(NotAvailableText)
        End Function

        Public Shared Function NumberFormat() As String
            Return "G"
        End Function

        Public Shared Function OkButtonText() As String
            Return NameOf(OkButtonText)
        End Function

        Public Shared Function p() As String
            Return ""
        End Function

        Public Shared Function PredictionLabel() As String
            Return NameOf(PredictionLabel)
        End Function

        Public Shared Function PredictionSeriesName() As String
            Return NameOf(PredictionSeriesName)
        End Function

        Public Shared Function ProgressBar1Name() As String
            Return NameOf(ProgressBar1Name)
        End Function

        Public Shared Function Q() As String
            Return ","
        End Function

        Public Shared Function RatioFormat() As String
            Return "G"
        End Function

        Public Shared Function ResultFormat() As String
            Return "G"
        End Function

        Public Shared Function RichTextBox1Name() As String
            Return NameOf(RichTextBox1Name)
        End Function

        Public Shared Function RowNumberText() As String
            Return NameOf(RowNumberText)
        End Function

        Public Shared Function RowSeparator() As String
            Return vbCrLf
        End Function

        Public Shared Function RowTerminator() As String
            Return vbCrLf
        End Function

        Public Shared Function SecondLabelText() As String
            Return NameOf(SecondLabelText)
        End Function

        Public Shared Function SecondsText() As String
            Return NameOf(SecondsText)
        End Function

        Public Shared Function StartItemText() As String
            Return NameOf(StartItemText)
        End Function

        Public Shared Function StartPointLabel() As String
            Return NameOf(StartPointLabel)
        End Function

        Public Shared Function TextBox1Name() As String
            Return NameOf(TextBox1Name)
        End Function

        Public Shared Function TextBox2Name() As String
            Return NameOf(TextBox2Name)
        End Function

        Public Shared Function TimeAxisFormat() As String
            Return "G"
        End Function

        Public Shared Function TimeAxisTitle() As String
            Return NameOf(TimeAxisTitle)
        End Function

        Public Shared Function TimeSeriesName() As String
            Return NameOf(TimeSeriesName)
        End Function

        Public Shared Function UnitSeparator() As String
            Return NameOf(UnitSeparator)
        End Function

        Public Shared Function UnityText() As String
            Return DefaultAdjustValue()
        End Function

        Public Shared Function UnsupportedDecimalSeparator() As String
            Return ","
        End Function

        Public Shared Function ValueAxisFormat() As String
            Return "G"
        End Function

        Public Shared Function X() As String
            Return vbLf
        End Function

        Public Shared Function XAxisFormat() As String
            Return "G"
        End Function

        Public Shared Function YAxisFormat() As String
            Return "G"
        End Function

    End Class

End Namespace
