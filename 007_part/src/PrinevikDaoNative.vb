' Declares entry points into a native DLL that works directly on DAO database and recordset
' objects. Its calls load and initialize, build code dictionaries from several code recordsets,
' assemble summary lists, copy records between recordsets of the same structure, read rows into an
' array and produce per-category totals. Every import shares the four marshaling constants at the
' top, so changing one of them changes all of the imports. No method has a managed body; each call
' goes straight to the export named in EntryPoint. A missing DLL or export shows up only on the
' first call, as DllNotFoundException or EntryPointNotFoundException.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' The DAO objects are passed ByRef, which marshals a pointer to the caller's interface pointer, so
''' the native side may replace the object a caller's variable refers to.
''' </summary>
Friend Class PrinevikDaoNative
	
	''' <summary>
	''' With exact spelling the runtime does not try A or W suffixed names, so each EntryPoint must
	''' match the exported name character for character.
	''' </summary>
	Private Const DllExactSpelling As Boolean = True
	''' <summary>
	''' Lets callers read the native error code through Marshal.GetLastWin32Error right after a
	''' call, before any other interop call overwrites it.
	''' </summary>
	Private Const DllSetLastError As Boolean = True
	''' <summary>
	''' String arguments such as the SQL texts and labels are converted to single-byte ANSI in the
	''' system code page, so characters outside that code page do not reach the DLL intact.
	''' </summary>
	Private Const DllCharSet As CharSet = CharSet.Ansi
	''' <summary>
	''' Cdecl means the caller cleans the stack. On 64-bit processes there is only one calling
	''' convention, and this setting has no effect there.
	''' </summary>
	Private Const DllCallingConvention As CallingConvention = CallingConvention.Cdecl
	
	'연결된 DB에 대한 초기화 및 Max값 보관하기
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsInitLoad", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsInitLoad()
	End Sub
	
	'해당디비의 대,중,소 전체번호를 사전으로 만들기
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsNeMakeDicReal", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsNeMakeDicReal(ByRef arpCdDb As Microsoft.Office.Interop.Access.Dao.Database, ByRef arpCdRs1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdRs2 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdRs3 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdActRs As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdComRs As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdDeptRs As Microsoft.Office.Interop.Access.Dao.Recordset)
	End Sub
	
	'        대분류부터 해서 식별번호만 순차적으로 뽑아낸다.
	'         예) sa001
	'         예) sa001-000-000
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsNeMakeDicOnly", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsNeMakeDicOnly(ByRef arpCdDb As Microsoft.Office.Interop.Access.Dao.Database, ByRef arpCdRs1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdRs2 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdRs3 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdActRs As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdComRs As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdDeptRs As Microsoft.Office.Interop.Access.Dao.Recordset)
	End Sub
	
	'해당리스트에 대한 요약 리스트 만들기
	'      리스트의 규격에 맞춰서 데이타를 어셈블 한다.
	'      있으면 update/없으면 insert.
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsNeListCreate", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsNeListCreate(ByRef arpCdDb As Microsoft.Office.Interop.Access.Dao.Database, ByRef arpCdRs1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdRs2 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdRs3 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpCdRs4 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef apRsNewList As Microsoft.Office.Interop.Access.Dao.Recordset, ByVal ipValFirst As Boolean)
	End Sub
	
	'        서로 동일한 구조로 생성된 레코드셋간에 데이타를 Copy한다.
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsCopyRecordDefault", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsCopyRecordDefault(ByRef ipFromRs As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef ipToRs As Microsoft.Office.Interop.Access.Dao.Recordset)
	End Sub
	'        Condition에 맞는 리스트만 복사한다(ToRs에 있는것은 다 없앤다)
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsCopyRecord", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsCopyRecord(ByRef ipFromRs As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef ipToRs As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef ipToSize As Integer)
	End Sub
	'      공백을 전부 NULL로~
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsCopyRecordNull", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsCopyRecordNull(ByRef ipToRs As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef ipToSize As Integer)
	End Sub
	
	''' <summary>
	''' The Object array is passed ByRef, so it marshals as a VARIANT pointer that the native side
	''' can fill or replace. Unlike GsCopyRecord, ipToSize is passed by value here, so no size comes
	''' back to the caller.
	''' </summary>
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsGetRows", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsGetRows(ByRef apRs As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef apvArray As Object, ByVal ipToSize As Integer)
	End Sub
	
	'대분류별로 리스트의 개수를 뽑아낸다.
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsKindPerSum", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsKindPerSum(ByRef arpCdRsA1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpRsFace1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpRsObj1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpRsObjHis1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef apRsCheck As Microsoft.Office.Interop.Access.Dao.Recordset, ByVal sql1 As String, ByVal sql2 As String, ByVal sql3 As String, ByVal sql4 As String, ByVal sqlOrder As String, ByVal CurText As String, ByVal PreText As String, ByVal epm As String, ByVal completerat As Double, ByVal ipDefYear As Integer, ByVal ipDefMon As Integer, ByVal ipWithEpm As Boolean)
	End Sub
	
	''' <summary>
	''' Takes the same parameter list, in the same order and with the same types, as GsKindPerSum,
	''' so a call site can switch between the two without reordering its arguments.
	''' </summary>
	<DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsKindStepPerSum", ExactSpelling:=DllExactSpelling, CharSet:=DllCharSet, SetLastError:=DllSetLastError, CallingConvention:=DllCallingConvention)>
	Public Shared Sub GsKindStepPerSum(ByRef arpCdRsA1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpRsFace1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpRsObj1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef arpRsObjHis1 As Microsoft.Office.Interop.Access.Dao.Recordset, ByRef apRsCheck As Microsoft.Office.Interop.Access.Dao.Recordset, ByVal sql1 As String, ByVal sql2 As String, ByVal sql3 As String, ByVal sql4 As String, ByVal sqlOrder As String, ByVal CurText As String, ByVal PreText As String, ByVal epm As String, ByVal completerat As Double, ByVal ipDefYear As Integer, ByVal ipDefMon As Integer, ByVal ipWithEpm As Boolean)
	End Sub
End Class
