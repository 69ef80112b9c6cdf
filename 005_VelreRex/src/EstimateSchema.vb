''' <summary>
''' Gathers the fixed text the program uses as names: worksheet names, column headers, metadata
''' keys, option keys for a configuration file, and the headers of several dictionary tables, plus a
''' few numeric limits and digit counts. Every member is a Public Const except the array fields,
''' which have no initializer here and so stay Nothing until some code assigns them. Many names
''' follow a base-plus-suffix pattern, and the same header text recurs under different constant
''' names in each table group. Module members are shared, so code anywhere in the project can use
''' them without qualification.
''' </summary>
Module EstimateSchema

    ''' <summary>
    ''' Each value is literal sheet-name text; because these are Const, the compiler copies the
    ''' value into every place that uses it, so code in another assembly keeps the old text until it
    ''' is rebuilt.
    ''' </summary>
    Public Const BreakdownSheet As String = "내역"
    Public Const CalculationSheet As String = "산출"
    Public Const DictionarySheet As String = "사전"
    Public Const CalcItemSheet As String = "산목"
    Public Const ItemListSheet As String = "일목"

    Public Const EquipmentRentalSheet As String = "손료"
    Public Const MetaFileSheet As String = "메타파일"
    Public Const MetaDrawingLayerSheet As String = "메타도면층"
    Public Const AbbreviationSheet As String = "약어"
    ''' <summary>
    ''' AbbreviationSheet1 is AbbreviationSheet's text with "1" appended, but both are separate
    ''' literals, so renaming one does not rename the other.
    ''' </summary>
    Public Const AbbreviationSheet1 As String = "약어1"

    Public Const AmountDecimals As Integer = 2

    Public Const MaterialCostColumn As String = "재료비"
    Public Const LaborCostColumn As String = "노무비"
    Public Const ExpenseCostColumn As String = "경비"
    ''' <summary>
    ''' Declared with no bounds or initializer, so it is Nothing until assigned; reading Length or
    ''' indexing before then throws NullReferenceException. Nothing in this module ties it to the
    ''' three cost headers above.
    ''' </summary>
    Public CostColumns() As String

    ''' <summary>
    ''' A standalone literal 4, not computed from the numbered material code headers below, so
    ''' editing that list leaves this count unchanged.
    ''' </summary>
    Public Const MaterialCodeLevels As Integer = 4

    ''' <summary>
    ''' Numbered headers are the base header plus a digit from 1 to 5, e.g. "자재코드" + "3" gives
    ''' MaterialCodeColumn3 "자재코드3"; the name, spec and unit groups below repeat this pattern.
    ''' </summary>
    Public Const MaterialCodeColumn As String = "자재코드"
    Public Const MaterialCodeColumn1 As String = "자재코드1"
    Public Const MaterialCodeColumn2 As String = "자재코드2"
    Public Const MaterialCodeColumn3 As String = "자재코드3"
    Public Const MaterialCodeColumn4 As String = "자재코드4"
    Public Const MaterialCodeColumn5 As String = "자재코드5"
    ''' <summary>
    ''' Like CostColumns, this stays Nothing until assigned; the same holds for NameColumns,
    ''' SpecColumns and UnitColumns.
    ''' </summary>
    Public MaterialCodeColumns() As String

    Public Const TradeCodeColumn As String = "공종코드"
    Public Const ProcessCodeColumn As String = "공정코드"
    ''' <summary>
    ''' NameColumn holds the same text as ItemName and every other ItemName constant further down,
    ''' but each is its own constant, so changing one leaves the rest.
    ''' </summary>
    Public Const NameColumn As String = "명칭"
    Public Const NameColumn1 As String = "명칭1"
    Public Const NameColumn2 As String = "명칭2"
    Public Const NameColumn3 As String = "명칭3"
    Public Const NameColumn4 As String = "명칭4"
    Public Const NameColumn5 As String = "명칭5"
    Public NameColumns() As String

    Public Const SpecColumn As String = "규격"
    Public Const SpecColumn1 As String = "규격1"
    Public Const SpecColumn2 As String = "규격2"
    Public Const SpecColumn3 As String = "규격3"
    Public Const SpecColumn4 As String = "규격4"
    Public Const SpecColumn5 As String = "규격5"
    Public SpecColumns() As String

    Public Const UnitColumn As String = "단위"
    Public Const UnitColumn1 As String = "단위1"
    Public Const UnitColumn2 As String = "단위2"
    Public Const UnitColumn3 As String = "단위3"
    Public Const UnitColumn4 As String = "단위4"
    Public Const UnitColumn5 As String = "단위5"
    Public UnitColumns() As String

    Public Const QuantityColumn As String = "수량"
    Public Const CalculatedQuantityColumn As String = "산출수량"
    Public Const FormulaColumn As String = "산식"
    Public Const MaterialSurchargeColumn As String = "재료할증"
    Public Const LaborSurchargeColumn As String = "노임할증"

    Public Const TradeColumn As String = "공종"
    Public Const ProcessColumn As String = "공정"
    Public Const GovernmentSuppliedColumn As String = "관급"
    Public Const FixedColumn As String = "고정"
    Public Const TargetColumn As String = "대상"
    Public Const ApplyColumn As String = "적용"
    Public Const ClassColumn As String = "분류"
    Public Const UnitWeightColumn As String = "단중"
    Public Const ConversionFactorColumn As String = "환산계수"
    ''' <summary>
    ''' These headers are the breakdown and dictionary sheet names followed by "소수", e.g. "내역" +
    ''' "소수" = "내역소수", but they are written as literals, not built from those constants.
    ''' </summary>
    Public Const BreakdownDecimalsColumn As String = "내역소수"
    Public Const DictionaryDecimalsColumn As String = "사전소수"
    Public Const RemarksColumn As String = "비고"
    Public Const CalcAttributeColumn As String = "계산속성"

    Public Const UnitCostListColumn As String = "품셈목록"
    Public Const PathNameColumn As String = "경로명"
    Public Const AttributeColumn As String = "속성"
    Public Const ViewOrderColumn As String = "화면순서"
    Public Const PriceDecimalPlaces As Integer = 5

    Public Const PriceDataSheet As String = "물가자료"
    Public Const PriceInfoSheet As String = "물가정보"
    Public Const PricingSheet As String = "가격정보"
    Public Const DistributionPriceSheet As String = "유통물가"
    Public Const SurveyPriceSheet As String = "조사가격"
    Public Const ActualUnitPriceSheet As String = "실적단가"

    ''' <summary>
    ''' Each page name is the matching sheet name above plus "페이지", e.g. "유통물가" gives "유통물가페이지"; the
    ''' pairing exists only in the text, not in code.
    ''' </summary>
    Public Const PriceDataPage As String = "물가자료페이지"
    Public Const PriceInfoPage As String = "물가정보페이지"
    Public Const PricingPage As String = "가격정보페이지"
    Public Const DistributionPricePage As String = "유통물가페이지"
    Public Const SurveyPricePage As String = "조사가격페이지"
    Public Const ActualUnitPricePage As String = "실적단가페이지"

    ''' <summary>
    ''' Both arrays start as Nothing; nothing in this module fills them or pairs their entries with
    ''' the six sheet and page constants above.
    ''' </summary>
    Public PricePageNames() As String
    Public PriceSheetNames() As String
    Public Const ActualUnitPriceLevels As Integer = 2

    ''' <summary>
    ''' Each ratio header is "실적단가" followed by a cost header and "율", e.g. "실적단가" + "재료비" + "율" =
    ''' "실적단가재료비율"; ActualRatioColumns again starts as Nothing.
    ''' </summary>
    Public Const ActualMaterialRatioColumn As String = "실적단가재료비율"
    Public Const ActualLaborRatioColumn As String = "실적단가노무비율"
    Public Const ActualExpenseRatioColumn As String = "실적단가경비율"
    Public ActualRatioColumns() As String

    ''' <summary>
    ''' A standalone literal, not derived from the numbered headers that follow.
    ''' </summary>
    Public Const LaborLevels As Integer = 4

    Public Const LaborQuantityColumn1 As String = "품셈공량1"
    Public Const LaborQuantityColumn2 As String = "품셈공량2"
    Public Const LaborQuantityColumn3 As String = "품셈공량3"
    Public Const LaborQuantityColumn4 As String = "품셈공량4"
    Public Const LaborQuantityColumn5 As String = "품셈공량5"

    Public Const UnitCostCodeColumn1 As String = "품셈코드1"
    Public Const UnitCostCodeColumn2 As String = "품셈코드2"
    Public Const UnitCostCodeColumn3 As String = "품셈코드3"
    Public Const UnitCostCodeColumn4 As String = "품셈코드4"
    Public Const UnitCostCodeColumn5 As String = "품셈코드5"
    ''' <summary>
    ''' UnitCostCodeColumns and MetaColumnList below both start as Nothing until assigned.
    ''' </summary>
    Public UnitCostCodeColumns() As String

    Public MetaColumnList() As String

    ''' <summary>
    ''' Metadata keys are ASCII text starting with "M", unlike the Korean headers, so they cannot
    ''' equal any header constant in this module.
    ''' </summary>
    Public Const MetaFileVersionKey As String = "MFileVersion"
    Public Const MetaInformationKey As String = "MInformation"

    Public Const MetaKindDictionaryKey As String = "MKindDic"
    Public Const MetaFieldsKey As String = "MFields"

    ''' <summary>
    ''' Five of these six keys use the "MCol" prefix and the frozen-column key uses "MFrozenCol";
    ''' case and spelling are part of each value.
    ''' </summary>
    Public Const MetaFrozenColumnKey As String = "MFrozenCol"
    Public Const MetaColumnCaptionKey As String = "MColCaption"
    Public Const MetaColumnAlignKey As String = "MColAlign"
    Public Const MetaColumnFormatKey As String = "MColFormat"
    Public Const MetaColumnHiddenKey As String = "MColHidden"
    Public Const MetaColumnWidthKey As String = "MColWidth"

    Public Const CompletedMessage As String = "완료!"

    '옵션 초기화 System_VarDIc_root xml 파일 구성
    Public Const ConfigKey As String = "Config"
    ''' <summary>
    ''' The quick-input pair shares the "FormulaEntry_QuickInput" stem and differs only by the
    ''' "_Count" suffix.
    ''' </summary>
    Public Const FileNameKey As String = "FileName"
    Public Const FormSizeKey As String = "FormSize"
    Public Const LayerListKey As String = "LayerList"
    Public Const CopyListKey As String = "CopyList"
    Public Const EditLockKey As String = "EditLock"
    Public Const FormulaQuickInputCountKey As String = "FormulaEntry_QuickInput_Count"
    Public Const FormulaQuickInputKey As String = "FormulaEntry_QuickInput"

    'FormSize
    Public Const DefaultLengthA As Double = 50.0
    ''' <summary>
    ''' A and B default to 50.0 and C to 30.0, all Double, with MaximumLength 2000.0 as a separate
    ''' constant; nothing here keeps the defaults below the maximum.
    ''' </summary>
    Public Const DefaultLengthB As Double = 50.0
    Public Const DefaultLengthC As Double = 30.0
    Public Const MaximumLength As Double = 2000.0

    Public Const DefaultGap As Double = 2.0 '더해지는 값의 정도
    Public Const DefaultSpacing As Double = 1000.0 '더해지는 값의 정도

    ''' <summary>
    ''' CX and CY are short keys with no prefix, unlike the underscore-separated option keys around
    ''' them.
    ''' </summary>
    Public Const XCoordinateKey As String = "CX"
    Public Const YCoordinateKey As String = "CY"

    'PowerTrunc DrawNode
    Public Const PowerTruncDrawNodeLineGapKey As String = "PowerTrunc_DrawNodeLineGap"
    ''' <summary>
    ''' Each PowerTrunc key is followed by a String constant; "-0002" and "-0003" keep their sign
    ''' and leading zeros only because they are text, and a numeric conversion would drop the zeros.
    ''' </summary>
    Public Const TenCode As String = "10"
    Public Const PowerTruncLayerNameKey As String = "PowerTrunc_LayerName_PowerTrunc"
    Public Const NegativeTwoCode As String = "-0002"
    Public Const SwitchTruncLayerNameKey As String = "PowerTrunc_LayerName_SwitchTrunc"
    Public Const NegativeThreeCode As String = "-0003"

    'LineWall Reset 변수
    Public Const ResetVarThicknessKey As String = "ResetVar_Thickness"
    ''' <summary>
    ''' All four keys share the "ResetVar_" prefix, and no other key in this module starts with it.
    ''' </summary>
    Public Const ResetVarConstantWidthKey As String = "ResetVar_ConstantWidth"
    Public Const ResetVarElevationKey As String = "ResetVar_Elevation"
    Public Const ResetVarFloorHeightKey As String = "ResetVar_FloorHeight"

    '로드봉입력 컨트롤 변수
    Public Const RodStartDistanceKey As String = "Rod_StartDistance"
    ''' <summary>
    ''' FindOffsetGirderKey below is itself a prefix of FindOffsetGirderWidthKey, so matching keys
    ''' by prefix on the former would also hit the latter.
    ''' </summary>
    Public Const RodRestDistanceKey As String = "Rod_RestDistance"
    Public Const ReformOffsetGirderKey As String = "Reform_Offset_Girder" '1D계산의 계산 옵션
    Public Const FindOffsetGirderKey As String = "Find_Offset_Girder" '1D계산속에서 벽이 있는 둘레를 찾으러갈 때
    Public Const FindOffsetGirderWidthKey As String = "Find_Offset_GirderWidth"

    Public Const SymbolChangeOffsetKey As String = "SymbolChange_Offset"

    Public Const PillarDrawHoriKey As String = "PillarDrawVars_Hori"
    Public Const PillarDrawVertKey As String = "PillarDrawVars_Vert"

    '산출-단문 치환루틴 문자열
    Public Const SanBlockExclusionZeroKey As String = "SanBlock_ExclusionZero"
    ''' <summary>
    ''' ZeroCode and the three bind flags are String constants, "0" and "1", each placed after a
    ''' key; the flags are separate constants with equal values, so changing one leaves the others.
    ''' </summary>
    Public Const ZeroCode As String = "0"
    Public Const SanDicProjectSubDicBindNameKey As String = "SanDic_ProjectSubDicBindName"
    Public Const ProjectSubBindFlag As String = "1"
    Public Const SanDicProjectWorkFileBindNameKey As String = "SanDic_ProjectWorkFileBindName"
    Public Const WorkFileBindFlag As String = "1"
    Public Const SanDicProjectVarDicBindNameKey As String = "SanDic_ProjectVarDicBindName"
    Public Const ProjectVarBindFlag As String = "1"

    '칸반 폴더선택
    Public Const LeftHeightCode As String = "LH"
    Public Const LeftWidthCode As String = "LW"
    Public Const FloorHeightCode As String = "FH"
    Public Const ShapeHeightCode As String = "SH"

    ''' <summary>
    ''' Folder keys use "Fold_" and default-file keys below use "DefaultFile_"; Main and MainSub
    ''' appear in both sets, SanDic, VarDic and WorkFile appear shortened to San, Var and Work, and
    ''' EtcFile has only a folder key.
    ''' </summary>
    Public Const FoldSanDicKey As String = "Fold_SanDic"
    Public Const FoldVarDicKey As String = "Fold_VarDic"
    Public Const FoldWorkFileKey As String = "Fold_WorkFile"

    Public Const FoldMainFileKey As String = "Fold_MainFile"
    Public Const FoldMainSubFileKey As String = "Fold_MainSubFile"
    Public Const FoldEtcFileKey As String = "Fold_EtcFile"

    Public Const DefaultVarFileKey As String = "DefaultFile_Var"
    Public Const DefaultSanFileKey As String = "DefaultFile_San"
    Public Const DefaultWorkFileKey As String = "DefaultFile_Work"

    Public Const DefaultMainFileKey As String = "DefaultFile_Main"
    Public Const DefaultMainSubFileKey As String = "DefaultFile_MainSub"

    '사전생성
    Public Const CommonVariableDictionary As String = "공용변수사전"
    ''' <summary>
    ''' Each dictionary group below restates the same header text under letter-suffixed names, e.g.
    ''' KeyName through KeyNameH all hold "키"; the suffix only keeps the identifiers unique.
    ''' </summary>
    Public Const ClassName As String = "분류"
    Public Const ListName As String = "목록"
    Public Const VariableName As String = "변수"
    Public Const KeyName As String = "키"
    Public Const ClassKey As String = "분류키"
    Public Const ListKey As String = "목록키"

    Public Const VariableColumn As String = "변수"
    Public Const ItemName As String = "명칭"
    Public Const FunctionName As String = "함수"
    Public Const ViewOrder As String = "화면순서"
    Public Const FormulaName As String = "산식"
    Public Const KeyNameB As String = "키"
    Public Const ClassKeyB As String = "분류키"
    Public Const ListKeyB As String = "목록키"
    Public Const VariableNameB As String = "변수"
    Public Const ItemNameB As String = "명칭"
    Public Const ViewOrderB As String = "화면순서"

    ''' <summary>
    ''' Compound headers join simpler ones, e.g. "분류키" + "화면순서" = "분류키화면순서" and "목록키" + "변수" =
    ''' "목록키변수"; they are literals, so editing a part does not update the compound.
    ''' </summary>
    Public Const ClassKeyViewOrder As String = "분류키화면순서"
    Public Const ListKeyViewOrder As String = "목록키화면순서"
    Public Const ListKeyVariable As String = "목록키변수"

    Public Const VariableDictionary As String = "변수사전"
    Public Const ClassNameB As String = "분류"
    Public Const ListNameB As String = "목록"
    Public Const VariableNameC As String = "변수"
    Public Const FormulaNameB As String = "산식"
    Public Const KeyNameC As String = "키"
    Public Const ClassKeyC As String = "분류키"
    Public Const ListKeyC As String = "목록키"

    Public Const VariableNameD As String = "변수"
    Public Const ItemNameC As String = "명칭"
    Public Const FunctionNameB As String = "함수"
    ''' <summary>
    ''' PartColumn and ElementName are headers this group has and the common variable group above
    ''' lacks.
    ''' </summary>
    Public Const PartColumn As String = "부위"
    Public Const ViewOrderC As String = "화면순서"
    Public Const ElementName As String = "요소"
    Public Const FormulaNameC As String = "산식"

    Public Const KeyNameD As String = "키"
    Public Const ClassKeyD As String = "분류키"
    Public Const ListKeyD As String = "목록키"
    Public Const VariableNameE As String = "변수"
    Public Const ItemNameD As String = "명칭"
    Public Const ViewOrderD As String = "화면순서"
    Public Const ElementNameB As String = "요소"

    Public Const ClassKeyViewOrderB As String = "분류키화면순서"
    Public Const ListKeyViewOrderB As String = "목록키화면순서"
    Public Const ListKeyVariableB As String = "목록키변수"

    Public Const CalculationDictionary As String = "산출사전"
    Public Const ClassNameC As String = "분류"
    Public Const ListNameC As String = "목록"
    ''' <summary>
    ''' DictionaryName holds the same text as DictionarySheet, and MaterialCodeName below the same
    ''' as MaterialCodeColumn.
    ''' </summary>
    Public Const DictionaryName As String = "사전"

    Public Const ClassKeyE As String = "분류키"
    Public Const ListKeyE As String = "목록키"

    Public Const KeyNameE As String = "키"
    Public Const MaterialCodeName As String = "자재코드"
    Public Const ItemNameE As String = "명칭"
    Public Const SpecName As String = "규격"
    Public Const UnitName As String = "단위"

    Public Const ElementNameC As String = "요소"
    Public Const ColorName As String = "색상"
    Public Const FormulaNameD As String = "산식"
    Public Const AttributeName As String = "속성"

    Public Const ViewOrderE As String = "화면순서"
    Public Const KeyNameF As String = "키"

    Public Const ClassKeyF As String = "분류키"
    Public Const MaterialCodeNameB As String = "자재코드"
    Public Const ItemNameF As String = "명칭"

    ''' <summary>
    ''' Color headers append "색상" to a base header: "자재코드" + "색상" = "자재코드색상".
    ''' </summary>
    Public Const MaterialCodeColor As String = "자재코드색상"
    Public Const ElementColor As String = "요소색상"
    Public Const ViewOrderF As String = "화면순서"

    Public Const ClassKeyViewOrderC As String = "분류키화면순서"
    Public Const ListKeyViewOrderC As String = "목록키화면순서"

    Public Const TempCalculation As String = "임시산출"
    Public Const ListNameD As String = "목록"
    Public Const DictionaryNameB As String = "사전"
    Public Const KeyNameG As String = "키"
    ''' <summary>
    ''' This group uses CodeName "코드" where the calculation dictionary group uses MaterialCodeName.
    ''' </summary>
    Public Const CodeName As String = "코드"
    Public Const ItemNameG As String = "명칭"
    Public Const ElementNameD As String = "요소"
    Public Const ColorNameB As String = "색상"
    Public Const FormulaNameE As String = "산식"

    Public Const KeyNameH As String = "키"
    Public Const CodeNameB As String = "코드"
    Public Const ItemNameH As String = "명칭"
    Public Const ElementNameE As String = "요소"
    Public Const ColorNameC As String = "색상"

    ''' <summary>
    ''' Built the same way: "키" + "요소" + "색상" = "키요소색상" and "키" + "코드" = "키코드".
    ''' </summary>
    Public Const KeyElementColorKey As String = "키요소색상"
    Public Const KeyCodeKey As String = "키코드"

End Module
