Imports System.Runtime.InteropServices
Imports dradatec

''' <summary>
''' Sets Version from the first argument and prints ModulAPIPublic.Version, then passes native PSM_0
''' an unmanaged buffer sized by the second argument, freeing it afterward.
''' </summary>
Module Program
    Sub Main(args As String())
        Version = args(0)
        Console.WriteLine(ModulAPIPublic.Version)
        Dim count = CUInt(args(1))
        Dim buffer = Marshal.AllocHGlobal(CInt(count))
        NativeMethods.PSM_0(buffer, count)
        Marshal.FreeHGlobal(buffer)
    End Sub
End Module
