' Stand-in for the Visual Basic runtime's My.Application, which the compiler does not supply on
' net10.0 (MyType Empty): only Info.Version, the version of this assembly, as DispatchGateJob logs it.
Namespace My

    Partial Friend Class MyApplication
        Friend ReadOnly Property Info As Global.System.Reflection.AssemblyName = GetType(MyApplication).Assembly.GetName()
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MyProject
        Friend ReadOnly Property Application As New MyApplication
    End Module

End Namespace
