''' <summary>
''' OPD invoice (Print.PP_filldetails_Invoice). DataTable2 holds the invoice lines joined with
''' hospital, doctor, patient and TPA company; tblOPDInvoicereceipt holds the invoice's receipts.
''' Typed wrapper written for this project in the style of prescr_new; it names the tables,
''' sections, report objects and parameters the program's code reaches (the Crystal Reports
''' stand-in shows the report as a plain page, so no .rpt is embedded).
''' </summary>
Public Class Invoicenew
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        DefineTables("DataTable2", "tblOPDInvoicereceipt")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "Invoicenew.rpt"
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
            Return "billing1.Invoicenew.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
