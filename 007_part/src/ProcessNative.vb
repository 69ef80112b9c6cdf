' Declares kernel32 IsWow64Process, which reports through a ByRef flag whether a process runs
' under WOW64, beside two shared flags.
Imports System.Runtime.InteropServices

Friend Class ProcessNative
	
	Public Shared Wow64Checked As Boolean
	Public Shared Wow64Enabled As Boolean
	
	<DllImport("kernel32.dll", EntryPoint:="IsWow64Process", SetLastError:=True)>
	Private Shared Function IsWow64Process(<[In]()> ByVal hProcess As IntPtr, <Out()> ByRef isWow64 As Boolean) As Boolean
	End Function
End Class
