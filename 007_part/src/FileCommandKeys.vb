' Lowercase string keys naming commands and views, grouped by file handling, editing, tree moves,
' record navigation, outside programs and display options. The values are plain text, so code that
' compares against them must match the exact spelling and case.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.IO

Friend Class FileCommandKeys
	
	''' <summary>
	''' Keys for kinds of item and view, mostly the lowercase stem of the constant's name.
	''' </summary>
	Public Const FileKey As String = "file"
	Public Const FoldKey As String = "fold"
	Public Const FoldSanKey As String = "foldsan"
	Public Const ItemKey As String = "item"
	Public Const ItemPumKey As String = "itempum"
	Public Const ItemLossKey As String = "itemloss"
	Public Const SanKey As String = "san"
	Public Const SanNewKey As String = "sannew"
	Public Const ListKey As String = "list"
	Public Const ListNewKey As String = "listnew"
	Public Const DicKey As String = "dic"
	Public Const TagKey As String = "tag"
	Public Const LockKey As String = "lock"
	Public Const MdbKey As String = "mdb"
	Public Const MdbBigKey As String = "mdbbig"
	Public Const FoldBigKey As String = "foldbig"
	Public Const UpFoldKey As String = "upfold"
	Public Const ViewModeKey As String = "viewmode"
	
	''' <summary>
	''' File commands, covering creation, copy, open, the three save forms and paste.
	''' </summary>
	Public Const NewFileKey As String = "newfile" '신규파일 생성
	Public Const NewFileBigKey As String = "newfilebig" '신규파일 생성- 대용량
	Public Const FileCopyKey As String = "filecopy" '파일복사
	Public Const FileOpenKey As String = "fileopen" '파일열기
	Public Const FileSaveKey As String = "filesave"
	Public Const FileSaveAsKey As String = "filesaveas"
	Public Const FileSaveAllKey As String = "filesaveall"
	Public Const FilePasteKey As String = "filepaste" '이전파일 추가
	
	''' <summary>
	''' Editing commands on the displayed data.
	''' </summary>
	Public Const EditKey As String = "edit" '편집 
	Public Const RangeKey As String = "range" '출력영역 지정
	Public Const AddKey As String = "add" '추가
	Public Const FindKey As String = "find" '찾기
	Public Const DeleteKey As String = "delete" '삭제
	
	''' <summary>
	''' Tree commands that move files between folder levels or refresh the display.
	''' </summary>
	Public Const TreeKey As String = "tree" '파일트리 조정
	Public Const TreeUpKey As String = "treeup" '상위 폴더로 파일 이동
	Public Const TreeDownKey As String = "treedown" '하위 폴더로 파일 이동
	Public Const RefreshKey As String = "refresh" '출력화면 새로고침
	
	''' <summary>
	''' Record navigation, first, previous, next and last.
	''' </summary>
	Public Const MoveFirstKey As String = "movefirst" '첫번째로 이동
	Public Const MovePreviousKey As String = "moveprevious" '이전데이터로 이동
	Public Const MoveNextKey As String = "movenext" '다음데이터로 이동
	Public Const MoveLastKey As String = "movelast" '마지막데이터로 이동
	
	''' <summary>
	''' Keys for launching or exporting to outside programs.
	''' </summary>
	Public Const AutoCadKey As String = "autocad"
	Public Const ExcelKey As String = "excel"
	
	''' <summary>
	''' Display and naming options. PrinevikNe16Key holds "solne16", which does not follow its name,
	''' so search by the value when tracing its use.
	''' </summary>
	Public Const TorroVelKey As String = "torrovel"
	Public Const PrinevikNe16Key As String = "solne16"
	Public Const TorroVel16Key As String = "torrovel16"
	Public Const ShortNameKey As String = "shortname"
	Public Const ShortSanNameKey As String = "shortsanname"
	Public Const DeskBackgroundKey As String = "deskbackground"
	Public Const StarKey As String = "star"
End Class
