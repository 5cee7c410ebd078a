''' <summary>
''' IPD receipt master print. Print creates and closes it; nothing fills it.
''' Typed wrapper written for this project in the style of prescr_new; it names the tables,
''' sections, report objects and parameters the program's code reaches (the Crystal Reports
''' stand-in shows the report as a plain page, so no .rpt is embedded).
''' </summary>
Public Class ipdrecmasterprint
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ipdrecmasterprint.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "billing1.ipdrecmasterprint.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
