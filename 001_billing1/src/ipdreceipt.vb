''' <summary>
''' IPD receipt. Print.PP_filldetails_ipd_receipt gives it one joined table (it goes to DataTable2)
''' and the lab, address and logopath parameters, on A4; ipd_receipt.PP_filldetails_ipdred fills
''' DataTable2 and DataTable1 from the two result sets of procedure IPDRECEIPT.
''' Typed wrapper written for this project in the style of prescr_new; it names the tables,
''' sections, report objects and parameters the program's code reaches (the Crystal Reports
''' stand-in shows the report as a plain page, so no .rpt is embedded).
''' </summary>
Public Class ipdreceipt
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        DefineTables("DataTable2", "DataTable1")
        DefineParameters("address", "lab", "logopath")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "ipdreceipt.rpt"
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
            Return "billing1.ipdreceipt.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_address() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_lab() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_logopath() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

End Class
