' Adds the typed members of the pres DataSet that sit in this file: column accessors for
' DataTable1 and DataTable4, the full table class for tblrec, typed Row classes and row-event
' argument classes. Rows reach a typed table through DataTable's own machinery: NewRow hands a
' DataRowBuilder to NewRowFromBuilder, which builds the matching typed Row, and each Row
' constructor caches its owning table cast to its typed class. Column accessors return fields that
' InitVars binds by column name, and the serialization constructor and Clone run InitVars before
' returning. Row changes flow from DataTable's protected On* hooks to the typed events, which are
' raised after the base handling and only when a handler is attached.
Option Strict Off
Option Explicit On

' Written for this project: the typed DataSet members of pres that the designer fragments beside
' this file reach but none of them holds (delegates, row-event classes, Row classes, DataTable members),
' in the style of the Visual Studio typed DataSet generator.

Partial Public Class pres
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable1Row)
        
        ''' <summary>
        ''' Start of DataTable1's column accessors. Each returns a cached DataColumn field rather
        ''' than looking the column up by name, so indexing a row with it, as
        ''' row(table.d_statusColumn), skips the name lookup. The field holds whatever InitVars last
        ''' bound, which is why Clone calls InitVars on the copy before handing it out. The property
        ''' is read-only, but the DataColumn it returns is the live column of this table, so
        ''' changing its settings changes the table's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property d_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property diabetesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiabetes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property arthritisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarthritis
            End Get
        End Property
        
        ''' <summary>
        ''' Expr1 here is a column of DataTable1 only. DataTable4 has its own Expr1Column with the
        ''' same name, but the two are separate DataColumn objects. Indexing a DataTable4 row with
        ''' DataTable1's column throws an ArgumentException because the column does not belong to
        ''' that row's table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        ''' <summary>
        ''' headerid also appears in DataTable4 and in a file of the same DataSet, but each table
        ''' binds its own DataColumn. To carry a value from one table to the other, read it through
        ''' this table's column and write it through the other table's column. Reusing one column
        ''' object across both tables fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property headeridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheaderid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property medicineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedicine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dosageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndosage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property frequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property intakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnduration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property edateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedate
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable1 exposes pid, while DataTable4 exposes patient_id among its accessors. Code
        ''' that fills or reads both tables must use the name each table carries. A lookup by "pid"
        ''' against DataTable4, or by "patient_id" against DataTable1, finds no column in the
        ''' accessors shown here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr4
            End Get
        End Property
        
        ''' <summary>
        ''' appointment_id is exposed by both DataTable1 and DataTable4. The receipt and label
        ''' reports named beside this DataSet are keyed by appointment in their descriptions, but
        ''' nothing in this file links rows of the two tables by this column. No DataRelation or
        ''' constraint is set here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property appointment_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappointment_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property complaintsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomplaints
            End Get
        End Property
        
        ''' <summary>
        ''' From here the accessors come mostly in _re and _le pairs. Each half of a pair is an
        ''' independent column, and nothing in this file keeps the two in step. Filling only one
        ''' side leaves the other DBNull in that row unless the column has a default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vision_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvision_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vision_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvision_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iop_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniop_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iop_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniop_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property al_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnal_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property al_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnal_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property k1_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk1_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property K1_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK1_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property k2_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk2_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property K2_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK2_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iol_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniol_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iol_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniol_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_sph_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_sph_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_sph_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_sph_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_cyl_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_cyl_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_cyl_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_cyl_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_axis_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_axis_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_axis_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_axis_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_vn_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_vn_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_vn_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_vn_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ant_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnant_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ant_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnant_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fandus_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfandus_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fandus_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfandus_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property diagnosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiagnosis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property investigationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvestigation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adviceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadvice
            End Get
        End Property
        
        ''' <summary>
        ''' sph, cyl, axis and vn come as _re, _le and _na triples rather than pairs. Code that
        ''' loops over the pairs above must treat these groups as having a third column. Otherwise
        ''' the _na values are skipped when rows are copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sph_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsph_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sph_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsph_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sph_naColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsph_na
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cyl_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncyl_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cyl_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncyl_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cyl_naColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncyl_na
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property axis_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxis_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property axis_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxis_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property axis_naColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxis_na
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vn_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvn_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vn_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvn_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vn_naColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvn_na
            End Get
        End Property
        
        ''' <summary>
        ''' history, diagnosis_le, vnspec and bcua close DataTable1's accessor list. DataTable4
        ''' repeats the same names further down, so a change made to the shape of one table usually
        ''' has a twin to change in the other. The two tables share no schema object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property historyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property diagnosis_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiagnosis_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vnspec_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvnspec_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vnspec_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvnspec_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bcua_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbcua_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bcua_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbcua_le
            End Get
        End Property
        
        ''' <summary>
        ''' Clone returns a typed copy of the schema with no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the new instance through CreateInstance, so the cast to
            ' DataTable1DataTable holds. If CreateInstance returned a plain DataTable, this CType
            ' would throw InvalidCastException.
            Dim cln As DataTable1DataTable = CType(MyBase.Clone,DataTable1DataTable)
            ' The base clone fills the copy's Columns collection itself. InitVars then re-reads
            ' each column by name, so the accessor fields of the copy point at the copy's own
            ' columns. Without this step the accessors could return Nothing or a column that is
            ' not in the copy's collection.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls CreateInstance whenever it needs a fresh table of the same kind, for
        ''' example in Clone and Copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class is what makes clones and copies come back as
            ' DataTable1DataTable instead of a plain DataTable.
            Return New DataTable1DataTable()
        End Function
        
    End Class
    
    Partial Public Class DataTable4DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable4Row)
        
        ''' <summary>
        ''' Start of DataTable4's column accessors. They follow the same pattern as DataTable1's:
        ''' each getter returns a field bound by name, and Clone rebinds those fields on a copy. The
        ''' list shares many names with DataTable1, but every column object here belongs to
        ''' DataTable4 alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mobileColumn() As Global.System.Data.DataColumn
            Get
                ' DataTable4's list opens with the patient fields mobile, gender, age and adress.
                ' DataTable1 has columns with the same names, but the spelling adress must be
                ' matched exactly in any name-based lookup. DataColumnCollection finds columns by
                ' their stored names.
                Return Me.columnmobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        ''' <summary>
        ''' patient_id is this table's key-like patient column, where DataTable1 uses pid. Nothing
        ''' here sets it as a primary key or marks it unique, so duplicate values are accepted. So
        ''' is DBNull, unless a setting elsewhere forbids it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patient_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatient_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property appointment_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappointment_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property complaintsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomplaints
            End Get
        End Property
        
        ''' <summary>
        ''' The measurement columns from vision_re through bcua_le repeat DataTable1's list in the
        ''' same order and with the same names. A routine that copies them between the two tables
        ''' can pair columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vision_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvision_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vision_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvision_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iop_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniop_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iop_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniop_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property al_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnal_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property al_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnal_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property k1_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk1_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property K1_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK1_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property k2_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk2_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property K2_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK2_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iol_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniol_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iol_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniol_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_sph_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_sph_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_sph_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_sph_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_cyl_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_cyl_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_cyl_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_cyl_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_axis_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_axis_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_axis_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_axis_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_vn_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_vn_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ref_vn_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_vn_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ant_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnant_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ant_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnant_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fandus_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfandus_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fandus_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfandus_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property diagnosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiagnosis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property investigationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvestigation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adviceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadvice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sph_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsph_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sph_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsph_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sph_naColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsph_na
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cyl_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncyl_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cyl_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncyl_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cyl_naColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncyl_na
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property axis_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxis_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property axis_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxis_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property axis_naColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxis_na
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vn_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvn_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vn_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvn_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vn_naColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvn_na
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property historyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property diagnosis_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiagnosis_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vnspec_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvnspec_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vnspec_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvnspec_le
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bcua_reColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbcua_re
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bcua_leColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbcua_le
            End Get
        End Property
        
        ''' <summary>
        ''' Expr3 sits after bcua_le in this table, but after adress in DataTable1. Code that copies
        ''' columns between the two tables by position would mismatch here; pairing by name keeps
        ''' the values aligned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr3
            End Get
        End Property
        
        ''' <summary>
        ''' med through eve1 are exposed only by DataTable4 among the accessors in this file. Each
        ''' is a separate column, and their values are read and written per row like the others. No
        ''' computed expression ties them together here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property medColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property comColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property doseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit
            End Get
        End Property
        
        ''' <summary>
        ''' mor, aft and eve form one group, and mor1, aft1 and eve1 further down form a parallel
        ''' group. They are six separate columns, so setting one group leaves the other unchanged in
        ''' the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property morColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property freqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property intakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property durationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnduration
            End Get
        End Property
        
        ''' <summary>
        ''' f1, f2 and f3 are three independent columns. Nothing in this file gives them an order, a
        ''' default or a combined value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property f1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property f2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property f3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property headeridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheaderid
            End Get
        End Property
        
        ''' <summary>
        ''' pdate is DataTable4's date column, while DataTable1 exposes edate. Neither accessor
        ''' shows the column's data type, so parse or convert values according to the column's
        ''' DataType at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mor1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmor1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aft1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaft1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eve1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columneve1
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are the typed counterparts of DataTable's RowChanging, RowChanged,
        ''' RowDeleting and RowDeleted. VB keeps each event's handlers in a hidden field named after
        ''' the event plus Event, for example DataTable4RowChangingEvent, which stays Nothing until
        ''' the first AddHandler. That hidden field is what checks such as the one in tblrec's
        ''' OnRowChanged test before raising.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable4RowChanging As DataTable4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable4RowChanged As DataTable4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable4RowDeleting As DataTable4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable4RowDeleted As DataTable4RowChangeEventHandler
        
        ''' <summary>
        ''' Clone works as DataTable1's does: the base builds the copy through CreateInstance and
        ''' copies the schema, then InitVars rebinds every accessor field to the copy's columns. The
        ''' copy holds no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast succeeds because CreateInstance below returns a DataTable4DataTable.
            Dim cln As DataTable4DataTable = CType(MyBase.Clone,DataTable4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' CreateInstance lets DataTable's Clone and Copy produce a DataTable4DataTable rather than
        ''' an untyped table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable4DataTable()
        End Function
        
    End Class
    
    Partial Public Class tblrecDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblrecRow)
        
        ''' <summary>
        ''' Builds a typed shell from an untyped table, copying its name and settings. Columns and
        ''' rows are not copied and InitVars is not called, so the accessor fields stay unset until
        ''' the caller adds columns and binds them. The source table must belong to a DataSet,
        ''' because every check below reads table.DataSet; a standalone table raises
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' The parameterless base constructor gives an empty table. Everything after this line
            ' only copies settings.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source differs from its DataSet. Otherwise the
            ' new table keeps its default and follows the DataSet it is later added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. A table set to "en-GB" in a DataSet
            ' set to "en-US" gets "en-GB" copied, while matching names leave the locale to come
            ' from the DataSet.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is set only when the source table overrides its
            ' DataSet's namespace. An inherited namespace is left for the DataSet to supply.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since neither is inherited
            ' from the DataSet in these checks.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' This constructor is used when a serialized tblrec table is read back. The base
        ''' constructor restores the columns and rows from info, and InitVars then binds the
        ''' accessor fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblrecDataTable = CType(MyBase.Clone,tblrecDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblrecDataTable()
        End Function
        
        ''' <summary>
        ''' InitVars binds each column field by name from the table's current Columns collection.
        ''' The collection's string indexer returns Nothing for a name it does not hold, so a
        ''' renamed or missing column leaves its field Nothing rather than failing here. Callers
        ''' must run it after the column set changes, as Clone and the serialization constructor do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The fields for rpm_id, rh_id and rh_id1 use the underscore naming _rpmIdColumn,
            ' _rhIdColumn and _rhId1Column, while the rest use the column prefix. Match these
            ' exact field names when adding accessors.
            Me._rpmIdColumn = MyBase.Columns("rpm_id")
            Me._rhIdColumn = MyBase.Columns("rh_id")
            Me.columnmode = MyBase.Columns("mode")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnremarks = MyBase.Columns("remarks")
            ' rh_id1 is a second column beside rh_id, so a row carries both values. Nothing in
            ' this file checks that they are equal.
            Me._rhId1Column = MyBase.Columns("rh_id1")
            Me.columnuser_id = MyBase.Columns("user_id")
            Me.columnentrydate = MyBase.Columns("entrydate")
            Me.columnpatient_id = MyBase.Columns("patient_id")
            Me.columnRec_SN = MyBase.Columns("Rec_SN")
            Me.columnbilling_from = MyBase.Columns("billing_from")
            Me.columnRefID = MyBase.Columns("RefID")
            Me.columnpaymentdesc = MyBase.Columns("paymentdesc")
        End Sub
        
        ' No InitClass of this table survives: the columns are those of tblreceipt_PaymentMode (rpm_id,
        ' rh_id, mode, amount, remarks) then tblreceipt_header (rh_id1 = its rh_id, user_id, ...), as in the
        ' same join of DataSet1.DataTable4.
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' InitClass creates the thirteen columns in the same order that InitVars looks them
            ' up. That order fixes their positions in Columns, so index 0 is rpm_id and index 12
            ' is paymentdesc. Reordering these Add calls changes the position of every later
            ' column.
            Me._rpmIdColumn = New Global.System.Data.DataColumn("rpm_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._rpmIdColumn)
            Me._rhIdColumn = New Global.System.Data.DataColumn("rh_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._rhIdColumn)
            Me.columnmode = New Global.System.Data.DataColumn("mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmode)
            ' amount is typed Decimal, so values assigned to it are converted to Decimal. A string
            ' that cannot be parsed as a number raises an error when set, rather than being stored
            ' as text.
            Me.columnamount = New Global.System.Data.DataColumn("amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnremarks = New Global.System.Data.DataColumn("remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremarks)
            Me._rhId1Column = New Global.System.Data.DataColumn("rh_id1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._rhId1Column)
            Me.columnuser_id = New Global.System.Data.DataColumn("user_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_id)
            ' entrydate holds a Date. Assigning a value that cannot convert to a date fails on
            ' that row.
            Me.columnentrydate = New Global.System.Data.DataColumn("entrydate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentrydate)
            ' patient_id is an Integer column here, with no AllowDBNull restriction, so a receipt
            ' row can exist without a patient value.
            Me.columnpatient_id = New Global.System.Data.DataColumn("patient_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatient_id)
            Me.columnRec_SN = New Global.System.Data.DataColumn("Rec_SN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec_SN)
            Me.columnbilling_from = New Global.System.Data.DataColumn("billing_from", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbilling_from)
            Me.columnRefID = New Global.System.Data.DataColumn("RefID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefID)
            Me.columnpaymentdesc = New Global.System.Data.DataColumn("paymentdesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymentdesc)
            ' rpm_id numbers new rows locally, counting down from -1. Three rows added to an empty
            ' table get -1, -2 and -3, values that stay apart from the positive numbers a database
            ' identity usually hands out.
            Me._rpmIdColumn.AutoIncrement = true
            Me._rpmIdColumn.AutoIncrementSeed = -1
            Me._rpmIdColumn.AutoIncrementStep = -1
            ' AllowDBNull false together with ReadOnly true means the row keeps the value the
            ' auto-increment gives it when the row is added. Assigning rpm_id afterwards raises
            ' ReadOnlyException, and a row whose rpm_id is DBNull is rejected.
            Me._rpmIdColumn.AllowDBNull = false
            Me._rpmIdColumn.ReadOnly = true
            ' MaxLength is enforced when a value is set. A mode value of 51 characters raises
            ' ArgumentException, while 50 characters is accepted.
            Me.columnmode.MaxLength = 50
            Me.columnremarks.MaxLength = 100
            ' rh_id1 gets the same countdown numbering and read-only rule as rpm_id, so a new row
            ' also gets -1, -2 and so on here. This runs independently of rpm_id's counter.
            Me._rhId1Column.AutoIncrement = true
            Me._rhId1Column.AutoIncrementSeed = -1
            Me._rhId1Column.AutoIncrementStep = -1
            Me._rhId1Column.AllowDBNull = false
            Me._rhId1Column.ReadOnly = true
            ' The string limits are Rec_SN 20, billing_from 10 and paymentdesc 500 characters. A
            ' 21-character Rec_SN or an 11-character billing_from is refused when assigned.
            ' remarks above is capped at 100.
            Me.columnRec_SN.MaxLength = 20
            Me.columnbilling_from.MaxLength = 10
            Me.columnpaymentdesc.MaxLength = 500
        End Sub
        
        ''' <summary>
        ''' DataTable calls this for every NewRow and for every row it loads. Returning tblrecRow
        ''' means each row in this table is typed, which the CType(e.Row, tblrecRow) casts in the
        ''' On* overrides below depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblrecRow(builder)
        End Function
        
        ''' <summary>
        ''' The base uses this type when it builds arrays of rows, so results such as Select come
        ''' back as tblrecRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblrecRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so the untyped RowChanged event fires before the typed one.
        ''' The typed event is raised only when a handler is attached, which avoids building a
        ''' tblrecRowChangeEvent for nobody.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblrecRowChangedEvent) Is Nothing) Then
                RaiseEvent tblrecRowChanged(Me, New tblrecRowChangeEvent(CType(e.Row,tblrecRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before a change is committed. An exception thrown from a typed handler
        ''' propagates out of the edit and stops it, just as with the untyped event raised by the
        ''' base call first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblrecRowChangingEvent) Is Nothing) Then
                RaiseEvent tblrecRowChanging(Me, New tblrecRowChangeEvent(CType(e.Row,tblrecRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time RowDeleted fires, the row is in the Deleted state. A handler that reads
        ''' current field values from e.Row gets DeletedRowInaccessibleException, so read
        ''' DataRowVersion.Original instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblrecRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblrecRowDeleted(Me, New tblrecRowChangeEvent(CType(e.Row,tblrecRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowDeleting fires while the row's values are still readable, so this is the place for
        ''' handlers that need the row's contents before it is removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblrecRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblrecRowDeleting(Me, New tblrecRowChangeEvent(CType(e.Row,tblrecRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes a tblrec table and makes sure the whole pres
        ''' schema is present in xs, adding it unless a schema already there compares as the same.
        ''' The returned type is an open sequence of any elements, tagged with two fixed attributes
        ''' that name the DataSet namespace and this table's type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new pres instance is created on every call just to read its namespace and
            ' serializable schema, so each call pays for building the whole DataSet.
            Dim ds As pres = New pres()
            ' The first any element accepts zero or more elements from the XML Schema namespace,
            ' with lax validation. MaxOccurs set to Decimal.MaxValue is how the schema object
            ' model writes maxOccurs="unbounded".
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second any element requires exactly one element from the diffgram namespace;
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1. Lax processing validates it
            ' only where a matching schema is known.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the type to pres's namespace, so a consumer can
            ' tell which DataSet the table belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' tableTypeName carries the typed table's class name as a fixed value, letting a
            ' reader of the schema know which class to build for this table.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblrecDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable gives the schema the DataSet writes for itself. It is compared
            ' below against any schema xs already holds under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema set may already hold one or more schemas for this namespace. When none
            ' exists, the comparison is skipped and the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized pres schema once, and s2 is reused for each candidate
                ' schema in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' The loop walks every schema xs holds for the target namespace and returns as
                    ' soon as one passes the comparison below.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written, so bytes from
                        ' the previous candidate cannot spill into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rejects most mismatches without reading any
                        ' bytes. For example, a 1200-byte candidate against a 1180-byte s1 is
                        ' skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are rewound and read in step. The loop stops at the end
                            ' of s1 or at the first read where the two bytes differ, and each read
                            ' advances both streams by one.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The existing schema is
                            ' then kept, and the type is returned without adding a second copy to
                            ' xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path out of the Try,
                    ' including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No candidate passed the comparison, so the pres schema is added to xs before the
            ' type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class
    
    Partial Public Class DataTable1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The row constructor is called by NewRowFromBuilder with the builder DataTable supplies.
        ''' MyBase.New(rb) must come first so that Me.Table is set before it is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, cast to its typed class. This cast holds only for
            ' rows built through DataTable1DataTable's NewRowFromBuilder.
            Me.tableDataTable1 = CType(Me.Table,DataTable1DataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DataTable2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning DataTable2DataTable so members of this row class can reach typed
        ''' columns without casting Me.Table each time.
        ''' </summary>
        Private tableDataTable2 As DataTable2DataTable
        
        ''' <summary>
        ''' Same pattern as DataTable1Row: the base constructor sets Me.Table from the builder, and
        ''' the cast then caches the typed table. It fails with InvalidCastException if the builder
        ''' came from another table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable2 = CType(Me.Table,DataTable2DataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OTInvoiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning OTInvoiceDataTable, set once in the constructor below, so typed members
        ''' need no repeated cast of Me.Table.
        ''' </summary>
        Private tableOTInvoice As OTInvoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOTInvoice = CType(Me.Table,OTInvoiceDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dischargesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning dischargesDataTable, set once when the row is built.
        ''' </summary>
        Private tabledischarges As dischargesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledischarges = CType(Me.Table,dischargesDataTable)
        End Sub
        
    End Class
    
    Partial Public Class DataTable4Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DataTable4Row caches its table the same way. The cast succeeds because
        ''' DataTable4DataTable's rows are created through its own builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable4 = CType(Me.Table,DataTable4DataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblrecRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the tblrecDataTable this row belongs to. It is set in the constructor and not
        ''' changed later.
        ''' </summary>
        Private tabletblrec As tblrecDataTable
        
        ''' <summary>
        ''' Built only through tblrecDataTable.NewRowFromBuilder in the code shown, which is why the
        ''' cast to tblrecDataTable below succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblrec = CType(Me.Table,tblrecDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DataTable1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about, stored as passed, so Nothing is kept as Nothing.
        ''' </summary>
        Private eventRow As DataTable1Row
        
        ''' <summary>
        ''' The DataRowAction reported by DataTable, such as Add, Change or Delete, passed through
        ''' unchanged from the untyped event arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given, with no validation. The typed table hooks pass e.Row
        ''' and e.Action straight from DataTable's own event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DataTable1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class DataTable2RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stores the row and action the same way as DataTable1RowChangeEvent, with DataTable2Row
        ''' as the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DataTable2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
