' Declares the managed entry points into the native library PrinevikDaoProc64.dll, with no managed
' logic of its own. Every declaration shares the same marshalling settings through the four
' constants, so changing one constant changes how every call is bound and marshalled. The public
' routines hand DAO Database and Recordset COM objects to native code by reference, along with
' strings, numbers and flags. The private functions return raw pointers instead of managed values.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop

Namespace Common.Database
    Public Class DaoProc
        ''' <summary>
        ''' With ExactSpelling on, the runtime looks up each EntryPoint only under the exact name
        ''' given. Without it, the Ansi setting would also make it probe for a name with an "A"
        ''' suffix.
        ''' </summary>
        Private Const ExactSpellingFlag As Boolean = True
        ''' <summary>
        ''' Makes the marshaller save the Win32 last-error code right after each call, so
        ''' Marshal.GetLastWin32Error can read it. The value only means something if the native
        ''' routine sets it.
        ''' </summary>
        Private Const SetLastErrorFlag As Boolean = True
        ''' <summary>
        ''' Ansi converts String and Char arguments to single-byte text in the system code page.
        ''' Characters that code page cannot represent are replaced or lost before the native code
        ''' sees them.
        ''' </summary>
        Private Const DllCharSet As CharSet = CharSet.Ansi
        ''' <summary>
        ''' Cdecl has the caller clean the stack. In a 64-bit process the runtime uses the single
        ''' x64 convention whatever this says, so it only matters for a 32-bit build.
        ''' </summary>
        Private Const DllCallingConvention As CallingConvention = CallingConvention.Cdecl

        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsInitLoad", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsInitLoad()
        End Sub

        ''' <summary>
        ''' Each DAO object is passed ByRef, so the native side receives a pointer to the COM
        ''' interface pointer and could replace the object the caller holds.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsNeMakeDicReal", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsNeMakeDicReal(ByRef sDB As Access.Dao.Database, ByRef sDicRs As Access.Dao.Recordset, ByRef sMainRS As Access.Dao.Recordset, ByRef sMainRS2 As Access.Dao.Recordset, ByRef sListRS As Access.Dao.Recordset, ByRef sSanRS As Access.Dao.Recordset, ByRef sRemarkRS As Access.Dao.Recordset)
        End Sub

        ''' <summary>
        ''' Same parameter list as gsNeMakeDicReal, so both can be called with the same set of
        ''' opened objects; only the native entry point differs.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsNeMakeDicOnly", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsNeMakeDicOnly(ByRef sDB As Access.Dao.Database, ByRef sDicRs As Access.Dao.Recordset, ByRef sMainRS As Access.Dao.Recordset, ByRef sMainRS2 As Access.Dao.Recordset, ByRef sListRS As Access.Dao.Recordset, ByRef sSanRS As Access.Dao.Recordset, ByRef sRemarkRS As Access.Dao.Recordset)
        End Sub

        ''' <summary>
        ''' Unlike the two routines above, this one takes no sRemarkRS argument. sIsSimple goes by
        ''' value as a 4-byte Win32 BOOL, where any nonzero value reads as true.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsNeListCreate", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsNeListCreate(ByRef sDB As Access.Dao.Database, ByRef sDicRs As Access.Dao.Recordset, ByRef sMainRS As Access.Dao.Recordset, ByRef sMainRS2 As Access.Dao.Recordset, ByRef sListRS As Access.Dao.Recordset, ByRef sSanRS As Access.Dao.Recordset, sIsSimple As Boolean)
        End Sub

        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsCopyRecordDefault", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsCopyRecordDefault(ByRef sRS As Access.Dao.Recordset, ByRef dRS As Access.Dao.Recordset)
        End Sub

        ''' <summary>
        ''' sFieldCount is ByRef, so the native code gets a pointer to a 32-bit integer and may
        ''' write a new value back into the caller's variable.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsCopyRecord", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsCopyRecord(ByRef sRS As Access.Dao.Recordset, ByRef dRS As Access.Dao.Recordset, ByRef sFieldCount As Integer)
        End Sub

        ''' <summary>
        ''' Takes a single recordset plus the field count, unlike the two-recordset copy routines
        ''' above.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsCopyRecordNull", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsCopyRecordNull(ByRef sRS As Access.Dao.Recordset, ByRef sFieldCount As Integer)
        End Sub

        ''' <summary>
        ''' Every argument is ByRef, so the native side receives pointers and can write back into
        ''' the caller's variables. The string arguments are still converted to ANSI on the way.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsDeleteRecord", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsDeleteRecord(ByRef sRS As Access.Dao.Recordset, ByRef sIndexName As String, ByRef sKey() As String, ByRef sGetCount As Integer)
        End Sub

        ''' <summary>
        ''' An Object parameter marshals as a VARIANT by default, so ByRef sArray arrives as a
        ''' VARIANT pointer the native code can fill. sGetCount is passed by value.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsGetRows", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsGetRows(ByRef sRS As Access.Dao.Recordset, ByRef sArray As Object, sGetCount As Integer)
        End Sub

        ''' <summary>
        ''' Arguments bind strictly by position, so this parameter order and these types must match
        ''' the native signature exactly. By-value strings are copied to temporary ANSI buffers that
        ''' are freed after the call, so the native side must not keep those pointers.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsKindPerSum", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsKindPerSum(ByRef sDicRS As Access.Dao.Recordset, ByRef sSanRS As Access.Dao.Recordset, ByRef sWriteRS As Access.Dao.Recordset, ByRef sWriteHeadRS As Access.Dao.Recordset, ByRef sSeekRS As Access.Dao.Recordset, sSeekPath As String, sWritePath As String, sHeaderWritePath As String, sHeaderWriteKindCode As String, sHeaderWriteName As String, sHeaderSumWriteKindCode As String, sHeaderSumWriteName As String, sOtherCodeName As String, sQty As Double, sLevel As Integer, sPrintOption As Integer, sOtherCode As Boolean)
        End Sub

        ''' <summary>
        ''' Identical signature to gsKindPerSum; only the entry point differs.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="gsKindStepPerSum", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Public Shared Sub gsKindStepPerSum(ByRef sDicRS As Access.Dao.Recordset, ByRef sSanRS As Access.Dao.Recordset, ByRef sWriteRS As Access.Dao.Recordset, ByRef sWriteHeadRS As Access.Dao.Recordset, ByRef sSeekRS As Access.Dao.Recordset, sSeekPath As String, sWritePath As String, sHeaderWritePath As String, sHeaderWriteKindCode As String, sHeaderWriteName As String, sHeaderSumWriteKindCode As String, sHeaderSumWriteName As String, sOtherCodeName As String, sQty As Double, sLevel As Integer, sPrintOption As Integer, sOtherCode As Boolean)
        End Sub

        ''' <summary>
        ''' Returning IntPtr rather than String stops the marshaller from freeing the returned
        ''' memory with CoTaskMemFree. A reader must convert it, for example with
        ''' Marshal.PtrToStringAnsi.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="PrinevikName", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function PrinevikName() As IntPtr
        End Function

        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="PrinevikHome", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function PrinevikHome() As IntPtr
        End Function

        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="PrinevikTel", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function PrinevikTel() As IntPtr
        End Function

        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="ProjectName_PrinevikNe", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function ProjectNamePrinevikNe() As IntPtr
        End Function

        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="ProjectName_TorroVel", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function ProjectNameTorroVel() As IntPtr
        End Function

        ''' <summary>
        ''' Same raw-pointer return as PrinevikName; .NET does not release the memory behind it.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="LockFile_Sne", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function LockFileSne() As IntPtr
        End Function

        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="LockFile_Ssan", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function LockFileSsan() As IntPtr
        End Function

        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="AreYou", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function AreYou() As IntPtr
        End Function

        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="LockPassword", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function LockPassword() As IntPtr
        End Function

        ''' <summary>
        ''' A Char array under Ansi is not blittable, so it is marshalled in only: edits the native
        ''' code makes to it are not copied back. No length is passed alongside it.
        ''' </summary>
        <DllImport("PrinevikDaoProc64.dll", EntryPoint:="Landing", ExactSpelling:=ExactSpellingFlag, CharSet:=DllCharSet, SetLastError:=SetLastErrorFlag, CallingConvention:=DllCallingConvention)>
        Private Shared Function Landing(chars As Char(), flag As Boolean) As IntPtr
        End Function

    End Class
End Namespace
