' Supplies the parts of the typed DataSet DataSet1 that its tables and rows need: handler
' delegates for row-change events, one EventArgs class per table holding a row and its
' DataRowAction, typed Row constructors that cache their owning typed table, and the column
' accessors, events, cloning and column binding of DataTable1DataTable. Data flows one way inside
' DataTable1DataTable: InitVars looks up each column by name and stores it in a field, and every
' Column property just hands back that field. Clone and CreateInstance keep copies of the table
' typed, so InitVars can be run again on the copy. Each Row constructor takes the DataRowBuilder a
' DataTable supplies when it creates a row and casts the row's Table to the matching typed table,
' so a row must be built by a table of that type.
Option Strict Off
Option Explicit On

' Written for this project: the typed DataSet members of DataSet1 that the designer fragments beside
' this file reach but none of them holds (delegates, row-event classes, Row classes, DataTable members),
' in the style of the Visual Studio typed DataSet generator.

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Signature for handlers of tblIpdBillingDetails row events. A handler must take exactly an
    ''' Object sender and a tblIpdBillingDetailsRowChangeEvent, so it receives the typed row rather
    ''' than a plain DataRowChangeEventArgs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblIpdBillingDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblIpdBillingDetailsRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the four DataTable1DataTable row events declared further down. Any method
    ''' attached to those events must accept a DataTable1RowChangeEvent as its second argument.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DataTable1RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable1RowChangeEvent)
    
    ''' <summary>
    ''' Row-change handler signature for DataTable2. Its second argument carries a DataTable2Row and
    ''' the action that was applied to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DataTable2RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable2RowChangeEvent)
    
    ''' <summary>
    ''' Row-change handler signature for DataTable4, pairing the sender with a
    ''' DataTable4RowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DataTable4RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable4RowChangeEvent)
    
    ''' <summary>
    ''' Handler type for ipdrecmaster row events. Its argument class holds the ipdrecmasterRow whose
    ''' constructor appears below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ipdrecmasterRowChangeEventHandler(ByVal sender As Object, ByVal e As ipdrecmasterRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for discharge row events, typed to dischargeRowChangeEvent so handlers need no
    ''' cast to reach the dischargeRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dischargeRowChangeEventHandler(ByVal sender As Object, ByVal e As dischargeRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for tblipddischargemed row events; e wraps a tblipddischargemedRow
    ''' together with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblipddischargemedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblipddischargemedRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for tblipdrefund row events, receiving a tblipdrefundRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblipdrefundRowChangeEventHandler(ByVal sender As Object, ByVal e As tblipdrefundRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for ipdrefund row events, receiving an ipdrefundRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ipdrefundRowChangeEventHandler(ByVal sender As Object, ByVal e As ipdrefundRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for voucher row events; the argument carries a voucherRow and the action
    ''' performed on it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub voucherRowChangeEventHandler(ByVal sender As Object, ByVal e As voucherRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for cashbookdetails row events. It matches cashbookdetailsRowChangeEvent,
    ''' whose row type is the cashbookdetailsRow declared below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cashbookdetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As cashbookdetailsRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for tblipddischarge row events, paired with tblipddischargeRowChangeEvent
    ''' and tblipddischargeRow below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblipddischargeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblipddischargeRowChangeEvent)
    
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable1Row)
        
        ''' <summary>
        ''' Returns the DataColumn that InitVars found under the name "gender". Indexing a row with
        ''' this object skips a string lookup on every access. It is Nothing until InitVars has run
        ''' or if no column of that name exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngender
            End Get
        End Property
        
        ''' <summary>
        ''' Cached "age" column from InitVars. Note that a separate "age1" column is bound as well,
        ''' so keep the two apart when reading rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property
        
        ''' <summary>
        ''' The "adress" column, spelled exactly as it is looked up in InitVars. Renaming it in the
        ''' schema without changing that string would make this property return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadress
            End Get
        End Property
        
        ''' <summary>
        ''' Hands back the column bound to the name "IPD_ID". The lookup string is case-matched to
        ''' the schema name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IPD_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPD_ID
            End Get
        End Property
        
        ''' <summary>
        ''' Column found under "patient_id". A separate "pid" column also exists, so choose the
        ''' right one when reading rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patient_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatient_id
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached "admit" column. The property does no lookup of its own; the value
        ''' comes only from the InitVars assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property admitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmit
            End Get
        End Property
        
        ''' <summary>
        ''' The "discharge" column. It is distinct from "dischargedate", which has its own property
        ''' further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dischargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndischarge
            End Get
        End Property
        
        ''' <summary>
        ''' Cached DataColumn for the name "father", set in InitVars and read back unchanged here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfather
            End Get
        End Property
        
        ''' <summary>
        ''' Column bound under "dob". Returns Nothing if the table was built without that column
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndob
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "occupation" column reference stored by InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property occupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoccupation
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "marital" column reference stored by InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maritalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarital
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "religion" column reference stored by InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property religionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreligion
            End Get
        End Property
        
        ''' <summary>
        ''' Cached "docname" column. It is one of a group of doc-prefixed columns (docaddress,
        ''' doccontact, docregno) bound side by side in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property docnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocname
            End Get
        End Property
        
        ''' <summary>
        ''' Cached "docaddress" column, looked up by that exact name in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property docaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocaddress
            End Get
        End Property
        
        ''' <summary>
        ''' Cached "doccontact" column, looked up by that exact name in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property doccontactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoccontact
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column InitVars stored for "wname".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property wnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwname
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column InitVars stored for "bname".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbname
            End Get
        End Property
        
        ''' <summary>
        ''' The "userid" column. Like every accessor here, it reads a field, so it costs nothing to
        ''' call repeatedly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property useridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserid
            End Get
        End Property
        
        ''' <summary>
        ''' Column bound under the name "doa".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property doaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoa
            End Get
        End Property
        
        ''' <summary>
        ''' Column bound under the name "mrd".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmrd
            End Get
        End Property
        
        ''' <summary>
        ''' Column bound under the name "incco". Its neighbour "incsno" is bound on the next
        ''' InitVars line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inccoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincco
            End Get
        End Property
        
        ''' <summary>
        ''' Column bound under the name "incsno".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property incsnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincsno
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached "area" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property areaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarea
            End Get
        End Property
        
        ''' <summary>
        ''' The "letterno" column. It is read back together with "letterdate", bound just after it
        ''' in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property letternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnletterno
            End Get
        End Property
        
        ''' <summary>
        ''' The "letterdate" column, cached by InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property letterdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnletterdate
            End Get
        End Property
        
        ''' <summary>
        ''' Column bound under "SN". The name is upper-case in the lookup string, matching the
        ''' schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSN
            End Get
        End Property
        
        ''' <summary>
        ''' Column bound under "pid", which is separate from "patient_id".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpid
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column cached for "hdname".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hdnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhdname
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column cached for "kp".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkp
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "ward" column. It is bound right before "bed" in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property wardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnward
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "bed" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbed
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column cached for "mlc".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mlcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmlc
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "title" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitle
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column cached for "dmy".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dmyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmy
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "aadhar" column, spelled as in the InitVars lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aadharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaadhar
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "department" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property departmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepartment
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column cached for "tpaname".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tpanameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntpaname
            End Get
        End Property
        
        ''' <summary>
        ''' The "hospitalname" column. Together with hospitaladress, phoneno and regno, it sits in
        ''' every row of this table alongside the row's own data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hospitalnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhospitalname
            End Get
        End Property
        
        ''' <summary>
        ''' The "hospitaladress" column, using the same spelling as the InitVars lookup string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hospitaladressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhospitaladress
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "phoneno" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property phonenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphoneno
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "regno" column. It is distinct from "docregno".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property regnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregno
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "apppath" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property apppathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapppath
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "subtotal" column, the first of the four amount columns subtotal, disper,
        ''' Disamt and total bound in sequence.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property subtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubtotal
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "disper" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisper
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "Disamt" column. The capital D is part of the lookup name used in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisamt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "total" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "dischargedate" column, which is separate from "discharge".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dischargedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndischargedate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "age1" column, which is separate from "age".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property age1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnage1
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "degree" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property degreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndegree
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "docregno" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property docregnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocregno
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "rb1heading" column. Each rbN has a heading and a content column, bound as
        ''' two pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rb1headingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrb1heading
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "rb1content" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rb1contentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrb1content
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "rb2heading" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rb2headingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrb2heading
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the "rb2content" column, the last column InitVars binds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rb2contentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrb2content
            End Get
        End Property
        
        ''' <summary>
        ''' Occurs around a change to a DataTable1 row; subscribers receive the typed
        ''' DataTable1RowChangeEvent through the handler delegate declared above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowChanging As DataTable1RowChangeEventHandler
        
        ''' <summary>
        ''' Companion to DataTable1RowChanging, using the same handler type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowChanged As DataTable1RowChangeEventHandler
        
        ''' <summary>
        ''' Row-deletion event of DataTable1, typed like the change events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowDeleting As DataTable1RowChangeEventHandler
        
        ''' <summary>
        ''' Companion to DataTable1RowDeleting. All four events share one delegate, so one method
        ''' can handle any of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowDeleted As DataTable1RowChangeEventHandler
        
        ''' <summary>
        ''' Returns a schema copy of this table that stays typed. The base Clone copies columns and
        ''' constraints but no rows, and creates the new object through CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The CType succeeds only because CreateInstance returns a DataTable1DataTable. If it
            ' returned a plain DataTable, this line would throw InvalidCastException.
            Dim cln As DataTable1DataTable = CType(MyBase.Clone,DataTable1DataTable)
            ' Re-reads every column by name from the clone's own collection, so the clone's Column
            ' properties return the clone's DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable's copying machinery calls this to get the empty instance it fills. Overriding
        ''' it keeps the typed members available on copies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable1DataTable()
        End Function
        
        ''' <summary>
        ''' Binds each cached column field to the DataColumn of the same name in this table's
        ''' collection. It must run after the columns exist, and again on any new instance whose
        ''' collection is rebuilt, as Clone does. The Column properties only read what this method
        ''' stores.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is independent, so their order does not matter. A name missing from the
            ' collection yields Nothing rather than an exception, and the failure then appears
            ' later when that Column property is used. The fields for "name" and "mobile" are set
            ' here even though no Column property above returns them.
            Me.columnname = MyBase.Columns("name")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columngender = MyBase.Columns("gender")
            Me.columnage = MyBase.Columns("age")
            Me.columnadress = MyBase.Columns("adress")
            Me.columnIPD_ID = MyBase.Columns("IPD_ID")
            Me.columnpatient_id = MyBase.Columns("patient_id")
            Me.columnadmit = MyBase.Columns("admit")
            Me.columndischarge = MyBase.Columns("discharge")
            Me.columnfather = MyBase.Columns("father")
            Me.columndob = MyBase.Columns("dob")
            Me.columnoccupation = MyBase.Columns("occupation")
            Me.columnmarital = MyBase.Columns("marital")
            Me.columnreligion = MyBase.Columns("religion")
            Me.columndocname = MyBase.Columns("docname")
            Me.columndocaddress = MyBase.Columns("docaddress")
            Me.columndoccontact = MyBase.Columns("doccontact")
            Me.columnwname = MyBase.Columns("wname")
            Me.columnbname = MyBase.Columns("bname")
            Me.columnuserid = MyBase.Columns("userid")
            Me.columndoa = MyBase.Columns("doa")
            Me.columnmrd = MyBase.Columns("mrd")
            Me.columnincco = MyBase.Columns("incco")
            Me.columnincsno = MyBase.Columns("incsno")
            Me.columnarea = MyBase.Columns("area")
            Me.columnletterno = MyBase.Columns("letterno")
            Me.columnletterdate = MyBase.Columns("letterdate")
            Me.columnSN = MyBase.Columns("SN")
            Me.columnpid = MyBase.Columns("pid")
            Me.columnhdname = MyBase.Columns("hdname")
            Me.columnkp = MyBase.Columns("kp")
            Me.columnward = MyBase.Columns("ward")
            Me.columnbed = MyBase.Columns("bed")
            Me.columnmlc = MyBase.Columns("mlc")
            Me.columntitle = MyBase.Columns("title")
            Me.columndmy = MyBase.Columns("dmy")
            Me.columnaadhar = MyBase.Columns("aadhar")
            Me.columndepartment = MyBase.Columns("department")
            Me.columntpaname = MyBase.Columns("tpaname")
            Me.columnhospitalname = MyBase.Columns("hospitalname")
            Me.columnhospitaladress = MyBase.Columns("hospitaladress")
            Me.columnphoneno = MyBase.Columns("phoneno")
            Me.columnregno = MyBase.Columns("regno")
            Me.columnapppath = MyBase.Columns("apppath")
            ' These four amount columns are bound one after another. Code that reads them together
            ' needs all four names to match the schema exactly.
            Me.columnsubtotal = MyBase.Columns("subtotal")
            Me.columndisper = MyBase.Columns("disper")
            Me.columnDisamt = MyBase.Columns("Disamt")
            Me.columntotal = MyBase.Columns("total")
            Me.columndischargedate = MyBase.Columns("dischargedate")
            Me.columnage1 = MyBase.Columns("age1")
            Me.columndegree = MyBase.Columns("degree")
            Me.columndocregno = MyBase.Columns("docregno")
            Me.columnrb1heading = MyBase.Columns("rb1heading")
            Me.columnrb1content = MyBase.Columns("rb1content")
            Me.columnrb2heading = MyBase.Columns("rb2heading")
            Me.columnrb2content = MyBase.Columns("rb2content")
        End Sub
        
    End Class
    
    Partial Public Class ipdrecmasterRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Only reachable with the DataRowBuilder a DataTable passes when it creates a row, and
        ''' Friend limits callers to this assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as its typed class. The CType throws InvalidCastException if
            ' the row belongs to a table of another type, so the row must come from an
            ' ipdrecmasterDataTable.
            Me.tableipdrecmaster = CType(Me.Table,ipdrecmasterDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblipddischargemedRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table. It is set once in the constructor and refers to the
        ''' same object as Me.Table.
        ''' </summary>
        Private tabletblipddischargemed As tblipddischargemedDataTable
        
        ''' <summary>
        ''' Built from the DataRowBuilder of a tblipddischargemedDataTable; the base constructor
        ''' attaches the row to that table before the cast below reads Me.Table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' MyBase.New must run first, because Me.Table is only set once the base constructor
            ' has consumed the builder.
            Me.tabletblipddischargemed = CType(Me.Table,tblipddischargemedDataTable)
        End Sub
        
    End Class
    
    Partial Public Class tblipdrefundRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same construction path as the other typed rows: base constructor first, then a typed
        ''' cache of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException unless the builder came from a
            ' tblipdrefundDataTable.
            Me.tabletblipdrefund = CType(Me.Table,tblipdrefundDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cashbookdetailsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The cashbookdetails table that owns this row, stored in typed form so later accessors
        ''' need no cast on each call.
        ''' </summary>
        Private tablecashbookdetails As cashbookdetailsDataTable
        
        ''' <summary>
        ''' Friend constructor taking the DataRowBuilder from the cashbookdetails table's row
        ''' creation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to cashbookdetailsDataTable; a builder from any other table
            ' type makes it throw.
            Me.tablecashbookdetails = CType(Me.Table,cashbookdetailsDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblipddischargeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning tblipddischarge table, set once in the constructor.
        ''' </summary>
        Private tabletblipddischarge As tblipddischargeDataTable
        
        ''' <summary>
        ''' Built through the DataRowBuilder of a tblipddischargeDataTable, which the base
        ''' constructor needs before Me.Table is available.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Stores the owning table in typed form. The cast throws if the row was built by a
            ' table of another type.
            Me.tabletblipddischarge = CType(Me.Table,tblipddischargeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblIpdBillingDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about. It is fixed at construction and can be Nothing if the caller
        ''' passed Nothing.
        ''' </summary>
        Private eventRow As tblIpdBillingDetailsRow
        
        ''' <summary>
        ''' What happened to the row, as a DataRowAction value such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and action as given, with no checks, so whoever raises the event
        ''' decides both values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblIpdBillingDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DataTable1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The DataTable1 row involved in the event.
        ''' </summary>
        Private eventRow As DataTable1Row
        
        ''' <summary>
        ''' Action applied to eventRow, taken unchanged from the constructor argument.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Builds the argument object passed to DataTable1RowChangeEventHandler subscribers of the
        ''' four DataTable1 events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DataTable1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DataTable2RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The DataTable2 row involved in the event.
        ''' </summary>
        Private eventRow As DataTable2Row
        
        ''' <summary>
        ''' DataRowAction recorded for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the pair without validation; neither value is changed after this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DataTable2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DataTable4RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The DataTable4 row involved in the event.
        ''' </summary>
        Private eventRow As DataTable4Row
        
        ''' <summary>
        ''' DataRowAction recorded for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Wraps a DataTable4Row and its action for DataTable4RowChangeEventHandler subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DataTable4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ipdrecmasterRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ipdrecmaster row the event refers to.
        ''' </summary>
        Private eventRow As ipdrecmasterRow
        
        ''' <summary>
        ''' DataRowAction applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs an ipdrecmasterRow with its action; both are kept exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ipdrecmasterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class dischargeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The discharge row the event refers to.
        ''' </summary>
        Private eventRow As dischargeRow
        
        ''' <summary>
        ''' DataRowAction applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures a dischargeRow and its action for dischargeRowChangeEventHandler subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As dischargeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblipddischargemedRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The tblipddischargemed row the event refers to.
        ''' </summary>
        Private eventRow As tblipddischargemedRow
        
        ''' <summary>
        ''' DataRowAction applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores a tblipddischargemedRow with its action, unvalidated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblipddischargemedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblipdrefundRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The tblipdrefund row the event refers to.
        ''' </summary>
        Private eventRow As tblipdrefundRow
        
        ''' <summary>
        ''' DataRowAction applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Wraps a tblipdrefundRow and its action for tblipdrefundRowChangeEventHandler
        ''' subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblipdrefundRow, ByVal action As Global.System.Data.DataRowAction)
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
        ''' The ipdrefund row the event refers to.
        ''' </summary>
        Private eventRow As ipdrefundRow
        
        ''' <summary>
        ''' DataRowAction applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores an ipdrefundRow with its action exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ipdrefundRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class voucherRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The voucher row the event refers to.
        ''' </summary>
        Private eventRow As voucherRow
        
        ''' <summary>
        ''' DataRowAction applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Wraps a voucherRow and its action for voucherRowChangeEventHandler subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As voucherRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class cashbookdetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The cashbookdetails row the event refers to.
        ''' </summary>
        Private eventRow As cashbookdetailsRow
        
        ''' <summary>
        ''' DataRowAction applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a cashbookdetailsRow with its action, without validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As cashbookdetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblipddischargeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The tblipddischarge row the event refers to.
        ''' </summary>
        Private eventRow As tblipddischargeRow
        
        ''' <summary>
        ''' DataRowAction applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Wraps a tblipddischargeRow and its action for tblipddischargeRowChangeEventHandler
        ''' subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblipddischargeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
