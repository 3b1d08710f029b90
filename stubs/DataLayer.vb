' Stand-in for the outside framework's data layer: it holds the connection string that the
' program's start hands over, and the business layer opens its PostgreSQL connections with it.
Namespace Data

    Public NotInheritable Class DataLayer

        Public Shared Property ConnectionString As String

    End Class

End Namespace
