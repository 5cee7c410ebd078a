' Designer for frmSalesInvoiceEntry (lab-test billing), written for this project: the first commit has
' the form's code in five pieces but no designer. It creates, plainly laid out, every control those
' pieces declare or use, with the grid columns the code reads by name and by position. The invoice date
' (txtdate) shows the date only: the daily number and the reports compare invoice dates as whole days. The
' other date pickers show the culture's short date and long time, the text CStr(Date) gives: the code
' assigns that text, and Mono's DateTimePicker accepts only text in its own format.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesInvoiceEntry
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstproduct = New System.Windows.Forms.ListView()
        Me.id = New System.Windows.Forms.ColumnHeader()
        Me.pno = New System.Windows.Forms.ColumnHeader()
        Me.PatientName = New System.Windows.Forms.ColumnHeader()
        Me.age = New System.Windows.Forms.ColumnHeader()
        Me.Mobile = New System.Windows.Forms.ColumnHeader()
        Me.lstdoctor = New System.Windows.Forms.ListView()
        Me.lststudent = New System.Windows.Forms.ListView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtdate = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtmobile = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtdoctor = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbtpa = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtdailyno = New System.Windows.Forms.TextBox()
        Me.txtpatientid = New System.Windows.Forms.TextBox()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.txtdocid = New System.Windows.Forms.TextBox()
        Me.txtproductid = New System.Windows.Forms.TextBox()
        Me.txtcategory = New System.Windows.Forms.TextBox()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtproduct = New System.Windows.Forms.TextBox()
        Me.txtdesc = New System.Windows.Forms.TextBox()
        Me.cmbunit = New System.Windows.Forms.ComboBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtprice = New System.Windows.Forms.TextBox()
        Me.btnadd = New System.Windows.Forms.Button()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.productid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.did = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbstatus = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbmode = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtpaidamount_main = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtupdatedon = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtsubtotal = New System.Windows.Forms.TextBox()
        Me.chktotaldiscount = New System.Windows.Forms.CheckBox()
        Me.txtdiscountper = New System.Windows.Forms.TextBox()
        Me.txtdiscountamount = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtothercharges = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtgtotal = New System.Windows.Forms.TextBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txttdate = New System.Windows.Forms.DateTimePicker()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txttamount = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txttmode = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txttremark = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txttid = New System.Windows.Forms.TextBox()
        Me.dgvt = New System.Windows.Forms.DataGridView()
        Me.tedit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.tid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tmode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tremark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tuserid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstproduct
        '
        Me.lstproduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.id, Me.pno, Me.PatientName, Me.age, Me.Mobile})
        Me.lstproduct.Location = New System.Drawing.Point(105, 72)
        Me.lstproduct.Name = "lstproduct"
        Me.lstproduct.Size = New System.Drawing.Size(480, 180)
        Me.lstproduct.TabIndex = 30
        Me.lstproduct.FullRowSelect = True
        Me.lstproduct.GridLines = True
        Me.lstproduct.HideSelection = False
        Me.lstproduct.MultiSelect = False
        Me.lstproduct.UseCompatibleStateImageBehavior = False
        Me.lstproduct.View = System.Windows.Forms.View.Details
        Me.lstproduct.Visible = False
        '
        'id
        '
        Me.id.Text = "ID"
        Me.id.Width = 50
        '
        'pno
        '
        Me.pno.Text = "P.No"
        Me.pno.Width = 70
        '
        'PatientName
        '
        Me.PatientName.Text = "Name"
        Me.PatientName.Width = 200
        '
        'age
        '
        Me.age.Text = "Age"
        Me.age.Width = 50
        '
        'Mobile
        '
        Me.Mobile.Text = "Mobile"
        Me.Mobile.Width = 100
        '
        'lstdoctor
        '
        Me.lstdoctor.Location = New System.Drawing.Point(105, 168)
        Me.lstdoctor.Name = "lstdoctor"
        Me.lstdoctor.Size = New System.Drawing.Size(300, 160)
        Me.lstdoctor.TabIndex = 31
        Me.lstdoctor.FullRowSelect = True
        Me.lstdoctor.GridLines = True
        Me.lstdoctor.HideSelection = False
        Me.lstdoctor.MultiSelect = False
        Me.lstdoctor.UseCompatibleStateImageBehavior = False
        Me.lstdoctor.View = System.Windows.Forms.View.Details
        Me.lstdoctor.Visible = False
        Me.lstdoctor.Columns.Add("ID", 50)
        Me.lstdoctor.Columns.Add("Doctor", 230)
        '
        'lststudent
        '
        Me.lststudent.Location = New System.Drawing.Point(18, 249)
        Me.lststudent.Name = "lststudent"
        Me.lststudent.Size = New System.Drawing.Size(480, 160)
        Me.lststudent.TabIndex = 32
        Me.lststudent.FullRowSelect = True
        Me.lststudent.GridLines = True
        Me.lststudent.HideSelection = False
        Me.lststudent.MultiSelect = False
        Me.lststudent.UseCompatibleStateImageBehavior = False
        Me.lststudent.View = System.Windows.Forms.View.Details
        Me.lststudent.Visible = False
        Me.lststudent.Columns.Add("ID", 50)
        Me.lststudent.Columns.Add("Test", 250)
        Me.lststudent.Columns.Add("Unit", 70)
        Me.lststudent.Columns.Add("Rate", 80)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.txttdate)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.txttamount)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.txttmode)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.txttremark)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.txttid)
        Me.Panel2.Controls.Add(Me.dgvt)
        Me.Panel2.Location = New System.Drawing.Point(150, 190)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(700, 330)
        Me.Panel2.TabIndex = 33
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1000, 36)
        Me.Panel3.TabIndex = 34
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(12, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(300, 20)
        Me.Label30.Text = "Test Billing"
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.Text = "Search"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(105, 48)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(250, 23)
        Me.TextBox2.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(362, 47)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 25)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "New Patient"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(560, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 20)
        Me.Label1.Text = "Invoice No"
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(650, 48)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(120, 23)
        Me.txtinvno.TabIndex = 2
        Me.txtinvno.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(778, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 20)
        Me.Label2.Text = "Date"
        '
        'txtdate
        '
        Me.txtdate.Location = New System.Drawing.Point(815, 48)
        Me.txtdate.Name = "txtdate"
        Me.txtdate.Size = New System.Drawing.Size(170, 23)
        Me.txtdate.TabIndex = 3
        Me.txtdate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.Text = "Patient No"
        '
        'txtpid
        '
        Me.txtpid.Location = New System.Drawing.Point(105, 80)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(100, 23)
        Me.txtpid.TabIndex = 4
        Me.txtpid.ReadOnly = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(215, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 20)
        Me.Label12.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(262, 80)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(220, 23)
        Me.txtname.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(492, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 20)
        Me.Label13.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(550, 80)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(90, 23)
        Me.txtgender.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(650, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 20)
        Me.Label14.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(690, 80)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(60, 23)
        Me.txtage.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 115)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 20)
        Me.Label15.Text = "Mobile"
        '
        'txtmobile
        '
        Me.txtmobile.Location = New System.Drawing.Point(105, 112)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(150, 23)
        Me.txtmobile.TabIndex = 8
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(265, 115)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 20)
        Me.Label21.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(330, 112)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(420, 23)
        Me.txtaddress.TabIndex = 9
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(12, 147)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 20)
        Me.Label24.Text = "Doctor"
        '
        'txtdoctor
        '
        Me.txtdoctor.Location = New System.Drawing.Point(105, 144)
        Me.txtdoctor.Name = "txtdoctor"
        Me.txtdoctor.Size = New System.Drawing.Size(250, 23)
        Me.txtdoctor.TabIndex = 10
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(365, 147)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 20)
        Me.Label31.Text = "TPA"
        '
        'cmbtpa
        '
        Me.cmbtpa.Location = New System.Drawing.Point(410, 144)
        Me.cmbtpa.Name = "cmbtpa"
        Me.cmbtpa.Size = New System.Drawing.Size(200, 23)
        Me.cmbtpa.TabIndex = 11
        Me.cmbtpa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(625, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 20)
        Me.Label4.Text = "Daily No"
        '
        'txtdailyno
        '
        Me.txtdailyno.Location = New System.Drawing.Point(695, 144)
        Me.txtdailyno.Name = "txtdailyno"
        Me.txtdailyno.Size = New System.Drawing.Size(55, 23)
        Me.txtdailyno.TabIndex = 12
        Me.txtdailyno.ReadOnly = True
        '
        'txtpatientid
        '
        Me.txtpatientid.Location = New System.Drawing.Point(780, 80)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.Size = New System.Drawing.Size(40, 23)
        Me.txtpatientid.TabIndex = 40
        Me.txtpatientid.Visible = False
        '
        'txtid
        '
        Me.txtid.Location = New System.Drawing.Point(825, 80)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(40, 23)
        Me.txtid.TabIndex = 41
        Me.txtid.Visible = False
        '
        'txtdocid
        '
        Me.txtdocid.Location = New System.Drawing.Point(870, 80)
        Me.txtdocid.Name = "txtdocid"
        Me.txtdocid.Size = New System.Drawing.Size(40, 23)
        Me.txtdocid.TabIndex = 42
        Me.txtdocid.Visible = False
        '
        'txtproductid
        '
        Me.txtproductid.Location = New System.Drawing.Point(780, 112)
        Me.txtproductid.Name = "txtproductid"
        Me.txtproductid.Size = New System.Drawing.Size(40, 23)
        Me.txtproductid.TabIndex = 43
        Me.txtproductid.Visible = False
        '
        'txtcategory
        '
        Me.txtcategory.Location = New System.Drawing.Point(825, 112)
        Me.txtcategory.Name = "txtcategory"
        Me.txtcategory.Size = New System.Drawing.Size(40, 23)
        Me.txtcategory.TabIndex = 44
        Me.txtcategory.Visible = False
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(870, 112)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(60, 23)
        Me.cmbgroup.TabIndex = 45
        Me.cmbgroup.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel4)
        Me.GroupBox4.Controls.Add(Me.dgv)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 178)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(976, 262)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.Text = "Tests"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.txtproduct)
        Me.Panel4.Controls.Add(Me.txtdesc)
        Me.Panel4.Controls.Add(Me.cmbunit)
        Me.Panel4.Controls.Add(Me.txtqty)
        Me.Panel4.Controls.Add(Me.txtprice)
        Me.Panel4.Controls.Add(Me.btnadd)
        Me.Panel4.Location = New System.Drawing.Point(6, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(964, 56)
        Me.Panel4.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(0, 3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(260, 20)
        Me.Label32.Text = "Test"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(266, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(250, 20)
        Me.Label5.Text = "Description"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(522, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "Unit"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(628, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 20)
        Me.Label7.Text = "Qty"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(704, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 20)
        Me.Label9.Text = "Price"
        '
        'txtproduct
        '
        Me.txtproduct.Location = New System.Drawing.Point(0, 26)
        Me.txtproduct.Name = "txtproduct"
        Me.txtproduct.Size = New System.Drawing.Size(260, 23)
        Me.txtproduct.TabIndex = 0
        '
        'txtdesc
        '
        Me.txtdesc.Location = New System.Drawing.Point(266, 26)
        Me.txtdesc.Name = "txtdesc"
        Me.txtdesc.Size = New System.Drawing.Size(250, 23)
        Me.txtdesc.TabIndex = 1
        '
        'cmbunit
        '
        Me.cmbunit.Location = New System.Drawing.Point(522, 26)
        Me.cmbunit.Name = "cmbunit"
        Me.cmbunit.Size = New System.Drawing.Size(100, 23)
        Me.cmbunit.TabIndex = 2
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(628, 26)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(70, 23)
        Me.txtqty.TabIndex = 3
        '
        'txtprice
        '
        Me.txtprice.Location = New System.Drawing.Point(704, 26)
        Me.txtprice.Name = "txtprice"
        Me.txtprice.Size = New System.Drawing.Size(90, 23)
        Me.txtprice.TabIndex = 4
        '
        'btnadd
        '
        Me.btnadd.Location = New System.Drawing.Point(800, 25)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(80, 25)
        Me.btnadd.TabIndex = 5
        Me.btnadd.Text = "Add"
        '
        'dgv
        '
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Delete, Me.productid, Me.ProductName, Me.Description, Me.Unit, Me.Quantity, Me.Price, Me.Amount, Me.did})
        Me.dgv.Location = New System.Drawing.Point(6, 80)
        Me.dgv.Name = "dgv"
        Me.dgv.Size = New System.Drawing.Size(964, 176)
        Me.dgv.TabIndex = 1
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'Delete
        '
        Me.Delete.HeaderText = ""
        Me.Delete.Name = "Delete"
        Me.Delete.Text = "Delete"
        Me.Delete.UseColumnTextForButtonValue = True
        Me.Delete.Width = 60
        '
        'productid
        '
        Me.productid.HeaderText = "Category"
        Me.productid.Name = "productid"
        Me.productid.ReadOnly = True
        '
        'ProductName
        '
        Me.ProductName.HeaderText = "Test"
        Me.ProductName.Name = "ProductName"
        Me.ProductName.Width = 250
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.Width = 200
        '
        'Unit
        '
        Me.Unit.HeaderText = "Unit"
        Me.Unit.Name = "Unit"
        '
        'Quantity
        '
        Me.Quantity.HeaderText = "Qty"
        Me.Quantity.Name = "Quantity"
        '
        'Price
        '
        Me.Price.HeaderText = "Price"
        Me.Price.Name = "Price"
        '
        'Amount
        '
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'did
        '
        Me.did.HeaderText = "did"
        Me.did.Name = "did"
        Me.did.Visible = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 453)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 20)
        Me.Label10.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(105, 450)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(380, 23)
        Me.txtremarks.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 483)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 20)
        Me.Label11.Text = "Status"
        '
        'cmbstatus
        '
        Me.cmbstatus.Location = New System.Drawing.Point(105, 480)
        Me.cmbstatus.Name = "cmbstatus"
        Me.cmbstatus.Size = New System.Drawing.Size(130, 23)
        Me.cmbstatus.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(245, 483)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 20)
        Me.Label16.Text = "Payment Mode"
        '
        'cmbmode
        '
        Me.cmbmode.Items.AddRange(New Object() {"Cash", "Card", "Cheque", "Cash/Card", "Cash/Cheque", "Card/Cheque", "Finance", "Credit"})
        Me.cmbmode.Location = New System.Drawing.Point(345, 480)
        Me.cmbmode.Name = "cmbmode"
        Me.cmbmode.Size = New System.Drawing.Size(140, 23)
        Me.cmbmode.TabIndex = 16
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(12, 513)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 20)
        Me.Label17.Text = "Paid"
        '
        'txtpaidamount_main
        '
        Me.txtpaidamount_main.Location = New System.Drawing.Point(105, 510)
        Me.txtpaidamount_main.Name = "txtpaidamount_main"
        Me.txtpaidamount_main.Size = New System.Drawing.Size(130, 23)
        Me.txtpaidamount_main.TabIndex = 17
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(12, 543)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 20)
        Me.Label23.Text = "Updated On"
        '
        'txtupdatedon
        '
        Me.txtupdatedon.Location = New System.Drawing.Point(105, 540)
        Me.txtupdatedon.Name = "txtupdatedon"
        Me.txtupdatedon.Size = New System.Drawing.Size(180, 23)
        Me.txtupdatedon.TabIndex = 18
        Me.txtupdatedon.CustomFormat = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
        Me.txtupdatedon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(620, 453)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(130, 20)
        Me.Label18.Text = "Sub Total"
        '
        'txtsubtotal
        '
        Me.txtsubtotal.Location = New System.Drawing.Point(760, 450)
        Me.txtsubtotal.Name = "txtsubtotal"
        Me.txtsubtotal.Size = New System.Drawing.Size(120, 23)
        Me.txtsubtotal.TabIndex = 18
        Me.txtsubtotal.ReadOnly = True
        '
        'chktotaldiscount
        '
        Me.chktotaldiscount.Location = New System.Drawing.Point(620, 481)
        Me.chktotaldiscount.Name = "chktotaldiscount"
        Me.chktotaldiscount.Size = New System.Drawing.Size(130, 22)
        Me.chktotaldiscount.TabIndex = 19
        Me.chktotaldiscount.Text = "Discount %"
        '
        'txtdiscountper
        '
        Me.txtdiscountper.Location = New System.Drawing.Point(760, 480)
        Me.txtdiscountper.Name = "txtdiscountper"
        Me.txtdiscountper.Size = New System.Drawing.Size(50, 23)
        Me.txtdiscountper.TabIndex = 20
        Me.txtdiscountper.Visible = False
        '
        'txtdiscountamount
        '
        Me.txtdiscountamount.Location = New System.Drawing.Point(815, 480)
        Me.txtdiscountamount.Name = "txtdiscountamount"
        Me.txtdiscountamount.Size = New System.Drawing.Size(65, 23)
        Me.txtdiscountamount.TabIndex = 21
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(620, 513)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(130, 20)
        Me.Label19.Text = "Other Charges"
        '
        'txtothercharges
        '
        Me.txtothercharges.Location = New System.Drawing.Point(760, 510)
        Me.txtothercharges.Name = "txtothercharges"
        Me.txtothercharges.Size = New System.Drawing.Size(120, 23)
        Me.txtothercharges.TabIndex = 22
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(620, 543)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(130, 20)
        Me.Label20.Text = "Grand Total"
        '
        'txtgtotal
        '
        Me.txtgtotal.Location = New System.Drawing.Point(760, 540)
        Me.txtgtotal.Name = "txtgtotal"
        Me.txtgtotal.Size = New System.Drawing.Size(120, 23)
        Me.txtgtotal.TabIndex = 23
        Me.txtgtotal.ReadOnly = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(480, 590)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(90, 30)
        Me.btnsave.TabIndex = 24
        Me.btnsave.Text = "Save"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(575, 590)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(110, 30)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Save && Print"
        '
        'btnnew
        '
        Me.btnnew.Location = New System.Drawing.Point(690, 590)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(90, 30)
        Me.btnnew.TabIndex = 26
        Me.btnnew.Text = "New"
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(785, 590)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(90, 30)
        Me.btnclose.TabIndex = 27
        Me.btnclose.Text = "Close"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(200, 20)
        Me.Label29.Text = "Payment"
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(610, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 25)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Close"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 43)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 20)
        Me.Label25.Text = "Date"
        '
        'txttdate
        '
        Me.txttdate.Location = New System.Drawing.Point(70, 40)
        Me.txttdate.Name = "txttdate"
        Me.txttdate.Size = New System.Drawing.Size(155, 23)
        Me.txttdate.TabIndex = 0
        Me.txttdate.CustomFormat = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
        Me.txttdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(230, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 20)
        Me.Label26.Text = "Amount"
        '
        'txttamount
        '
        Me.txttamount.Location = New System.Drawing.Point(295, 40)
        Me.txttamount.Name = "txttamount"
        Me.txttamount.Size = New System.Drawing.Size(90, 23)
        Me.txttamount.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(395, 43)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 20)
        Me.Label22.Text = "Mode"
        '
        'txttmode
        '
        Me.txttmode.Items.AddRange(New Object() {"Cash", "Card", "Cheque", "Cash/Card", "Cash/Cheque", "Card/Cheque", "Finance", "Credit"})
        Me.txttmode.Location = New System.Drawing.Point(445, 40)
        Me.txttmode.Name = "txttmode"
        Me.txttmode.Size = New System.Drawing.Size(110, 23)
        Me.txttmode.TabIndex = 2
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 75)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 20)
        Me.Label27.Text = "Remark"
        '
        'txttremark
        '
        Me.txttremark.Location = New System.Drawing.Point(70, 72)
        Me.txttremark.Name = "txttremark"
        Me.txttremark.Size = New System.Drawing.Size(485, 23)
        Me.txttremark.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(565, 70)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 27)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Save Payment"
        '
        'txttid
        '
        Me.txttid.Location = New System.Drawing.Point(565, 40)
        Me.txttid.Name = "txttid"
        Me.txttid.Size = New System.Drawing.Size(40, 23)
        Me.txttid.TabIndex = 6
        Me.txttid.Visible = False
        '
        'dgvt
        '
        Me.dgvt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tedit, Me.DataGridViewButtonColumn1, Me.tid, Me.tdate, Me.tamount, Me.tmode, Me.tremark, Me.tuserid})
        Me.dgvt.Location = New System.Drawing.Point(8, 105)
        Me.dgvt.Name = "dgvt"
        Me.dgvt.Size = New System.Drawing.Size(684, 215)
        Me.dgvt.TabIndex = 5
        Me.dgvt.AllowUserToAddRows = False
        Me.dgvt.AllowUserToDeleteRows = False
        Me.dgvt.ReadOnly = True
        Me.dgvt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'tedit
        '
        Me.tedit.HeaderText = ""
        Me.tedit.Name = "tedit"
        Me.tedit.Text = "Edit"
        Me.tedit.UseColumnTextForButtonValue = True
        Me.tedit.Width = 50
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = ""
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Text = "Delete"
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn1.Width = 60
        '
        'tid
        '
        Me.tid.HeaderText = "No."
        Me.tid.Name = "tid"
        '
        'tdate
        '
        Me.tdate.HeaderText = "Date"
        Me.tdate.Name = "tdate"
        '
        'tamount
        '
        Me.tamount.HeaderText = "Amount"
        Me.tamount.Name = "tamount"
        '
        'tmode
        '
        Me.tmode.HeaderText = "Mode"
        Me.tmode.Name = "tmode"
        '
        'tremark
        '
        Me.tremark.HeaderText = "Remark"
        Me.tremark.Name = "tremark"
        '
        'tuserid
        '
        Me.tuserid.HeaderText = "User"
        Me.tuserid.Name = "tuserid"
        '
        'frmSalesInvoiceEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.KeyPreview = True
        Me.Text = "Test Billing"
        Me.Controls.Add(Me.lstproduct)
        Me.Controls.Add(Me.lstdoctor)
        Me.Controls.Add(Me.lststudent)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtdate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtpid)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtmobile)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtdoctor)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.cmbtpa)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtdailyno)
        Me.Controls.Add(Me.txtpatientid)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.txtdocid)
        Me.Controls.Add(Me.txtproductid)
        Me.Controls.Add(Me.txtcategory)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbstatus)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cmbmode)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtpaidamount_main)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtupdatedon)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtsubtotal)
        Me.Controls.Add(Me.chktotaldiscount)
        Me.Controls.Add(Me.txtdiscountper)
        Me.Controls.Add(Me.txtdiscountamount)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtothercharges)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtgtotal)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.btnclose)
        Me.Name = "frmSalesInvoiceEntry"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnadd As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
End Class
