Option Strict Off
Option Explicit On

Partial Public Class opd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable1Row)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnpatient_id As Global.System.Data.DataColumn
        
        Private columnadate As Global.System.Data.DataColumn
        
        Private columnatime As Global.System.Data.DataColumn
        
        Private columnnotes As Global.System.Data.DataColumn
        
        Private columnclinical_notes As Global.System.Data.DataColumn
        
        Private columndailyno As Global.System.Data.DataColumn
        
        Private columnbstatus As Global.System.Data.DataColumn
        
        Private columnPstatus As Global.System.Data.DataColumn
        
        Private columnamount As Global.System.Data.DataColumn
        
        Private columnmode As Global.System.Data.DataColumn
        
        Private columnd_status As Global.System.Data.DataColumn
        
        Private columnedate As Global.System.Data.DataColumn
        
        Private columnpid As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnmobile As Global.System.Data.DataColumn
        
        Private columngender As Global.System.Data.DataColumn
        
        Private columnage As Global.System.Data.DataColumn
        
        Private columnadress As Global.System.Data.DataColumn
        
        Private columninvno As Global.System.Data.DataColumn
        
        Private columnpaymentfor As Global.System.Data.DataColumn
        
        Private columndoctor As Global.System.Data.DataColumn
        
        Private columnatime1 As Global.System.Data.DataColumn
        
        Private columnd_status1 As Global.System.Data.DataColumn
        
        Private columntitle As Global.System.Data.DataColumn
        
        Private columndmy As Global.System.Data.DataColumn
        
        Private columnbp As Global.System.Data.DataColumn
        
        Private columndiabetes As Global.System.Data.DataColumn
        
        Private columnarthritis As Global.System.Data.DataColumn
        
        Private columnthyroid As Global.System.Data.DataColumn
        
        Private columnfather As Global.System.Data.DataColumn
        
        Private columnuserid As Global.System.Data.DataColumn
        
        Private columndepartment As Global.System.Data.DataColumn
        
        Private columnapppath As Global.System.Data.DataColumn
        
        Private columnhospitalname As Global.System.Data.DataColumn
        
        Private columnphoneno As Global.System.Data.DataColumn
        
        Private columnregno As Global.System.Data.DataColumn
        
        Private columntpaname As Global.System.Data.DataColumn
        
        Private columnhospitaladress As Global.System.Data.DataColumn
        
        Private columnage1 As Global.System.Data.DataColumn
        
        Private columndocregno As Global.System.Data.DataColumn
        
        Private columndegree As Global.System.Data.DataColumn
        
        Private columnpretype As Global.System.Data.DataColumn
        
        Private columnpretop As Global.System.Data.DataColumn
        
        Private columnprebottom As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property thyroidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthyroid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property useridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property departmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property apppathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapppath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hospitalnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhospitalname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property phonenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphoneno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property regnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tpanameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntpaname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hospitaladressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhospitaladress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property age1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnage1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property docregnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocregno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property degreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndegree
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pretypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pretopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prebottomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprebottom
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataTable1Row
            Get
                Return CType(Me.Rows(index),DataTable1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowChanging As DataTable1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowChanged As DataTable1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowDeleting As DataTable1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataTable1RowDeleted As DataTable1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDataTable1Row( _
                    ByVal patient_id As Integer,  _
                    ByVal adate As Date,  _
                    ByVal atime As Date,  _
                    ByVal notes As String,  _
                    ByVal clinical_notes As String,  _
                    ByVal dailyno As Integer,  _
                    ByVal bstatus As String,  _
                    ByVal Pstatus As String,  _
                    ByVal amount As Decimal,  _
                    ByVal mode As String,  _
                    ByVal d_status As Integer,  _
                    ByVal edate As Date,  _
                    ByVal pid As String,  _
                    ByVal name As String,  _
                    ByVal mobile As String,  _
                    ByVal gender As String,  _
                    ByVal age As Integer,  _
                    ByVal adress As String,  _
                    ByVal invno As String,  _
                    ByVal paymentfor As String,  _
                    ByVal doctor As String,  _
                    ByVal atime1 As Global.System.TimeSpan,  _
                    ByVal d_status1 As Decimal,  _
                    ByVal title As String,  _
                    ByVal dmy As String,  _
                    ByVal bp As String,  _
                    ByVal diabetes As String,  _
                    ByVal arthritis As String,  _
                    ByVal thyroid As String,  _
                    ByVal father As String,  _
                    ByVal userid As String,  _
                    ByVal department As String,  _
                    ByVal apppath As String,  _
                    ByVal hospitalname As String,  _
                    ByVal phoneno As String,  _
                    ByVal regno As String,  _
                    ByVal tpaname As String,  _
                    ByVal hospitaladress As String,  _
                    ByVal age1 As Decimal,  _
                    ByVal docregno As String,  _
                    ByVal degree As String,  _
                    ByVal pretype As Integer,  _
                    ByVal pretop As Double,  _
                    ByVal prebottom As Double) As DataTable1Row
            Dim rowDataTable1Row As DataTable1Row = CType(Me.NewRow,DataTable1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, patient_id, adate, atime, notes, clinical_notes, dailyno, bstatus, Pstatus, amount, mode, d_status, edate, pid, name, mobile, gender, age, adress, invno, paymentfor, doctor, atime1, d_status1, title, dmy, bp, diabetes, arthritis, thyroid, father, userid, department, apppath, hospitalname, phoneno, regno, tpaname, hospitaladress, age1, docregno, degree, pretype, pretop, prebottom}
            rowDataTable1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataTable1Row)
            Return rowDataTable1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As DataTable1Row
            Return CType(Me.Rows.Find(New Object() {id}),DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataTable1DataTable = CType(MyBase.Clone,DataTable1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable1DataTable()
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
            Me.columndailyno = MyBase.Columns("dailyno")
            Me.columnbstatus = MyBase.Columns("bstatus")
            Me.columnPstatus = MyBase.Columns("Pstatus")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnmode = MyBase.Columns("mode")
            Me.columnd_status = MyBase.Columns("d_status")
            Me.columnedate = MyBase.Columns("edate")
            Me.columnpid = MyBase.Columns("pid")
            Me.columnname = MyBase.Columns("name")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columngender = MyBase.Columns("gender")
            Me.columnage = MyBase.Columns("age")
            Me.columnadress = MyBase.Columns("adress")
            Me.columninvno = MyBase.Columns("invno")
            Me.columnpaymentfor = MyBase.Columns("paymentfor")
            Me.columndoctor = MyBase.Columns("doctor")
            Me.columnatime1 = MyBase.Columns("atime1")
            Me.columnd_status1 = MyBase.Columns("d_status1")
            Me.columntitle = MyBase.Columns("title")
            Me.columndmy = MyBase.Columns("dmy")
            Me.columnbp = MyBase.Columns("bp")
            Me.columndiabetes = MyBase.Columns("diabetes")
            Me.columnarthritis = MyBase.Columns("arthritis")
            Me.columnthyroid = MyBase.Columns("thyroid")
            Me.columnfather = MyBase.Columns("father")
            Me.columnuserid = MyBase.Columns("userid")
            Me.columndepartment = MyBase.Columns("department")
            Me.columnapppath = MyBase.Columns("apppath")
            Me.columnhospitalname = MyBase.Columns("hospitalname")
            Me.columnphoneno = MyBase.Columns("phoneno")
            Me.columnregno = MyBase.Columns("regno")
            Me.columntpaname = MyBase.Columns("tpaname")
            Me.columnhospitaladress = MyBase.Columns("hospitaladress")
            Me.columnage1 = MyBase.Columns("age1")
            Me.columndocregno = MyBase.Columns("docregno")
            Me.columndegree = MyBase.Columns("degree")
            Me.columnpretype = MyBase.Columns("pretype")
            Me.columnpretop = MyBase.Columns("pretop")
            Me.columnprebottom = MyBase.Columns("prebottom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnpatient_id = New Global.System.Data.DataColumn("patient_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatient_id)
            Me.columnadate = New Global.System.Data.DataColumn("adate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadate)
            Me.columnatime = New Global.System.Data.DataColumn("atime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatime)
            Me.columnnotes = New Global.System.Data.DataColumn("notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotes)
            Me.columnclinical_notes = New Global.System.Data.DataColumn("clinical_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclinical_notes)
            Me.columndailyno = New Global.System.Data.DataColumn("dailyno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndailyno)
            Me.columnbstatus = New Global.System.Data.DataColumn("bstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbstatus)
            Me.columnPstatus = New Global.System.Data.DataColumn("Pstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPstatus)
            Me.columnamount = New Global.System.Data.DataColumn("amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnmode = New Global.System.Data.DataColumn("mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmode)
            Me.columnd_status = New Global.System.Data.DataColumn("d_status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_status)
            Me.columnedate = New Global.System.Data.DataColumn("edate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedate)
            Me.columnpid = New Global.System.Data.DataColumn("pid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpid)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnmobile = New Global.System.Data.DataColumn("mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobile)
            Me.columngender = New Global.System.Data.DataColumn("gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender)
            Me.columnage = New Global.System.Data.DataColumn("age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage)
            Me.columnadress = New Global.System.Data.DataColumn("adress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadress)
            Me.columninvno = New Global.System.Data.DataColumn("invno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvno)
            Me.columnpaymentfor = New Global.System.Data.DataColumn("paymentfor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymentfor)
            Me.columndoctor = New Global.System.Data.DataColumn("doctor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoctor)
            Me.columnatime1 = New Global.System.Data.DataColumn("atime1", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatime1)
            Me.columnd_status1 = New Global.System.Data.DataColumn("d_status1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_status1)
            Me.columntitle = New Global.System.Data.DataColumn("title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitle)
            Me.columndmy = New Global.System.Data.DataColumn("dmy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmy)
            Me.columnbp = New Global.System.Data.DataColumn("bp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbp)
            Me.columndiabetes = New Global.System.Data.DataColumn("diabetes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiabetes)
            Me.columnarthritis = New Global.System.Data.DataColumn("arthritis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarthritis)
            Me.columnthyroid = New Global.System.Data.DataColumn("thyroid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthyroid)
            Me.columnfather = New Global.System.Data.DataColumn("father", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfather)
            Me.columnuserid = New Global.System.Data.DataColumn("userid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserid)
            Me.columndepartment = New Global.System.Data.DataColumn("department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepartment)
            Me.columnapppath = New Global.System.Data.DataColumn("apppath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapppath)
            Me.columnhospitalname = New Global.System.Data.DataColumn("hospitalname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhospitalname)
            Me.columnphoneno = New Global.System.Data.DataColumn("phoneno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphoneno)
            Me.columnregno = New Global.System.Data.DataColumn("regno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregno)
            Me.columntpaname = New Global.System.Data.DataColumn("tpaname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpaname)
            Me.columnhospitaladress = New Global.System.Data.DataColumn("hospitaladress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhospitaladress)
            Me.columnage1 = New Global.System.Data.DataColumn("age1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage1)
            Me.columndocregno = New Global.System.Data.DataColumn("docregno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocregno)
            Me.columndegree = New Global.System.Data.DataColumn("degree", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndegree)
            Me.columnpretype = New Global.System.Data.DataColumn("pretype", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype)
            Me.columnpretop = New Global.System.Data.DataColumn("pretop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretop)
            Me.columnprebottom = New Global.System.Data.DataColumn("prebottom", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprebottom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpid}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnatime.DateTimeMode = Global.System.Data.DataSetDateTime.Local
            Me.columnnotes.MaxLength = 200
            Me.columnclinical_notes.MaxLength = 200
            Me.columnbstatus.MaxLength = 20
            Me.columnPstatus.MaxLength = 20
            Me.columnmode.MaxLength = 10
            Me.columnpid.Unique = true
            Me.columnpid.MaxLength = 5
            Me.columnname.MaxLength = 50
            Me.columnmobile.MaxLength = 20
            Me.columngender.MaxLength = 10
            Me.columnadress.MaxLength = 200
            Me.columninvno.MaxLength = 50
            Me.columnpaymentfor.MaxLength = 20
            Me.columnatime1.Caption = "atime"
            Me.columnd_status1.Caption = "d_status"
            Me.columntitle.MaxLength = 5
            Me.columndmy.MaxLength = 5
            Me.columnbp.MaxLength = 10
            Me.columndiabetes.MaxLength = 10
            Me.columnarthritis.MaxLength = 10
            Me.columnthyroid.MaxLength = 10
            Me.columnfather.MaxLength = 50
            Me.columnuserid.MaxLength = 50
            Me.columndepartment.MaxLength = 100
            Me.columnapppath.MaxLength = 200
            Me.columnhospitalname.MaxLength = 50
            Me.columnphoneno.MaxLength = 50
            Me.columnregno.MaxLength = 50
            Me.columntpaname.MaxLength = 100
            Me.columnhospitaladress.MaxLength = 200
            Me.columnage1.Caption = "age"
            Me.columndocregno.MaxLength = 30
            Me.columndegree.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDataTable1Row() As DataTable1Row
            Return CType(Me.NewRow,DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataTable1RowChanged(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataTable1RowChanging(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataTable1RowDeleted(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataTable1RowDeleting(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
