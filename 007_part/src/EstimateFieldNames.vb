''' <summary>
''' Holds the Korean field and key names used for estimate data as private constants grouped by
''' topic, plus instance fields for working text and a count. Material code, name, spec and unit
''' each come as a base name and five numbered variants, and MaxFieldCount is 5 to match. The string
''' arrays declared beside those groups, and those for price and remark-replacement fields, get no
''' size or contents here, so they stay Nothing until ReDim or assignment gives them one.
''' </summary>
Class EstimateFieldNames

    ' 키 정보
    Private Const DictionaryKey As String = "사전"
    Private Const DetailKey As String = "내역"
    Private Const SummaryKey As String = "일목"
    Private Const RentalKey As String = "손료"

    ' 속성 정보
    Private Const MaterialCode As String = "자재코드"
    ''' <summary>
    ''' Each variant is the base name followed by a digit 1 to 5; the same pattern repeats for
    ''' names, specs and units.
    ''' </summary>
    Private Const MaterialCode1 As String = "자재코드1"
    Private Const MaterialCode2 As String = "자재코드2"
    Private Const MaterialCode3 As String = "자재코드3"
    Private Const MaterialCode4 As String = "자재코드4"
    Private Const MaterialCode5 As String = "자재코드5"
    Private MaterialCodes() As String

    Private Const WorkTypeCode As String = "공종코드"
    Private Const ItemName As String = "명칭"
    Private Const ItemName1 As String = "명칭1"
    Private Const ItemName2 As String = "명칭2"
    Private Const ItemName3 As String = "명칭3"
    Private Const ItemName4 As String = "명칭4"
    Private Const ItemName5 As String = "명칭5"
    Private ItemNames() As String

    Private Const Spec As String = "규격"
    Private Const Spec1 As String = "규격1"
    Private Const Spec2 As String = "규격2"
    Private Const Spec3 As String = "규격3"
    Private Const Spec4 As String = "규격4"
    Private Const Spec5 As String = "규격5"
    Private Specs() As String

    Private Const Unit As String = "단위"
    Private Const Unit1 As String = "단위1"
    Private Const Unit2 As String = "단위2"
    Private Const Unit3 As String = "단위3"
    Private Const Unit4 As String = "단위4"
    Private Const Unit5 As String = "단위5"
    Private Units() As String

    Private Const Quantity As String = "수량"
    Private Const CalculatedQuantity As String = "산출수량"
    Private Const Formula As String = "산식"
    Private Const MaterialSurcharge As String = "재료할증"
    Private Const LaborSurcharge As String = "노임할증"

    ' 공종코드 정보
    Private Const WorkType As String = "공종"
    Private Const Process As String = "공정"

    ' 공사 정보
    Private Const GovernmentSupplied As String = "관급"
    Private Const Fixed As String = "고정"
    Private Const Target As String = "대상"
    Private Const Applied As String = "적용"

    ' 자원 정보
    Private Const Category As String = "분류"
    Private Const UnitWeight As String = "단중"
    Private Const ConversionFactor As String = "환산계수"
    Private Const DetailDecimals As String = "내역소수"
    Private Const DictionaryDecimals As String = "사전소수"

    ' 공통 정보
    Private Const Remarks As String = "비고"
    Private Const CalcAttribute As String = "계산속성"

    ' 품셈목록 정보
    Private Const StandardList As String = "품셈목록"

    ' 품셈목록 정보
    Private Const PathName As String = "경로명"

    ' 화면관련 정보
    Private Const Attribute As String = "속성"
    Private Const DisplayOrder As String = "화면순서"

    Private Const MaterialCost As String = "재료비"
    Private Const LaborCost As String = "노무비"
    Private Const Expense As String = "경비"

    ''' <summary>
    ''' Equals the number of numbered variants in each group above.
    ''' </summary>
    Private Const MaxFieldCount As Integer = 5

    '건설물가, 조회 관련 정보추가
    ' 대분류
    Private Const PriceData As String = "물가자료"
    Private Const PriceInfo As String = "물가정보"
    ' 중분류 
    Private Const PriceInformation As String = "가격정보"
    Private Const MarketPrice As String = "유통물가"
    Private Const SurveyPrice As String = "조사가격"
    Private Const ActualUnitPrice As String = "실적단가"
    'New XML페이지 추가
    Private Const PriceDataPage As String = "물가자료페이지"
    Private Const PriceInfoPage As String = "물가정보페이지"
    Private Const PriceInformationPage As String = "가격정보페이지"
    Private Const MarketPricePage As String = "유통물가페이지"
    Private Const SurveyPricePage As String = "조사가격페이지"
    Private Const ActualUnitPricePage As String = "실적단가페이지"

    Private PriceFields() As String

    ' 비고대체체크 추가
    Private RemarkReplaceFields() As String

    ' 공종별수량산출 목록구분
    Private Const ListIndex1 As String = "sIndex1"
    Private Const ListIndex2 As String = "sIndex2"
    Private Const ListIndex3 As String = "sIndex3"

    ''' <summary>
    ''' Digits are Char literals, not Strings, so they compare directly with single characters taken
    ''' from a string.
    ''' </summary>
    Private Const Digit1 As Char = "1"c
    Private Const Digit2 As Char = "2"c
    Private Const Digit3 As Char = "3"c
    Private Const Digit4 As Char = "4"c
    Private Const Digit5 As Char = "5"c
    Private Const Digit6 As Char = "6"c

    ''' <summary>
    ''' Same pipe character as AppGlobals.ValueSeparator but a separate constant, so changing one
    ''' leaves the other as is.
    ''' </summary>
    Private Const Separator As String = "|"

    ' 원본 : 2-02-00-00-1AAA-000
    ' 품셈 : 2-02-00-00-xxxx-xxx
    Private Const CodePrefixLength As Integer = 11

    ''' <summary>
    ''' Instance fields, unlike the constants, so each EstimateFieldNames object has its own
    ''' buffers; the strings start as Nothing and itemCount as 0.
    ''' </summary>
    Private textBuffer1 As String
    Private textBuffer2 As String
    Private textBuffer3 As String
    Private textBuffer4 As String

    Private itemCount As Integer

    Private workText As String

End Class
