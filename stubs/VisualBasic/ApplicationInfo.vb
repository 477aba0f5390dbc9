' Stand-in for one member of Visual Basic's run-time library, built into the program: under Mono,
' My.Application.Info.WorkingSet answers 0, so the About box showed "0 B". This one asks the
' process for its working set; every other member is the library's own.
Namespace My

    Partial Friend Class MyApplication

        Private processInfo As ProcessAssemblyInfo

        Public Shadows ReadOnly Property Info() As ProcessAssemblyInfo
            Get
                If processInfo Is Nothing Then processInfo = New ProcessAssemblyInfo(GetType(MyApplication).Assembly)
                Return processInfo
            End Get
        End Property
    End Class

    Friend Class ProcessAssemblyInfo
        Inherits Microsoft.VisualBasic.ApplicationServices.AssemblyInfo

        Public Sub New(ByVal currentAssembly As Reflection.Assembly)
            MyBase.New(currentAssembly)
        End Sub

        Public Shadows ReadOnly Property WorkingSet() As Long
            Get
                Return System.Diagnostics.Process.GetCurrentProcess().WorkingSet64
            End Get
        End Property
    End Class
End Namespace
