' Stand-in for Crystal Reports, written for this project: the CrystalDecisions.Shared types that
' billing1 names (parameter field interface, paper size, the attribute and cache-key argument types).
' It holds no code of the real runtime; members are only those the program's code reaches.

Namespace CrystalDecisions.Shared

    ''' <summary>
    ''' What a report's generated Parameter_* properties return (DataDefinition.ParameterFields(i)).
    ''' The program only passes it around, so it has no members of its own.
    ''' </summary>
    Public Interface IParameterField
    End Interface

    ''' <summary>
    ''' Paper a report is printed on (ReportDocument.PrintOptions.PaperSize). The stand-in's printing
    ''' picks the printer's A4 or A5 paper from it; DefaultPaperSize leaves the printer's own.
    ''' </summary>
    Public Enum PaperSize
        DefaultPaperSize = 0
        PaperA4 = 1
        PaperA5 = 2
    End Enum

    ''' <summary>
    ''' Named only in GetType(...) of a ToolboxBitmap attribute (Cacheddaywisestockreport.vb).
    ''' </summary>
    Public Class ExportOptions
    End Class

    ''' <summary>
    ''' Argument of ICachedReport.GetCustomizedCacheKey. Nothing in the program reads from it.
    ''' </summary>
    Public Class RequestContext
    End Class

End Namespace
