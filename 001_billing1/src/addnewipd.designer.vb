<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addnewipd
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtadate = New System.Windows.Forms.DateTimePicker()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.s = New System.Windows.Forms.Panel()
        Me.txtchallan = New System.Windows.Forms.TextBox()
        Me.lstproduct = New System.Windows.Forms.ListView()
        Me.id = New System.Windows.Forms.ColumnHeader()
        Me.pno = New System.Windows.Forms.ColumnHeader()
        Me.PatientName = New System.Windows.Forms.ColumnHeader()
        Me.age = New System.Windows.Forms.ColumnHeader()
        Me.Mobile = New System.Windows.Forms.ColumnHeader()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbtpa = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtmrd = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtletterdate = New System.Windows.Forms.DateTimePicker()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtletterno = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtarea = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtinsuranceno = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbbed = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbward = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbmlc = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtpatientid = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtdailyno = New System.Windows.Forms.TextBox()
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtmobile = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.txtdoa = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtcnotes = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmbbp = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.cmbthyroid = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmbarthritis = New System.Windows.Forms.ComboBox()
        Me.cmbdiabetes = New System.Windows.Forms.ComboBox()
        Me.s.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.SuspendLayout
        '
        'txtadate
        '
        Me.txtadate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtadate.CustomFormat = "dd-MM-yyyy HH:mm"
        Me.txtadate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtadate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtadate.Location = New System.Drawing.Point(314, 42)
        Me.txtadate.Name = "txtadate"
        Me.txtadate.Size = New System.Drawing.Size(158, 26)
        Me.txtadate.TabIndex = 4
        '
        'cmbdoctor
        '
        Me.cmbdoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbdoctor.FormattingEnabled = true
        Me.cmbdoctor.Location = New System.Drawing.Point(13, 45)
        Me.cmbdoctor.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbdoctor.MaxLength = 30
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(251, 26)
        Me.cmbdoctor.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.AutoSize = true
        Me.Label26.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label26.Location = New System.Drawing.Point(10, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(119, 18)
        Me.Label26.TabIndex = 263
        Me.Label26.Text = "Consultant Doctor"
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(128, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(15, 18)
        Me.Label27.TabIndex = 264
        Me.Label27.Text = "*"
        '
        's
        '
        Me.s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s.Controls.Add(Me.txtchallan)
        Me.s.Controls.Add(Me.lstproduct)
        Me.s.Controls.Add(Me.GroupBox3)
        Me.s.Controls.Add(Me.GroupBox2)
        Me.s.Controls.Add(Me.GroupBox1)
        Me.s.Controls.Add(Me.btnclose)
        Me.s.Controls.Add(Me.btnsave)
        Me.s.Controls.Add(Me.btnnew)
        Me.s.Controls.Add(Me.Label11)
        Me.s.Controls.Add(Me.ShapeContainer1)
        Me.s.Location = New System.Drawing.Point(5, 2)
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(657, 569)
        Me.s.TabIndex = 279
        '
        'txtchallan
        '
        Me.txtchallan.Font = New System.Drawing.Font("Verdana", 9!)
        Me.txtchallan.ForeColor = System.Drawing.Color.Maroon
        Me.txtchallan.Location = New System.Drawing.Point(487, 9)
        Me.txtchallan.Margin = New System.Windows.Forms.Padding(1)
        Me.txtchallan.Name = "txtchallan"
        Me.txtchallan.ReadOnly = true
        Me.txtchallan.Size = New System.Drawing.Size(153, 22)
        Me.txtchallan.TabIndex = 273
        Me.txtchallan.TabStop = false
        Me.txtchallan.Visible = false
        '
        'lstproduct
        '
        Me.lstproduct.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.lstproduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.id, Me.pno, Me.PatientName, Me.age, Me.Mobile})
        Me.lstproduct.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lstproduct.FullRowSelect = true
        Me.lstproduct.GridLines = true
        Me.lstproduct.Location = New System.Drawing.Point(29, 121)
        Me.lstproduct.Name = "lstproduct"
        Me.lstproduct.Size = New System.Drawing.Size(369, 239)
        Me.lstproduct.TabIndex = 282
        Me.lstproduct.UseCompatibleStateImageBehavior = false
        Me.lstproduct.View = System.Windows.Forms.View.Details
        Me.lstproduct.Visible = false
        '
        'id
        '
        Me.id.Text = "id"
        Me.id.Width = 0
        '
        'pno
        '
        Me.pno.Text = "UPID"
        Me.pno.Width = 68
        '
        'PatientName
        '
        Me.PatientName.Text = "Patient Name"
        Me.PatientName.Width = 150
        '
        'age
        '
        Me.age.Text = "Age"
        Me.age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.age.Width = 40
        '
        'Mobile
        '
        Me.Mobile.Text = "Mobile"
        Me.Mobile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Mobile.Width = 109
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbtpa)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtmrd)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.txtletterdate)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.txtletterno)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.txtarea)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.txtinsuranceno)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 358)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(626, 150)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "Optional Details"
        '
        'cmbtpa
        '
        Me.cmbtpa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtpa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtpa.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.cmbtpa.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbtpa.FormattingEnabled = true
        Me.cmbtpa.Location = New System.Drawing.Point(18, 46)
        Me.cmbtpa.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbtpa.MaxLength = 10
        Me.cmbtpa.Name = "cmbtpa"
        Me.cmbtpa.Size = New System.Drawing.Size(220, 26)
        Me.cmbtpa.TabIndex = 515
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label18.Location = New System.Drawing.Point(19, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 18)
        Me.Label18.TabIndex = 516
        Me.Label18.Text = "Category"
        '
        'txtmrd
        '
        Me.txtmrd.BackColor = System.Drawing.Color.White
        Me.txtmrd.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtmrd.Location = New System.Drawing.Point(260, 46)
        Me.txtmrd.MaxLength = 22
        Me.txtmrd.Name = "txtmrd"
        Me.txtmrd.Size = New System.Drawing.Size(100, 26)
        Me.txtmrd.TabIndex = 11
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label16.Location = New System.Drawing.Point(258, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 18)
        Me.Label16.TabIndex = 288
        Me.Label16.Text = "MRD No."
        '
        'txtletterdate
        '
        Me.txtletterdate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtletterdate.CustomFormat = "dd-MM-yyyy"
        Me.txtletterdate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtletterdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtletterdate.Location = New System.Drawing.Point(385, 102)
        Me.txtletterdate.Name = "txtletterdate"
        Me.txtletterdate.Size = New System.Drawing.Size(105, 26)
        Me.txtletterdate.TabIndex = 16
        '
        'Label36
        '
        Me.Label36.AutoSize = true
        Me.Label36.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label36.Location = New System.Drawing.Point(382, 81)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 18)
        Me.Label36.TabIndex = 445
        Me.Label36.Text = "Letter Date"
        '
        'txtletterno
        '
        Me.txtletterno.BackColor = System.Drawing.Color.White
        Me.txtletterno.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtletterno.Location = New System.Drawing.Point(259, 103)
        Me.txtletterno.MaxLength = 22
        Me.txtletterno.Name = "txtletterno"
        Me.txtletterno.Size = New System.Drawing.Size(100, 26)
        Me.txtletterno.TabIndex = 15
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label35.Location = New System.Drawing.Point(257, 83)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 18)
        Me.Label35.TabIndex = 305
        Me.Label35.Text = "Letter No"
        '
        'txtarea
        '
        Me.txtarea.BackColor = System.Drawing.Color.White
        Me.txtarea.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtarea.Location = New System.Drawing.Point(18, 103)
        Me.txtarea.MaxLength = 22
        Me.txtarea.Name = "txtarea"
        Me.txtarea.Size = New System.Drawing.Size(221, 26)
        Me.txtarea.TabIndex = 14
        '
        'Label33
        '
        Me.Label33.AutoSize = true
        Me.Label33.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label33.Location = New System.Drawing.Point(383, 25)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(67, 18)
        Me.Label33.TabIndex = 301
        Me.Label33.Text = "Emp. No ."
        '
        'Label34
        '
        Me.Label34.AutoSize = true
        Me.Label34.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label34.Location = New System.Drawing.Point(16, 83)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(37, 18)
        Me.Label34.TabIndex = 303
        Me.Label34.Text = "Area"
        '
        'txtinsuranceno
        '
        Me.txtinsuranceno.BackColor = System.Drawing.Color.White
        Me.txtinsuranceno.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtinsuranceno.Location = New System.Drawing.Point(385, 45)
        Me.txtinsuranceno.MaxLength = 22
        Me.txtinsuranceno.Name = "txtinsuranceno"
        Me.txtinsuranceno.Size = New System.Drawing.Size(100, 26)
        Me.txtinsuranceno.TabIndex = 13
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbbed)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.cmbward)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.cmbmlc)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtadate)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.cmbrefby)
        Me.GroupBox2.Controls.Add(Me.cmbdoctor)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 212)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(626, 140)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "IPD Details"
        '
        'cmbbed
        '
        Me.cmbbed.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbbed.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbbed.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbbed.FormattingEnabled = true
        Me.cmbbed.Location = New System.Drawing.Point(491, 101)
        Me.cmbbed.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbbed.MaxLength = 10
        Me.cmbbed.Name = "cmbbed"
        Me.cmbbed.Size = New System.Drawing.Size(120, 26)
        Me.cmbbed.TabIndex = 8
        '
        'Label28
        '
        Me.Label28.AutoSize = true
        Me.Label28.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(522, 85)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 18)
        Me.Label28.TabIndex = 451
        Me.Label28.Text = "*"
        '
        'cmbward
        '
        Me.cmbward.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbward.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbward.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbward.FormattingEnabled = true
        Me.cmbward.Location = New System.Drawing.Point(314, 101)
        Me.cmbward.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbward.MaxLength = 10
        Me.cmbward.Name = "cmbward"
        Me.cmbward.Size = New System.Drawing.Size(158, 26)
        Me.cmbward.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(353, 85)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(15, 18)
        Me.Label24.TabIndex = 449
        Me.Label24.Text = "*"
        '
        'cmbmlc
        '
        Me.cmbmlc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmlc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmlc.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbmlc.FormattingEnabled = true
        Me.cmbmlc.Items.AddRange(New Object() {"NO", "YES"})
        Me.cmbmlc.Location = New System.Drawing.Point(491, 43)
        Me.cmbmlc.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbmlc.MaxLength = 10
        Me.cmbmlc.Name = "cmbmlc"
        Me.cmbmlc.Size = New System.Drawing.Size(120, 26)
        Me.cmbmlc.TabIndex = 5
        Me.cmbmlc.Text = "NO"
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label13.Location = New System.Drawing.Point(490, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 18)
        Me.Label13.TabIndex = 448
        Me.Label13.Text = "MLC"
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(448, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 18)
        Me.Label15.TabIndex = 124
        Me.Label15.Text = "*"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = true
        Me.LinkLabel1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(265, 102)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(33, 18)
        Me.LinkLabel1.TabIndex = 446
        Me.LinkLabel1.TabStop = true
        Me.LinkLabel1.Text = "Add"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label7.Location = New System.Drawing.Point(309, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 18)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "Admission Date Time"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label8.Location = New System.Drawing.Point(435, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 18)
        Me.Label8.TabIndex = 114
        Me.Label8.Text = "At"
        '
        'cmbrefby
        '
        Me.cmbrefby.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrefby.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbrefby.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbrefby.FormattingEnabled = true
        Me.cmbrefby.Location = New System.Drawing.Point(13, 99)
        Me.cmbrefby.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbrefby.MaxLength = 30
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(251, 26)
        Me.cmbrefby.TabIndex = 6
        '
        'Label30
        '
        Me.Label30.AutoSize = true
        Me.Label30.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label30.Location = New System.Drawing.Point(13, 79)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 18)
        Me.Label30.TabIndex = 296
        Me.Label30.Text = "Ref By"
        '
        'Label31
        '
        Me.Label31.AutoSize = true
        Me.Label31.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(60, 83)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 18)
        Me.Label31.TabIndex = 297
        Me.Label31.Text = "*"
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label23.Location = New System.Drawing.Point(491, 82)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 18)
        Me.Label23.TabIndex = 293
        Me.Label23.Text = "Bed"
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label17.Location = New System.Drawing.Point(314, 82)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 18)
        Me.Label17.TabIndex = 290
        Me.Label17.Text = "Ward"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtpatientid)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtdailyno)
        Me.GroupBox1.Controls.Add(Me.txtpid)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtname)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtgender)
        Me.GroupBox1.Controls.Add(Me.txtid)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtage)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtmobile)
        Me.GroupBox1.Controls.Add(Me.txtaddress)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(14, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(626, 161)
        Me.GroupBox1.TabIndex = 447
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Patient Details"
        '
        'txtpatientid
        '
        Me.txtpatientid.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.txtpatientid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpatientid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtpatientid.Location = New System.Drawing.Point(509, 46)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.ReadOnly = true
        Me.txtpatientid.Size = New System.Drawing.Size(99, 19)
        Me.txtpatientid.TabIndex = 131
        Me.txtpatientid.TabStop = false
        Me.txtpatientid.Visible = false
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 18)
        Me.Label1.TabIndex = 448
        Me.Label1.Text = "Search UPID / Name / Mobile"
        '
        'txtdailyno
        '
        Me.txtdailyno.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.txtdailyno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdailyno.Font = New System.Drawing.Font("Calibri", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtdailyno.Location = New System.Drawing.Point(509, 74)
        Me.txtdailyno.Name = "txtdailyno"
        Me.txtdailyno.ReadOnly = true
        Me.txtdailyno.Size = New System.Drawing.Size(99, 20)
        Me.txtdailyno.TabIndex = 337
        Me.txtdailyno.TabStop = false
        Me.txtdailyno.Visible = false
        '
        'txtpid
        '
        Me.txtpid.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtpid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtpid.Location = New System.Drawing.Point(74, 81)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.ReadOnly = true
        Me.txtpid.Size = New System.Drawing.Size(220, 19)
        Me.txtpid.TabIndex = 76
        Me.txtpid.TabStop = false
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 18)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "UPID"
        '
        'txtname
        '
        Me.txtname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtname.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtname.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtname.Location = New System.Drawing.Point(74, 105)
        Me.txtname.MaxLength = 50
        Me.txtname.Name = "txtname"
        Me.txtname.ReadOnly = true
        Me.txtname.Size = New System.Drawing.Size(220, 19)
        Me.txtname.TabIndex = 1
        Me.txtname.TabStop = false
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 18)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Name"
        '
        'txtgender
        '
        Me.txtgender.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtgender.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtgender.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtgender.Location = New System.Drawing.Point(74, 129)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.ReadOnly = true
        Me.txtgender.Size = New System.Drawing.Size(82, 19)
        Me.txtgender.TabIndex = 132
        Me.txtgender.TabStop = false
        '
        'txtid
        '
        Me.txtid.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.txtid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtid.Location = New System.Drawing.Point(438, 17)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(65, 19)
        Me.txtid.TabIndex = 133
        Me.txtid.Visible = false
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 18)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "Gender"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label3.Location = New System.Drawing.Point(176, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 18)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "Age"
        '
        'txtage
        '
        Me.txtage.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtage.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtage.Location = New System.Drawing.Point(212, 129)
        Me.txtage.MaxLength = 3
        Me.txtage.Name = "txtage"
        Me.txtage.ReadOnly = true
        Me.txtage.Size = New System.Drawing.Size(82, 19)
        Me.txtage.TabIndex = 4
        Me.txtage.TabStop = false
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label6.Location = New System.Drawing.Point(326, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 18)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "Mobile"
        '
        'txtmobile
        '
        Me.txtmobile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtmobile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmobile.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtmobile.Location = New System.Drawing.Point(388, 103)
        Me.txtmobile.MaxLength = 22
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.ReadOnly = true
        Me.txtmobile.Size = New System.Drawing.Size(220, 19)
        Me.txtmobile.TabIndex = 5
        Me.txtmobile.TabStop = false
        '
        'txtaddress
        '
        Me.txtaddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtaddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtaddress.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtaddress.Location = New System.Drawing.Point(388, 129)
        Me.txtaddress.MaxLength = 100
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.ReadOnly = true
        Me.txtaddress.Size = New System.Drawing.Size(220, 19)
        Me.txtaddress.TabIndex = 6
        Me.txtaddress.TabStop = false
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label12.Location = New System.Drawing.Point(326, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 18)
        Me.Label12.TabIndex = 111
        Me.Label12.Text = "Address"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox3.Location = New System.Drawing.Point(509, 17)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = true
        Me.TextBox3.Size = New System.Drawing.Size(99, 19)
        Me.TextBox3.TabIndex = 133
        Me.TextBox3.TabStop = false
        Me.TextBox3.Visible = false
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextBox2.Location = New System.Drawing.Point(15, 46)
        Me.TextBox2.MaxLength = 50
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(369, 27)
        Me.TextBox2.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(390, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 24)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "New"
        Me.Button1.UseVisualStyleBackColor = false
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(343, 523)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(75, 32)
        Me.btnclose.TabIndex = 18
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = false
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnsave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsave.Location = New System.Drawing.Point(262, 523)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 32)
        Me.btnsave.TabIndex = 17
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = false
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnew.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnnew.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnnew.Location = New System.Drawing.Point(182, 523)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(75, 32)
        Me.btnnew.TabIndex = 19
        Me.btnnew.Text = "New"
        Me.btnnew.UseVisualStyleBackColor = false
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label11.Location = New System.Drawing.Point(9, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(177, 23)
        Me.Label11.TabIndex = 120
        Me.Label11.Text = "New IPD Registration"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(655, 567)
        Me.ShapeContainer1.TabIndex = 256
        Me.ShapeContainer1.TabStop = false
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -362
        Me.LineShape2.X2 = 982
        Me.LineShape2.Y1 = 41
        Me.LineShape2.Y2 = 41
        '
        'txtdoa
        '
        Me.txtdoa.BackColor = System.Drawing.Color.White
        Me.txtdoa.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtdoa.Location = New System.Drawing.Point(705, 329)
        Me.txtdoa.MaxLength = 22
        Me.txtdoa.Name = "txtdoa"
        Me.txtdoa.Size = New System.Drawing.Size(100, 26)
        Me.txtdoa.TabIndex = 10
        Me.txtdoa.Visible = false
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label14.Location = New System.Drawing.Point(703, 309)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 18)
        Me.Label14.TabIndex = 286
        Me.Label14.Text = "D O A No."
        Me.Label14.Visible = false
        '
        'txtcnotes
        '
        Me.txtcnotes.Font = New System.Drawing.Font("Calibri", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtcnotes.Location = New System.Drawing.Point(684, 146)
        Me.txtcnotes.MaxLength = 50
        Me.txtcnotes.Multiline = true
        Me.txtcnotes.Name = "txtcnotes"
        Me.txtcnotes.Size = New System.Drawing.Size(82, 23)
        Me.txtcnotes.TabIndex = 268
        Me.txtcnotes.Visible = false
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label22.Location = New System.Drawing.Point(682, 127)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 16)
        Me.Label22.TabIndex = 277
        Me.Label22.Text = "Clinical Notes"
        Me.Label22.Visible = false
        '
        'cmbbp
        '
        Me.cmbbp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbbp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbbp.Font = New System.Drawing.Font("Calibri", 12!)
        Me.cmbbp.FormattingEnabled = true
        Me.cmbbp.Items.AddRange(New Object() {"-", "Yes", "No"})
        Me.cmbbp.Location = New System.Drawing.Point(778, 179)
        Me.cmbbp.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbbp.MaxLength = 10
        Me.cmbbp.Name = "cmbbp"
        Me.cmbbp.Size = New System.Drawing.Size(60, 27)
        Me.cmbbp.TabIndex = 269
        Me.cmbbp.Visible = false
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label10.Location = New System.Drawing.Point(670, 185)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 274
        Me.Label10.Text = "Blood Pressure"
        Me.Label10.Visible = false
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label20.Location = New System.Drawing.Point(671, 219)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 16)
        Me.Label20.TabIndex = 275
        Me.Label20.Text = "Diabetes"
        Me.Label20.Visible = false
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label21.Location = New System.Drawing.Point(714, 249)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 16)
        Me.Label21.TabIndex = 276
        Me.Label21.Text = "Arthritis"
        Me.Label21.Visible = false
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label9.Location = New System.Drawing.Point(702, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 16)
        Me.Label9.TabIndex = 281
        Me.Label9.Text = "Notes"
        Me.Label9.Visible = false
        '
        'txtnotes
        '
        Me.txtnotes.Font = New System.Drawing.Font("Calibri", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtnotes.Location = New System.Drawing.Point(684, 67)
        Me.txtnotes.MaxLength = 50
        Me.txtnotes.Multiline = true
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(82, 56)
        Me.txtnotes.TabIndex = 280
        Me.txtnotes.Text = "0"
        Me.txtnotes.Visible = false
        '
        'cmbthyroid
        '
        Me.cmbthyroid.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbthyroid.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbthyroid.Font = New System.Drawing.Font("Calibri", 12!)
        Me.cmbthyroid.FormattingEnabled = true
        Me.cmbthyroid.Items.AddRange(New Object() {"-", "Yes", "No"})
        Me.cmbthyroid.Location = New System.Drawing.Point(778, 279)
        Me.cmbthyroid.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbthyroid.MaxLength = 10
        Me.cmbthyroid.Name = "cmbthyroid"
        Me.cmbthyroid.Size = New System.Drawing.Size(60, 27)
        Me.cmbthyroid.TabIndex = 272
        Me.cmbthyroid.Text = "0"
        Me.cmbthyroid.Visible = false
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(111,Byte),Integer), CType(CType(185,Byte),Integer))
        Me.Label19.Location = New System.Drawing.Point(714, 285)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 16)
        Me.Label19.TabIndex = 278
        Me.Label19.Text = "Thyriod"
        Me.Label19.Visible = false
        '
        'cmbarthritis
        '
        Me.cmbarthritis.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbarthritis.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbarthritis.Font = New System.Drawing.Font("Calibri", 12!)
        Me.cmbarthritis.FormattingEnabled = true
        Me.cmbarthritis.Items.AddRange(New Object() {"-", "Yes", "No"})
        Me.cmbarthritis.Location = New System.Drawing.Point(778, 243)
        Me.cmbarthritis.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbarthritis.MaxLength = 10
        Me.cmbarthritis.Name = "cmbarthritis"
        Me.cmbarthritis.Size = New System.Drawing.Size(60, 27)
        Me.cmbarthritis.TabIndex = 271
        Me.cmbarthritis.Visible = false
        '
        'cmbdiabetes
        '
        Me.cmbdiabetes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdiabetes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdiabetes.Font = New System.Drawing.Font("Calibri", 12!)
        Me.cmbdiabetes.FormattingEnabled = true
        Me.cmbdiabetes.Items.AddRange(New Object() {"-", "Yes", "No"})
        Me.cmbdiabetes.Location = New System.Drawing.Point(778, 214)
        Me.cmbdiabetes.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbdiabetes.MaxLength = 10
        Me.cmbdiabetes.Name = "cmbdiabetes"
        Me.cmbdiabetes.Size = New System.Drawing.Size(60, 27)
        Me.cmbdiabetes.TabIndex = 270
        Me.cmbdiabetes.Visible = false
        '
        'addnewipd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 18!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(663, 578)
        Me.Controls.Add(Me.s)
        Me.Controls.Add(Me.txtcnotes)
        Me.Controls.Add(Me.txtdoa)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cmbbp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.cmbthyroid)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cmbarthritis)
        Me.Controls.Add(Me.cmbdiabetes)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "addnewipd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.s.ResumeLayout(false)
        Me.s.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents txtadate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents s As System.Windows.Forms.Panel
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents txtcnotes As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbbp As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents lstproduct As System.Windows.Forms.ListView
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents pno As System.Windows.Forms.ColumnHeader
    Friend WithEvents PatientName As System.Windows.Forms.ColumnHeader
    Friend WithEvents age As System.Windows.Forms.ColumnHeader
    Friend WithEvents Mobile As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtchallan As System.Windows.Forms.TextBox
    Friend WithEvents cmbthyroid As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbarthritis As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdiabetes As System.Windows.Forms.ComboBox
    Friend WithEvents txtdoa As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtmrd As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbward As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbbed As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtinsuranceno As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtarea As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtletterno As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtletterdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtdailyno As System.Windows.Forms.TextBox
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbmlc As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbtpa As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
