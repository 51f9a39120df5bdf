' Makes one stdcall function of a native library callable from managed code.
Imports System.Runtime.InteropServices

Friend Class NativeMethods
    <DllImport("osilywys.dll", EntryPoint:="PSM_0", CallingConvention:=CallingConvention.StdCall)>
    Public Shared Sub PSM_0(p0 As IntPtr, p1 As UInteger)
    End Sub
End Class
