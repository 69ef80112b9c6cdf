''' <summary>
''' Declares the ntdll RtlGetVersion entry point and the structure it fills with OS version data,
''' passed by reference.
''' </summary>
Friend Class NativeVersionApi

    Private Declare Function GetOsVersion Lib "ntdll" Alias "RtlGetVersion" (ByRef versionInfo As OsVersionInfo) As Integer

    ''' <summary>
    ''' Sequential Unicode layout mirrors OSVERSIONINFOEXW, so field order and sizes must stay as
    ''' is; StructSize must hold the marshaled size before the call.
    ''' </summary>
    <System.Runtime.InteropServices.StructLayout(System.Runtime.InteropServices.LayoutKind.Sequential, CharSet:=System.Runtime.InteropServices.CharSet.Unicode)>
    Private Structure OsVersionInfo

        ' OSVERSIONINFOEX 처럼 Public로 선언하면, 오류스러우므로...

        Public StructSize As Integer
        Public MajorVersion As Integer
        Public MinorVersion As Integer
        Public BuildNumber As Integer
        Public PlatformId As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=128)> Public ServicePackName As String
        Public ServicePackMajor As UShort
        Public ServicePackMinor As UShort
        Public SuiteMask As Short
        Public ProductType As Byte
        Public ReservedByte As Byte

    End Structure

End Class
