' Stand-in for the one COM member the program calls, Marshal.ReleaseComObject: there is no COM
' here and the Excel stand-in's objects are plain objects (Mono's own ReleaseComObject throws
' "Value must be a Com object" for them), so there is nothing to release.
Namespace Global.System.Runtime.InteropServices
    Public NotInheritable Class Marshal
        Public Shared Function ReleaseComObject(ByVal o As Object) As Integer
            Return 0
        End Function
    End Class
End Namespace
