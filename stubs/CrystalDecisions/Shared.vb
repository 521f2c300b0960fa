' Stand-in for CrystalDecisions.Shared (Crystal Reports' shared types), which cannot be had:
' the types the project names, with no members since none is called.
Namespace Global.CrystalDecisions.Shared

    Public Class ExportOptions
    End Class

    ''' <summary>The request a cached report's key may be made from.</summary>
    Public Class RequestContext
    End Class

End Namespace
