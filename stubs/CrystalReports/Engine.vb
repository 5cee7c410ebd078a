' Stand-in for Crystal Reports, written for this project: the CrystalDecisions.CrystalReports.Engine
' types billing1 uses. The .rpt renderer is not rebuilt. A report keeps what the code gives it: the
' data tables, the parameter values, and the sections and report objects the code reaches (with the
' suppression and height set on them). CrystalReportViewer shows it as a plain page and prints that
' page. Members are only those the program's code calls, plus what a report class needs to name its
' own layout.

Imports System.ComponentModel
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' A report: its tables, parameters, sections, report objects and print options.
    ''' </summary>
    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _database As Database
        Private ReadOnly _reportDefinition As ReportDefinition
        Private ReadOnly _dataDefinition As DataDefinition
        Private ReadOnly _printOptions As New PrintOptions()

        ''' <summary>Raised when the report's data or parameter values change (the viewer redraws).</summary>
        Friend Event Changed As EventHandler

        Public Sub New()
            _database = New Database(Me)
            _reportDefinition = New ReportDefinition(Me)
            _dataDefinition = New DataDefinition(Me)
        End Sub

        Public ReadOnly Property Database As Database
            Get
                Return _database
            End Get
        End Property

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property

        Public ReadOnly Property PrintOptions As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        ''' <summary>
        ''' Gives the report one table of data: it goes to the report's first table (a report that
        ''' names no tables takes it as a table of its own).
        ''' </summary>
        Public Sub SetDataSource(dataTable As DataTable)
            Dim t As Table = _database.Tables.List.ForData(dataTable.TableName, 0)
            If t IsNot Nothing Then t.SetDataSource(dataTable)
        End Sub

        ''' <summary>
        ''' Gives the report every table of a data set: each goes to the report table of the same name,
        ''' or else to the report table at the same position (tables past a fixed list's end are left out).
        ''' </summary>
        Public Sub SetDataSource(dataSet As DataSet)
            For i As Integer = 0 To dataSet.Tables.Count - 1
                Dim t As Table = _database.Tables.List.ForData(dataSet.Tables(i).TableName, i)
                If t IsNot Nothing Then t.SetDataSource(dataSet.Tables(i))
            Next
        End Sub

        Public Sub SetParameterValue(name As String, value As Object)
            _dataDefinition.ParameterFields.List.ByName(name).Value = value
            OnChanged()
        End Sub

        ''' <summary>
        ''' Lets go of the data and parameter values the report was given. Its layout stays, so it can
        ''' be given data again.
        ''' </summary>
        Public Sub Close()
            For Each t As Table In _database.Tables.List.Items
                t.Data = Nothing
            Next
            For Each p As ParameterFieldDefinition In _dataDefinition.ParameterFields.List.Items
                p.Value = Nothing
            Next
            OnChanged()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The name the plain page and the print job carry.</summary>
        Friend Overridable ReadOnly Property ReportName As String
            Get
                Return Me.GetType().Name
            End Get
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' Base of the program's typed report classes (prescr_new, daywisestockreport, opdreceipt_new ...).
    ''' A subclass may name its tables, sections, report objects and parameters in its constructor;
    ''' those lists are then fixed, and reaching a name outside them raises an error, as a report
    ''' without that item would. A list the subclass leaves unnamed takes whatever names the code
    ''' reaches. The .rpt resource named by FullResourceName is never opened, so it need not exist.
    ''' </summary>
    Public Class ReportClass
        Inherits ReportDocument

        Private _resourceName As String = ""
        Private _fullResourceName As String = ""
        Private _newGenerator As Boolean

        Public Overridable Property ResourceName As String
            Get
                Return _resourceName
            End Get
            Set(value As String)
                _resourceName = value
            End Set
        End Property

        Public Overridable Property NewGenerator As Boolean
            Get
                Return _newGenerator
            End Get
            Set(value As Boolean)
                _newGenerator = value
            End Set
        End Property

        Public Overridable Property FullResourceName As String
            Get
                Return _fullResourceName
            End Get
            Set(value As String)
                _fullResourceName = value
            End Set
        End Property

        Protected Sub DefineTables(ParamArray names As String())
            Database.Tables.List.Define(names)
        End Sub

        Protected Sub DefineSections(ParamArray names As String())
            ReportDefinition.Sections.List.Define(names)
        End Sub

        Protected Sub DefineReportObjects(ParamArray names As String())
            ReportDefinition.ReportObjects.List.Define(names)
        End Sub

        Protected Sub DefineParameters(ParamArray names As String())
            DataDefinition.ParameterFields.List.Define(names)
        End Sub

        ''' <summary>The resource name without ".rpt", else the class name.</summary>
        Friend Overrides ReadOnly Property ReportName As String
            Get
                Dim n As String = If(ResourceName, "")
                If n.EndsWith(".rpt", StringComparison.OrdinalIgnoreCase) Then n = n.Substring(0, n.Length - 4)
                If n = "" Then Return MyBase.ReportName
                Return n
            End Get
        End Property
    End Class

    Public Class Database
        Private ReadOnly _tables As Tables

        Friend Sub New(report As ReportDocument)
            _tables = New Tables(report)
        End Sub

        Public ReadOnly Property Tables As Tables
            Get
                Return _tables
            End Get
        End Property
    End Class

    Public Class Tables
        Friend ReadOnly List As NamedItems(Of Table)

        Friend Sub New(report As ReportDocument)
            List = New NamedItems(Of Table)(report, "table", "Table", Function(n) New Table(report, n))
        End Sub

        Default Public ReadOnly Property Item(name As String) As Table
            Get
                Return List.ByName(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Table
            Get
                Return List.ByIndex(index)
            End Get
        End Property
    End Class

    Public Class Table
        Implements INamedItem

        Private ReadOnly _name As String

        Friend ReadOnly Property Name As String Implements INamedItem.Name
            Get
                Return _name
            End Get
        End Property

        Private ReadOnly _report As ReportDocument
        ''' <summary>The rows the report was given for this table (Nothing until given).</summary>
        Friend Data As DataTable

        Friend Sub New(report As ReportDocument, name As String)
            _name = name
            _report = report
        End Sub

        Public Sub SetDataSource(dataTable As DataTable)
            Data = dataTable
            _report.OnChanged()
        End Sub
    End Class

    Public Class ReportDefinition
        Private ReadOnly _sections As Sections
        Private ReadOnly _reportObjects As ReportObjects

        Friend Sub New(report As ReportDocument)
            _sections = New Sections(report)
            _reportObjects = New ReportObjects(report)
        End Sub

        Public ReadOnly Property Sections As Sections
            Get
                Return _sections
            End Get
        End Property

        Public ReadOnly Property ReportObjects As ReportObjects
            Get
                Return _reportObjects
            End Get
        End Property
    End Class

    Public Class Sections
        Friend ReadOnly List As NamedItems(Of Section)

        Friend Sub New(report As ReportDocument)
            List = New NamedItems(Of Section)(report, "section", "Section", Function(n) New Section(n))
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                Return List.ByIndex(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Section
            Get
                Return List.ByName(name)
            End Get
        End Property
    End Class

    Public Class Section
        Implements INamedItem

        Private ReadOnly _name As String

        Friend ReadOnly Property Name As String Implements INamedItem.Name
            Get
                Return _name
            End Get
        End Property

        Private ReadOnly _format As New SectionFormat()

        Friend Sub New(name As String)
            _name = name
        End Sub

        Public ReadOnly Property SectionFormat As SectionFormat
            Get
                Return _format
            End Get
        End Property
    End Class

    Public Class SectionFormat
        ''' <summary>Kept as set; the plain page has no sections to hide.</summary>
        Public Property EnableSuppress As Boolean
    End Class

    Public Class ReportObjects
        Friend ReadOnly List As NamedItems(Of ReportObject)

        Friend Sub New(report As ReportDocument)
            List = New NamedItems(Of ReportObject)(report, "report object", "ReportObject", Function(n) New ReportObject(n))
        End Sub

        Default Public ReadOnly Property Item(name As String) As ReportObject
            Get
                Return List.ByName(name)
            End Get
        End Property
    End Class

    Public Class ReportObject
        Implements INamedItem

        Private ReadOnly _name As String

        Friend ReadOnly Property Name As String Implements INamedItem.Name
            Get
                Return _name
            End Get
        End Property

        Friend Sub New(name As String)
            _name = name
        End Sub

        ''' <summary>Height in twips; kept as set (the plain page draws no objects).</summary>
        Public Property Height As Integer
    End Class

    Public Class DataDefinition
        Private ReadOnly _parameterFields As ParameterFieldDefinitions

        Friend Sub New(report As ReportDocument)
            _parameterFields = New ParameterFieldDefinitions(report)
        End Sub

        Public ReadOnly Property ParameterFields As ParameterFieldDefinitions
            Get
                Return _parameterFields
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinitions
        Friend ReadOnly List As NamedItems(Of ParameterFieldDefinition)

        Friend Sub New(report As ReportDocument)
            List = New NamedItems(Of ParameterFieldDefinition)(report, "parameter", "Parameter", Function(n) New ParameterFieldDefinition(n))
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As ParameterFieldDefinition
            Get
                Return List.ByIndex(index)
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Implements INamedItem
        Implements CrystalDecisions.Shared.IParameterField

        Private ReadOnly _name As String

        Friend ReadOnly Property Name As String Implements INamedItem.Name
            Get
                Return _name
            End Get
        End Property

        ''' <summary>The value given by SetParameterValue (Nothing until given).</summary>
        Friend Value As Object

        Friend Sub New(name As String)
            _name = name
        End Sub
    End Class

    Public Class PrintOptions
        Public Property PaperSize As CrystalDecisions.Shared.PaperSize = CrystalDecisions.Shared.PaperSize.DefaultPaperSize

        ''' <summary>
        ''' Printer that CrystalReportViewer.PrintReport prints to; blank means the default printer.
        ''' </summary>
        Public Property PrinterName As String = ""
    End Class

    ''' <summary>Something a report holds by name (table, section, report object, parameter).</summary>
    Friend Interface INamedItem
        ReadOnly Property Name As String
    End Interface

    ''' <summary>
    ''' One list of a report's items. Define fixes the list; an open list adds what is reached.
    ''' Names compare without regard to case.
    ''' </summary>
    Friend Class NamedItems(Of T As INamedItem)
        Friend ReadOnly Items As New List(Of T)
        Private _fixed As Boolean
        Private ReadOnly _report As ReportDocument
        Private ReadOnly _kind As String
        Private ReadOnly _prefix As String
        Private ReadOnly _make As Func(Of String, T)

        Friend Sub New(report As ReportDocument, kind As String, prefix As String, make As Func(Of String, T))
            _report = report
            _kind = kind
            _prefix = prefix
            _make = make
        End Sub

        Friend Sub Define(names As String())
            _fixed = True
            For Each n As String In names
                If Find(n) Is Nothing Then Items.Add(_make(n))
            Next
        End Sub

        Private Function Find(name As String) As T
            For Each item As T In Items
                If String.Equals(item.Name, name, StringComparison.OrdinalIgnoreCase) Then Return item
            Next
            Return Nothing
        End Function

        Friend Function ByName(name As String) As T
            Dim item As T = Find(name)
            If item IsNot Nothing Then Return item
            If _fixed Then
                Throw New ArgumentException("The report " & _report.ReportName & " has no " & _kind & " named '" & name & "'.")
            End If
            item = _make(name)
            Items.Add(item)
            Return item
        End Function

        Friend Function ByIndex(index As Integer) As T
            If index >= 0 AndAlso index < Items.Count Then Return Items(index)
            If _fixed OrElse index < 0 Then
                Throw New IndexOutOfRangeException("The report " & _report.ReportName & " has no " & _kind & " at index " & index & ".")
            End If
            While Items.Count <= index
                Items.Add(_make(_prefix & (Items.Count + 1).ToString()))
            End While
            Return Items(index)
        End Function

        ''' <summary>
        ''' Where data for a table called tableName, at position index of what was given, goes: the
        ''' table of that name, else the table at that position, else a new table in an open list.
        ''' A fixed list has no place for more tables than it names: Nothing.
        ''' </summary>
        Friend Function ForData(tableName As String, index As Integer) As T
            If Not String.IsNullOrEmpty(tableName) Then
                Dim item As T = Find(tableName)
                If item IsNot Nothing Then Return item
            End If
            If index < Items.Count Then Return Items(index)
            If _fixed Then Return Nothing
            If String.IsNullOrEmpty(tableName) Then Return ByIndex(index)
            Return ByName(tableName)
        End Function
    End Class

End Namespace
