''' <summary>
''' Blank prescription on the letter-head for an appointment, printed on A4
''' (Print.PP_filldetails_blank_prescription_lh); Picture1 is the letter-head space (My.Settings.bp_top).
''' Typed wrapper written for this project in the style of prescr_new; it names the tables,
''' sections, report objects and parameters the program's code reaches (the Crystal Reports
''' stand-in shows the report as a plain page, so no .rpt is embedded).
''' </summary>
Public Class prescr_blank
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        DefineReportObjects("Picture1")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "prescr_blank.rpt"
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
            Return "billing1.prescr_blank.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
