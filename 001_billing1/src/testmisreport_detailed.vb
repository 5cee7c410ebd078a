''' <summary>
''' Test billing invoices MIS report (testmisreport.PP_filldetails_opd_receipt).
''' Typed wrapper written for this project in the style of prescr_new; it names the tables,
''' sections, report objects and parameters the program's code reaches (the Crystal Reports
''' stand-in shows the report as a plain page, so no .rpt is embedded).
''' </summary>
Public Class testmisreport_detailed
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "testmisreport_detailed.rpt"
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
            Return "billing1.testmisreport_detailed.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
