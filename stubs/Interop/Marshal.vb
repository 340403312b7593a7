' Stand-in for Marshal.ReleaseComObject of the COM interop layer: the host's objects are COM objects in the real host,
' and the code releases their wrappers. Here they are the managed objects of the ArcObjects stand-in, which Mono's
' Marshal refuses ("Value must be a Com object"); there is nothing to release, so the count left is 0.
' A source file compiled into the part (linked in APEX.vbproj): the part's own declaration wins over mscorlib's.
Namespace Global.System.Runtime.InteropServices
    Friend NotInheritable Class Marshal
        Public Shared Function ReleaseComObject(ByVal o As Object) As Integer
            Return 0
        End Function
    End Class
End Namespace
