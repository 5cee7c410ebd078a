' Exposes the day-wise stock report as a strongly typed Crystal report. The resource properties
' point the engine at the embedded daywisestockreport.rpt definition. The read-only properties
' hand out its sections and its first parameter field by position. The resource setters ignore
' their input, so the names stay fixed. Section and parameter accessors index into
' ReportDefinition and DataDefinition, so they depend on the layout order inside the .rpt file.
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel

Public Class daywisestockreport
    Inherits ReportClass
    
    Public Overrides Property ResourceName() As String
        Get
            Return "daywisestockreport.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Always true, and assignments are ignored.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set(ByVal value As Boolean)
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Carries the billing1 prefix in front of the file name. This must match the manifest name of
    ''' the embedded .rpt resource, or the definition cannot be loaded from the assembly.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "billing1.daywisestockreport.rpt"
        End Get
        Set(ByVal value As String)
            'do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Sections are taken by position, 0 to 4 across Section1 to Section5. If the .rpt gains or
    ''' loses a section before one of these, the property returns a different section or fails on an
    ''' index out of range.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    ''' <summary>
    ''' Parameter_lab is the parameter field at index 0, found by position rather than by name, so
    ''' reordering parameters in the .rpt changes what it returns.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_lab() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
End Class
