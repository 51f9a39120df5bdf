Imports System.Runtime.InteropServices
Imports dradatec
Imports Xunit

''' <summary>
''' Checks that ModulAPIPublic starts with a null NamePrograma, a zero GetStart and a false Prervat,
''' and that a set Version reads back. It also checks that PSM_0 returns on a freed 16-byte buffer.
''' </summary>
Public Class Tests
    <Fact>
    Public Sub SharedValues()
        Assert.Null(ModulAPIPublic.NamePrograma)
        Assert.Equal(0, ModulAPIPublic.GetStart)
        Assert.False(ModulAPIPublic.Prervat)
        Version = "2.5"
        Assert.Equal("2.5", ModulAPIPublic.Version)
    End Sub

    <Fact>
    Public Sub NativeCall()
        Dim buffer = Marshal.AllocHGlobal(16)
        NativeMethods.PSM_0(buffer, 16)
        Marshal.FreeHGlobal(buffer)
    End Sub
End Class
