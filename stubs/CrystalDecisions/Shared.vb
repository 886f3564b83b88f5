' Stand-in for the Crystal Reports engine (CrystalDecisions.Shared): only the types that the reports name.
Namespace [Shared]

    Public Interface IParameterField
        ReadOnly Property Name As String
    End Interface

    ''' <summary>The request a report server asks a cached report's key for.</summary>
    Public Class RequestContext
    End Class

    ''' <summary>Named by the cached reports' toolbox bitmap attribute only.</summary>
    Public Class ExportOptions
    End Class

End Namespace
