' Stand-in for SqlServerTypes.Utilities, the loader that the Microsoft.SqlServer.Types package
' adds to a project to load its native spatial libraries (SqlServerSpatial*.dll) from the
' application folder. The program uses no spatial types and there are no native libraries to
' load here, so LoadNativeAssemblies does nothing.
Namespace SqlServerTypes

    Public NotInheritable Class Utilities
        Private Sub New()
        End Sub

        Public Shared Sub LoadNativeAssemblies(rootApplicationPath As String)
        End Sub
    End Class

End Namespace
