''' <summary>
''' Holds the program's shared state and fixed values in one place. Module members are shared and
''' reachable by bare name from anywhere in the project, so each field here is a single slot that
''' every caller reads and overwrites. Fields start as Nothing, False, 0 or Color.Empty, which means
''' code that uses a DAO object, an array or an image list has to run after something assigns it.
''' The constants and the enum give fixed strings, characters, widths and indexes one shared
''' definition.
''' </summary>
Module PRINEVIK_GlobalVariables
    Public Const DAO_PROC_DLL As String = "PrinevikDaoProc64.dll"

    ''' <summary>
    ''' Both names in a comma list take the trailing As type, so gColor01 and gColor02 are each a
    ''' Color. They start as Color.Empty.
    ''' </summary>
    Public gColor01, gColor02 As System.Drawing.Color
    Public gColor03, gColor04 As System.Drawing.Color
    ''' <summary>
    ''' These DAO references stay Nothing until assigned. Because the slot is shared, a reassignment
    ''' anywhere replaces the object that every other reader sees.
    ''' </summary>
    Public gDaoDatabase As Microsoft.Office.Interop.Access.Dao.Database
    Public gRecordset1, gRecordset2 As Microsoft.Office.Interop.Access.Dao.Recordset
    Public gRecordset3 As Microsoft.Office.Interop.Access.Dao.Recordset
    Public gDaoEngine As Microsoft.Office.Interop.Access.Dao.DBEngine
    ''' <summary>
    ''' Both arrays are Nothing until ReDim or assignment gives them elements, so indexing them
    ''' earlier throws.
    ''' </summary>
    Public gsItemList() As String
    Public gbFlag1 As Boolean
    Public gbFlag2 As Boolean
    Public gbFlag3 As Boolean


    Public gsSetting01 As String
    Public gsSetting02 As String
    Public gsSetting03 As String
    Public gsSetting04 As String
    Public gsSetting05 As String
    Public gsSetting06 As String
    Public gsSetting07 As String
    Public gsSetting08 As String
    Public gsSetting09 As String
    Public gsSetting10 As String
    Public gsSetting11 As String
    Public gsSetting12 As String
    Public gsSetting13 As String
    Public gsSetting14 As String

    Public Const VERSION_NO = "4.0"
    Public Const STATE_ON As String = "ON"
    Public Const STATE_OFF As String = "OFF"

    Public gsValue01 As String
    Public gsValue02 As String

    Public gSheetBackColor As Drawing.Color  '시트 배경 색
    Public gConditionTextColor As Drawing.Color  '조건글자 색
    Public gFormulaTextColor As Drawing.Color  '수식글자 색
    Public gCalcTextColor As Drawing.Color  '계산식글자 색
    Public gQuantityTextColor As Drawing.Color  '산출식글자 색
    Public giValue1 As Integer
    Public giValue2 As Integer
    Public giValue3 As Integer
    Public giValue4 As Integer
    ''' <summary>
    ''' If either array is still Nothing when passed to String.Split, Split falls back to splitting
    ''' on whitespace.
    ''' </summary>
    Public gcSeparators1() As Char
    Public gcSeparators2() As Char

    Public Const FM_02_SIGN As String = "◎"
    Public Const FM_03_SIGN As String = "="
    Public Const FM_04_SIGN As String = "|"

    ''' <summary>
    ''' The c suffix makes each digit a Char, so CNS_CHR_F1 matches the character "1" and not the
    ''' number 1.
    ''' </summary>
    Public Const CNS_CHR_O1 As Char = "+"c
    Public Const CNS_CHR_F1 As Char = "1"c
    Public Const CNS_CHR_F2 As Char = "2"c
    Public Const CNS_CHR_F3 As Char = "3"c
    Public Const CNS_CHR_F4 As Char = "4"c
    Public Const CNS_CHR_F5 As Char = "5"c
    Public Const CNS_CHR_F6 As Char = "6"c

    ''' <summary>
    ''' The values carry unpadded numbers even though the names are zero-padded; SndEdtIndx01 is
    ''' "sIndex1".
    ''' </summary>
    Public Const SndEdtIndx01 = "sIndex1"
    Public Const SndEdtIndx02 = "sIndex2"
    Public Const SndEdtIndx03 = "sIndex3"
    Public Const SndEdtIndx04 = "sIndex4"
    Public Const SndEdtIndx05 = "sIndex5"
    Public Const SndEdtIndx06 = "sIndex6"
    Public Const SndEdtIndx07 = "sIndex7"
    Public Const SndEdtIndx08 = "sIndex8"
    Public Const SndEdtIndx09 = "sIndex9"
    Public Const SndEdtIndx10 = "sIndex10"
    Public Const SndEdtIndx11 = "sIndex11"
    Public Const SndEdtIndx12 = "sIndex12"
    Public Const SndEdtIndx13 = "sIndex13"

    Public Const G1_Wdth = 252
    Public Const G2_Wdth = 170
    Public Const G3_Wdth = 70
    Public Const G4_Wdth = 210
    Public Const G5_Wdth = 190
    Public Const NumberValue_Wdth = 256

    ''' <summary>
    ''' Apart from iClmn02Indx at 255, the values run 0 to 6 in declaration order, so inserting a
    ''' column here means shifting every later value.
    ''' </summary>
    Public Const iClmn01Indx As Integer = 0
    Public Const iClmn02Indx As Integer = 255
    Public Const iClmn03Indx As Integer = 1
    Public Const iClmn04Indx As Integer = 2
    Public Const iClmn05Indx As Integer = 3
    Public Const iClmn06Indx As Integer = 4
    Public Const iClmn07Indx As Integer = 5
    Public Const iClmn08Indx As Integer = 6

    ''' <summary>
    ''' Each value follows its name, not its position; iSubClmn06Indx is declared before
    ''' iSubClmn05Indx but is still 6.
    ''' </summary>
    Public Const iSubClmn01Indx As Integer = 1
    Public Const iSubClmn02Indx As Integer = 2
    Public Const iSubClmn03Indx As Integer = 3
    Public Const iSubClmn04Indx As Integer = 4
    Public Const iSubClmn06Indx As Integer = 6
    Public Const iSubClmn05Indx As Integer = 5

    ''' <summary>
    ''' Members get implicit Integer values 0 to 6 in declaration order, Work 0 through Etc 6.
    ''' Inserting a member renumbers everything after it, including any value that was stored as a
    ''' number.
    ''' </summary>
    Public Enum FileKind
        Work
        Main
        MainSub
        SanDic
        VarDic
        IxviTra
        Etc
    End Enum

    ''' <summary>
    ''' As a value type, reading gItemInfos(i) into a variable copies it. Changing the copy leaves
    ''' the array element unchanged.
    ''' </summary>
    Public Structure ItemInfo
        Public Index As Integer
        Public Text As String
    End Structure

    Public Const KEY_MDBFILE_ENTRYDIC As String = "SOLCAD_MDBFILE_ENTRYDIC"
    Public Const KEY_MDBFILE_VARDIC As String = "SOLCAD_MDBFILE_VARDIC"
    Public Const KEY_FILE_WORK As String = "SOLCAD_FILE_WORK"
    Public Const KEY_FILE_MAIN As String = "SOLCAD_FILE_MAIN"
    Public Const KEY_FILE_MAINSUB As String = "SOLCAD_FILE_MAINSUB"

    Public gItemInfos() As ItemInfo

    ''' <summary>
    ''' Kept as strings so leading zeros survive; converting CODE_03 to a number would give 9100.
    ''' </summary>
    Public Const CODE_01 As String = "900100"
    Public Const CODE_02 As String = "569500"
    Public Const CODE_03 As String = "009100"
    Public Const CODE_04 As String = "009200"
    Public Const CODE_05 As String = "009300"
    Public Const CODE_06 As String = "009400"

    Public Const FIXED_COUNT As Integer = 3
    Public gImageList16 As System.Windows.Forms.ImageList  'toolbar icon size =16
    Public gImageList32 As System.Windows.Forms.ImageList   'toolbar icon size =32

    '### 엔트리 사전 작업 버전 
    Public Const API_NAME As String = "SOLNETAPI"
    Public Const VARDIC_EDITOR_NAME As String = "솔변수사전편집기"
    Public Const SANCHUL_NAME As String = "솔산출2012"
    Public Const NAEYEOK_NAME As String = "솔내역2012"
    Public Const VERSION_2012_3 = "2012.3"
    Public Const VERSION_2012_2 = "2012.2"
    Public Const VERSION_2012_1 = "2012.1"

    '### 시스템 페이지
    Public Const OPTION_PAGE_NAME = "FormulaEntryEditOption"
    Public Const TITLE_SEPARATOR = " / "

End Module

''' <summary>
''' DaoEngine is a separate shared slot from gDaoEngine. Assigning one leaves the other as it was.
''' </summary>
Class DaoEngineHolder
    Public Shared DaoEngine As Microsoft.Office.Interop.Access.Dao.DBEngine
    ''' <summary>
    ''' 1024 * 1000 is 1,024,000, not 1,048,576.
    ''' </summary>
    Public Const MaxBufferSize = 1024 * 1000
End Class
