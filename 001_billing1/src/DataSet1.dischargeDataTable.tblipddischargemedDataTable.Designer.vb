Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dischargeDataTable
        Inherits Global.System.Data.TypedTableBase(Of dischargeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property apppathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapppath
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As dischargeRow
            Get
                Return CType(Me.Rows(index),dischargeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddischargeRow(ByVal row As dischargeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddischargeRow( _
                    ByVal pid As String,  _
                    ByVal name As String,  _
                    ByVal mobile As String,  _
                    ByVal gender As String,  _
                    ByVal age As Integer,  _
                    ByVal adress As String,  _
                    ByVal father As String,  _
                    ByVal dob As Date,  _
                    ByVal occupation As String,  _
                    ByVal marital As String,  _
                    ByVal religion As String,  _
                    ByVal SN As String,  _
                    ByVal patient_id As Integer,  _
                    ByVal admit As Date,  _
                    ByVal discharge As String,  _
                    ByVal dischargedate As Date,  _
                    ByVal user_id As Integer,  _
                    ByVal entrydate As Date,  _
                    ByVal txt1 As String,  _
                    ByVal txt2 As String,  _
                    ByVal txt3 As String,  _
                    ByVal txt4 As String,  _
                    ByVal txt5 As String,  _
                    ByVal txt6 As String,  _
                    ByVal txt7 As String,  _
                    ByVal txt8 As String,  _
                    ByVal txt9 As String,  _
                    ByVal txt10 As String,  _
                    ByVal distype As String,  _
                    ByVal doctors As String,  _
                    ByVal title As String,  _
                    ByVal dmy As String,  _
                    ByVal dsnhead As String,  _
                    ByVal dsndisc As String,  _
                    ByVal Expr1 As String,  _
                    ByVal Expr2 As String,  _
                    ByVal disno As String,  _
                    ByVal age1 As Double,  _
                    ByVal hospitalname As String,  _
                    ByVal hospitaladress As String,  _
                    ByVal phoneno As String,  _
                    ByVal regno As String,  _
                    ByVal pretype As Integer,  _
                    ByVal pretop As Double,  _
                    ByVal prebottom As Double,  _
                    ByVal apppath As String) As dischargeRow
            Dim rowdischargeRow As dischargeRow = CType(Me.NewRow,dischargeRow)
            Dim columnValuesArray() As Object = New Object() {pid, name, mobile, gender, age, adress, father, dob, occupation, marital, religion, Nothing, SN, patient_id, admit, discharge, dischargedate, Nothing, user_id, entrydate, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, distype, doctors, title, dmy, dsnhead, dsndisc, Expr1, Expr2, disno, age1, hospitalname, hospitaladress, phoneno, regno, pretype, pretop, prebottom, apppath}
            rowdischargeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdischargeRow)
            Return rowdischargeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIPD_ID(ByVal IPD_ID As Integer) As dischargeRow
            Return CType(Me.Rows.Find(New Object() {IPD_ID}),dischargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dischargeDataTable = CType(MyBase.Clone,dischargeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dischargeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpid = MyBase.Columns("pid")
            Me.columnname = MyBase.Columns("name")
            Me.columnmobile = MyBase.Columns("mobile")
            Me.columngender = MyBase.Columns("gender")
            Me.columnage = MyBase.Columns("age")
            Me.columnadress = MyBase.Columns("adress")
            Me.columnfather = MyBase.Columns("father")
            Me.columndob = MyBase.Columns("dob")
            Me.columnoccupation = MyBase.Columns("occupation")
            Me.columnmarital = MyBase.Columns("marital")
            Me.columnreligion = MyBase.Columns("religion")
            Me.columnIPD_ID = MyBase.Columns("IPD_ID")
            Me.columnSN = MyBase.Columns("SN")
            Me.columnpatient_id = MyBase.Columns("patient_id")
            Me.columnadmit = MyBase.Columns("admit")
            Me.columndischarge = MyBase.Columns("discharge")
            Me.columndischargedate = MyBase.Columns("dischargedate")
            Me.columndisid = MyBase.Columns("disid")
            Me.columnuser_id = MyBase.Columns("user_id")
            Me.columnentrydate = MyBase.Columns("entrydate")
            Me.columntxt1 = MyBase.Columns("txt1")
            Me.columntxt2 = MyBase.Columns("txt2")
            Me.columntxt3 = MyBase.Columns("txt3")
            Me.columntxt4 = MyBase.Columns("txt4")
            Me.columntxt5 = MyBase.Columns("txt5")
            Me.columntxt6 = MyBase.Columns("txt6")
            Me.columntxt7 = MyBase.Columns("txt7")
            Me.columntxt8 = MyBase.Columns("txt8")
            Me.columntxt9 = MyBase.Columns("txt9")
            Me.columntxt10 = MyBase.Columns("txt10")
            Me.columndistype = MyBase.Columns("distype")
            Me.columndoctors = MyBase.Columns("doctors")
            Me.columntitle = MyBase.Columns("title")
            Me.columndmy = MyBase.Columns("dmy")
            Me.columndsnhead = MyBase.Columns("dsnhead")
            Me.columndsndisc = MyBase.Columns("dsndisc")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columndisno = MyBase.Columns("disno")
            Me.columnage1 = MyBase.Columns("age1")
            Me.columnhospitalname = MyBase.Columns("hospitalname")
            Me.columnhospitaladress = MyBase.Columns("hospitaladress")
            Me.columnphoneno = MyBase.Columns("phoneno")
            Me.columnregno = MyBase.Columns("regno")
            Me.columnpretype = MyBase.Columns("pretype")
            Me.columnpretop = MyBase.Columns("pretop")
            Me.columnprebottom = MyBase.Columns("prebottom")
            Me.columnapppath = MyBase.Columns("apppath")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnfather = New Global.System.Data.DataColumn("father", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfather)
            Me.columndob = New Global.System.Data.DataColumn("dob", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndob)
            Me.columnoccupation = New Global.System.Data.DataColumn("occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoccupation)
            Me.columnmarital = New Global.System.Data.DataColumn("marital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarital)
            Me.columnreligion = New Global.System.Data.DataColumn("religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreligion)
            Me.columnIPD_ID = New Global.System.Data.DataColumn("IPD_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPD_ID)
            Me.columnSN = New Global.System.Data.DataColumn("SN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN)
            Me.columnpatient_id = New Global.System.Data.DataColumn("patient_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatient_id)
            Me.columnadmit = New Global.System.Data.DataColumn("admit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmit)
            Me.columndischarge = New Global.System.Data.DataColumn("discharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndischarge)
            Me.columndischargedate = New Global.System.Data.DataColumn("dischargedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndischargedate)
            Me.columndisid = New Global.System.Data.DataColumn("disid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisid)
            Me.columnuser_id = New Global.System.Data.DataColumn("user_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_id)
            Me.columnentrydate = New Global.System.Data.DataColumn("entrydate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentrydate)
            Me.columntxt1 = New Global.System.Data.DataColumn("txt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt1)
            Me.columntxt2 = New Global.System.Data.DataColumn("txt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt2)
            Me.columntxt3 = New Global.System.Data.DataColumn("txt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt3)
            Me.columntxt4 = New Global.System.Data.DataColumn("txt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt4)
            Me.columntxt5 = New Global.System.Data.DataColumn("txt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt5)
            Me.columntxt6 = New Global.System.Data.DataColumn("txt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt6)
            Me.columntxt7 = New Global.System.Data.DataColumn("txt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt7)
            Me.columntxt8 = New Global.System.Data.DataColumn("txt8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt8)
            Me.columntxt9 = New Global.System.Data.DataColumn("txt9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt9)
            Me.columntxt10 = New Global.System.Data.DataColumn("txt10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt10)
            Me.columndistype = New Global.System.Data.DataColumn("distype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndistype)
            Me.columndoctors = New Global.System.Data.DataColumn("doctors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoctors)
            Me.columntitle = New Global.System.Data.DataColumn("title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitle)
            Me.columndmy = New Global.System.Data.DataColumn("dmy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmy)
            Me.columndsnhead = New Global.System.Data.DataColumn("dsnhead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndsnhead)
            Me.columndsndisc = New Global.System.Data.DataColumn("dsndisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndsndisc)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columndisno = New Global.System.Data.DataColumn("disno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisno)
            Me.columnage1 = New Global.System.Data.DataColumn("age1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage1)
            Me.columnhospitalname = New Global.System.Data.DataColumn("hospitalname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhospitalname)
            Me.columnhospitaladress = New Global.System.Data.DataColumn("hospitaladress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhospitaladress)
            Me.columnphoneno = New Global.System.Data.DataColumn("phoneno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphoneno)
            Me.columnregno = New Global.System.Data.DataColumn("regno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregno)
            Me.columnpretype = New Global.System.Data.DataColumn("pretype", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype)
            Me.columnpretop = New Global.System.Data.DataColumn("pretop", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretop)
            Me.columnprebottom = New Global.System.Data.DataColumn("prebottom", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprebottom)
            Me.columnapppath = New Global.System.Data.DataColumn("apppath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapppath)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpid}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnIPD_ID}, true))
            Me.columnpid.Unique = true
            Me.columnpid.MaxLength = 5
            Me.columnname.MaxLength = 50
            Me.columnmobile.MaxLength = 20
            Me.columngender.MaxLength = 10
            Me.columnadress.MaxLength = 200
            Me.columnfather.MaxLength = 50
            Me.columnoccupation.MaxLength = 20
            Me.columnmarital.MaxLength = 10
            Me.columnreligion.MaxLength = 10
            Me.columnIPD_ID.AutoIncrement = true
            Me.columnIPD_ID.AutoIncrementSeed = -1
            Me.columnIPD_ID.AutoIncrementStep = -1
            Me.columnIPD_ID.AllowDBNull = false
            Me.columnIPD_ID.ReadOnly = true
            Me.columnIPD_ID.Unique = true
            Me.columnSN.MaxLength = 20
            Me.columndischarge.MaxLength = 10
            Me.columndisid.AutoIncrement = true
            Me.columndisid.AutoIncrementSeed = -1
            Me.columndisid.AutoIncrementStep = -1
            Me.columndisid.AllowDBNull = false
            Me.columndisid.ReadOnly = true
            Me.columntxt1.MaxLength = 500
            Me.columntxt2.MaxLength = 500
            Me.columntxt3.MaxLength = 500
            Me.columntxt4.MaxLength = 500
            Me.columntxt5.MaxLength = 500
            Me.columntxt6.MaxLength = 500
            Me.columntxt7.MaxLength = 500
            Me.columntxt8.MaxLength = 500
            Me.columntxt9.MaxLength = 500
            Me.columntxt10.MaxLength = 500
            Me.columndistype.MaxLength = 50
            Me.columndoctors.MaxLength = 250
            Me.columntitle.MaxLength = 5
            Me.columndmy.MaxLength = 5
            Me.columndsnhead.MaxLength = 100
            Me.columndsndisc.MaxLength = 2000
            Me.columnExpr1.MaxLength = 100
            Me.columnExpr2.MaxLength = 2000
            Me.columndisno.MaxLength = 50
            Me.columnage1.Caption = "age"
            Me.columnhospitalname.MaxLength = 50
            Me.columnhospitaladress.MaxLength = 200
            Me.columnphoneno.MaxLength = 50
            Me.columnregno.MaxLength = 50
            Me.columnapppath.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdischargeRow() As dischargeRow
            Return CType(Me.NewRow,dischargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dischargeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dischargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dischargeRowChanged(Me, New dischargeRowChangeEvent(CType(e.Row,dischargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dischargeRowChanging(Me, New dischargeRowChangeEvent(CType(e.Row,dischargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dischargeRowDeleted(Me, New dischargeRowChangeEvent(CType(e.Row,dischargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dischargeRowDeleting(Me, New dischargeRowChangeEvent(CType(e.Row,dischargeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedischargeRow(ByVal row As dischargeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dischargeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblipddischargemedDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblipddischargemedRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnmed As Global.System.Data.DataColumn
        
        Private columncom As Global.System.Data.DataColumn
        
        Private columndose As Global.System.Data.DataColumn
        
        Private columnunit As Global.System.Data.DataColumn
        
        Private columnmor As Global.System.Data.DataColumn
        
        Private columnaft As Global.System.Data.DataColumn
        
        Private columneve As Global.System.Data.DataColumn
        
        Private columnfreq As Global.System.Data.DataColumn
        
        Private columnintake As Global.System.Data.DataColumn
        
        Private columnduration As Global.System.Data.DataColumn
        
        Private columnf1 As Global.System.Data.DataColumn
        
        Private columnf2 As Global.System.Data.DataColumn
        
        Private columnf3 As Global.System.Data.DataColumn
        
        Private columnheaderid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblipddischargemed"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
