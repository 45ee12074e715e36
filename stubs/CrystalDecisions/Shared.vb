' Stand-in for Crystal Reports' shared types (CrystalDecisions.Shared).
' Types only: the project's code names them but reads no member.
Namespace [Shared]

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
