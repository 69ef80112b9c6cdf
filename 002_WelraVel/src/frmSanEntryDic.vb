' Declares the shared state of the frmSanEntryDic form: public and private fields, Boolean flags,
' two private enums, two structures for a remembered view, and a private SortedEntry class. No
' method appears here, so the order in which these fields are set and read comes from the form's
' other code. Option Explicit On means every variable used in this class must be declared.
Option Explicit On
Imports System.Windows.Forms

Partial Public Class frmSanEntryDic

    ''' <summary>
    ''' Public Integer field that starts at 0 until some code assigns it.
    ''' </summary>
    Public _ChoiceListKey As Integer

    ''' <summary>
    ''' Holds a first-cell value as text. Like each String field here, it is Nothing until assigned,
    ''' so code that reads it should allow for Nothing as well as for empty text.
    ''' </summary>
    Private Str1stCellValue_중목번호 As String   '2008-11-05 '2009-03-09

    '2013-01-09
    Private Str1stCellValue_단목번호 As String

    Private Str1stCellValue_항목번호 As String

    Private CoType As String

    '2010-11-10
    Private bZeroFill As Boolean

    '2011-04-28
    Private bWhenZeroNaForMenji As Boolean

    Private bOptionFlag As Boolean

    '2012-11-10
    Public _IsSorted_Dic As Boolean

    Private chkMod As Boolean

    '2013-02-11
    Private bSubDic As Boolean

    '2013-04-15
    Private rPreStep As Integer

    '2013-06-26
    Private LCID As Boolean

    '2013-08-01
    Private my_blockRedraw As Boolean
    ''' <summary>
    ''' Like the other Boolean fields of the form, this flag starts as False when the form is
    ''' created.
    ''' </summary>
    Private my_fexceldraw As Boolean
    Private my_bulkpasting As Boolean
    Private my_fdrawgridsave As Boolean
    Private my_fdrawgridgo As Boolean
    Private my_addstack As Boolean
    Private my_fsaving As Boolean

    '2014-03-06
    Private bNamesyncToVardic As Boolean

    Private bEditBusy As Boolean

    '2013-10-08
    Public Property ReplaceSource As String
    ''' <summary>
    ''' Auto-implemented property with a public getter and setter. Like ReplaceSource, it stays
    ''' Nothing until a caller sets it.
    ''' </summary>
    Public Property ReplaceField As String

    ''' <summary>
    ''' KIND_NONE is -1, outside the range 0 to 2 used by the other members. A vIntKind field that
    ''' is never assigned still defaults to 0, which is KIND_CLASS, not KIND_NONE.
    ''' </summary>
    Private Enum vIntKind
        KIND_CLASS = 0
        KIND_LIST = 1
        KIND_DIC = 2

        KIND_NONE = -1
    End Enum

    ''' <summary>
    ''' A PickupKind field that is never assigned defaults to 0, which is ItemAndList.
    ''' </summary>
    Private Enum PickupKind
        ItemAndList = 0
        San = 1
    End Enum

    '2013-07-25
    Private udtlastvieworder As stViewOrder

    Private sLastViewName As String

    Private Structure stViewOrder
        Dim eKind As vIntKind
        Dim sFullName As String
        ''' <summary>
        ''' Nothing until a list is created, so adding to it first needs a New List.
        ''' </summary>
        Dim iList As List(Of Integer)
        Dim sanList As List(Of stDatChild)
    End Structure

    Private Structure stDatChild
        Dim sName As String          '명칭
        ''' <summary>
        ''' Defaults to 0 until it is set.
        ''' </summary>
        Dim iTotalCount As Integer          '총화인원
    End Structure

    '초급 모드용 : 중목번호 순서로 정렬된 결과값
    Private Class SortedEntry
        Private _Index As Integer        'i
        Private _JungmokNo As String        '중목번호 s
        '2013-07-05
        Private _DanmokNo As String        '단목번호
        Private _HangmokNo As String        '항목번호
        Private _SanHaePyeong As String        '산해평
        Private _SanSik As String        '산식
        Private _TotalCount As Integer        '총화인원
        Private _Remark As String        '참고사항
        ''' <summary>
        ''' Holds one character. Until it is set, it is the null character ChrW(0).
        ''' </summary>
        Private _Unit As Char      '단위 c
        Private _SortIndex2 As Integer      'SortIndex2

        Public Property Index As Integer
            Get
                Return _Index
            End Get
            Set(value As Integer)
                _Index = value
            End Set
        End Property

        Public Property JungmokNo As String
            Get
                Return _JungmokNo
            End Get
            Set(value As String)
                _JungmokNo = value
            End Set
        End Property

        Public Property DanmokNo As String
            Get
                Return _DanmokNo
            End Get
            Set(value As String)
                _DanmokNo = value
            End Set
        End Property

        Public Property HangmokNo As String
            Get
                Return _HangmokNo
            End Get
            Set(value As String)
                _HangmokNo = value
            End Set
        End Property

        Public Property SanHaePyeong As String
            Get
                Return _SanHaePyeong
            End Get
            Set(value As String)
                _SanHaePyeong = value
            End Set
        End Property

        Public Property SanSik As String
            Get
                Return _SanSik
            End Get
            Set(value As String)
                _SanSik = value
            End Set
        End Property

        Public Property TotalCount As Integer
            Get
                Return _TotalCount
            End Get
            Set(value As Integer)
                _TotalCount = value
            End Set
        End Property

        Public Property Remark As String
            Get
                Return _Remark
            End Get
            Set(value As String)
                _Remark = value
            End Set
        End Property

        Public Property Unit As Char
            Get
                Return _Unit
            End Get
            Set(value As Char)
                _Unit = value
            End Set
        End Property

        Public Property SortIndex2 As Integer
            Get
                Return _SortIndex2
            End Get
            Set(value As Integer)
                _SortIndex2 = value
            End Set
        End Property
    End Class

    '2008-10-28
    Private udtLatnVs As List(Of SortedEntry)

End Class
