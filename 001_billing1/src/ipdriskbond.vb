''' <summary>
''' IPD risk bond 1 with tblhospital.rb1heading and rb1content (Print.PP_filldetails_ipd_riskbond).
''' Section1, ReportHeaderSection2 and Picture2 as in ipdregisterform.
''' Typed wrapper written for this project in the style of prescr_new; it names the tables,
''' sections, report objects and parameters the program's code reaches (the Crystal Reports
''' stand-in shows the report as a plain page, so no .rpt is embedded).
''' </summary>
Public Class ipdriskbond
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        DefineSections("Section1", "ReportHeaderSection2")
        DefineReportObjects("Picture2")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "ipdriskbond.rpt"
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
            Return "billing1.ipdriskbond.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

End Class
