Partial Class AddPrescription
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtp1 = New System.Windows.Forms.DateTimePicker()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.lstpatient = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pno = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PatientName = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.age = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Mobile = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnclose = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Complaint = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dgvcomplaint = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn4 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.txtcomplaint = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.history1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dgvhistory = New System.Windows.Forms.DataGridView()
        Me.edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Cancel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.history = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Prescription = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.txthistory = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.examination = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.dgvexam = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn5 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn8 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.txtexam = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.diagnosis = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.dgvdiagnosis = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn9 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn10 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn11 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn12 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.txtdiagnosis = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.investigation = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.dgvinvestigation = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn13 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn14 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn15 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn16 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.txtinvestigation = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.medicines = New System.Windows.Forms.TabPage()
        Me.groupbox11 = New System.Windows.Forms.GroupBox()
        Me.txtduration = New System.Windows.Forms.ComboBox()
        Me.lstproduct = New System.Windows.Forms.ListView()
        Me.id = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Med = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Composition = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.freq = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtdosage = New System.Windows.Forms.ComboBox()
        Me.txtmid = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtunit = New System.Windows.Forms.ComboBox()
        Me.txtcomposition = New System.Windows.Forms.TextBox()
        Me.cbeve = New System.Windows.Forms.CheckBox()
        Me.cbaft = New System.Windows.Forms.CheckBox()
        Me.cbmor = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cmbfreq = New System.Windows.Forms.ComboBox()
        Me.cmbintake = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.medicine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Compo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dosage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mor = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.aft = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.eve = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Frequency = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Intake = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Duration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.did = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnadd = New System.Windows.Forms.Button()
        Me.txtmedicine = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.advice = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.dgvadvice = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn17 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn18 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn19 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn20 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.txtadvice = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtpatientid = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtheaderid = New System.Windows.Forms.TextBox()
        Me.txtmobile = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtupid = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtpatient = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Complaint.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvcomplaint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.history1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvhistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.examination.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgvexam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.diagnosis.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.dgvdiagnosis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.investigation.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.dgvinvestigation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.medicines.SuspendLayout()
        Me.groupbox11.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.advice.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.dgvadvice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LinkLabel8)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.dtp1)
        Me.Panel1.Controls.Add(Me.cmbdoctor)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.btnnew)
        Me.Panel1.Controls.Add(Me.lstpatient)
        Me.Panel1.Controls.Add(Me.btnclose)
        Me.Panel1.Controls.Add(Me.btnsave)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.txtname)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1114, 632)
        Me.Panel1.TabIndex = 0
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(944, 80)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(156, 18)
        Me.LinkLabel8.TabIndex = 533
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Fill Last Precrption Enrty"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(260, 592)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 18)
        Me.Label8.TabIndex = 405
        Me.Label8.Text = "Doctor"
        '
        'dtp1
        '
        Me.dtp1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dtp1.CalendarTitleBackColor = System.Drawing.SystemColors.ControlText
        Me.dtp1.CalendarTitleForeColor = System.Drawing.Color.SteelBlue
        Me.dtp1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtp1.Location = New System.Drawing.Point(97, 588)
        Me.dtp1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtp1.Name = "dtp1"
        Me.dtp1.Size = New System.Drawing.Size(139, 26)
        Me.dtp1.TabIndex = 533
        '
        'cmbdoctor
        '
        Me.cmbdoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctor.BackColor = System.Drawing.Color.White
        Me.cmbdoctor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(310, 588)
        Me.cmbdoctor.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbdoctor.MaxLength = 10
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(180, 26)
        Me.cmbdoctor.TabIndex = 10
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.Location = New System.Drawing.Point(883, 584)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 32)
        Me.Button5.TabIndex = 526
        Me.Button5.Text = "Auto Suggestion"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 591)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 18)
        Me.Label5.TabIndex = 400
        Me.Label5.Text = "Review Date"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button6.Location = New System.Drawing.Point(772, 584)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(105, 32)
        Me.Button6.TabIndex = 525
        Me.Button6.Text = "Save && Print"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(3, 595)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(38, 32)
        Me.Button2.TabIndex = 523
        Me.Button2.Text = "Print Medicine Only"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(3, 595)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 32)
        Me.Button1.TabIndex = 522
        Me.Button1.Text = "Print Details Only"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnew.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnnew.Location = New System.Drawing.Point(522, 584)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(120, 32)
        Me.btnnew.TabIndex = 405
        Me.btnnew.Text = "New (Ctrl + N)"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'lstpatient
        '
        Me.lstpatient.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.lstpatient.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.pno, Me.PatientName, Me.age, Me.Mobile})
        Me.lstpatient.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstpatient.FullRowSelect = True
        Me.lstpatient.GridLines = True
        Me.lstpatient.Location = New System.Drawing.Point(24, 59)
        Me.lstpatient.Name = "lstpatient"
        Me.lstpatient.Size = New System.Drawing.Size(369, 317)
        Me.lstpatient.TabIndex = 521
        Me.lstpatient.UseCompatibleStateImageBehavior = False
        Me.lstpatient.View = System.Windows.Forms.View.Details
        Me.lstpatient.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "id"
        Me.ColumnHeader1.Width = 0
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
        Me.Mobile.Width = 107
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(1009, 584)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(90, 32)
        Me.btnclose.TabIndex = 406
        Me.btnclose.Text = "Close (Esc)"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsave.Location = New System.Drawing.Point(648, 584)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(118, 32)
        Me.btnsave.TabIndex = 404
        Me.btnsave.Text = "Save (Ctrl + S)"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Complaint)
        Me.TabControl1.Controls.Add(Me.history1)
        Me.TabControl1.Controls.Add(Me.examination)
        Me.TabControl1.Controls.Add(Me.diagnosis)
        Me.TabControl1.Controls.Add(Me.investigation)
        Me.TabControl1.Controls.Add(Me.medicines)
        Me.TabControl1.Controls.Add(Me.advice)
        Me.TabControl1.Location = New System.Drawing.Point(8, 81)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1095, 493)
        Me.TabControl1.TabIndex = 2
        '
        'Complaint
        '
        Me.Complaint.Controls.Add(Me.GroupBox2)
        Me.Complaint.Controls.Add(Me.txt5)
        Me.Complaint.Controls.Add(Me.Label7)
        Me.Complaint.Location = New System.Drawing.Point(4, 27)
        Me.Complaint.Name = "Complaint"
        Me.Complaint.Padding = New System.Windows.Forms.Padding(3)
        Me.Complaint.Size = New System.Drawing.Size(1087, 462)
        Me.Complaint.TabIndex = 3
        Me.Complaint.Text = "Complaint"
        Me.Complaint.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dgvcomplaint)
        Me.GroupBox2.Controls.Add(Me.LinkLabel2)
        Me.GroupBox2.Controls.Add(Me.txtcomplaint)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 135)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1059, 327)
        Me.GroupBox2.TabIndex = 405
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search"
        '
        'dgvcomplaint
        '
        Me.dgvcomplaint.AllowUserToAddRows = False
        Me.dgvcomplaint.AllowUserToDeleteRows = False
        Me.dgvcomplaint.BackgroundColor = System.Drawing.Color.White
        Me.dgvcomplaint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvcomplaint.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvcomplaint.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvcomplaint.ColumnHeadersHeight = 25
        Me.dgvcomplaint.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvcomplaint.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.DataGridViewButtonColumn2, Me.DataGridViewButtonColumn3, Me.DataGridViewButtonColumn4, Me.DataGridViewTextBoxColumn1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcomplaint.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvcomplaint.EnableHeadersVisualStyles = False
        Me.dgvcomplaint.GridColor = System.Drawing.Color.Silver
        Me.dgvcomplaint.Location = New System.Drawing.Point(14, 49)
        Me.dgvcomplaint.Name = "dgvcomplaint"
        Me.dgvcomplaint.ReadOnly = True
        Me.dgvcomplaint.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvcomplaint.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvcomplaint.RowHeadersVisible = False
        Me.dgvcomplaint.RowHeadersWidth = 15
        Me.dgvcomplaint.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvcomplaint.RowTemplate.Height = 25
        Me.dgvcomplaint.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvcomplaint.Size = New System.Drawing.Size(1031, 272)
        Me.dgvcomplaint.TabIndex = 358
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn1.HeaderText = "Update"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.ReadOnly = True
        Me.DataGridViewButtonColumn1.Text = "Update"
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn1.Visible = False
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn2.HeaderText = "Cancel"
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.ReadOnly = True
        Me.DataGridViewButtonColumn2.Text = "Cancel"
        Me.DataGridViewButtonColumn2.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn2.Visible = False
        '
        'DataGridViewButtonColumn3
        '
        Me.DataGridViewButtonColumn3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn3.HeaderText = "History"
        Me.DataGridViewButtonColumn3.Name = "DataGridViewButtonColumn3"
        Me.DataGridViewButtonColumn3.ReadOnly = True
        Me.DataGridViewButtonColumn3.Text = "History"
        Me.DataGridViewButtonColumn3.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn3.Visible = False
        '
        'DataGridViewButtonColumn4
        '
        Me.DataGridViewButtonColumn4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn4.HeaderText = "Add Prescription"
        Me.DataGridViewButtonColumn4.Name = "DataGridViewButtonColumn4"
        Me.DataGridViewButtonColumn4.ReadOnly = True
        Me.DataGridViewButtonColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn4.Text = "Add Prescription"
        Me.DataGridViewButtonColumn4.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(450, 80)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(171, 54)
        Me.LinkLabel2.TabIndex = 528
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "No Data Found." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do you want to Add New? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click H" & _
    "ere"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtcomplaint
        '
        Me.txtcomplaint.BackColor = System.Drawing.Color.White
        Me.txtcomplaint.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcomplaint.Location = New System.Drawing.Point(14, 21)
        Me.txtcomplaint.Name = "txtcomplaint"
        Me.txtcomplaint.Size = New System.Drawing.Size(1031, 27)
        Me.txtcomplaint.TabIndex = 359
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.Color.White
        Me.txt5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(28, 31)
        Me.txt5.Multiline = True
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(1030, 95)
        Me.txt5.TabIndex = 403
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(26, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 18)
        Me.Label7.TabIndex = 404
        Me.Label7.Text = "Complaint"
        '
        'history1
        '
        Me.history1.Controls.Add(Me.GroupBox1)
        Me.history1.Controls.Add(Me.txt1)
        Me.history1.Controls.Add(Me.Label9)
        Me.history1.Location = New System.Drawing.Point(4, 27)
        Me.history1.Name = "history1"
        Me.history1.Padding = New System.Windows.Forms.Padding(3)
        Me.history1.Size = New System.Drawing.Size(1087, 462)
        Me.history1.TabIndex = 2
        Me.history1.Text = "History"
        Me.history1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dgvhistory)
        Me.GroupBox1.Controls.Add(Me.LinkLabel3)
        Me.GroupBox1.Controls.Add(Me.txthistory)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 135)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1059, 327)
        Me.GroupBox1.TabIndex = 361
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search"
        '
        'dgvhistory
        '
        Me.dgvhistory.AllowUserToAddRows = False
        Me.dgvhistory.AllowUserToDeleteRows = False
        Me.dgvhistory.BackgroundColor = System.Drawing.Color.White
        Me.dgvhistory.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvhistory.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvhistory.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvhistory.ColumnHeadersHeight = 25
        Me.dgvhistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvhistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.edit, Me.Cancel, Me.history, Me.Prescription, Me.SN})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvhistory.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvhistory.EnableHeadersVisualStyles = False
        Me.dgvhistory.GridColor = System.Drawing.Color.Silver
        Me.dgvhistory.Location = New System.Drawing.Point(14, 49)
        Me.dgvhistory.Name = "dgvhistory"
        Me.dgvhistory.ReadOnly = True
        Me.dgvhistory.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvhistory.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvhistory.RowHeadersVisible = False
        Me.dgvhistory.RowHeadersWidth = 15
        Me.dgvhistory.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvhistory.RowTemplate.Height = 25
        Me.dgvhistory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvhistory.Size = New System.Drawing.Size(1031, 270)
        Me.dgvhistory.TabIndex = 358
        '
        'edit
        '
        Me.edit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.edit.HeaderText = "Update"
        Me.edit.Name = "edit"
        Me.edit.ReadOnly = True
        Me.edit.Text = "Update"
        Me.edit.UseColumnTextForButtonValue = True
        Me.edit.Visible = False
        '
        'Cancel
        '
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Cancel.HeaderText = "Cancel"
        Me.Cancel.Name = "Cancel"
        Me.Cancel.ReadOnly = True
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseColumnTextForButtonValue = True
        Me.Cancel.Visible = False
        '
        'history
        '
        Me.history.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.history.HeaderText = "History"
        Me.history.Name = "history"
        Me.history.ReadOnly = True
        Me.history.Text = "History"
        Me.history.UseColumnTextForButtonValue = True
        Me.history.Visible = False
        '
        'Prescription
        '
        Me.Prescription.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Prescription.HeaderText = "Add Prescription"
        Me.Prescription.Name = "Prescription"
        Me.Prescription.ReadOnly = True
        Me.Prescription.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Prescription.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Prescription.Text = "Add Prescription"
        Me.Prescription.UseColumnTextForButtonValue = True
        Me.Prescription.Visible = False
        '
        'SN
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SN.DefaultCellStyle = DataGridViewCellStyle8
        Me.SN.HeaderText = "SN"
        Me.SN.Name = "SN"
        Me.SN.ReadOnly = True
        Me.SN.Visible = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(450, 80)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(171, 54)
        Me.LinkLabel3.TabIndex = 529
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "No Data Found." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do you want to Add New? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click H" & _
    "ere"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txthistory
        '
        Me.txthistory.BackColor = System.Drawing.Color.White
        Me.txthistory.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthistory.Location = New System.Drawing.Point(14, 21)
        Me.txthistory.Name = "txthistory"
        Me.txthistory.Size = New System.Drawing.Size(1031, 27)
        Me.txthistory.TabIndex = 359
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.White
        Me.txt1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(30, 30)
        Me.txt1.Multiline = True
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(1030, 95)
        Me.txt1.TabIndex = 178
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(25, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 18)
        Me.Label9.TabIndex = 179
        Me.Label9.Text = "History"
        '
        'examination
        '
        Me.examination.Controls.Add(Me.GroupBox4)
        Me.examination.Controls.Add(Me.txt2)
        Me.examination.Controls.Add(Me.Label2)
        Me.examination.Location = New System.Drawing.Point(4, 27)
        Me.examination.Name = "examination"
        Me.examination.Padding = New System.Windows.Forms.Padding(3)
        Me.examination.Size = New System.Drawing.Size(1087, 462)
        Me.examination.TabIndex = 4
        Me.examination.Text = "Examination"
        Me.examination.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.dgvexam)
        Me.GroupBox4.Controls.Add(Me.LinkLabel4)
        Me.GroupBox4.Controls.Add(Me.txtexam)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 135)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1059, 327)
        Me.GroupBox4.TabIndex = 362
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Search"
        '
        'dgvexam
        '
        Me.dgvexam.AllowUserToAddRows = False
        Me.dgvexam.AllowUserToDeleteRows = False
        Me.dgvexam.BackgroundColor = System.Drawing.Color.White
        Me.dgvexam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvexam.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvexam.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvexam.ColumnHeadersHeight = 25
        Me.dgvexam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvexam.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn5, Me.DataGridViewButtonColumn6, Me.DataGridViewButtonColumn7, Me.DataGridViewButtonColumn8, Me.DataGridViewTextBoxColumn2})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvexam.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvexam.EnableHeadersVisualStyles = False
        Me.dgvexam.GridColor = System.Drawing.Color.Silver
        Me.dgvexam.Location = New System.Drawing.Point(14, 49)
        Me.dgvexam.Name = "dgvexam"
        Me.dgvexam.ReadOnly = True
        Me.dgvexam.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvexam.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvexam.RowHeadersVisible = False
        Me.dgvexam.RowHeadersWidth = 15
        Me.dgvexam.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvexam.RowTemplate.Height = 25
        Me.dgvexam.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvexam.Size = New System.Drawing.Size(1031, 262)
        Me.dgvexam.TabIndex = 358
        '
        'DataGridViewButtonColumn5
        '
        Me.DataGridViewButtonColumn5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn5.HeaderText = "Update"
        Me.DataGridViewButtonColumn5.Name = "DataGridViewButtonColumn5"
        Me.DataGridViewButtonColumn5.ReadOnly = True
        Me.DataGridViewButtonColumn5.Text = "Update"
        Me.DataGridViewButtonColumn5.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn5.Visible = False
        '
        'DataGridViewButtonColumn6
        '
        Me.DataGridViewButtonColumn6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn6.HeaderText = "Cancel"
        Me.DataGridViewButtonColumn6.Name = "DataGridViewButtonColumn6"
        Me.DataGridViewButtonColumn6.ReadOnly = True
        Me.DataGridViewButtonColumn6.Text = "Cancel"
        Me.DataGridViewButtonColumn6.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn6.Visible = False
        '
        'DataGridViewButtonColumn7
        '
        Me.DataGridViewButtonColumn7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn7.HeaderText = "History"
        Me.DataGridViewButtonColumn7.Name = "DataGridViewButtonColumn7"
        Me.DataGridViewButtonColumn7.ReadOnly = True
        Me.DataGridViewButtonColumn7.Text = "History"
        Me.DataGridViewButtonColumn7.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn7.Visible = False
        '
        'DataGridViewButtonColumn8
        '
        Me.DataGridViewButtonColumn8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn8.HeaderText = "Add Prescription"
        Me.DataGridViewButtonColumn8.Name = "DataGridViewButtonColumn8"
        Me.DataGridViewButtonColumn8.ReadOnly = True
        Me.DataGridViewButtonColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn8.Text = "Add Prescription"
        Me.DataGridViewButtonColumn8.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn2.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(450, 80)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(171, 54)
        Me.LinkLabel4.TabIndex = 530
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "No Data Found." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do you want to Add New? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click H" & _
    "ere"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtexam
        '
        Me.txtexam.BackColor = System.Drawing.Color.White
        Me.txtexam.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtexam.Location = New System.Drawing.Point(14, 21)
        Me.txtexam.Name = "txtexam"
        Me.txtexam.Size = New System.Drawing.Size(1031, 27)
        Me.txtexam.TabIndex = 359
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.White
        Me.txt2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(30, 30)
        Me.txt2.Multiline = True
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(1030, 95)
        Me.txt2.TabIndex = 180
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(27, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 18)
        Me.Label2.TabIndex = 181
        Me.Label2.Text = "Examination"
        '
        'diagnosis
        '
        Me.diagnosis.Controls.Add(Me.GroupBox5)
        Me.diagnosis.Controls.Add(Me.txt6)
        Me.diagnosis.Controls.Add(Me.Label6)
        Me.diagnosis.Location = New System.Drawing.Point(4, 27)
        Me.diagnosis.Name = "diagnosis"
        Me.diagnosis.Padding = New System.Windows.Forms.Padding(3)
        Me.diagnosis.Size = New System.Drawing.Size(1087, 462)
        Me.diagnosis.TabIndex = 7
        Me.diagnosis.Text = "Diagnosis"
        Me.diagnosis.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.dgvdiagnosis)
        Me.GroupBox5.Controls.Add(Me.LinkLabel5)
        Me.GroupBox5.Controls.Add(Me.txtdiagnosis)
        Me.GroupBox5.Location = New System.Drawing.Point(14, 136)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1059, 327)
        Me.GroupBox5.TabIndex = 407
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Search"
        '
        'dgvdiagnosis
        '
        Me.dgvdiagnosis.AllowUserToAddRows = False
        Me.dgvdiagnosis.AllowUserToDeleteRows = False
        Me.dgvdiagnosis.BackgroundColor = System.Drawing.Color.White
        Me.dgvdiagnosis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvdiagnosis.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvdiagnosis.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgvdiagnosis.ColumnHeadersHeight = 25
        Me.dgvdiagnosis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvdiagnosis.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn9, Me.DataGridViewButtonColumn10, Me.DataGridViewButtonColumn11, Me.DataGridViewButtonColumn12, Me.DataGridViewTextBoxColumn3})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvdiagnosis.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgvdiagnosis.EnableHeadersVisualStyles = False
        Me.dgvdiagnosis.GridColor = System.Drawing.Color.Silver
        Me.dgvdiagnosis.Location = New System.Drawing.Point(14, 49)
        Me.dgvdiagnosis.Name = "dgvdiagnosis"
        Me.dgvdiagnosis.ReadOnly = True
        Me.dgvdiagnosis.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvdiagnosis.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvdiagnosis.RowHeadersVisible = False
        Me.dgvdiagnosis.RowHeadersWidth = 15
        Me.dgvdiagnosis.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvdiagnosis.RowTemplate.Height = 25
        Me.dgvdiagnosis.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvdiagnosis.Size = New System.Drawing.Size(1031, 262)
        Me.dgvdiagnosis.TabIndex = 358
        '
        'DataGridViewButtonColumn9
        '
        Me.DataGridViewButtonColumn9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn9.HeaderText = "Update"
        Me.DataGridViewButtonColumn9.Name = "DataGridViewButtonColumn9"
        Me.DataGridViewButtonColumn9.ReadOnly = True
        Me.DataGridViewButtonColumn9.Text = "Update"
        Me.DataGridViewButtonColumn9.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn9.Visible = False
        '
        'DataGridViewButtonColumn10
        '
        Me.DataGridViewButtonColumn10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn10.HeaderText = "Cancel"
        Me.DataGridViewButtonColumn10.Name = "DataGridViewButtonColumn10"
        Me.DataGridViewButtonColumn10.ReadOnly = True
        Me.DataGridViewButtonColumn10.Text = "Cancel"
        Me.DataGridViewButtonColumn10.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn10.Visible = False
        '
        'DataGridViewButtonColumn11
        '
        Me.DataGridViewButtonColumn11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn11.HeaderText = "History"
        Me.DataGridViewButtonColumn11.Name = "DataGridViewButtonColumn11"
        Me.DataGridViewButtonColumn11.ReadOnly = True
        Me.DataGridViewButtonColumn11.Text = "History"
        Me.DataGridViewButtonColumn11.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn11.Visible = False
        '
        'DataGridViewButtonColumn12
        '
        Me.DataGridViewButtonColumn12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn12.HeaderText = "Add Prescription"
        Me.DataGridViewButtonColumn12.Name = "DataGridViewButtonColumn12"
        Me.DataGridViewButtonColumn12.ReadOnly = True
        Me.DataGridViewButtonColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn12.Text = "Add Prescription"
        Me.DataGridViewButtonColumn12.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn3.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(450, 80)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(171, 54)
        Me.LinkLabel5.TabIndex = 531
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "No Data Found." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do you want to Add New? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click H" & _
    "ere"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtdiagnosis
        '
        Me.txtdiagnosis.BackColor = System.Drawing.Color.White
        Me.txtdiagnosis.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdiagnosis.Location = New System.Drawing.Point(14, 21)
        Me.txtdiagnosis.Name = "txtdiagnosis"
        Me.txtdiagnosis.Size = New System.Drawing.Size(1031, 27)
        Me.txtdiagnosis.TabIndex = 359
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.Color.White
        Me.txt6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(30, 30)
        Me.txt6.Multiline = True
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(1030, 95)
        Me.txt6.TabIndex = 405
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(27, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 18)
        Me.Label6.TabIndex = 406
        Me.Label6.Text = "Diagnosis"
        '
        'investigation
        '
        Me.investigation.Controls.Add(Me.GroupBox6)
        Me.investigation.Controls.Add(Me.txt3)
        Me.investigation.Controls.Add(Me.Label3)
        Me.investigation.Location = New System.Drawing.Point(4, 27)
        Me.investigation.Name = "investigation"
        Me.investigation.Padding = New System.Windows.Forms.Padding(3)
        Me.investigation.Size = New System.Drawing.Size(1087, 462)
        Me.investigation.TabIndex = 5
        Me.investigation.Text = "Investigation"
        Me.investigation.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.dgvinvestigation)
        Me.GroupBox6.Controls.Add(Me.LinkLabel6)
        Me.GroupBox6.Controls.Add(Me.txtinvestigation)
        Me.GroupBox6.Location = New System.Drawing.Point(14, 137)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1059, 327)
        Me.GroupBox6.TabIndex = 363
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Search"
        '
        'dgvinvestigation
        '
        Me.dgvinvestigation.AllowUserToAddRows = False
        Me.dgvinvestigation.AllowUserToDeleteRows = False
        Me.dgvinvestigation.BackgroundColor = System.Drawing.Color.White
        Me.dgvinvestigation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvinvestigation.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvinvestigation.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgvinvestigation.ColumnHeadersHeight = 25
        Me.dgvinvestigation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvinvestigation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn13, Me.DataGridViewButtonColumn14, Me.DataGridViewButtonColumn15, Me.DataGridViewButtonColumn16, Me.DataGridViewTextBoxColumn4})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvinvestigation.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgvinvestigation.EnableHeadersVisualStyles = False
        Me.dgvinvestigation.GridColor = System.Drawing.Color.Silver
        Me.dgvinvestigation.Location = New System.Drawing.Point(14, 49)
        Me.dgvinvestigation.Name = "dgvinvestigation"
        Me.dgvinvestigation.ReadOnly = True
        Me.dgvinvestigation.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvinvestigation.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dgvinvestigation.RowHeadersVisible = False
        Me.dgvinvestigation.RowHeadersWidth = 15
        Me.dgvinvestigation.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvinvestigation.RowTemplate.Height = 25
        Me.dgvinvestigation.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvinvestigation.Size = New System.Drawing.Size(1031, 262)
        Me.dgvinvestigation.TabIndex = 358
        '
        'DataGridViewButtonColumn13
        '
        Me.DataGridViewButtonColumn13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn13.HeaderText = "Update"
        Me.DataGridViewButtonColumn13.Name = "DataGridViewButtonColumn13"
        Me.DataGridViewButtonColumn13.ReadOnly = True
        Me.DataGridViewButtonColumn13.Text = "Update"
        Me.DataGridViewButtonColumn13.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn13.Visible = False
        '
        'DataGridViewButtonColumn14
        '
        Me.DataGridViewButtonColumn14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn14.HeaderText = "Cancel"
        Me.DataGridViewButtonColumn14.Name = "DataGridViewButtonColumn14"
        Me.DataGridViewButtonColumn14.ReadOnly = True
        Me.DataGridViewButtonColumn14.Text = "Cancel"
        Me.DataGridViewButtonColumn14.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn14.Visible = False
        '
        'DataGridViewButtonColumn15
        '
        Me.DataGridViewButtonColumn15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn15.HeaderText = "History"
        Me.DataGridViewButtonColumn15.Name = "DataGridViewButtonColumn15"
        Me.DataGridViewButtonColumn15.ReadOnly = True
        Me.DataGridViewButtonColumn15.Text = "History"
        Me.DataGridViewButtonColumn15.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn15.Visible = False
        '
        'DataGridViewButtonColumn16
        '
        Me.DataGridViewButtonColumn16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn16.HeaderText = "Add Prescription"
        Me.DataGridViewButtonColumn16.Name = "DataGridViewButtonColumn16"
        Me.DataGridViewButtonColumn16.ReadOnly = True
        Me.DataGridViewButtonColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn16.Text = "Add Prescription"
        Me.DataGridViewButtonColumn16.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn4.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(450, 80)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(171, 54)
        Me.LinkLabel6.TabIndex = 531
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "No Data Found." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do you want to Add New? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click H" & _
    "ere"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtinvestigation
        '
        Me.txtinvestigation.BackColor = System.Drawing.Color.White
        Me.txtinvestigation.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinvestigation.Location = New System.Drawing.Point(14, 21)
        Me.txtinvestigation.Name = "txtinvestigation"
        Me.txtinvestigation.Size = New System.Drawing.Size(1031, 27)
        Me.txtinvestigation.TabIndex = 359
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.Color.White
        Me.txt3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(30, 30)
        Me.txt3.Multiline = True
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(1030, 95)
        Me.txt3.TabIndex = 182
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(29, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 18)
        Me.Label3.TabIndex = 183
        Me.Label3.Text = "Investigation"
        '
        'medicines
        '
        Me.medicines.Controls.Add(Me.groupbox11)
        Me.medicines.Location = New System.Drawing.Point(4, 27)
        Me.medicines.Name = "medicines"
        Me.medicines.Padding = New System.Windows.Forms.Padding(3)
        Me.medicines.Size = New System.Drawing.Size(1087, 462)
        Me.medicines.TabIndex = 0
        Me.medicines.Text = "Medicines"
        Me.medicines.UseVisualStyleBackColor = True
        '
        'groupbox11
        '
        Me.groupbox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.groupbox11.Controls.Add(Me.txtduration)
        Me.groupbox11.Controls.Add(Me.lstproduct)
        Me.groupbox11.Controls.Add(Me.Button4)
        Me.groupbox11.Controls.Add(Me.Button3)
        Me.groupbox11.Controls.Add(Me.txtdosage)
        Me.groupbox11.Controls.Add(Me.txtmid)
        Me.groupbox11.Controls.Add(Me.Label59)
        Me.groupbox11.Controls.Add(Me.Label58)
        Me.groupbox11.Controls.Add(Me.txtunit)
        Me.groupbox11.Controls.Add(Me.txtcomposition)
        Me.groupbox11.Controls.Add(Me.cbeve)
        Me.groupbox11.Controls.Add(Me.cbaft)
        Me.groupbox11.Controls.Add(Me.cbmor)
        Me.groupbox11.Controls.Add(Me.Label51)
        Me.groupbox11.Controls.Add(Me.cmbfreq)
        Me.groupbox11.Controls.Add(Me.cmbintake)
        Me.groupbox11.Controls.Add(Me.Label50)
        Me.groupbox11.Controls.Add(Me.Label53)
        Me.groupbox11.Controls.Add(Me.Label52)
        Me.groupbox11.Controls.Add(Me.dgv)
        Me.groupbox11.Controls.Add(Me.btnadd)
        Me.groupbox11.Controls.Add(Me.txtmedicine)
        Me.groupbox11.Controls.Add(Me.Label37)
        Me.groupbox11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupbox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.groupbox11.Location = New System.Drawing.Point(5, -5)
        Me.groupbox11.Name = "groupbox11"
        Me.groupbox11.Size = New System.Drawing.Size(1079, 462)
        Me.groupbox11.TabIndex = 402
        Me.groupbox11.TabStop = False
        Me.groupbox11.Text = "Medicines"
        '
        'txtduration
        '
        Me.txtduration.DropDownHeight = 150
        Me.txtduration.DropDownWidth = 120
        Me.txtduration.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtduration.FormattingEnabled = True
        Me.txtduration.IntegralHeight = False
        Me.txtduration.Items.AddRange(New Object() {"1 DAY", "2 DAYS", "3 DAYS", "5 DAYS", "7 DAYS", "10 DAYS", "15 DAYS", "20 DAYS", "25 DAYS", "1 MONTH", "2 MONTHS", "40 DAYS", "45 DAYS", "45 DAYS/SOS", "3 MONTHS", "4 MONTHS", "6 MONTHS", "SOS"})
        Me.txtduration.Location = New System.Drawing.Point(858, 69)
        Me.txtduration.Name = "txtduration"
        Me.txtduration.Size = New System.Drawing.Size(100, 27)
        Me.txtduration.TabIndex = 521
        '
        'lstproduct
        '
        Me.lstproduct.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.lstproduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.id, Me.Med, Me.Composition, Me.freq})
        Me.lstproduct.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstproduct.FullRowSelect = True
        Me.lstproduct.GridLines = True
        Me.lstproduct.Location = New System.Drawing.Point(10, 66)
        Me.lstproduct.Name = "lstproduct"
        Me.lstproduct.Size = New System.Drawing.Size(494, 207)
        Me.lstproduct.TabIndex = 520
        Me.lstproduct.UseCompatibleStateImageBehavior = False
        Me.lstproduct.View = System.Windows.Forms.View.Details
        Me.lstproduct.Visible = False
        '
        'id
        '
        Me.id.Text = "id"
        Me.id.Width = 0
        '
        'Med
        '
        Me.Med.Text = "Medicine"
        Me.Med.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Med.Width = 253
        '
        'Composition
        '
        Me.Composition.Text = "Composition"
        Me.Composition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Composition.Width = 241
        '
        'freq
        '
        Me.freq.Text = "Frequency"
        Me.freq.Width = 144
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1013, 120)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 30)
        Me.Button4.TabIndex = 511
        Me.Button4.Text = "Down"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(960, 120)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(47, 30)
        Me.Button3.TabIndex = 510
        Me.Button3.Text = "Up"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtdosage
        '
        Me.txtdosage.DropDownHeight = 150
        Me.txtdosage.DropDownWidth = 120
        Me.txtdosage.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdosage.FormattingEnabled = True
        Me.txtdosage.IntegralHeight = False
        Me.txtdosage.Items.AddRange(New Object() {"½", "1", "2", "3", "4"})
        Me.txtdosage.Location = New System.Drawing.Point(630, 40)
        Me.txtdosage.Name = "txtdosage"
        Me.txtdosage.Size = New System.Drawing.Size(100, 27)
        Me.txtdosage.TabIndex = 509
        '
        'txtmid
        '
        Me.txtmid.BackColor = System.Drawing.Color.White
        Me.txtmid.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmid.Location = New System.Drawing.Point(226, 5)
        Me.txtmid.Name = "txtmid"
        Me.txtmid.Size = New System.Drawing.Size(37, 27)
        Me.txtmid.TabIndex = 508
        Me.txtmid.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(658, 77)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(36, 19)
        Me.Label59.TabIndex = 507
        Me.Label59.Text = "Unit"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(654, 20)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(42, 19)
        Me.Label58.TabIndex = 506
        Me.Label58.Text = "Dose"
        '
        'txtunit
        '
        Me.txtunit.DropDownHeight = 150
        Me.txtunit.DropDownWidth = 120
        Me.txtunit.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtunit.FormattingEnabled = True
        Me.txtunit.IntegralHeight = False
        Me.txtunit.Items.AddRange(New Object() {"OD", "BD", "TDS", "QID", "HS"})
        Me.txtunit.Location = New System.Drawing.Point(630, 98)
        Me.txtunit.Name = "txtunit"
        Me.txtunit.Size = New System.Drawing.Size(100, 27)
        Me.txtunit.TabIndex = 505
        '
        'txtcomposition
        '
        Me.txtcomposition.BackColor = System.Drawing.Color.White
        Me.txtcomposition.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcomposition.Location = New System.Drawing.Point(268, 37)
        Me.txtcomposition.Name = "txtcomposition"
        Me.txtcomposition.Size = New System.Drawing.Size(236, 27)
        Me.txtcomposition.TabIndex = 504
        '
        'cbeve
        '
        Me.cbeve.AutoSize = True
        Me.cbeve.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbeve.Location = New System.Drawing.Point(514, 90)
        Me.cbeve.Name = "cbeve"
        Me.cbeve.Size = New System.Drawing.Size(63, 23)
        Me.cbeve.TabIndex = 503
        Me.cbeve.Text = "Night"
        Me.cbeve.UseVisualStyleBackColor = True
        '
        'cbaft
        '
        Me.cbaft.AutoSize = True
        Me.cbaft.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaft.Location = New System.Drawing.Point(514, 65)
        Me.cbaft.Name = "cbaft"
        Me.cbaft.Size = New System.Drawing.Size(92, 23)
        Me.cbaft.TabIndex = 502
        Me.cbaft.Text = "Afternoon"
        Me.cbaft.UseVisualStyleBackColor = True
        '
        'cbmor
        '
        Me.cbmor.AutoSize = True
        Me.cbmor.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbmor.Location = New System.Drawing.Point(514, 40)
        Me.cbmor.Name = "cbmor"
        Me.cbmor.Size = New System.Drawing.Size(82, 23)
        Me.cbmor.TabIndex = 501
        Me.cbmor.Text = "Morning"
        Me.cbmor.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(534, 17)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(75, 19)
        Me.Label51.TabIndex = 350
        Me.Label51.Text = "Frequency"
        '
        'cmbfreq
        '
        Me.cmbfreq.DropDownHeight = 150
        Me.cmbfreq.DropDownWidth = 120
        Me.cmbfreq.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbfreq.FormattingEnabled = True
        Me.cmbfreq.IntegralHeight = False
        Me.cmbfreq.Items.AddRange(New Object() {"O-----X-----X", "X-----O-----X", "X-----X-----O"})
        Me.cmbfreq.Location = New System.Drawing.Point(511, 118)
        Me.cmbfreq.Name = "cmbfreq"
        Me.cmbfreq.Size = New System.Drawing.Size(111, 27)
        Me.cmbfreq.TabIndex = 37
        '
        'cmbintake
        '
        Me.cmbintake.DropDownHeight = 150
        Me.cmbintake.DropDownWidth = 120
        Me.cmbintake.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbintake.FormattingEnabled = True
        Me.cmbintake.IntegralHeight = False
        Me.cmbintake.Items.AddRange(New Object() {"-", "Before Meal", "Atfer Meal", "With Meal", "At Night", "Before Sleep", "After Breakfast"})
        Me.cmbintake.Location = New System.Drawing.Point(746, 69)
        Me.cmbintake.Name = "cmbintake"
        Me.cmbintake.Size = New System.Drawing.Size(100, 27)
        Me.cmbintake.TabIndex = 38
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(341, 15)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(90, 19)
        Me.Label50.TabIndex = 349
        Me.Label50.Text = "Composition"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(873, 47)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 19)
        Me.Label53.TabIndex = 352
        Me.Label53.Text = "Duration"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(770, 47)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 19)
        Me.Label52.TabIndex = 351
        Me.Label52.Text = "Intake"
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.dgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv.BackgroundColor = System.Drawing.Color.White
        Me.dgv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dgv.ColumnHeadersHeight = 25
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Delete, Me.medicine, Me.Compo, Me.Dosage, Me.unit, Me.mor, Me.aft, Me.eve, Me.Frequency, Me.Intake, Me.Duration, Me.did})
        Me.dgv.EnableHeadersVisualStyles = False
        Me.dgv.Location = New System.Drawing.Point(9, 151)
        Me.dgv.Name = "dgv"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.DarkSlateGray
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.dgv.RowHeadersVisible = False
        Me.dgv.RowHeadersWidth = 20
        Me.dgv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv.Size = New System.Drawing.Size(1064, 305)
        Me.dgv.TabIndex = 348
        Me.dgv.TabStop = False
        '
        'Delete
        '
        Me.Delete.HeaderText = "Delete"
        Me.Delete.Name = "Delete"
        Me.Delete.Text = "Delete"
        Me.Delete.UseColumnTextForButtonValue = True
        '
        'medicine
        '
        Me.medicine.HeaderText = "Medicine"
        Me.medicine.Name = "medicine"
        '
        'Compo
        '
        Me.Compo.HeaderText = "Compo"
        Me.Compo.Name = "Compo"
        '
        'Dosage
        '
        Me.Dosage.HeaderText = "Dosage"
        Me.Dosage.Name = "Dosage"
        '
        'unit
        '
        Me.unit.HeaderText = "Unit"
        Me.unit.Name = "unit"
        '
        'mor
        '
        Me.mor.HeaderText = "Mor"
        Me.mor.Name = "mor"
        '
        'aft
        '
        Me.aft.HeaderText = "Aft"
        Me.aft.Name = "aft"
        '
        'eve
        '
        Me.eve.HeaderText = "Eve"
        Me.eve.Name = "eve"
        '
        'Frequency
        '
        Me.Frequency.HeaderText = "Frequency"
        Me.Frequency.Name = "Frequency"
        '
        'Intake
        '
        Me.Intake.HeaderText = "Intake"
        Me.Intake.Name = "Intake"
        '
        'Duration
        '
        Me.Duration.HeaderText = "Duration"
        Me.Duration.Name = "Duration"
        '
        'did
        '
        Me.did.HeaderText = "did"
        Me.did.Name = "did"
        '
        'btnadd
        '
        Me.btnadd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnadd.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnadd.Location = New System.Drawing.Point(973, 59)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(78, 45)
        Me.btnadd.TabIndex = 40
        Me.btnadd.Text = "Add"
        Me.btnadd.UseVisualStyleBackColor = False
        '
        'txtmedicine
        '
        Me.txtmedicine.BackColor = System.Drawing.Color.White
        Me.txtmedicine.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmedicine.Location = New System.Drawing.Point(9, 37)
        Me.txtmedicine.Name = "txtmedicine"
        Me.txtmedicine.Size = New System.Drawing.Size(254, 27)
        Me.txtmedicine.TabIndex = 35
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(106, 15)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(69, 19)
        Me.Label37.TabIndex = 175
        Me.Label37.Text = "Medicine"
        '
        'advice
        '
        Me.advice.Controls.Add(Me.GroupBox7)
        Me.advice.Controls.Add(Me.txt4)
        Me.advice.Controls.Add(Me.Label4)
        Me.advice.Location = New System.Drawing.Point(4, 27)
        Me.advice.Name = "advice"
        Me.advice.Padding = New System.Windows.Forms.Padding(3)
        Me.advice.Size = New System.Drawing.Size(1087, 462)
        Me.advice.TabIndex = 6
        Me.advice.Text = "Advice"
        Me.advice.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.dgvadvice)
        Me.GroupBox7.Controls.Add(Me.LinkLabel7)
        Me.GroupBox7.Controls.Add(Me.txtadvice)
        Me.GroupBox7.Location = New System.Drawing.Point(14, 135)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1059, 327)
        Me.GroupBox7.TabIndex = 363
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Search"
        '
        'dgvadvice
        '
        Me.dgvadvice.AllowUserToAddRows = False
        Me.dgvadvice.AllowUserToDeleteRows = False
        Me.dgvadvice.BackgroundColor = System.Drawing.Color.White
        Me.dgvadvice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvadvice.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvadvice.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.dgvadvice.ColumnHeadersHeight = 25
        Me.dgvadvice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvadvice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn17, Me.DataGridViewButtonColumn18, Me.DataGridViewButtonColumn19, Me.DataGridViewButtonColumn20, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvadvice.DefaultCellStyle = DataGridViewCellStyle24
        Me.dgvadvice.EnableHeadersVisualStyles = False
        Me.dgvadvice.GridColor = System.Drawing.Color.Silver
        Me.dgvadvice.Location = New System.Drawing.Point(14, 49)
        Me.dgvadvice.Name = "dgvadvice"
        Me.dgvadvice.ReadOnly = True
        Me.dgvadvice.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvadvice.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.dgvadvice.RowHeadersVisible = False
        Me.dgvadvice.RowHeadersWidth = 15
        Me.dgvadvice.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvadvice.RowTemplate.Height = 25
        Me.dgvadvice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvadvice.Size = New System.Drawing.Size(1031, 262)
        Me.dgvadvice.TabIndex = 358
        '
        'DataGridViewButtonColumn17
        '
        Me.DataGridViewButtonColumn17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn17.HeaderText = "Update"
        Me.DataGridViewButtonColumn17.Name = "DataGridViewButtonColumn17"
        Me.DataGridViewButtonColumn17.ReadOnly = True
        Me.DataGridViewButtonColumn17.Text = "Update"
        Me.DataGridViewButtonColumn17.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn17.Visible = False
        '
        'DataGridViewButtonColumn18
        '
        Me.DataGridViewButtonColumn18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn18.HeaderText = "Cancel"
        Me.DataGridViewButtonColumn18.Name = "DataGridViewButtonColumn18"
        Me.DataGridViewButtonColumn18.ReadOnly = True
        Me.DataGridViewButtonColumn18.Text = "Cancel"
        Me.DataGridViewButtonColumn18.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn18.Visible = False
        '
        'DataGridViewButtonColumn19
        '
        Me.DataGridViewButtonColumn19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn19.HeaderText = "History"
        Me.DataGridViewButtonColumn19.Name = "DataGridViewButtonColumn19"
        Me.DataGridViewButtonColumn19.ReadOnly = True
        Me.DataGridViewButtonColumn19.Text = "History"
        Me.DataGridViewButtonColumn19.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn19.Visible = False
        '
        'DataGridViewButtonColumn20
        '
        Me.DataGridViewButtonColumn20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn20.HeaderText = "Add Prescription"
        Me.DataGridViewButtonColumn20.Name = "DataGridViewButtonColumn20"
        Me.DataGridViewButtonColumn20.ReadOnly = True
        Me.DataGridViewButtonColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn20.Text = "Add Prescription"
        Me.DataGridViewButtonColumn20.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn5.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(450, 80)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(171, 54)
        Me.LinkLabel7.TabIndex = 531
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "No Data Found." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Do you want to Add New? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click H" & _
    "ere"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtadvice
        '
        Me.txtadvice.BackColor = System.Drawing.Color.White
        Me.txtadvice.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadvice.Location = New System.Drawing.Point(14, 21)
        Me.txtadvice.Name = "txtadvice"
        Me.txtadvice.Size = New System.Drawing.Size(1031, 27)
        Me.txtadvice.TabIndex = 359
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.Color.White
        Me.txt4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(30, 30)
        Me.txt4.Multiline = True
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(1030, 95)
        Me.txt4.TabIndex = 184
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(28, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 18)
        Me.Label4.TabIndex = 185
        Me.Label4.Text = "Advice"
        '
        'txtname
        '
        Me.txtname.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtname.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(24, 32)
        Me.txtname.MaxLength = 50
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(343, 26)
        Me.txtname.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.txtpatientid)
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtheaderid)
        Me.Panel2.Controls.Add(Me.txtmobile)
        Me.Panel2.Controls.Add(Me.txtaddress)
        Me.Panel2.Controls.Add(Me.txtgender)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.txtage)
        Me.Panel2.Controls.Add(Me.txtupid)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.txtpatient)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Location = New System.Drawing.Point(8, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1091, 74)
        Me.Panel2.TabIndex = 386
        '
        'txtpatientid
        '
        Me.txtpatientid.BackColor = System.Drawing.Color.White
        Me.txtpatientid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpatientid.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientid.ForeColor = System.Drawing.Color.Black
        Me.txtpatientid.Location = New System.Drawing.Point(213, 9)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.Size = New System.Drawing.Size(56, 16)
        Me.txtpatientid.TabIndex = 533
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(999, 17)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(79, 36)
        Me.LinkLabel1.TabIndex = 531
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Edit Patient" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Details"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(16, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 18)
        Me.Label11.TabIndex = 532
        Me.Label11.Text = "Search UPID / Name / Mobile"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(706, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 18)
        Me.Label1.TabIndex = 529
        Me.Label1.Text = "Mobile"
        '
        'txtheaderid
        '
        Me.txtheaderid.BackColor = System.Drawing.Color.White
        Me.txtheaderid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtheaderid.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheaderid.ForeColor = System.Drawing.Color.Black
        Me.txtheaderid.Location = New System.Drawing.Point(275, 9)
        Me.txtheaderid.Name = "txtheaderid"
        Me.txtheaderid.Size = New System.Drawing.Size(56, 16)
        Me.txtheaderid.TabIndex = 518
        '
        'txtmobile
        '
        Me.txtmobile.BackColor = System.Drawing.Color.White
        Me.txtmobile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmobile.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtmobile.Location = New System.Drawing.Point(768, 15)
        Me.txtmobile.MaxLength = 22
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.ReadOnly = True
        Me.txtmobile.Size = New System.Drawing.Size(220, 19)
        Me.txtmobile.TabIndex = 527
        Me.txtmobile.TabStop = False
        '
        'txtaddress
        '
        Me.txtaddress.BackColor = System.Drawing.Color.White
        Me.txtaddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtaddress.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtaddress.Location = New System.Drawing.Point(768, 41)
        Me.txtaddress.MaxLength = 100
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.ReadOnly = True
        Me.txtaddress.Size = New System.Drawing.Size(220, 19)
        Me.txtaddress.TabIndex = 528
        Me.txtaddress.TabStop = False
        '
        'txtgender
        '
        Me.txtgender.BackColor = System.Drawing.Color.White
        Me.txtgender.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtgender.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtgender.Location = New System.Drawing.Point(646, 42)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.ReadOnly = True
        Me.txtgender.Size = New System.Drawing.Size(43, 19)
        Me.txtgender.TabIndex = 517
        Me.txtgender.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(706, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 18)
        Me.Label10.TabIndex = 530
        Me.Label10.Text = "Address"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(590, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 18)
        Me.Label19.TabIndex = 515
        Me.Label19.Text = "Gender"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(499, 43)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 18)
        Me.Label20.TabIndex = 514
        Me.Label20.Text = "Age"
        '
        'txtage
        '
        Me.txtage.BackColor = System.Drawing.Color.White
        Me.txtage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtage.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtage.Location = New System.Drawing.Point(535, 42)
        Me.txtage.MaxLength = 3
        Me.txtage.Name = "txtage"
        Me.txtage.ReadOnly = True
        Me.txtage.Size = New System.Drawing.Size(47, 19)
        Me.txtage.TabIndex = 510
        Me.txtage.TabStop = False
        '
        'txtupid
        '
        Me.txtupid.BackColor = System.Drawing.Color.White
        Me.txtupid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtupid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtupid.Location = New System.Drawing.Point(437, 43)
        Me.txtupid.Name = "txtupid"
        Me.txtupid.ReadOnly = True
        Me.txtupid.Size = New System.Drawing.Size(52, 19)
        Me.txtupid.TabIndex = 76
        Me.txtupid.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(389, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 18)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "Name"
        '
        'txtpatient
        '
        Me.txtpatient.BackColor = System.Drawing.Color.White
        Me.txtpatient.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpatient.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpatient.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtpatient.Location = New System.Drawing.Point(437, 15)
        Me.txtpatient.MaxLength = 50
        Me.txtpatient.Name = "txtpatient"
        Me.txtpatient.ReadOnly = True
        Me.txtpatient.Size = New System.Drawing.Size(252, 19)
        Me.txtpatient.TabIndex = 1
        Me.txtpatient.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(395, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 18)
        Me.Label15.TabIndex = 77
        Me.Label15.Text = "UPID"
        '
        'AddPrescription
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1117, 634)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "AddPrescription"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prescription"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Complaint.ResumeLayout(False)
        Me.Complaint.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvcomplaint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.history1.ResumeLayout(False)
        Me.history1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvhistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.examination.ResumeLayout(False)
        Me.examination.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.dgvexam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.diagnosis.ResumeLayout(False)
        Me.diagnosis.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.dgvdiagnosis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.investigation.ResumeLayout(False)
        Me.investigation.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.dgvinvestigation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.medicines.ResumeLayout(False)
        Me.groupbox11.ResumeLayout(False)
        Me.groupbox11.PerformLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.advice.ResumeLayout(False)
        Me.advice.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.dgvadvice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
