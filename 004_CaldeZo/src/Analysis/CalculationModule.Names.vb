' Names CalculationModule reads and the files do not declare: the product kept them with its
' hidden texts, so each is a placeholder (its own name), or the plainest value of the form the
' code needs: number formats (decimals after the names fmP1/fmP2/fmP4), a date format that
' Convert.ToDateTime reads back (comment at CalculationModule.vb:442), an installed font family,
' and the case node key (VERZV_ = the key of the cases node, Form1.MapModeling.vb:424).
Namespace Analysis
    Partial Module CalculationModule
        Friend ReadOnly fmP1 As String = "0.0"
        Friend ReadOnly fmP2 As String = "0.00"
        Friend ReadOnly fmP4 As String = "0.0000"
        Friend ReadOnly fmQ1a As String = "0.0"
        Friend ReadOnly fm9 As String = "G"
        Friend ReadOnly fmDate As String = "G"
        Friend ReadOnly FCaract As String = System.Drawing.SystemFonts.DefaultFont.FontFamily.Name
        Friend ReadOnly VERZV_ As String = AppText.UiStrings.CasesNodeKey()
        Friend ReadOnly charRepl As String = NameOf(charRepl)
        Friend ReadOnly ZZQL As String = NameOf(ZZQL)
        Friend ReadOnly serie As String = NameOf(serie)
        Friend ReadOnly serie1 As String = NameOf(serie1)
        Friend ReadOnly serie2 As String = NameOf(serie2)
        Friend ReadOnly serie3 As String = NameOf(serie3)
        Friend ReadOnly serie4 As String = NameOf(serie4)
        Friend ReadOnly serie5 As String = NameOf(serie5)
        Friend ReadOnly msg9 As String = NameOf(msg9)
        Friend ReadOnly msg14 As String = NameOf(msg14)
        Friend ReadOnly msg15 As String = NameOf(msg15)
        Friend ReadOnly msg16 As String = NameOf(msg16)
        Friend ReadOnly msg17 As String = NameOf(msg17)
        Friend ReadOnly msg18 As String = NameOf(msg18)
        Friend ReadOnly msg19 As String = NameOf(msg19)
        Friend ReadOnly msg20 As String = NameOf(msg20)
        Friend ReadOnly msg21 As String = NameOf(msg21)
        Friend ReadOnly msg22 As String = NameOf(msg22)
        Friend ReadOnly msg23 As String = NameOf(msg23)
        Friend ReadOnly msg24 As String = NameOf(msg24)
        Friend ReadOnly msg36 As String = NameOf(msg36)
        Friend ReadOnly msg37 As String = NameOf(msg37)
        Friend ReadOnly msg38 As String = NameOf(msg38)
        Friend ReadOnly msg39 As String = NameOf(msg39)
        Friend ReadOnly msg40 As String = NameOf(msg40)
        Friend ReadOnly msg41 As String = NameOf(msg41)
        Friend ReadOnly msg42 As String = NameOf(msg42)
        Friend ReadOnly msg43 As String = NameOf(msg43)
        Friend ReadOnly msg44 As String = NameOf(msg44)
        Friend ReadOnly msg45 As String = NameOf(msg45)
        Friend ReadOnly msg46 As String = NameOf(msg46)
        Friend ReadOnly msg50 As String = NameOf(msg50)
        Friend ReadOnly msg51 As String = NameOf(msg51)
        Friend ReadOnly msg52 As String = NameOf(msg52)
        Friend ReadOnly msg53 As String = NameOf(msg53)
        Friend ReadOnly msg54 As String = NameOf(msg54)
        Friend ReadOnly msg55 As String = NameOf(msg55)
        Friend ReadOnly msg56 As String = NameOf(msg56)
        Friend ReadOnly msg57 As String = NameOf(msg57)
        Friend ReadOnly msg58 As String = NameOf(msg58)
    End Module
End Namespace
