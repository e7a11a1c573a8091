' Gives a millisecond clock read from NtQuerySystemTime in ntdll, which is loaded and bound on the
' first call. The library handle, function address and delegate stay in shared fields and are
' reused by later calls. If loading or binding fails, the call returns 0 and the handle is cleared
' so the next call tries again. Each reading passes through one shared 8-byte native buffer.
Imports System.Runtime.InteropServices

Public Class NTTime

#Region "NtQuerySystemTime"

    <DllImport("kernel32", CharSet:=CharSet.Auto, SetLastError:=True, EntryPoint:="LoadLibrary")> _
    Private Shared Function LoadLibrary(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef LibFilePath As String) As IntPtr
    End Function

    <DllImport("kernel32", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True,
     EntryPoint:="GetProcAddress")>
    Private Shared Function GetProcAddress(ByVal ModuleHandle As IntPtr,
     <MarshalAs(UnmanagedType.VBByRefStr)> _
     ByRef ProcName As String) As IntPtr
    End Function

    <DllImport("kernel32", CharSet:=CharSet.Ansi, ExactSpelling:=True, SetLastError:=True, EntryPoint:="FreeLibrary")>
    Private Shared Function FreeLibrary(ByVal ModuleHandle As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' Matches the native call: it takes a pointer to the 8-byte time value and returns a status
    ''' code.
    ''' </summary>
    Private Delegate Function NtQuerySystemTime(ByVal time As IntPtr) As Integer

    Private Shared Fptr As NtQuerySystemTime
    Private Shared BufPtr As IntPtr = Marshal.AllocHGlobal(8)
    Private Shared DLLHandle As IntPtr
    Private Shared FuncAddress As IntPtr

    Public Shared Function GetTickCount() As Long
        ' A one-element array lets Marshal.Copy move the 8 native bytes into a Long.
        Dim TimeArray(0) As Long

        If DLLHandle = 0 Then
            DLLHandle = LoadLibrary("ntdll.dll")
            If DLLHandle = 0 Then
                Return 0
            End If
            FuncAddress = GetProcAddress(DLLHandle, "NtQuerySystemTime")
            If FuncAddress = 0 Then
                DLLHandle = 0
                Return 0
            End If
            Fptr = _
              Marshal.GetDelegateForFunctionPointer(
                FuncAddress, GetType(NtQuerySystemTime))
            If Fptr Is Nothing Then
                DLLHandle = 0
                Return 0
            End If
        End If

        Fptr.DynamicInvoke(BufPtr)
        Marshal.Copy(BufPtr, TimeArray, 0, 1)
        ' The native value counts 100-nanosecond units, so integer division by 10000 gives
        ' milliseconds: 15,000,000 units become 1500.
        Return TimeArray(0) \ 10000
    End Function
#End Region

End Class
