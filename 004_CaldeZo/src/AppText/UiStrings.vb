' Stand-in for the program's hidden string table: the product's texts stay hidden, so each
' member returns a placeholder (its own name), or the plainest value of the form its callers
' need where they parse, format, filter or look controls up by it.
Namespace Global.AppText

    Public NotInheritable Class UiStrings

        Public Shared Function aA() As String
            Return ","
        End Function

        Public Shared Function ActiveCaseText() As String
            Return NameOf(ActiveCaseText)
        End Function

        Public Shared Function AlertTitle() As String
            Return NameOf(AlertTitle)
        End Function

        Public Shared Function AmountLabelName() As String
            Return NameOf(AmountLabelName)
        End Function

        Public Shared Function AmountLabelText() As String
            Return NameOf(AmountLabelText)
        End Function

        Public Shared Function AmountTextBoxName() As String
            Return NameOf(AmountTextBoxName)
        End Function

        Public Shared Function aq() As String
            Return NameOf(aq)
        End Function

        Public Shared Function AuxFileName() As String
            Return IO.Path.DirectorySeparatorChar & "aux.dat"
        End Function

        Public Shared Function av() As String
            Return NameOf(av)
        End Function

        Public Shared Function awi() As String
            Return NameOf(awi)
        End Function

        Public Shared Function aX() As String
            Return NameOf(aX)
        End Function

        Public Shared Function aXD() As String
            Return NameOf(aXD)
        End Function

        Public Shared Function aXe() As String
            Return NameOf(aXe)
        End Function

        Public Shared Function aXF() As String
            Return NameOf(aXF)
        End Function

        Public Shared Function aXG() As String
            Return NameOf(aXG)
        End Function

        Public Shared Function aXH() As String
            Return NameOf(aXH)
        End Function

        Public Shared Function AxisLabelFormat() As String
            Return "G"
        End Function

        Public Shared Function AxisNameDefault() As String
            Return NameOf(AxisNameDefault)
        End Function

        Public Shared Function AxisNamePrompt() As String
            Return NameOf(AxisNamePrompt)
        End Function

        Public Shared Function AxisNameReserved() As String
            Return NameOf(AxisNameReserved)
        End Function

        Public Shared Function BaseValueCaption() As String
            Return NameOf(BaseValueCaption)
        End Function

        Public Shared Function BE() As String
            Return NameOf(BE)
        End Function

        Public Shared Function bH() As String
            Return NameOf(bH)
        End Function

        Public Shared Function BitmapFormatName() As String
            Return "Bitmap"
        End Function

        Public Shared Function Bj() As String
            Return "TextBox"
        End Function

        Public Shared Function bl() As String
            Return NameOf(bl)
        End Function

        Public Shared Function BlankText() As String
            Return ""
        End Function

        Public Shared Function bM() As String
            Return NameOf(bM)
        End Function

        Public Shared Function bN() As String
            Return NameOf(bN)
        End Function

        Public Shared Function bO() As String
            Return NameOf(bO)
        End Function

        Public Shared Function bP() As String
            Return NameOf(bP)
        End Function

        Public Shared Function Bq() As String
            Return "G"
        End Function

        Public Shared Function bS() As String
            Return NameOf(bS)
        End Function

        Public Shared Function Button1Name() As String
            Return NameOf(Button1Name)
        End Function

        Public Shared Function Button2Name() As String
            Return NameOf(Button2Name)
        End Function

        Public Shared Function Button1Text() As String
            Return NameOf(Button1Text)
        End Function

        Public Shared Function Button2Text() As String
            Return NameOf(Button2Text)
        End Function

        Public Shared Function Ca() As String
            Return NameOf(Ca)
        End Function

        Public Shared Function CalibrationSectionKey() As String
            Return NameOf(CalibrationSectionKey)
        End Function

        Public Shared Function CalibrationSectionText() As String
            Return NameOf(CalibrationSectionText)
        End Function

        Public Shared Function CancelButtonName() As String
            Return NameOf(CancelButtonName)
        End Function

        Public Shared Function CancelButtonText() As String
            Return NameOf(CancelButtonText)
        End Function

        Public Shared Function CaptionOffText() As String
            Return NameOf(CaptionOffText)
        End Function

        Public Shared Function CaptionOnText() As String
            Return NameOf(CaptionOnText)
        End Function

        Public Shared Function CaptionValue() As String
            Return NameOf(CaptionValue)
        End Function

        Public Shared Function CasesNodeKey() As String
            Return NameOf(CasesNodeKey)
        End Function

        Public Shared Function CategoryLabelName() As String
            Return NameOf(CategoryLabelName)
        End Function

        Public Shared Function CategoryLabelText() As String
            Return NameOf(CategoryLabelText)
        End Function

        Public Shared Function ChartFontName() As String
            Return System.Drawing.SystemFonts.DefaultFont.FontFamily.Name
        End Function

        Public Shared Function ChartNotePrefix() As String
            Return NameOf(ChartNotePrefix)
        End Function

        Public Shared Function ChartNote2Prefix() As String
            Return NameOf(ChartNote2Prefix)
        End Function

        Public Shared Function ChartTitlePrefix() As String
            Return NameOf(ChartTitlePrefix)
        End Function

        Public Shared Function CloseText() As String
            Return NameOf(CloseText)
        End Function

        Public Shared Function CodeTextBoxName() As String
            Return NameOf(CodeTextBoxName)
        End Function

        Public Shared Function Column1Format() As String
            Return "G"
        End Function

        Public Shared Function Column2Format() As String
            Return "G"
        End Function

        Public Shared Function Column3Format() As String
            Return "G"
        End Function

        Public Shared Function Column1HeaderA() As String
            Return NameOf(Column1HeaderA)
        End Function

        Public Shared Function Column2HeaderA() As String
            Return NameOf(Column2HeaderA)
        End Function

        Public Shared Function Column3HeaderA() As String
            Return NameOf(Column3HeaderA)
        End Function

        Public Shared Function Column1HeaderB() As String
            Return NameOf(Column1HeaderB)
        End Function

        Public Shared Function Column2HeaderB() As String
            Return NameOf(Column2HeaderB)
        End Function

        Public Shared Function Column3HeaderB() As String
            Return NameOf(Column3HeaderB)
        End Function

        Public Shared Function ColumnHeaderPrefix() As String
            Return NameOf(ColumnHeaderPrefix)
        End Function

        Public Shared Function ColumnNamePrefix() As String
            Return NameOf(ColumnNamePrefix)
        End Function

        Public Shared Function ComboBox1Item1() As String
            Return NameOf(ComboBox1Item1)
        End Function

        Public Shared Function ComboBox1Item2() As String
            Return NameOf(ComboBox1Item2)
        End Function

        Public Shared Function ComboBox1Item3() As String
            Return NameOf(ComboBox1Item3)
        End Function

        Public Shared Function ComboBox1Item4() As String
            Return NameOf(ComboBox1Item4)
        End Function

        Public Shared Function ComboBox1Name() As String
            Return NameOf(ComboBox1Name)
        End Function

        Public Shared Function ComboColumnName() As String
            Return NameOf(ComboColumnName)
        End Function

        Public Shared Function ComboFirstItem() As String
            Return NameOf(ComboFirstItem)
        End Function

        Public Shared Function ComboSecondItem() As String
            Return NameOf(ComboSecondItem)
        End Function

        Public Shared Function CompletedSuffix() As String
            Return NameOf(CompletedSuffix)
        End Function

        Public Shared Function ComponentName1() As String
            Return NameOf(ComponentName1)
        End Function

        Public Shared Function ComponentName2() As String
            Return NameOf(ComponentName2)
        End Function

        Public Shared Function ComponentName3() As String
            Return NameOf(ComponentName3)
        End Function

        Public Shared Function ComponentName4() As String
            Return NameOf(ComponentName4)
        End Function

        Public Shared Function ComponentName5() As String
            Return NameOf(ComponentName5)
        End Function

        Public Shared Function ComponentName6() As String
            Return NameOf(ComponentName6)
        End Function

        Public Shared Function ComponentName7() As String
            Return NameOf(ComponentName7)
        End Function

        Public Shared Function ComponentName8() As String
            Return NameOf(ComponentName8)
        End Function

        Public Shared Function ComponentName9() As String
            Return NameOf(ComponentName9)
        End Function

        Public Shared Function ComponentName10() As String
            Return NameOf(ComponentName10)
        End Function

        Public Shared Function ComponentName11() As String
            Return NameOf(ComponentName11)
        End Function

        Public Shared Function ComponentName12() As String
            Return NameOf(ComponentName12)
        End Function

        Public Shared Function ComponentName13() As String
            Return NameOf(ComponentName13)
        End Function

        Public Shared Function ComponentName14() As String
            Return NameOf(ComponentName14)
        End Function

        Public Shared Function ComponentName15() As String
            Return NameOf(ComponentName15)
        End Function

        Public Shared Function ComponentName16() As String
            Return NameOf(ComponentName16)
        End Function

        Public Shared Function ComponentName17() As String
            Return NameOf(ComponentName17)
        End Function

        Public Shared Function ComponentName18() As String
            Return NameOf(ComponentName18)
        End Function

        Public Shared Function ComponentName19() As String
            Return NameOf(ComponentName19)
        End Function

        Public Shared Function ComponentName20() As String
            Return NameOf(ComponentName20)
        End Function

        Public Shared Function ComponentName21() As String
            Return NameOf(ComponentName21)
        End Function

        Public Shared Function CompositionCaption() As String
            Return NameOf(CompositionCaption)
        End Function

        Public Shared Function CompressibilityCaption() As String
            Return NameOf(CompressibilityCaption)
        End Function

        Public Shared Function CondensateCaption() As String
            Return NameOf(CondensateCaption)
        End Function

        Public Shared Function CondensateHighText() As String
            Return NameOf(CondensateHighText)
        End Function

        Public Shared Function ConfirmExitText() As String
            Return NameOf(ConfirmExitText)
        End Function

        Public Shared Function ConfirmExitWithLogText() As String
            Return NameOf(ConfirmExitWithLogText)
        End Function

        Public Shared Function ConnectedText() As String
            Return NameOf(ConnectedText)
        End Function

        Public Shared Function ContinueMessage() As String
            Return NameOf(ContinueMessage)
        End Function

        Public Shared Function CorrectedValueCaption() As String
            Return NameOf(CorrectedValueCaption)
        End Function

        Public Shared Function CountCaption() As String
            Return NameOf(CountCaption)
        End Function

        Public Shared Function Cq() As String
            Return NameOf(Cq)
        End Function

        Public Shared Function Ct() As String
            Return NameOf(Ct)
        End Function

        Public Shared Function CursorSeriesName() As String
            Return NameOf(CursorSeriesName)
        End Function

        Public Shared Function CursorSeriesTip() As String
            Return NameOf(CursorSeriesTip)
        End Function

        Public Shared Function DataFileName() As String
            Return IO.Path.DirectorySeparatorChar & "data.dat"
        End Function

        Public Shared Function DateFormat() As String
            Return "MM/dd/yyyy HH:mm:ss"
        End Function

        Public Shared Function DateLabelName() As String
            Return NameOf(DateLabelName)
        End Function

        Public Shared Function DateLabelText() As String
            Return NameOf(DateLabelText)
        End Function

        Public Shared Function DateTextBoxName() As String
            Return NameOf(DateTextBoxName)
        End Function

        Public Shared Function DaysAxisTitle() As String
            Return NameOf(DaysAxisTitle)
        End Function

        Public Shared Function DaysLabel() As String
            Return NameOf(DaysLabel)
        End Function

        Public Shared Function DecimalFormat() As String
            Return "G"
        End Function

        Public Shared Function DefaultChannel() As String
            Return NameOf(DefaultChannel)
        End Function

        Public Shared Function DefaultDeviation() As String
            Return NameOf(DefaultDeviation)
        End Function

        Public Shared Function DefaultEntryText() As String
            Return "0"
        End Function

        Public Shared Function DefaultFontName() As String
            Return NameOf(DefaultFontName)
        End Function

        Public Shared Function DefaultInput() As String
            Return NameOf(DefaultInput)
        End Function

        Public Shared Function DefaultInputName() As String
            Return NameOf(DefaultInputName)
        End Function

        Public Shared Function DefaultMarker() As String
            Return NameOf(DefaultMarker)
        End Function

        Public Shared Function DefaultOptionText() As String
            Return "0"
        End Function

        Public Shared Function Delimiter() As String
            Return ","
        End Function

        Public Shared Function DescriptionLabelName() As String
            Return NameOf(DescriptionLabelName)
        End Function

        Public Shared Function DescriptionLabelText() As String
            Return NameOf(DescriptionLabelText)
        End Function

        Public Shared Function DescriptionTextBoxName() As String
            Return NameOf(DescriptionTextBoxName)
        End Function

        Public Shared Function DeviationSuffix() As String
            Return NameOf(DeviationSuffix)
        End Function

        Public Shared Function DisconnectedText() As String
            Return NameOf(DisconnectedText)
        End Function

        Public Shared Function DisplayLabelText() As String
            Return NameOf(DisplayLabelText)
        End Function

        Public Shared Function DocumentFileName() As String
            Return NameOf(DocumentFileName)
        End Function

        Public Shared Function DocumentMarkerFilePath() As String
            Return "document.marker"
        End Function

        Public Shared Function DocumentSource() As String
            Return NameOf(DocumentSource)
        End Function

        Public Shared Function DocumentTargetPath() As String
            Return NameOf(DocumentTargetPath)
        End Function

        Public Shared Function DpSectionKey() As String
            Return NameOf(DpSectionKey)
        End Function

        Public Shared Function EF() As String
            Return NameOf(EF)
        End Function

        Public Shared Function EmptyMarker() As String
            Return ""
        End Function

        Public Shared Function EmptyText() As String
            Return ""
        End Function

        Public Shared Function EmptyValue() As String
            Return NameOf(EmptyValue)
        End Function

        Public Shared Function EndMarkerText() As String
            Return NameOf(EndMarkerText)
        End Function

        Public Shared Function ExcludedRowTag() As String
            Return NameOf(ExcludedRowTag)
        End Function

        Public Shared Function ExportModeText() As String
            Return NameOf(ExportModeText)
        End Function

        Public Shared Function ExtraTextBoxName() As String
            Return NameOf(ExtraTextBoxName)
        End Function

        Public Shared Function ExtraTextBoxText() As String
            Return NameOf(ExtraTextBoxText)
        End Function

        Public Shared Function ExtraValueCaption() As String
            Return NameOf(ExtraValueCaption)
        End Function

        Public Shared Function FaultText() As String
            Return NameOf(FaultText)
        End Function

        Public Shared Function FaultTip() As String
            Return NameOf(FaultTip)
        End Function

        Public Shared Function FieldDelimiter() As String
            Return ","
        End Function

        Public Shared Function FileExtension() As String
            Return NameOf(FileExtension)
        End Function

        Public Shared Function FilterLabelName() As String
            Return NameOf(FilterLabelName)
        End Function

        Public Shared Function FilterLabelText() As String
            Return NameOf(FilterLabelText)
        End Function

        Public Shared Function FilterLayoutName() As String
            Return NameOf(FilterLayoutName)
        End Function

        Public Shared Function FilterTextBoxName() As String
            Return NameOf(FilterTextBoxName)
        End Function

        Public Shared Function FilterTextBoxText() As String
            Return NameOf(FilterTextBoxText)
        End Function

        Public Shared Function FirstCaseType() As String
            Return NameOf(FirstCaseType)
        End Function

        Public Shared Function FitFileDelimiter() As String
            Return ","
        End Function

        Public Shared Function FitFileErrorMessage() As String
            Return NameOf(FitFileErrorMessage)
        End Function

        Public Shared Function FitFilePath() As String
            Return "fit.csv"
        End Function

        Public Shared Function FlowCaption() As String
            Return NameOf(FlowCaption)
        End Function

        Public Shared Function FlSectionKey() As String
            Return NameOf(FlSectionKey)
        End Function

        Public Shared Function fM() As String
            Return NameOf(fM)
        End Function

        Public Shared Function FontLabelName() As String
            Return NameOf(FontLabelName)
        End Function

        Public Shared Function FontLabelText() As String
            Return NameOf(FontLabelText)
        End Function

        Public Shared Function FontName() As String
            Return NameOf(FontName)
        End Function

        Public Shared Function FooterLabelName() As String
            Return NameOf(FooterLabelName)
        End Function

        Public Shared Function FooterLabelText() As String
            Return NameOf(FooterLabelText)
        End Function

        Public Shared Function FooterNote() As String
            Return NameOf(FooterNote)
        End Function

        Public Shared Function FooterPrefix() As String
            Return NameOf(FooterPrefix)
        End Function

        Public Shared Function FormIconKey() As String
            Return NameOf(FormIconKey)
        End Function

        Public Shared Function FormName() As String
            Return NameOf(FormName)
        End Function

        Public Shared Function Form4Name() As String
            Return NameOf(Form4Name)
        End Function

        Public Shared Function FormText() As String
            Return NameOf(FormText)
        End Function

        Public Shared Function Form4Text() As String
            Return NameOf(Form4Text)
        End Function

        Public Shared Function FormTitlePrefix() As String
            Return NameOf(FormTitlePrefix)
        End Function

        Public Shared Function FractionFormat() As String
            Return "G"
        End Function

        Public Shared Function FromPreviousStagePrefix() As String
            Return NameOf(FromPreviousStagePrefix)
        End Function

        Public Shared Function gA() As String
            Return System.Drawing.SystemFonts.DefaultFont.FontFamily.Name
        End Function

        Public Shared Function gK() As String
            Return NameOf(gK)
        End Function

        Public Shared Function GraphExtensionA() As String
            Return NameOf(GraphExtensionA)
        End Function

        Public Shared Function GraphExtensionB() As String
            Return NameOf(GraphExtensionB)
        End Function

        Public Shared Function GraphExtensionC() As String
            Return NameOf(GraphExtensionC)
        End Function

        Public Shared Function GraphExtensionD() As String
            Return NameOf(GraphExtensionD)
        End Function

        Public Shared Function GraphExtensionE() As String
            Return NameOf(GraphExtensionE)
        End Function

        Public Shared Function GraphExtensionF() As String
            Return NameOf(GraphExtensionF)
        End Function

        Public Shared Function GraphExtensionG() As String
            Return NameOf(GraphExtensionG)
        End Function

        Public Shared Function GraphExtensionH() As String
            Return NameOf(GraphExtensionH)
        End Function

        Public Shared Function GraphExtensionI() As String
            Return NameOf(GraphExtensionI)
        End Function

        Public Shared Function GraphSectionA() As String
            Return NameOf(GraphSectionA)
        End Function

        Public Shared Function GraphSectionB() As String
            Return NameOf(GraphSectionB)
        End Function

        Public Shared Function GraphSectionC() As String
            Return NameOf(GraphSectionC)
        End Function

        Public Shared Function GraphSectionD() As String
            Return NameOf(GraphSectionD)
        End Function

        Public Shared Function GraphSectionE() As String
            Return NameOf(GraphSectionE)
        End Function

        Public Shared Function GraphSectionF() As String
            Return NameOf(GraphSectionF)
        End Function

        Public Shared Function GraphSectionG() As String
            Return NameOf(GraphSectionG)
        End Function

        Public Shared Function GraphSectionH() As String
            Return NameOf(GraphSectionH)
        End Function

        Public Shared Function GraphSectionI() As String
            Return NameOf(GraphSectionI)
        End Function

        Public Shared Function GridFontName() As String
            Return System.Drawing.SystemFonts.DefaultFont.FontFamily.Name
        End Function

        Public Shared Function GroupBox1Name() As String
            Return NameOf(GroupBox1Name)
        End Function

        Public Shared Function GroupBox1Text() As String
            Return NameOf(GroupBox1Text)
        End Function

        Public Shared Function GroupDialogTitle() As String
            Return NameOf(GroupDialogTitle)
        End Function

        Public Shared Function GroupsNodeKey() As String
            Return NameOf(GroupsNodeKey)
        End Function

        Public Shared Function gY() As String
            Return "G"
        End Function

        Public Shared Function gZ() As String
            Return "_"
        End Function

        Public Shared Function HeaderLabelName() As String
            Return NameOf(HeaderLabelName)
        End Function

        Public Shared Function HeaderLabelText() As String
            Return NameOf(HeaderLabelText)
        End Function

        Public Shared Function HeaderPrefix() As String
            Return NameOf(HeaderPrefix)
        End Function

        Public Shared Function HeaderSeparator() As String
            Return NameOf(HeaderSeparator)
        End Function

        Public Shared Function HeatCapacityCaption() As String
            Return NameOf(HeatCapacityCaption)
        End Function

        Public Shared Function HeatCapacityVCaption() As String
            Return NameOf(HeatCapacityVCaption)
        End Function

        Public Shared Function HelpTextValue() As String
            Return NameOf(HelpTextValue)
        End Function

        Public Shared Function HiddenMarker() As String
            Return NameOf(HiddenMarker)
        End Function

        Public Shared Function HideMonitorText() As String
            Return NameOf(HideMonitorText)
        End Function

        Public Shared Function HintLabelName() As String
            Return NameOf(HintLabelName)
        End Function

        Public Shared Function HintLabelText() As String
            Return NameOf(HintLabelText)
        End Function

        Public Shared Function HintToolTip() As String
            Return NameOf(HintToolTip)
        End Function

        Public Shared Function HoursAxisTitle() As String
            Return NameOf(HoursAxisTitle)
        End Function

        Public Shared Function HoursLabel() As String
            Return NameOf(HoursLabel)
        End Function

        Public Shared Function hT() As String
            Return NameOf(hT)
        End Function

        Public Shared Function IconResourceKey() As String
            Return NameOf(IconResourceKey)
        End Function

        Public Shared Function IncrementTypeText() As String
            Return NameOf(IncrementTypeText)
        End Function

        Public Shared Function InletCaption() As String
            Return NameOf(InletCaption)
        End Function

        Public Shared Function InletHeaderText() As String
            Return NameOf(InletHeaderText)
        End Function

        Public Shared Function InnerLayoutName() As String
            Return NameOf(InnerLayoutName)
        End Function

        Public Shared Function InputName0() As String
            Return NameOf(InputName0)
        End Function

        Public Shared Function InputName12() As String
            Return NameOf(InputName12)
        End Function

        Public Shared Function InputName15() As String
            Return NameOf(InputName15)
        End Function

        Public Shared Function InputUnit0() As String
            Return NameOf(InputUnit0)
        End Function

        Public Shared Function InputUnit12() As String
            Return NameOf(InputUnit12)
        End Function

        Public Shared Function InputUnit15() As String
            Return NameOf(InputUnit15)
        End Function

        Public Shared Function InputUnitDefault() As String
            Return NameOf(InputUnitDefault)
        End Function

        Public Shared Function InvalidSpeedMessage() As String
            Return NameOf(InvalidSpeedMessage)
        End Function

        Public Shared Function IpSectionKey() As String
            Return NameOf(IpSectionKey)
        End Function

        Public Shared Function jH() As String
            Return NameOf(jH)
        End Function

        Public Shared Function kA() As String
            Return NameOf(kA)
        End Function

        Public Shared Function KO() As String
            Return NameOf(KO)
        End Function

        Public Shared Function Kw() As String
            Return NameOf(Kw)
        End Function

        Public Shared Function L() As String
            Return NameOf(L)
        End Function

        Public Shared Function LabelAText() As String
            Return NameOf(LabelAText)
        End Function

        Public Shared Function LabelBText() As String
            Return NameOf(LabelBText)
        End Function

        Public Shared Function Label1Name() As String
            Return NameOf(Label1Name)
        End Function

        Public Shared Function Label2Name() As String
            Return NameOf(Label2Name)
        End Function

        Public Shared Function Label3Name() As String
            Return NameOf(Label3Name)
        End Function

        Public Shared Function Label4Name() As String
            Return NameOf(Label4Name)
        End Function

        Public Shared Function LabelPrefix() As String
            Return "Label"
        End Function

        Public Shared Function LabelScalePrefix() As String
            Return NameOf(LabelScalePrefix)
        End Function

        Public Shared Function Label1Text() As String
            Return NameOf(Label1Text)
        End Function

        Public Shared Function Label2Text() As String
            Return NameOf(Label2Text)
        End Function

        Public Shared Function Label3Text() As String
            Return NameOf(Label3Text)
        End Function

        Public Shared Function Label4Text() As String
            Return NameOf(Label4Text)
        End Function

        Public Shared Function LabelUnitSeparator() As String
            Return NameOf(LabelUnitSeparator)
        End Function

        Public Shared Function LevelFormat() As String
            Return "G"
        End Function

        Public Shared Function LimitCaption() As String
            Return NameOf(LimitCaption)
        End Function

        Public Shared Function LinkText() As String
            Return NameOf(LinkText)
        End Function

        Public Shared Function ListEndMarker() As String
            Return NameOf(ListEndMarker)
        End Function

        Public Shared Function LoadCaption() As String
            Return NameOf(LoadCaption)
        End Function

        Public Shared Function LocalVersionFilePath() As String
            Return "version.txt"
        End Function

        Public Shared Function LogDisabledText() As String
            Return NameOf(LogDisabledText)
        End Function

        Public Shared Function LogEnabledText() As String
            Return NameOf(LogEnabledText)
        End Function

        Public Shared Function LT() As String
            Return NameOf(LT)
        End Function

        Public Shared Function m() As String
            Return NameOf(m)
        End Function

        Public Shared Function MainLayoutName() As String
            Return NameOf(MainLayoutName)
        End Function

        Public Shared Function MalformedLinePrefix() As String
            Return NameOf(MalformedLinePrefix)
        End Function

        Public Shared Function MalformedLineSuffix() As String
            Return NameOf(MalformedLineSuffix)
        End Function

        Public Shared Function MaxValueCaption() As String
            Return NameOf(MaxValueCaption)
        End Function

        Public Shared Function MeasuredValueCaption() As String
            Return NameOf(MeasuredValueCaption)
        End Function

        Public Shared Function MessageCaptionValue() As String
            Return NameOf(MessageCaptionValue)
        End Function

        Public Shared Function MessageTextValue() As String
            Return NameOf(MessageTextValue)
        End Function

        Public Shared Function MessageTitle() As String
            Return NameOf(MessageTitle)
        End Function

        Public Shared Function MinutesAxisTitle() As String
            Return NameOf(MinutesAxisTitle)
        End Function

        Public Shared Function MinutesLabel() As String
            Return NameOf(MinutesLabel)
        End Function

        Public Shared Function MinValueCaption() As String
            Return NameOf(MinValueCaption)
        End Function

        Public Shared Function MissingNameMessage() As String
            Return NameOf(MissingNameMessage)
        End Function

        Public Shared Function ModeCaption() As String
            Return NameOf(ModeCaption)
        End Function

        Public Shared Function ModeText1() As String
            Return NameOf(ModeText1)
        End Function

        Public Shared Function ModeText2() As String
            Return NameOf(ModeText2)
        End Function

        Public Shared Function ModeText3() As String
            Return NameOf(ModeText3)
        End Function

        Public Shared Function ModeText4() As String
            Return NameOf(ModeText4)
        End Function

        Public Shared Function n() As String
            Return NameOf(n)
        End Function

        Public Shared Function NetFlowCaption() As String
            Return NameOf(NetFlowCaption)
        End Function

        Public Shared Function NewSpeedPrompt() As String
            Return NameOf(NewSpeedPrompt)
        End Function

        Public Shared Function NewSpeedTitle() As String
            Return NameOf(NewSpeedTitle)
        End Function

        Public Shared Function NoActiveCaseMessage() As String
            Return NameOf(NoActiveCaseMessage)
        End Function

        Public Shared Function NoCondensateText() As String
            Return NameOf(NoCondensateText)
        End Function

        Public Shared Function NoProjectText() As String
            Return NameOf(NoProjectText)
        End Function

        Public Shared Function NormalFlowCaption() As String
            Return NameOf(NormalFlowCaption)
        End Function

        Public Shared Function NormalFlowTip() As String
            Return NameOf(NormalFlowTip)
        End Function

        Public Shared Function NoteLabelName() As String
            Return NameOf(NoteLabelName)
        End Function

        Public Shared Function NoteLabelText() As String
            Return NameOf(NoteLabelText)
        End Function

        Public Shared Function NoteName5() As String
            Return SecondSeriesName5()
        End Function

        Public Shared Function NoteName6() As String
            Return SecondSeriesName6()
        End Function

        Public Shared Function NoteName7() As String
            Return SecondSeriesName7()
        End Function

        Public Shared Function NoteName8() As String
            Return SecondSeriesName8()
        End Function

        Public Shared Function NoteName9() As String
            Return SecondSeriesName9()
        End Function

        Public Shared Function NoteName10() As String
            Return SecondSeriesName10()
        End Function

        Public Shared Function NoteSeparator() As String
            Return NameOf(NoteSeparator)
        End Function

        Public Shared Function NoteTextBoxName() As String
            Return NameOf(NoteTextBoxName)
        End Function

        Public Shared Function NoteTextBoxText() As String
            Return NameOf(NoteTextBoxText)
        End Function

        Public Shared Function NoValueText() As String
            Return NameOf(NoValueText)
        End Function

        Public Shared Function NoY2Selection() As String
            Return NameOf(NoY2Selection)
        End Function

        Public Shared Function Np() As String
            Return NameOf(Np)
        End Function

        Public Shared Function NQ() As String
            Return NameOf(NQ)
        End Function

        Public Shared Function NR() As String
            Return NameOf(NR)
        End Function

        Public Shared Function Nu() As String
            Return "G"
        End Function

        Public Shared Function NumberFormat() As String
            Return "G"
        End Function

        Public Shared Function NW() As String
            Return NameOf(NW)
        End Function

        Public Shared Function nx() As String
            Return "G"
        End Function

        Public Shared Function o() As String
            Return NameOf(o)
        End Function

        Public Shared Function oA() As String
            Return NameOf(oA)
        End Function

        Public Shared Function Ob() As String
            Return NameOf(Ob)
        End Function

        Public Shared Function OC() As String
            Return NameOf(OC)
        End Function

        Public Shared Function OD() As String
            Return NameOf(OD)
        End Function

        Public Shared Function OE() As String
            Return NameOf(OE)
        End Function

        Public Shared Function [OF]() As String
            Return NameOf([OF])
        End Function

        Public Shared Function OG() As String
            Return NameOf(OG)
        End Function

        Public Shared Function OH() As String
            Return NameOf(OH)
        End Function

        Public Shared Function OI() As String
            Return NameOf(OI)
        End Function

        Public Shared Function OJ() As String
            Return NameOf(OJ)
        End Function

        Public Shared Function OK() As String
            Return NameOf(OK)
        End Function

        Public Shared Function OkButtonName() As String
            Return NameOf(OkButtonName)
        End Function

        Public Shared Function OkButtonText() As String
            Return NameOf(OkButtonText)
        End Function

        Public Shared Function OL() As String
            Return NameOf(OL)
        End Function

        Public Shared Function OM() As String
            Return NameOf(OM)
        End Function

        Public Shared Function [ON]() As String
            Return NameOf([ON])
        End Function

        Public Shared Function OO() As String
            Return NameOf(OO)
        End Function

        Public Shared Function OP() As String
            Return NameOf(OP)
        End Function

        Public Shared Function OptionCaption() As String
            Return NameOf(OptionCaption)
        End Function

        Public Shared Function OptionOffText() As String
            Return NameOf(OptionOffText)
        End Function

        Public Shared Function OptionOnText() As String
            Return NameOf(OptionOnText)
        End Function

        Public Shared Function OQ() As String
            Return NameOf(OQ)
        End Function

        Public Shared Function [OR]() As String
            Return NameOf([OR])
        End Function

        Public Shared Function OS() As String
            Return NameOf(OS)
        End Function

        Public Shared Function OT() As String
            Return NameOf(OT)
        End Function

        Public Shared Function OU() As String
            Return NameOf(OU)
        End Function

        Public Shared Function OuterLayoutName() As String
            Return NameOf(OuterLayoutName)
        End Function

        Public Shared Function OutletCaption() As String
            Return NameOf(OutletCaption)
        End Function

        Public Shared Function OutletHeaderText() As String
            Return NameOf(OutletHeaderText)
        End Function

        Public Shared Function OV() As String
            Return NameOf(OV)
        End Function

        Public Shared Function OverRatedTip() As String
            Return NameOf(OverRatedTip)
        End Function

        Public Shared Function OW() As String
            Return NameOf(OW)
        End Function

        Public Shared Function OX() As String
            Return NameOf(OX)
        End Function

        Public Shared Function OY() As String
            Return NameOf(OY)
        End Function

        Public Shared Function OZ() As String
            Return NameOf(OZ)
        End Function

        Public Shared Function PathSeparator() As String
            Return IO.Path.DirectorySeparatorChar.ToString()
        End Function

        Public Shared Function PercentFormat() As String
            Return "G"
        End Function

        Public Shared Function PercentSuffix() As String
            Return NameOf(PercentSuffix)
        End Function

        Public Shared Function PercentUnit() As String
            Return NameOf(PercentUnit)
        End Function

        Public Shared Function PlacardSuffix() As String
            Return NameOf(PlacardSuffix)
        End Function

        Public Shared Function PointCaption() As String
            Return NameOf(PointCaption)
        End Function

        Public Shared Function PointsNodeKey() As String
            Return NameOf(PointsNodeKey)
        End Function

        Public Shared Function PortNamePrefix() As String
            Return "/dev/ttyS"
        End Function

        Public Shared Function PressureCaption() As String
            Return NameOf(PressureCaption)
        End Function

        Public Shared Function PrimaryCaseName() As String
            Return NameOf(PrimaryCaseName)
        End Function

        Public Shared Function PriorityComboBoxName() As String
            Return NameOf(PriorityComboBoxName)
        End Function

        Public Shared Function PriorityItem1() As String
            Return NameOf(PriorityItem1)
        End Function

        Public Shared Function PriorityItem2() As String
            Return NameOf(PriorityItem2)
        End Function

        Public Shared Function PriorityItem3() As String
            Return NameOf(PriorityItem3)
        End Function

        Public Shared Function PriorityItem4() As String
            Return NameOf(PriorityItem4)
        End Function

        Public Shared Function PriorityItem5() As String
            Return NameOf(PriorityItem5)
        End Function

        Public Shared Function PriorityItem6() As String
            Return NameOf(PriorityItem6)
        End Function

        Public Shared Function PriorityItem7() As String
            Return NameOf(PriorityItem7)
        End Function

        Public Shared Function PriorityItem8() As String
            Return NameOf(PriorityItem8)
        End Function

        Public Shared Function PriorityItem9() As String
            Return NameOf(PriorityItem9)
        End Function

        Public Shared Function PriorityItem10() As String
            Return NameOf(PriorityItem10)
        End Function

        Public Shared Function PriorityItem11() As String
            Return NameOf(PriorityItem11)
        End Function

        Public Shared Function PriorityItem12() As String
            Return NameOf(PriorityItem12)
        End Function

        Public Shared Function PriorityItem13() As String
            Return NameOf(PriorityItem13)
        End Function

        Public Shared Function PriorityItem14() As String
            Return NameOf(PriorityItem14)
        End Function

        Public Shared Function ProjectExtension() As String
            Return NameOf(ProjectExtension)
        End Function

        Public Shared Function ProjectInfoPrefix() As String
            Return NameOf(ProjectInfoPrefix)
        End Function

        Public Shared Function ProjectInfoSeparator() As String
            Return NameOf(ProjectInfoSeparator)
        End Function

        Public Shared Function ProjectRootKey() As String
            Return NameOf(ProjectRootKey)
        End Function

        Public Shared Function ProjectTypeMessage() As String
            Return NameOf(ProjectTypeMessage)
        End Function

        Public Shared Function PropertyFormat() As String
            Return "G"
        End Function

        Public Shared Function RadioButton1Name() As String
            Return NameOf(RadioButton1Name)
        End Function

        Public Shared Function RadioButton2Name() As String
            Return NameOf(RadioButton2Name)
        End Function

        Public Shared Function RadioButton1Text() As String
            Return NameOf(RadioButton1Text)
        End Function

        Public Shared Function RadioButton2Text() As String
            Return NameOf(RadioButton2Text)
        End Function

        Public Shared Function RangeCaption() As String
            Return NameOf(RangeCaption)
        End Function

        Public Shared Function RangeSeparator() As String
            Return NameOf(RangeSeparator)
        End Function

        Public Shared Function RatedValueCaption() As String
            Return NameOf(RatedValueCaption)
        End Function

        Public Shared Function ReferenceLabelName() As String
            Return NameOf(ReferenceLabelName)
        End Function

        Public Shared Function ReferenceLabelText() As String
            Return NameOf(ReferenceLabelText)
        End Function

        Public Shared Function ReferenceTextBoxName() As String
            Return NameOf(ReferenceTextBoxName)
        End Function

        Public Shared Function ReportExtension() As String
            Return NameOf(ReportExtension)
        End Function

        Public Shared Function ReportFontName() As String
            Return System.Drawing.SystemFonts.DefaultFont.FontFamily.Name
        End Function

        Public Shared Function ReportSuffix() As String
            Return NameOf(ReportSuffix)
        End Function

        Public Shared Function ReportTitle() As String
            Return NameOf(ReportTitle)
        End Function

        Public Shared Function RescaleBlockedMessage() As String
            Return NameOf(RescaleBlockedMessage)
        End Function

        Public Shared Function ResultPrefixText() As String
            Return NameOf(ResultPrefixText)
        End Function

        Public Shared Function ResultSuffixText() As String
            Return NameOf(ResultSuffixText)
        End Function

        Public Shared Function rl() As String
            Return "yyyyMMddHHmmss"
        End Function

        Public Shared Function RootNodeKey() As String
            Return NameOf(RootNodeKey)
        End Function

        Public Shared Function RootNodeText() As String
            Return "RECORDING"
        End Function

        Public Shared Function rq() As String
            Return "RECORDING"
        End Function

        Public Shared Function sA() As String
            Return NameOf(sA)
        End Function

        Public Shared Function SaveFilter() As String
            Return "Files|*.*"
        End Function

        Public Shared Function SavePrompt() As String
            Return NameOf(SavePrompt)
        End Function

        Public Shared Function SavePromptTitle() As String
            Return NameOf(SavePromptTitle)
        End Function

        Public Shared Function ScaleFindText() As String
            Return NameOf(ScaleFindText)
        End Function

        Public Shared Function ScatterViewText() As String
            Return NameOf(ScatterViewText)
        End Function

        Public Shared Function SchemeMarkerText() As String
            Return "RECORDING"
        End Function

        Public Shared Function SearchLabelName() As String
            Return NameOf(SearchLabelName)
        End Function

        Public Shared Function SearchLabelText() As String
            Return NameOf(SearchLabelText)
        End Function

        Public Shared Function SearchLayoutName() As String
            Return NameOf(SearchLayoutName)
        End Function

        Public Shared Function SecondaryCaseName() As String
            Return NameOf(SecondaryCaseName)
        End Function

        Public Shared Function SecondCaseType() As String
            Return NameOf(SecondCaseType)
        End Function

        Public Shared Function SecondLineText() As String
            Return NameOf(SecondLineText)
        End Function

        Public Shared Function SecondOptionText() As String
            Return "1"
        End Function

        Public Shared Function SecondsAxisTitle() As String
            Return NameOf(SecondsAxisTitle)
        End Function

        Public Shared Function SecondSeriesName5() As String
            Return NameOf(SecondSeriesName5)
        End Function

        Public Shared Function SecondSeriesName6() As String
            Return NameOf(SecondSeriesName6)
        End Function

        Public Shared Function SecondSeriesName7() As String
            Return NameOf(SecondSeriesName7)
        End Function

        Public Shared Function SecondSeriesName8() As String
            Return NameOf(SecondSeriesName8)
        End Function

        Public Shared Function SecondSeriesName9() As String
            Return NameOf(SecondSeriesName9)
        End Function

        Public Shared Function SecondSeriesName10() As String
            Return NameOf(SecondSeriesName10)
        End Function

        Public Shared Function SecondsLabel() As String
            Return NameOf(SecondsLabel)
        End Function

        Public Shared Function SecondValueCaption() As String
            Return NameOf(SecondValueCaption)
        End Function

        Public Shared Function SecondValueTextBoxName() As String
            Return NameOf(SecondValueTextBoxName)
        End Function

        Public Shared Function SecondValueTextBoxText() As String
            Return NameOf(SecondValueTextBoxText)
        End Function

        Public Shared Function SectionBoxPrefix() As String
            Return "TextBox"
        End Function

        Public Shared Function SectionDefinitionKey() As String
            Return NameOf(SectionDefinitionKey)
        End Function

        Public Shared Function SectionFileExtension() As String
            Return ".csv"
        End Function

        Public Shared Function SectionFilePart() As String
            Return "_section"
        End Function

        Public Shared Function SectionLogFilePart() As String
            Return IO.Path.DirectorySeparatorChar & "section.log"
        End Function

        Public Shared Function SectionPathPart() As String
            Return IO.Path.DirectorySeparatorChar.ToString()
        End Function

        Public Shared Function SelectGroupTitle() As String
            Return NameOf(SelectGroupTitle)
        End Function

        Public Shared Function SensorFormat() As String
            Return "G"
        End Function

        Public Shared Function SeriesLabel0() As String
            Return SeriesName0()
        End Function

        Public Shared Function SeriesLabel1() As String
            Return SeriesName1()
        End Function

        Public Shared Function SeriesLabel2() As String
            Return SeriesName2()
        End Function

        Public Shared Function SeriesLabel3() As String
            Return SeriesName3()
        End Function

        Public Shared Function SeriesLabel4() As String
            Return SeriesName4()
        End Function

        Public Shared Function SeriesLabel5() As String
            Return SeriesName5()
        End Function

        Public Shared Function SeriesLabel6() As String
            Return SeriesName6()
        End Function

        Public Shared Function SeriesLabel7() As String
            Return SeriesName7()
        End Function

        Public Shared Function SeriesLabel8() As String
            Return SeriesName8()
        End Function

        Public Shared Function SeriesLabel9() As String
            Return SeriesName9()
        End Function

        Public Shared Function SeriesLabel10() As String
            Return SeriesName10()
        End Function

        Public Shared Function SeriesLabel11() As String
            Return SeriesName11()
        End Function

        Public Shared Function SeriesLabel12() As String
            Return SeriesName12()
        End Function

        Public Shared Function SeriesLabel13() As String
            Return SeriesName13()
        End Function

        Public Shared Function SeriesLabel14() As String
            Return SeriesName14()
        End Function

        Public Shared Function SeriesLabel15() As String
            Return SeriesName15()
        End Function

        Public Shared Function SeriesName0() As String
            Return NameOf(SeriesName0)
        End Function

        Public Shared Function SeriesName1() As String
            Return NameOf(SeriesName1)
        End Function

        Public Shared Function SeriesName2() As String
            Return NameOf(SeriesName2)
        End Function

        Public Shared Function SeriesName3() As String
            Return NameOf(SeriesName3)
        End Function

        Public Shared Function SeriesName4() As String
            Return NameOf(SeriesName4)
        End Function

        Public Shared Function SeriesName5() As String
            Return NameOf(SeriesName5)
        End Function

        Public Shared Function SeriesName6() As String
            Return NameOf(SeriesName6)
        End Function

        Public Shared Function SeriesName7() As String
            Return NameOf(SeriesName7)
        End Function

        Public Shared Function SeriesName8() As String
            Return NameOf(SeriesName8)
        End Function

        Public Shared Function SeriesName9() As String
            Return NameOf(SeriesName9)
        End Function

        Public Shared Function SeriesName10() As String
            Return NameOf(SeriesName10)
        End Function

        Public Shared Function SeriesName11() As String
            Return NameOf(SeriesName11)
        End Function

        Public Shared Function SeriesName12() As String
            Return NameOf(SeriesName12)
        End Function

        Public Shared Function SeriesName13() As String
            Return NameOf(SeriesName13)
        End Function

        Public Shared Function SeriesName14() As String
            Return NameOf(SeriesName14)
        End Function

        Public Shared Function SeriesName15() As String
            Return NameOf(SeriesName15)
        End Function

        Public Shared Function ServiceText() As String
            Return NameOf(ServiceText)
        End Function

        Public Shared Function ServiceTip() As String
            Return NameOf(ServiceTip)
        End Function

        Public Shared Function SessionText() As String
            Return NameOf(SessionText)
        End Function

        Public Shared Function SettingsTitleText() As String
            Return NameOf(SettingsTitleText)
        End Function

        Public Shared Function ShowMonitorText() As String
            Return NameOf(ShowMonitorText)
        End Function

        Public Shared Function Sm() As String
            Return "Value"
        End Function

        Public Shared Function SortDescendingSuffix() As String
            Return " DESC"
        End Function

        Public Shared Function SortExpression() As String
            Return TimeColumnName() & " ASC"
        End Function

        Public Shared Function StatusColon() As String
            Return NameOf(StatusColon)
        End Function

        Public Shared Function StatusComboBoxName() As String
            Return NameOf(StatusComboBoxName)
        End Function

        Public Shared Function StatusItem1() As String
            Return NameOf(StatusItem1)
        End Function

        Public Shared Function StatusItem2() As String
            Return NameOf(StatusItem2)
        End Function

        Public Shared Function StatusLabel1() As String
            Return NameOf(StatusLabel1)
        End Function

        Public Shared Function StatusLabel2() As String
            Return NameOf(StatusLabel2)
        End Function

        Public Shared Function StatusLabel3() As String
            Return NameOf(StatusLabel3)
        End Function

        Public Shared Function StatusUnit1() As String
            Return NameOf(StatusUnit1)
        End Function

        Public Shared Function StatusUnit2() As String
            Return NameOf(StatusUnit2)
        End Function

        Public Shared Function StatusUnit3() As String
            Return NameOf(StatusUnit3)
        End Function

        Public Shared Function StopButtonName() As String
            Return NameOf(StopButtonName)
        End Function

        Public Shared Function StopConfirmPrompt() As String
            Return NameOf(StopConfirmPrompt)
        End Function

        Public Shared Function StopScanFormName() As String
            Return NameOf(StopScanFormName)
        End Function

        Public Shared Function StopScanIconKey() As String
            Return NameOf(StopScanIconKey)
        End Function

        Public Shared Function StopScanTitle() As String
            Return NameOf(StopScanTitle)
        End Function

        Public Shared Function StopTrendPrompt() As String
            Return NameOf(StopTrendPrompt)
        End Function

        Public Shared Function StopTrendTitle() As String
            Return NameOf(StopTrendTitle)
        End Function

        Public Shared Function SubtitleLabelName() As String
            Return NameOf(SubtitleLabelName)
        End Function

        Public Shared Function SubtitleLabelText() As String
            Return NameOf(SubtitleLabelText)
        End Function

        Public Shared Function SummaryTitlePrefix() As String
            Return NameOf(SummaryTitlePrefix)
        End Function

        Public Shared Function Sv() As String
            Return "_backup"
        End Function

        Public Shared Function SW() As String
            Return ".zip"
        End Function

        Public Shared Function SX() As String
            Return NameOf(SX)
        End Function

        Public Shared Function SY() As String
            Return NameOf(SY)
        End Function

        Public Shared Function SZ() As String
            Return NameOf(SZ)
        End Function

        Public Shared Function t() As String
            Return NameOf(t)
        End Function

        Public Shared Function TemperatureCaption() As String
            Return NameOf(TemperatureCaption)
        End Function

        Public Shared Function TemperatureFormat() As String
            Return "G"
        End Function

        Public Shared Function TempFileOne() As String
            Return IO.Path.DirectorySeparatorChar & "temp1.tmp"
        End Function

        Public Shared Function TempFileTwo() As String
            Return IO.Path.DirectorySeparatorChar & "temp2.tmp"
        End Function

        Public Shared Function TextBox1Name() As String
            Return NameOf(TextBox1Name)
        End Function

        Public Shared Function TextBox2Name() As String
            Return NameOf(TextBox2Name)
        End Function

        Public Shared Function TextBox4Name() As String
            Return NameOf(TextBox4Name)
        End Function

        Public Shared Function TextBoxPrefix() As String
            Return "TextBox"
        End Function

        Public Shared Function ThirdLineText() As String
            Return NameOf(ThirdLineText)
        End Function

        Public Shared Function ThirdOptionText() As String
            Return "2"
        End Function

        Public Shared Function ThirdValueCaption() As String
            Return NameOf(ThirdValueCaption)
        End Function

        Public Shared Function TimeColumnName() As String
            Return NameOf(TimeColumnName)
        End Function

        Public Shared Function TimeUnitSeparator() As String
            Return NameOf(TimeUnitSeparator)
        End Function

        Public Shared Function TitleLabelName() As String
            Return NameOf(TitleLabelName)
        End Function

        Public Shared Function TitleLabelText() As String
            Return NameOf(TitleLabelText)
        End Function

        Public Shared Function TitlePrefix() As String
            Return NameOf(TitlePrefix)
        End Function

        Public Shared Function TitleSeparator() As String
            Return NameOf(TitleSeparator)
        End Function

        Public Shared Function TitleSuffix() As String
            Return NameOf(TitleSuffix)
        End Function

        Public Shared Function TitleText() As String
            Return NameOf(TitleText)
        End Function

        Public Shared Function ToNextStagePrefix() As String
            Return NameOf(ToNextStagePrefix)
        End Function

        Public Shared Function TreeNodeKey() As String
            Return NameOf(TreeNodeKey)
        End Function

        Public Shared Function TrendSeriesPrefix() As String
            Return NameOf(TrendSeriesPrefix)
        End Function

        Public Shared Function TrendSeriesTipPrefix() As String
            Return NameOf(TrendSeriesTipPrefix)
        End Function

        Public Shared Function TrendSeriesTipSuffix() As String
            Return NameOf(TrendSeriesTipSuffix)
        End Function

        Public Shared Function TrendViewText() As String
            Return NameOf(TrendViewText)
        End Function

        Public Shared Function tT() As String
            Return NameOf(tT)
        End Function

        Public Shared Function TypeCaption() As String
            Return NameOf(TypeCaption)
        End Function

        Public Shared Function TypePrefix() As String
            Return NameOf(TypePrefix)
        End Function

        Public Shared Function UnitLabelA1() As String
            Return NameOf(UnitLabelA1)
        End Function

        Public Shared Function UnitLabelA2() As String
            Return NameOf(UnitLabelA2)
        End Function

        Public Shared Function UnitLabelB1() As String
            Return NameOf(UnitLabelB1)
        End Function

        Public Shared Function UnitLabelB2() As String
            Return NameOf(UnitLabelB2)
        End Function

        Public Shared Function UnitOption() As String
            Return NameOf(UnitOption)
        End Function

        Public Shared Function UnsetValue() As String
            Return ""
        End Function

        Public Shared Function UpdateAvailablePrompt() As String
            Return NameOf(UpdateAvailablePrompt)
        End Function

        Public Shared Function UpdateAvailableTitle() As String
            Return NameOf(UpdateAvailableTitle)
        End Function

        Public Shared Function UpdateDownloadUrl() As String
            Return NameOf(UpdateDownloadUrl)
        End Function

        Public Shared Function UpdateServerUnreachableMessage() As String
            Return NameOf(UpdateServerUnreachableMessage)
        End Function

        Public Shared Function UpdateVersionUrl() As String
            Return NameOf(UpdateVersionUrl)
        End Function

        Public Shared Function UpperLimitCaption() As String
            Return NameOf(UpperLimitCaption)
        End Function

        Public Shared Function UpToDateMessage() As String
            Return NameOf(UpToDateMessage)
        End Function

        Public Shared Function ValueCaptionLabelName() As String
            Return NameOf(ValueCaptionLabelName)
        End Function

        Public Shared Function ValueCaptionLabelText() As String
            Return NameOf(ValueCaptionLabelText)
        End Function

        Public Shared Function ValueColumnName() As String
            Return NameOf(ValueColumnName)
        End Function

        Public Shared Function ValueFormatA() As String
            Return "G"
        End Function

        Public Shared Function ValueFormatB() As String
            Return "G"
        End Function

        Public Shared Function ValueFormatC() As String
            Return "G"
        End Function

        Public Shared Function ValueFormatD() As String
            Return "G"
        End Function

        Public Shared Function ValueFormatE() As String
            Return "G"
        End Function

        Public Shared Function ValueLabelName() As String
            Return NameOf(ValueLabelName)
        End Function

        Public Shared Function ValueLabelText() As String
            Return NameOf(ValueLabelText)
        End Function

        Public Shared Function ValuePrefix() As String
            Return NameOf(ValuePrefix)
        End Function

        Public Shared Function ValueTextBoxName() As String
            Return NameOf(ValueTextBoxName)
        End Function

        Public Shared Function ValueTextBoxText() As String
            Return NameOf(ValueTextBoxText)
        End Function

        Public Shared Function ValueUnitSeparator() As String
            Return NameOf(ValueUnitSeparator)
        End Function

        Public Shared Function VariableRootKey() As String
            Return NameOf(VariableRootKey)
        End Function

        Public Shared Function vB() As String
            Return NameOf(vB)
        End Function

        Public Shared Function WarningText() As String
            Return NameOf(WarningText)
        End Function

        Public Shared Function WarningTip() As String
            Return NameOf(WarningTip)
        End Function

        Public Shared Function WebsiteUrl() As String
            Return NameOf(WebsiteUrl)
        End Function

        Public Shared Function YAxisTitle() As String
            Return NameOf(YAxisTitle)
        End Function

        Public Shared Function Y2LabelFormat() As String
            Return "G"
        End Function

        Public Shared Function Y2TitlePrefix() As String
            Return NameOf(Y2TitlePrefix)
        End Function

        Public Shared Function Y2TitleSeparator() As String
            Return NameOf(Y2TitleSeparator)
        End Function

        Public Shared Function Y2TitleSuffix() As String
            Return NameOf(Y2TitleSuffix)
        End Function

        Public Shared Function z() As String
            Return ""
        End Function

    End Class

End Namespace
