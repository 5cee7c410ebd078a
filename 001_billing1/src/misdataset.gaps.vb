' Declares the typed handler delegates and event-argument classes for six misdataset tables, plus
' the constructors of three typed Row classes. A table hands a DataRowBuilder to a Row's Friend
' constructor, and the Row keeps its owner table cast to the matching typed table class so later
' typed access needs no cast. When a row changes, a handler with one of the delegate signatures
' receives the sending table and an event-argument object that pairs the row with its
' DataRowAction, such as Add, Change or Delete.
Option Strict Off
Option Explicit On

' Written for this project: the typed DataSet members of misdataset that the designer fragments beside
' this file reach but none of them holds (delegates, row-event classes, Row classes, DataTable members),
' in the style of the Visual Studio typed DataSet generator.

Partial Public Class misdataset
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handler signature for opd_details row events. The second argument is an
    ''' opd_detailsRowChangeEvent carrying the row and the action, so a handler gets an
    ''' opd_detailsRow without casting from DataRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub opd_detailsRowChangeEventHandler(ByVal sender As Object, ByVal e As opd_detailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub test_cat_proRowChangeEventHandler(ByVal sender As Object, ByVal e As test_cat_proRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub testmisdetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As testmisdetailsRowChangeEvent)
    
    ''' <summary>
    ''' The ipd1, ipdrec and ipdrefund delegates follow the same pattern. Each binds a handler to
    ''' exactly one row-event class, and the delegate types are distinct, so a handler typed for
    ''' ipdrec events cannot be attached where ipdrefund events are raised.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ipd1RowChangeEventHandler(ByVal sender As Object, ByVal e As ipd1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ipdrecRowChangeEventHandler(ByVal sender As Object, ByVal e As ipdrecRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ipdrefundRowChangeEventHandler(ByVal sender As Object, ByVal e As ipdrefundRowChangeEvent)
    
    Partial Public Class test_cat_proRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build the row. The DataRowBuilder comes from
        ''' the owning table when it creates a new row or fills itself from a query.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owner table as a test_cat_proDataTable. CType throws InvalidCastException
            ' if the row's table is of any other class, so this Row can only come from that typed
            ' table.
            Me.tabletest_cat_pro = CType(Me.Table,test_cat_proDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ipdrecRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owner table, typed so that row members can reach column objects without a cast each
        ''' time; it is filled by the constructor below.
        ''' </summary>
        Private tableipdrec As ipdrecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set by MyBase.New(rb), which is why this assignment comes after the base
            ' call and not before it.
            Me.tableipdrec = CType(Me.Table,ipdrecDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ipdrefundRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owner table typed as ipdrefundDataTable, filled by the constructor below with the same
        ''' cast as the other Row classes.
        ''' </summary>
        Private tableipdrefund As ipdrefundDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableipdrefund = CType(Me.Table,ipdrefundDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class opd_detailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, held for the life of this argument object so every handler
        ''' sees the same row reference the table raised.
        ''' </summary>
        Private eventRow As opd_detailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores row and action exactly as given, with no check, so a Nothing row stays Nothing
        ''' for whoever reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As opd_detailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class test_cat_proRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same row-and-action pair as opd_detailsRowChangeEvent, typed for test_cat_pro rows.
        ''' </summary>
        Private eventRow As test_cat_proRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As test_cat_proRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class testmisdetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' testmisdetails events carry a testmisdetailsRow with its action.
        ''' </summary>
        Private eventRow As testmisdetailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As testmisdetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ipd1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' ipd1 events carry an ipd1Row with its action.
        ''' </summary>
        Private eventRow As ipd1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ipd1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ipdrecRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' ipdrec events carry the ipdrecRow whose constructor caches its ipdrecDataTable above.
        ''' </summary>
        Private eventRow As ipdrecRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ipdrecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ipdrefundRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' ipdrefund events carry an ipdrefundRow; this is the last of the six argument classes.
        ''' </summary>
        Private eventRow As ipdrefundRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ipdrefundRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The row is assigned before the action, but neither assignment reads the other, so
            ' their order has no effect.
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
