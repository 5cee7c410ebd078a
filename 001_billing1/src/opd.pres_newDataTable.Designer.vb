Partial Public Class opd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pres_newDataTable
        Inherits Global.System.Data.TypedTableBase(Of pres_newRow)
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pres_newRow
            Get
                Return CType(Me.Rows(index),pres_newRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pres_newRowChanging As pres_newRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pres_newRowChanged As pres_newRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pres_newRowDeleting As pres_newRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pres_newRowDeleted As pres_newRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addpres_newRow(ByVal row As pres_newRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addpres_newRow( _
                    ByVal patient_id As Integer,  _
                    ByVal adate As Date,  _
                    ByVal atime As System.TimeSpan,  _
                    ByVal notes As String,  _
                    ByVal clinical_notes As String,  _
                    ByVal bstatus As String,  _
                    ByVal Pstatus As String,  _
                    ByVal amount As Decimal,  _
                    ByVal mode As String,  _
                    ByVal d_status As String,  _
                    ByVal bp As String,  _
                    ByVal diabetes As String,  _
                    ByVal arthritis As String,  _
                    ByVal headerid As Integer,  _
                    ByVal medicine As String,  _
                    ByVal dosage As String,  _
                    ByVal frequency As String,  _
                    ByVal intake As String,  _
                    ByVal duration As String,  _
                    ByVal edate As Date,  _
                    ByVal pid As Integer,  _
                    ByVal name As String,  _
                    ByVal mobile As String,  _
                    ByVal gender As String,  _
                    ByVal age As Integer,  _
                    ByVal adress As String,  _
                    ByVal Expr4 As Integer,  _
                    ByVal appointment_id As Integer,  _
                    ByVal Expr5 As Date,  _
                    ByVal complaints As String,  _
                    ByVal vision_re As String,  _
                    ByVal vision_le As String,  _
                    ByVal iop_re As String,  _
                    ByVal iop_le As String,  _
                    ByVal al_re As String,  _
                    ByVal al_le As String,  _
                    ByVal k1_re As String,  _
                    ByVal K1_le As String,  _
                    ByVal k2_re As String,  _
                    ByVal K2_le As String,  _
                    ByVal iol_re As String,  _
                    ByVal iol_le As String,  _
                    ByVal ref_sph_re As String,  _
                    ByVal ref_sph_le As String,  _
                    ByVal ref_cyl_re As String,  _
                    ByVal ref_cyl_le As String,  _
                    ByVal ref_axis_re As String,  _
                    ByVal ref_axis_le As String,  _
                    ByVal ref_vn_re As String,  _
                    ByVal ref_vn_le As String,  _
                    ByVal ant_re As String,  _
                    ByVal ant_le As String,  _
                    ByVal fandus_re As String,  _
                    ByVal fandus_le As String,  _
                    ByVal diagnosis As String,  _
                    ByVal investigation As String,  _
                    ByVal advice As String,  _
                    ByVal sph_re As String,  _
                    ByVal sph_le As String,  _
                    ByVal sph_na As String,  _
                    ByVal cyl_re As String,  _
                    ByVal cyl_le As String,  _
                    ByVal cyl_na As String,  _
                    ByVal axis_re As String,  _
                    ByVal axis_le As String,  _
                    ByVal axis_na As String,  _
                    ByVal vn_re As String,  _
                    ByVal vn_le As String,  _
                    ByVal vn_na As String) As pres_newRow
            Dim rowpres_newRow As pres_newRow = CType(Me.NewRow,pres_newRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, patient_id, adate, atime, notes, clinical_notes, bstatus, Pstatus, amount, mode, d_status, bp, diabetes, arthritis, Nothing, headerid, medicine, dosage, frequency, intake, duration, Nothing, edate, pid, name, mobile, gender, age, adress, Nothing, Expr4, appointment_id, Expr5, complaints, vision_re, vision_le, iop_re, iop_le, al_re, al_le, k1_re, K1_le, k2_re, K2_le, iol_re, iol_le, ref_sph_re, ref_sph_le, ref_cyl_re, ref_cyl_le, ref_axis_re, ref_axis_le, ref_vn_re, ref_vn_le, ant_re, ant_le, fandus_re, fandus_le, diagnosis, investigation, advice, sph_re, sph_le, sph_na, cyl_re, cyl_le, cyl_na, axis_re, axis_le, axis_na, vn_re, vn_le, vn_na}
            rowpres_newRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpres_newRow)
            Return rowpres_newRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pres_newDataTable = CType(MyBase.Clone,pres_newDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pres_newDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnpatient_id = MyBase.Columns("patient_id")
            Me.columnadate = MyBase.Columns("adate")
            Me.columnatime = MyBase.Columns("atime")
            Me.columnnotes = MyBase.Columns("notes")
            Me.columnclinical_notes = MyBase.Columns("clinical_notes")
            Me.columnbstatus = MyBase.Columns("bstatus")
            Me.columnPstatus = MyBase.Columns("Pstatus")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnmode = MyBase.Columns("mode")
            Me.columnd_status = MyBase.Columns("d_status")
            Me.columnbp = MyBase.Columns("bp")
            Me.columndiabetes = MyBase.Columns("diabetes")
            Me.columnarthritis = MyBase.Columns("arthritis")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnheaderid = MyBase.Columns("headerid")
            Me.columnmedicine = MyBase.Columns("medicine")
            Me.columndosage = MyBase.Columns("dosage")
            Me.columnfrequency = MyBase.Columns("frequency")
            Me.columnintake = MyBase.Columns("intake")
            Me.columnduration = MyBase.Columns("duration")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnedate = MyBase.Columns("edate")
            Me.columnpid = MyBase.Columns("pid")
            Me.columnname = MyBase.Columns("name")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columngender = MyBase.Columns("gender")
            Me.columnage = MyBase.Columns("age")
            Me.columnadress = MyBase.Columns("adress")
            Me.columnExpr3 = MyBase.Columns("Expr3")
            Me.columnExpr4 = MyBase.Columns("Expr4")
            Me.columnappointment_id = MyBase.Columns("appointment_id")
            Me.columnExpr5 = MyBase.Columns("Expr5")
            Me.columncomplaints = MyBase.Columns("complaints")
            Me.columnvision_re = MyBase.Columns("vision_re")
            Me.columnvision_le = MyBase.Columns("vision_le")
            Me.columniop_re = MyBase.Columns("iop_re")
            Me.columniop_le = MyBase.Columns("iop_le")
            Me.columnal_re = MyBase.Columns("al_re")
            Me.columnal_le = MyBase.Columns("al_le")
            Me.columnk1_re = MyBase.Columns("k1_re")
            Me.columnK1_le = MyBase.Columns("K1_le")
            Me.columnk2_re = MyBase.Columns("k2_re")
            Me.columnK2_le = MyBase.Columns("K2_le")
            Me.columniol_re = MyBase.Columns("iol_re")
            Me.columniol_le = MyBase.Columns("iol_le")
            Me.columnref_sph_re = MyBase.Columns("ref_sph_re")
            Me.columnref_sph_le = MyBase.Columns("ref_sph_le")
            Me.columnref_cyl_re = MyBase.Columns("ref_cyl_re")
            Me.columnref_cyl_le = MyBase.Columns("ref_cyl_le")
            Me.columnref_axis_re = MyBase.Columns("ref_axis_re")
            Me.columnref_axis_le = MyBase.Columns("ref_axis_le")
            Me.columnref_vn_re = MyBase.Columns("ref_vn_re")
            Me.columnref_vn_le = MyBase.Columns("ref_vn_le")
            Me.columnant_re = MyBase.Columns("ant_re")
            Me.columnant_le = MyBase.Columns("ant_le")
            Me.columnfandus_re = MyBase.Columns("fandus_re")
            Me.columnfandus_le = MyBase.Columns("fandus_le")
            Me.columndiagnosis = MyBase.Columns("diagnosis")
            Me.columninvestigation = MyBase.Columns("investigation")
            Me.columnadvice = MyBase.Columns("advice")
            Me.columnsph_re = MyBase.Columns("sph_re")
            Me.columnsph_le = MyBase.Columns("sph_le")
            Me.columnsph_na = MyBase.Columns("sph_na")
            Me.columncyl_re = MyBase.Columns("cyl_re")
            Me.columncyl_le = MyBase.Columns("cyl_le")
            Me.columncyl_na = MyBase.Columns("cyl_na")
            Me.columnaxis_re = MyBase.Columns("axis_re")
            Me.columnaxis_le = MyBase.Columns("axis_le")
            Me.columnaxis_na = MyBase.Columns("axis_na")
            Me.columnvn_re = MyBase.Columns("vn_re")
            Me.columnvn_le = MyBase.Columns("vn_le")
            Me.columnvn_na = MyBase.Columns("vn_na")
        End Sub
        
    End Class
    
End Class
