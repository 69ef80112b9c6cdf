''' <summary>
''' Collects the Korean text keys, sheet names, sheet version numbers and field names used across
''' the program as public constants. Related keys come in numbered families: a base key with a digit
''' appended for each variant. Each family sits beside a public String array field named as its
''' list. Those array fields have no initializer, so each is Nothing until some code assigns it.
''' Because Module members are shared, every caller reads and writes the same arrays.
''' </summary>
Module ResourceStrings
    Public Const BreakdownSheet2012 As String = "솔내역2012"
    Public Const CalculationSheet2012 As String = "솔산출2012"
    Public Const CalculationKey As String = "산출"
    Public Const BreakdownKey As String = "내역"
    Public Const DictionaryKey As String = "사전"
    Public Const CalcItemKey As String = "산목"
    Public Const UnitItemKey As String = "일목"
    Public Const ToolCostKey As String = "손료"
    Public Const MetaFileKey As String = "메타파일"
    Public Const MetaDrawingLayerKey As String = "메타도면층"
    Public Const AbbreviationKey As String = "약어"
    Public Const AbbreviationKey1 As String = "약어1"
    ''' <summary>
    ''' SheetVersion2 and SheetVersion2Alt are both 2, so either constant gives the same result in a
    ''' comparison.
    ''' </summary>
    Public Const SheetVersion2 As Integer = 2
    Public Const MaterialCostKey As String = "재료비"
    Public Const LaborCostKey As String = "노무비"
    Public Const ExpenseKey As String = "경비"
    ''' <summary>
    ''' There is no initializer, so this field is Nothing until assigned. Indexing it or reading its
    ''' Length before then throws a NullReferenceException.
    ''' </summary>
    Public CostKeyList As String()
    ''' <summary>
    ''' A loop from 1 to this count visits MaterialCode1 through MaterialCode4. MaterialCode5, also
    ''' declared below, lies outside that range.
    ''' </summary>
    Public Const MaterialCodeCount As Integer = 4
    Public Const MaterialCode As String = "자재코드"
    ''' <summary>
    ''' Each numbered variant is the base key's text with its digit appended. For example,
    ''' MaterialCode3 is MaterialCode followed by 3. The name, spec and unit families are built the
    ''' same way.
    ''' </summary>
    Public Const MaterialCode1 As String = "자재코드1"
    Public Const MaterialCode2 As String = "자재코드2"
    Public Const MaterialCode3 As String = "자재코드3"
    Public Const MaterialCode4 As String = "자재코드4"
    Public Const MaterialCode5 As String = "자재코드5"
    Public MaterialCodeList As String()
    Public Const TradeCode As String = "공종코드"
    Public Const ProcessCode As String = "공정코드"
    Public Const NameKey As String = "명칭"
    Public Const NameKey1 As String = "명칭1"
    Public Const NameKey2 As String = "명칭2"
    Public Const NameKey3 As String = "명칭3"
    Public Const NameKey4 As String = "명칭4"
    Public Const NameKey5 As String = "명칭5"
    ''' <summary>
    ''' Like CostKeyList, this field is Nothing until assigned, so its length and order come from
    ''' the assigning code, not from the constants beside it.
    ''' </summary>
    Public NameKeyList As String()
    Public Const SpecKey As String = "규격"
    Public Const SpecKey1 As String = "규격1"
    Public Const SpecKey2 As String = "규격2"
    Public Const SpecKey3 As String = "규격3"
    Public Const SpecKey4 As String = "규격4"
    Public Const SpecKey5 As String = "규격5"
    Public SpecKeyList As String()
    Public Const UnitKey As String = "단위"
    Public Const UnitKey1 As String = "단위1"
    Public Const UnitKey2 As String = "단위2"
    Public Const UnitKey3 As String = "단위3"
    Public Const UnitKey4 As String = "단위4"
    Public Const UnitKey5 As String = "단위5"
    Public UnitKeyList As String()
    Public Const QuantityKey As String = "수량"
    Public Const CalculatedQuantityKey As String = "산출수량"
    Public Const FormulaKey As String = "산식"
    Public Const MaterialSurchargeKey As String = "재료할증"
    Public Const LaborSurchargeKey As String = "노임할증"
    Public Const TradeKey As String = "공종"
    Public Const ProcessKey As String = "공정"
    Public Const GovSupplyKey As String = "관급"
    Public Const FixedKey As String = "고정"
    Public Const TargetKey As String = "대상"
    Public Const ApplyKey As String = "적용"
    Public Const ClassKey As String = "분류"
    Public Const UnitWeightKey As String = "단중"
    Public Const ConversionFactorKey As String = "환산계수"
    Public Const BreakdownDecimalsKey As String = "내역소수"
    Public Const DictionaryDecimalsKey As String = "사전소수"
    Public Const RemarkKey As String = "비고"
    Public Const CalcAttributeKey As String = "계산속성"
    Public Const StandardListKey As String = "품셈목록"
    Public Const PathNameKey As String = "경로명"
    Public Const AttributeKey As String = "속성"
    Public Const ScreenOrderKey As String = "화면순서"
    Public Const KeyName As String = "키"
    Public Const ListKey As String = "목록키"
    Public Const ClassKeyName As String = "분류키"
    Public Const SheetVersion5 As Integer = 5
    Public Const PriceDataKey As String = "물가자료"
    Public Const PriceInfoKey As String = "물가정보"
    Public Const PriceDetailKey As String = "가격정보"
    Public Const DistributionPriceKey As String = "유통물가"
    Public Const SurveyPriceKey As String = "조사가격"
    Public Const ActualUnitPriceKey As String = "실적단가"
    ''' <summary>
    ''' Each page constant is the matching key's text with the same fixed suffix appended. For
    ''' example, PriceDataPage extends PriceDataKey.
    ''' </summary>
    Public Const PriceDataPage As String = "물가자료페이지"
    Public Const PriceInfoPage As String = "물가정보페이지"
    Public Const PriceDetailPage As String = "가격정보페이지"
    Public Const DistributionPricePage As String = "유통물가페이지"
    Public Const SurveyPricePage As String = "조사가격페이지"
    Public Const ActualUnitPricePage As String = "실적단가페이지"
    ''' <summary>
    ''' These two arrays are separate fields. Neither is filled from the key or page constants by
    ''' these declarations, and both start as Nothing.
    ''' </summary>
    Public PriceKeyList As String()
    Public PriceInfoList As String()
    Public Const SheetVersion2Alt As Integer = 2
    Public Const ActualMaterialRatioKey As String = "실적단가재료비율"
    Public Const ActualLaborRatioKey As String = "실적단가노무비율"
    Public Const ActualExpenseRatioKey As String = "실적단가경비율"
    ''' <summary>
    ''' This field starts as Nothing, like the other list fields. The three ratio constants above
    ''' give no array contents by themselves.
    ''' </summary>
    Public RatioKeyList As String()
    Public Const SheetVersion4 As Integer = 4
    ''' <summary>
    ''' The StandardLabor and StandardCode families run only from 1 to 5 and have no unnumbered base
    ''' constant, unlike the name, spec and unit families.
    ''' </summary>
    Public Const StandardLabor1 As String = "품셈공량1"
    Public Const StandardLabor2 As String = "품셈공량2"
    Public Const StandardLabor3 As String = "품셈공량3"
    Public Const StandardLabor4 As String = "품셈공량4"
    Public Const StandardLabor5 As String = "품셈공량5"
    Public Const StandardCode1 As String = "품셈코드1"
    Public Const StandardCode2 As String = "품셈코드2"
    Public Const StandardCode3 As String = "품셈코드3"
    Public Const StandardCode4 As String = "품셈코드4"
    Public Const StandardCode5 As String = "품셈코드5"
    Public StandardCodeList As String()
    Public StandardLaborList As String()
    Public Const SourceCountKey As String = "소스갯수"
    Public Const FileNameKey As String = "파일명"
    Public Const SourceFileKey As String = "소스파일"
    Public Const ManualKey As String = "수동"
    Public Const EnvironmentKey As String = "환경"
    ''' <summary>
    ''' MetaFileTableKey holds the same text as MetaFileKey, so a string comparison treats the two
    ''' as equal.
    ''' </summary>
    Public Const MetaFileTableKey As String = "메타파일"
    Public Const ScaleKey As String = "축척"
    ''' <summary>
    ''' These field names are plain ASCII identifiers that share an M prefix, unlike the Korean keys
    ''' above.
    ''' </summary>
    Public Const MFileVersionField As String = "MFileVersion"
    Public Const MInformationField As String = "MInformation"
    Public Const MKindDicField As String = "MKindDic"
    Public Const MFieldsField As String = "MFields"
    Public Const MFrozenColField As String = "MFrozenCol"
    Public Const MColCaptionField As String = "MColCaption"
    Public Const MColAlignField As String = "MColAlign"
    Public Const MColFormatField As String = "MColFormat"
    Public Const MColHiddenField As String = "MColHidden"
    Public Const MColWidthField As String = "MColWidth"
    ''' <summary>
    ''' The trailing exclamation mark is part of the value, so a comparison against this message
    ''' must include it.
    ''' </summary>
    Public Const CompletedMessage As String = "완료!"
End Module
