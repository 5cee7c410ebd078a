Partial Class PrescriptionEntry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lstpatient = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.pno = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.PatientName = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.age = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Mobile = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtcnotes = New System.Windows.Forms.TextBox
        Me.cmbbp = New System.Windows.Forms.ComboBox
        Me.cmbthyroid = New System.Windows.Forms.ComboBox
        Me.txtnotes = New System.Windows.Forms.TextBox
        Me.cmbarthritis = New System.Windows.Forms.ComboBox
        Me.cmbdiabetes = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.gbmedicine = New System.Windows.Forms.GroupBox
        Me.btnaddmedicineclose = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtaddfreq = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtaddcompo = New System.Windows.Forms.TextBox
        Me.btnmedicinesave = New System.Windows.Forms.Button
        Me.txtaddmedicine = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtdiagnosis = New System.Windows.Forms.TextBox
        Me.txtadvice = New System.Windows.Forms.TextBox
        Me.txtfandus_re = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtas_re = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtfandus_le = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtref_sph_re = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtref_sph_le = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtref_cyl_re = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtref_cyl_le = New System.Windows.Forms.TextBox
        Me.txtas_le = New System.Windows.Forms.TextBox
        Me.txtref_axis_re = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtref_axis_le = New System.Windows.Forms.TextBox
        Me.txtref_vn_re = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtref_vn_le = New System.Windows.Forms.TextBox
        Me.txtk2_le = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtinvestigation = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtk2_re = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.txthistory = New System.Windows.Forms.TextBox
        Me.cmbbcua_le = New System.Windows.Forms.ComboBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtiol_le = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtk1_le = New System.Windows.Forms.TextBox
        Me.cmbbcua_re = New System.Windows.Forms.ComboBox
        Me.txtk1_re = New System.Windows.Forms.TextBox
        Me.txtdiagnosis_le = New System.Windows.Forms.TextBox
        Me.txtiol_re = New System.Windows.Forms.TextBox
        Me.cmbvnspec_le = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtvn_na = New System.Windows.Forms.TextBox
        Me.txtsph_re = New System.Windows.Forms.TextBox
        Me.txtsph_le = New System.Windows.Forms.TextBox
        Me.txtcyl_re = New System.Windows.Forms.TextBox
        Me.txtcyl_le = New System.Windows.Forms.TextBox
        Me.txtaxis_re = New System.Windows.Forms.TextBox
        Me.txtaxis_le = New System.Windows.Forms.TextBox
        Me.txtvn_re = New System.Windows.Forms.TextBox
        Me.txtvn_le = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtsph_na = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtcyl_na = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtaxis_na = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtal_le = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmbvnspec_re = New System.Windows.Forms.ComboBox
        Me.txtal_re = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.cmbvision_re = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtiop_le = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtiop_re = New System.Windows.Forms.TextBox
        Me.cmbvision_le = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnnew = New System.Windows.Forms.Button
        Me.txtaid = New System.Windows.Forms.TextBox
        Me.txtatime = New System.Windows.Forms.MaskedTextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtadate = New System.Windows.Forms.MaskedTextBox
        Me.txtgender = New System.Windows.Forms.TextBox
        Me.txtheaderid = New System.Windows.Forms.TextBox
        Me.txtpatientid = New System.Windows.Forms.TextBox
        Me.txtaddress = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.txtdosage = New System.Windows.Forms.ComboBox
        Me.txtmid = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtunit = New System.Windows.Forms.ComboBox
        Me.txtcomposition = New System.Windows.Forms.TextBox
        Me.cbeve = New System.Windows.Forms.CheckBox
        Me.cbaft = New System.Windows.Forms.CheckBox
        Me.cbmor = New System.Windows.Forms.CheckBox
        Me.lstproduct = New System.Windows.Forms.ListView
        Me.id = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Med = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Composition = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.freq = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Label51 = New System.Windows.Forms.Label
        Me.cmbfreq = New System.Windows.Forms.ComboBox
        Me.cmbintake = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtduration = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.dgv = New System.Windows.Forms.DataGridView
        Me.Delete = New System.Windows.Forms.DataGridViewButtonColumn
        Me.medicine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Compo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dosage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mor = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.aft = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.eve = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Frequency = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Intake = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duration = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.did = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnadd = New System.Windows.Forms.Button
        Me.txtmedicine = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnclose = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnsave = New System.Windows.Forms.Button
        Me.txtage = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.rbfemale = New System.Windows.Forms.RadioButton
        Me.rbmale = New System.Windows.Forms.RadioButton
        Me.txtmobile = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtpid = New System.Windows.Forms.TextBox
        Me.txtname = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.txtcomplaints = New System.Windows.Forms.TextBox
        Me.txtchk = New System.Windows.Forms.TextBox
        Me.txtid = New System.Windows.Forms.TextBox
        Me.txtrowindex = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.gbmedicine.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lstpatient)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtcnotes)
        Me.Panel1.Controls.Add(Me.cmbbp)
        Me.Panel1.Controls.Add(Me.cmbthyroid)
        Me.Panel1.Controls.Add(Me.txtnotes)
        Me.Panel1.Controls.Add(Me.cmbarthritis)
        Me.Panel1.Controls.Add(Me.cmbdiabetes)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.gbmedicine)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.btnnew)
        Me.Panel1.Controls.Add(Me.txtaid)
        Me.Panel1.Controls.Add(Me.txtatime)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.txtadate)
        Me.Panel1.Controls.Add(Me.txtgender)
        Me.Panel1.Controls.Add(Me.txtheaderid)
        Me.Panel1.Controls.Add(Me.txtpatientid)
        Me.Panel1.Controls.Add(Me.txtaddress)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.btnclose)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.btnsave)
        Me.Panel1.Controls.Add(Me.txtage)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.rbfemale)
        Me.Panel1.Controls.Add(Me.rbmale)
        Me.Panel1.Controls.Add(Me.txtmobile)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtpid)
        Me.Panel1.Controls.Add(Me.txtname)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Controls.Add(Me.txtcomplaints)
        Me.Panel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(3, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(972, 644)
        Me.Panel1.TabIndex = 46
        '
        'lstpatient
        '
        Me.lstpatient.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.lstpatient.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.pno, Me.PatientName, Me.age, Me.Mobile})
        Me.lstpatient.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstpatient.FullRowSelect = True
        Me.lstpatient.GridLines = True
        Me.lstpatient.Location = New System.Drawing.Point(247, 56)
        Me.lstpatient.Name = "lstpatient"
        Me.lstpatient.Size = New System.Drawing.Size(369, 292)
        Me.lstpatient.TabIndex = 519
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
        Me.Mobile.Width = 80
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(21, 82)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 18)
        Me.Label13.TabIndex = 115
        Me.Label13.Text = "Diagnosis"
        '
        'txtcnotes
        '
        Me.txtcnotes.Enabled = False
        Me.txtcnotes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcnotes.Location = New System.Drawing.Point(988, 336)
        Me.txtcnotes.Name = "txtcnotes"
        Me.txtcnotes.Size = New System.Drawing.Size(60, 27)
        Me.txtcnotes.TabIndex = 518
        Me.txtcnotes.Visible = False
        '
        'cmbbp
        '
        Me.cmbbp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbbp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbbp.Enabled = False
        Me.cmbbp.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cmbbp.FormattingEnabled = True
        Me.cmbbp.Items.AddRange(New Object() {"-", "Yes", "No"})
        Me.cmbbp.Location = New System.Drawing.Point(988, 390)
        Me.cmbbp.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbbp.Name = "cmbbp"
        Me.cmbbp.Size = New System.Drawing.Size(60, 27)
        Me.cmbbp.TabIndex = 517
        Me.cmbbp.Visible = False
        '
        'cmbthyroid
        '
        Me.cmbthyroid.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbthyroid.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbthyroid.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cmbthyroid.FormattingEnabled = True
        Me.cmbthyroid.Items.AddRange(New Object() {"-", "Yes", "No"})
        Me.cmbthyroid.Location = New System.Drawing.Point(1140, 336)
        Me.cmbthyroid.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbthyroid.MaxLength = 10
        Me.cmbthyroid.Name = "cmbthyroid"
        Me.cmbthyroid.Size = New System.Drawing.Size(60, 27)
        Me.cmbthyroid.TabIndex = 516
        Me.cmbthyroid.Visible = False
        '
        'txtnotes
        '
        Me.txtnotes.Enabled = False
        Me.txtnotes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnotes.Location = New System.Drawing.Point(1140, 388)
        Me.txtnotes.Multiline = True
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(64, 29)
        Me.txtnotes.TabIndex = 515
        Me.txtnotes.Visible = False
        '
        'cmbarthritis
        '
        Me.cmbarthritis.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbarthritis.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbarthritis.Enabled = False
        Me.cmbarthritis.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cmbarthritis.FormattingEnabled = True
        Me.cmbarthritis.Items.AddRange(New Object() {"-", "Yes", "No"})
        Me.cmbarthritis.Location = New System.Drawing.Point(1062, 389)
        Me.cmbarthritis.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbarthritis.Name = "cmbarthritis"
        Me.cmbarthritis.Size = New System.Drawing.Size(60, 27)
        Me.cmbarthritis.TabIndex = 514
        Me.cmbarthritis.Visible = False
        '
        'cmbdiabetes
        '
        Me.cmbdiabetes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdiabetes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdiabetes.Enabled = False
        Me.cmbdiabetes.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cmbdiabetes.FormattingEnabled = True
        Me.cmbdiabetes.Items.AddRange(New Object() {"-", "Yes", "No"})
        Me.cmbdiabetes.Location = New System.Drawing.Point(1062, 336)
        Me.cmbdiabetes.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbdiabetes.Name = "cmbdiabetes"
        Me.cmbdiabetes.Size = New System.Drawing.Size(60, 27)
        Me.cmbdiabetes.TabIndex = 513
        Me.cmbdiabetes.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(991, 317)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(53, 16)
        Me.Label60.TabIndex = 511
        Me.Label60.Text = "Weight"
        Me.Label60.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(1142, 318)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(49, 16)
        Me.Label61.TabIndex = 512
        Me.Label61.Text = "E.D.D."
        Me.Label61.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(1067, 369)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(44, 16)
        Me.Label62.TabIndex = 510
        Me.Label62.Text = "L.M.P"
        Me.Label62.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(1066, 315)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(54, 16)
        Me.Label63.TabIndex = 509
        Me.Label63.Text = "G.P.LA."
        Me.Label63.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(1006, 371)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(32, 16)
        Me.Label64.TabIndex = 508
        Me.Label64.Text = "B.P."
        Me.Label64.Visible = False
        '
        'gbmedicine
        '
        Me.gbmedicine.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gbmedicine.Controls.Add(Me.btnaddmedicineclose)
        Me.gbmedicine.Controls.Add(Me.Label10)
        Me.gbmedicine.Controls.Add(Me.txtaddfreq)
        Me.gbmedicine.Controls.Add(Me.Label41)
        Me.gbmedicine.Controls.Add(Me.txtaddcompo)
        Me.gbmedicine.Controls.Add(Me.btnmedicinesave)
        Me.gbmedicine.Controls.Add(Me.txtaddmedicine)
        Me.gbmedicine.Location = New System.Drawing.Point(1079, 203)
        Me.gbmedicine.Name = "gbmedicine"
        Me.gbmedicine.Size = New System.Drawing.Size(67, 51)
        Me.gbmedicine.TabIndex = 501
        Me.gbmedicine.TabStop = False
        Me.gbmedicine.Text = "Add New Medicine"
        Me.gbmedicine.Visible = False
        '
        'btnaddmedicineclose
        '
        Me.btnaddmedicineclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnaddmedicineclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnaddmedicineclose.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnaddmedicineclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnaddmedicineclose.Location = New System.Drawing.Point(233, 139)
        Me.btnaddmedicineclose.Name = "btnaddmedicineclose"
        Me.btnaddmedicineclose.Size = New System.Drawing.Size(62, 32)
        Me.btnaddmedicineclose.TabIndex = 505
        Me.btnaddmedicineclose.Text = "Close"
        Me.btnaddmedicineclose.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(13, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 13)
        Me.Label10.TabIndex = 504
        Me.Label10.Text = "Composition"
        '
        'txtaddfreq
        '
        Me.txtaddfreq.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtaddfreq.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtaddfreq.DropDownHeight = 150
        Me.txtaddfreq.DropDownWidth = 120
        Me.txtaddfreq.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddfreq.FormattingEnabled = True
        Me.txtaddfreq.IntegralHeight = False
        Me.txtaddfreq.Items.AddRange(New Object() {"-", "OD", "BD", "TDS", "HS"})
        Me.txtaddfreq.Location = New System.Drawing.Point(16, 147)
        Me.txtaddfreq.Name = "txtaddfreq"
        Me.txtaddfreq.Size = New System.Drawing.Size(100, 23)
        Me.txtaddfreq.TabIndex = 503
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(16, 129)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(66, 13)
        Me.Label41.TabIndex = 505
        Me.Label41.Text = "Frequency"
        '
        'txtaddcompo
        '
        Me.txtaddcompo.BackColor = System.Drawing.Color.White
        Me.txtaddcompo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtaddcompo.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddcompo.Location = New System.Drawing.Point(15, 93)
        Me.txtaddcompo.Name = "txtaddcompo"
        Me.txtaddcompo.Size = New System.Drawing.Size(281, 23)
        Me.txtaddcompo.TabIndex = 502
        '
        'btnmedicinesave
        '
        Me.btnmedicinesave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnmedicinesave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmedicinesave.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmedicinesave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnmedicinesave.Location = New System.Drawing.Point(164, 139)
        Me.btnmedicinesave.Name = "btnmedicinesave"
        Me.btnmedicinesave.Size = New System.Drawing.Size(62, 32)
        Me.btnmedicinesave.TabIndex = 504
        Me.btnmedicinesave.Text = "Save"
        Me.btnmedicinesave.UseVisualStyleBackColor = False
        '
        'txtaddmedicine
        '
        Me.txtaddmedicine.BackColor = System.Drawing.Color.White
        Me.txtaddmedicine.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtaddmedicine.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddmedicine.Location = New System.Drawing.Point(15, 39)
        Me.txtaddmedicine.Name = "txtaddmedicine"
        Me.txtaddmedicine.Size = New System.Drawing.Size(281, 23)
        Me.txtaddmedicine.TabIndex = 501
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtdiagnosis)
        Me.GroupBox4.Controls.Add(Me.txtadvice)
        Me.GroupBox4.Controls.Add(Me.txtfandus_re)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.txtas_re)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.txtfandus_le)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.txtref_sph_re)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.txtref_sph_le)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.txtref_cyl_re)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.txtref_cyl_le)
        Me.GroupBox4.Controls.Add(Me.txtas_le)
        Me.GroupBox4.Controls.Add(Me.txtref_axis_re)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.txtref_axis_le)
        Me.GroupBox4.Controls.Add(Me.txtref_vn_re)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.txtref_vn_le)
        Me.GroupBox4.Controls.Add(Me.txtk2_le)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.txtinvestigation)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.txtk2_re)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.txthistory)
        Me.GroupBox4.Controls.Add(Me.cmbbcua_le)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.txtiol_le)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.txtk1_le)
        Me.GroupBox4.Controls.Add(Me.cmbbcua_re)
        Me.GroupBox4.Controls.Add(Me.txtk1_re)
        Me.GroupBox4.Controls.Add(Me.txtdiagnosis_le)
        Me.GroupBox4.Controls.Add(Me.txtiol_re)
        Me.GroupBox4.Controls.Add(Me.cmbvnspec_le)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Controls.Add(Me.txtal_le)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.cmbvnspec_re)
        Me.GroupBox4.Controls.Add(Me.txtal_re)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.cmbvision_re)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.txtiop_le)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.txtiop_re)
        Me.GroupBox4.Controls.Add(Me.cmbvision_le)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Location = New System.Drawing.Point(1003, 197)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(64, 42)
        Me.GroupBox4.TabIndex = 502
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Extra field"
        Me.GroupBox4.Visible = False
        '
        'txtdiagnosis
        '
        Me.txtdiagnosis.BackColor = System.Drawing.Color.White
        Me.txtdiagnosis.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdiagnosis.Location = New System.Drawing.Point(6, 42)
        Me.txtdiagnosis.Multiline = True
        Me.txtdiagnosis.Name = "txtdiagnosis"
        Me.txtdiagnosis.Size = New System.Drawing.Size(75, 50)
        Me.txtdiagnosis.TabIndex = 8
        Me.txtdiagnosis.Visible = False
        '
        'txtadvice
        '
        Me.txtadvice.BackColor = System.Drawing.Color.White
        Me.txtadvice.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadvice.Location = New System.Drawing.Point(99, 29)
        Me.txtadvice.Multiline = True
        Me.txtadvice.Name = "txtadvice"
        Me.txtadvice.Size = New System.Drawing.Size(76, 50)
        Me.txtadvice.TabIndex = 41
        Me.txtadvice.Visible = False
        '
        'txtfandus_re
        '
        Me.txtfandus_re.BackColor = System.Drawing.Color.White
        Me.txtfandus_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfandus_re.Location = New System.Drawing.Point(284, 314)
        Me.txtfandus_re.Name = "txtfandus_re"
        Me.txtfandus_re.Size = New System.Drawing.Size(193, 22)
        Me.txtfandus_re.TabIndex = 6
        Me.txtfandus_re.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(283, 298)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(126, 14)
        Me.Label24.TabIndex = 169
        Me.Label24.Text = "Fundus (Right Eye)"
        Me.Label24.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(83, 298)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(118, 14)
        Me.Label26.TabIndex = 174
        Me.Label26.Text = "Fundus (Left Eye)"
        Me.Label26.Visible = False
        '
        'txtas_re
        '
        Me.txtas_re.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtas_re.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.txtas_re.BackColor = System.Drawing.Color.White
        Me.txtas_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtas_re.Location = New System.Drawing.Point(11, 190)
        Me.txtas_re.Name = "txtas_re"
        Me.txtas_re.Size = New System.Drawing.Size(193, 22)
        Me.txtas_re.TabIndex = 4
        Me.txtas_re.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(359, 518)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(53, 13)
        Me.Label55.TabIndex = 350
        Me.Label55.Text = "Left Eye"
        Me.Label55.Visible = False
        '
        'txtfandus_le
        '
        Me.txtfandus_le.BackColor = System.Drawing.Color.White
        Me.txtfandus_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfandus_le.Location = New System.Drawing.Point(85, 314)
        Me.txtfandus_le.Name = "txtfandus_le"
        Me.txtfandus_le.Size = New System.Drawing.Size(193, 22)
        Me.txtfandus_le.TabIndex = 7
        Me.txtfandus_le.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(359, 486)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 13)
        Me.Label44.TabIndex = 349
        Me.Label44.Text = "Right Eye"
        Me.Label44.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(9, 219)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(182, 14)
        Me.Label17.TabIndex = 173
        Me.Label17.Text = "Anterior Segment (Left Eye)"
        Me.Label17.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(383, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 16)
        Me.Label11.TabIndex = 196
        Me.Label11.Text = "Clinical Notes"
        Me.Label11.Visible = False
        '
        'txtref_sph_re
        '
        Me.txtref_sph_re.BackColor = System.Drawing.Color.White
        Me.txtref_sph_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtref_sph_re.Location = New System.Drawing.Point(195, 484)
        Me.txtref_sph_re.Name = "txtref_sph_re"
        Me.txtref_sph_re.Size = New System.Drawing.Size(40, 22)
        Me.txtref_sph_re.TabIndex = 27
        Me.txtref_sph_re.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(97, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 16)
        Me.Label21.TabIndex = 168
        Me.Label21.Text = "Advice"
        Me.Label21.Visible = False
        '
        'txtref_sph_le
        '
        Me.txtref_sph_le.BackColor = System.Drawing.Color.White
        Me.txtref_sph_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtref_sph_le.Location = New System.Drawing.Point(195, 514)
        Me.txtref_sph_le.Name = "txtref_sph_le"
        Me.txtref_sph_le.Size = New System.Drawing.Size(40, 22)
        Me.txtref_sph_le.TabIndex = 31
        Me.txtref_sph_le.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(403, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(46, 16)
        Me.Label23.TabIndex = 194
        Me.Label23.Text = "Notes"
        Me.Label23.Visible = False
        '
        'txtref_cyl_re
        '
        Me.txtref_cyl_re.BackColor = System.Drawing.Color.White
        Me.txtref_cyl_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtref_cyl_re.Location = New System.Drawing.Point(239, 484)
        Me.txtref_cyl_re.Name = "txtref_cyl_re"
        Me.txtref_cyl_re.Size = New System.Drawing.Size(40, 22)
        Me.txtref_cyl_re.TabIndex = 28
        Me.txtref_cyl_re.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(4, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 14)
        Me.Label20.TabIndex = 163
        Me.Label20.Text = "Diagnosis "
        Me.Label20.Visible = False
        '
        'txtref_cyl_le
        '
        Me.txtref_cyl_le.BackColor = System.Drawing.Color.White
        Me.txtref_cyl_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtref_cyl_le.Location = New System.Drawing.Point(239, 514)
        Me.txtref_cyl_le.Name = "txtref_cyl_le"
        Me.txtref_cyl_le.Size = New System.Drawing.Size(40, 22)
        Me.txtref_cyl_le.TabIndex = 32
        Me.txtref_cyl_le.Visible = False
        '
        'txtas_le
        '
        Me.txtas_le.BackColor = System.Drawing.Color.White
        Me.txtas_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtas_le.Location = New System.Drawing.Point(10, 235)
        Me.txtas_le.Name = "txtas_le"
        Me.txtas_le.Size = New System.Drawing.Size(193, 22)
        Me.txtas_le.TabIndex = 5
        Me.txtas_le.Visible = False
        '
        'txtref_axis_re
        '
        Me.txtref_axis_re.BackColor = System.Drawing.Color.White
        Me.txtref_axis_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtref_axis_re.Location = New System.Drawing.Point(283, 484)
        Me.txtref_axis_re.Name = "txtref_axis_re"
        Me.txtref_axis_re.Size = New System.Drawing.Size(40, 22)
        Me.txtref_axis_re.TabIndex = 29
        Me.txtref_axis_re.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(9, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(190, 14)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "Anterior Segment (Right Eye)"
        Me.Label7.Visible = False
        '
        'txtref_axis_le
        '
        Me.txtref_axis_le.BackColor = System.Drawing.Color.White
        Me.txtref_axis_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtref_axis_le.Location = New System.Drawing.Point(283, 514)
        Me.txtref_axis_le.Name = "txtref_axis_le"
        Me.txtref_axis_le.Size = New System.Drawing.Size(40, 22)
        Me.txtref_axis_le.TabIndex = 33
        Me.txtref_axis_le.Visible = False
        '
        'txtref_vn_re
        '
        Me.txtref_vn_re.BackColor = System.Drawing.Color.White
        Me.txtref_vn_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtref_vn_re.Location = New System.Drawing.Point(327, 484)
        Me.txtref_vn_re.Name = "txtref_vn_re"
        Me.txtref_vn_re.Size = New System.Drawing.Size(40, 22)
        Me.txtref_vn_re.TabIndex = 30
        Me.txtref_vn_re.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(200, 268)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 16)
        Me.Label1.TabIndex = 360
        Me.Label1.Text = "Thyriod"
        Me.Label1.Visible = False
        '
        'txtref_vn_le
        '
        Me.txtref_vn_le.BackColor = System.Drawing.Color.White
        Me.txtref_vn_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtref_vn_le.Location = New System.Drawing.Point(327, 514)
        Me.txtref_vn_le.Name = "txtref_vn_le"
        Me.txtref_vn_le.Size = New System.Drawing.Size(40, 22)
        Me.txtref_vn_le.TabIndex = 34
        Me.txtref_vn_le.Visible = False
        '
        'txtk2_le
        '
        Me.txtk2_le.BackColor = System.Drawing.Color.White
        Me.txtk2_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtk2_le.Location = New System.Drawing.Point(175, 376)
        Me.txtk2_le.Name = "txtk2_le"
        Me.txtk2_le.Size = New System.Drawing.Size(84, 22)
        Me.txtk2_le.TabIndex = 22
        Me.txtk2_le.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(280, 442)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 16)
        Me.Label29.TabIndex = 154
        Me.Label29.Text = "Refraction"
        Me.Label29.Visible = False
        '
        'txtinvestigation
        '
        Me.txtinvestigation.BackColor = System.Drawing.Color.White
        Me.txtinvestigation.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinvestigation.Location = New System.Drawing.Point(7, 115)
        Me.txtinvestigation.Multiline = True
        Me.txtinvestigation.Name = "txtinvestigation"
        Me.txtinvestigation.Size = New System.Drawing.Size(75, 50)
        Me.txtinvestigation.TabIndex = 10
        Me.txtinvestigation.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(333, 467)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 13)
        Me.Label46.TabIndex = 185
        Me.Label46.Text = "VN."
        Me.Label46.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(4, 97)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 14)
        Me.Label19.TabIndex = 166
        Me.Label19.Text = "Investigation"
        Me.Label19.Visible = False
        '
        'txtk2_re
        '
        Me.txtk2_re.BackColor = System.Drawing.Color.White
        Me.txtk2_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtk2_re.Location = New System.Drawing.Point(85, 377)
        Me.txtk2_re.Name = "txtk2_re"
        Me.txtk2_re.Size = New System.Drawing.Size(84, 22)
        Me.txtk2_re.TabIndex = 21
        Me.txtk2_re.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(197, 467)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(34, 13)
        Me.Label47.TabIndex = 182
        Me.Label47.Text = "SPH."
        Me.Label47.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(368, 144)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(69, 16)
        Me.Label57.TabIndex = 358
        Me.Label57.Text = "VN Spec."
        Me.Label57.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(25, 382)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 16)
        Me.Label42.TabIndex = 157
        Me.Label42.Text = "K 2"
        Me.Label42.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(282, 467)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 13)
        Me.Label48.TabIndex = 184
        Me.Label48.Text = "AXIS."
        Me.Label48.Visible = False
        '
        'txthistory
        '
        Me.txthistory.BackColor = System.Drawing.Color.White
        Me.txthistory.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthistory.Location = New System.Drawing.Point(95, 108)
        Me.txthistory.Multiline = True
        Me.txthistory.Name = "txthistory"
        Me.txthistory.Size = New System.Drawing.Size(75, 50)
        Me.txthistory.TabIndex = 3
        Me.txthistory.Visible = False
        '
        'cmbbcua_le
        '
        Me.cmbbcua_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbbcua_le.FormattingEnabled = True
        Me.cmbbcua_le.Items.AddRange(New Object() {"6/6", "6/9", "6/12", "6/18", "6/24", "6/36", "6/60", "5/60", "4/60", "3/60", "2/60", "1/60", "CF", "HM", "PL", "PR", "PR Inaccurate", "No PL"})
        Me.cmbbcua_le.Location = New System.Drawing.Point(277, 172)
        Me.cmbbcua_le.Name = "cmbbcua_le"
        Me.cmbbcua_le.Size = New System.Drawing.Size(84, 22)
        Me.cmbbcua_le.TabIndex = 16
        Me.cmbbcua_le.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(242, 467)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 13)
        Me.Label49.TabIndex = 183
        Me.Label49.Text = "CYL."
        Me.Label49.Visible = False
        '
        'txtiol_le
        '
        Me.txtiol_le.BackColor = System.Drawing.Color.White
        Me.txtiol_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtiol_le.Location = New System.Drawing.Point(175, 432)
        Me.txtiol_le.Name = "txtiol_le"
        Me.txtiol_le.Size = New System.Drawing.Size(84, 22)
        Me.txtiol_le.TabIndex = 26
        Me.txtiol_le.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(95, 92)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(51, 14)
        Me.Label43.TabIndex = 348
        Me.Label43.Text = "History"
        Me.Label43.Visible = False
        '
        'txtk1_le
        '
        Me.txtk1_le.BackColor = System.Drawing.Color.White
        Me.txtk1_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtk1_le.Location = New System.Drawing.Point(175, 346)
        Me.txtk1_le.Name = "txtk1_le"
        Me.txtk1_le.Size = New System.Drawing.Size(84, 22)
        Me.txtk1_le.TabIndex = 20
        Me.txtk1_le.Visible = False
        '
        'cmbbcua_re
        '
        Me.cmbbcua_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbbcua_re.FormattingEnabled = True
        Me.cmbbcua_re.Items.AddRange(New Object() {"6/6", "6/9", "6/12", "6/18", "6/24", "6/36", "6/60", "5/60", "4/60", "3/60", "2/60", "1/60", "CF", "HM", "PL", "PR", "PR Inaccurate", "No PL"})
        Me.cmbbcua_re.Location = New System.Drawing.Point(187, 172)
        Me.cmbbcua_re.Name = "cmbbcua_re"
        Me.cmbbcua_re.Size = New System.Drawing.Size(84, 22)
        Me.cmbbcua_re.TabIndex = 15
        Me.cmbbcua_re.Visible = False
        '
        'txtk1_re
        '
        Me.txtk1_re.BackColor = System.Drawing.Color.White
        Me.txtk1_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtk1_re.Location = New System.Drawing.Point(85, 347)
        Me.txtk1_re.Name = "txtk1_re"
        Me.txtk1_re.Size = New System.Drawing.Size(84, 22)
        Me.txtk1_re.TabIndex = 19
        Me.txtk1_re.Visible = False
        '
        'txtdiagnosis_le
        '
        Me.txtdiagnosis_le.BackColor = System.Drawing.Color.White
        Me.txtdiagnosis_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdiagnosis_le.Location = New System.Drawing.Point(12, 268)
        Me.txtdiagnosis_le.Name = "txtdiagnosis_le"
        Me.txtdiagnosis_le.Size = New System.Drawing.Size(131, 22)
        Me.txtdiagnosis_le.TabIndex = 9
        Me.txtdiagnosis_le.Visible = False
        '
        'txtiol_re
        '
        Me.txtiol_re.BackColor = System.Drawing.Color.White
        Me.txtiol_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtiol_re.Location = New System.Drawing.Point(86, 432)
        Me.txtiol_re.Name = "txtiol_re"
        Me.txtiol_re.Size = New System.Drawing.Size(84, 22)
        Me.txtiol_re.TabIndex = 25
        Me.txtiol_re.Visible = False
        '
        'cmbvnspec_le
        '
        Me.cmbvnspec_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbvnspec_le.FormattingEnabled = True
        Me.cmbvnspec_le.Items.AddRange(New Object() {"6/6", "6/9", "6/12", "6/18", "6/24", "6/36", "6/60", "5/60", "4/60", "3/60", "2/60", "1/60", "CF", "HM", "PL", "PR", "PR Inaccurate", "No PL"})
        Me.cmbvnspec_le.Location = New System.Drawing.Point(278, 144)
        Me.cmbvnspec_le.Name = "cmbvnspec_le"
        Me.cmbvnspec_le.Size = New System.Drawing.Size(84, 22)
        Me.cmbvnspec_le.TabIndex = 14
        Me.cmbvnspec_le.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(25, 352)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 16)
        Me.Label22.TabIndex = 129
        Me.Label22.Text = "K 1"
        Me.Label22.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(198, 267)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(60, 16)
        Me.Label38.TabIndex = 343
        Me.Label38.Text = "Arthritis"
        Me.Label38.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtvn_na)
        Me.GroupBox2.Controls.Add(Me.txtsph_re)
        Me.GroupBox2.Controls.Add(Me.txtsph_le)
        Me.GroupBox2.Controls.Add(Me.txtcyl_re)
        Me.GroupBox2.Controls.Add(Me.txtcyl_le)
        Me.GroupBox2.Controls.Add(Me.txtaxis_re)
        Me.GroupBox2.Controls.Add(Me.txtaxis_le)
        Me.GroupBox2.Controls.Add(Me.txtvn_re)
        Me.GroupBox2.Controls.Add(Me.txtvn_le)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.txtsph_na)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.txtcyl_na)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.txtaxis_na)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(359, 418)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(57, 36)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Glass Prescription"
        Me.GroupBox2.Visible = False
        '
        'txtvn_na
        '
        Me.txtvn_na.BackColor = System.Drawing.Color.White
        Me.txtvn_na.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvn_na.Location = New System.Drawing.Point(251, 103)
        Me.txtvn_na.Name = "txtvn_na"
        Me.txtvn_na.Size = New System.Drawing.Size(50, 22)
        Me.txtvn_na.TabIndex = 53
        '
        'txtsph_re
        '
        Me.txtsph_re.BackColor = System.Drawing.Color.White
        Me.txtsph_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsph_re.Location = New System.Drawing.Point(81, 45)
        Me.txtsph_re.Name = "txtsph_re"
        Me.txtsph_re.Size = New System.Drawing.Size(50, 22)
        Me.txtsph_re.TabIndex = 42
        '
        'txtsph_le
        '
        Me.txtsph_le.BackColor = System.Drawing.Color.White
        Me.txtsph_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsph_le.Location = New System.Drawing.Point(81, 74)
        Me.txtsph_le.Name = "txtsph_le"
        Me.txtsph_le.Size = New System.Drawing.Size(50, 22)
        Me.txtsph_le.TabIndex = 46
        '
        'txtcyl_re
        '
        Me.txtcyl_re.BackColor = System.Drawing.Color.White
        Me.txtcyl_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcyl_re.Location = New System.Drawing.Point(138, 45)
        Me.txtcyl_re.Name = "txtcyl_re"
        Me.txtcyl_re.Size = New System.Drawing.Size(50, 22)
        Me.txtcyl_re.TabIndex = 43
        '
        'txtcyl_le
        '
        Me.txtcyl_le.BackColor = System.Drawing.Color.White
        Me.txtcyl_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcyl_le.Location = New System.Drawing.Point(138, 74)
        Me.txtcyl_le.Name = "txtcyl_le"
        Me.txtcyl_le.Size = New System.Drawing.Size(50, 22)
        Me.txtcyl_le.TabIndex = 47
        '
        'txtaxis_re
        '
        Me.txtaxis_re.BackColor = System.Drawing.Color.White
        Me.txtaxis_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaxis_re.Location = New System.Drawing.Point(195, 45)
        Me.txtaxis_re.Name = "txtaxis_re"
        Me.txtaxis_re.Size = New System.Drawing.Size(50, 22)
        Me.txtaxis_re.TabIndex = 44
        '
        'txtaxis_le
        '
        Me.txtaxis_le.BackColor = System.Drawing.Color.White
        Me.txtaxis_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaxis_le.Location = New System.Drawing.Point(195, 74)
        Me.txtaxis_le.Name = "txtaxis_le"
        Me.txtaxis_le.Size = New System.Drawing.Size(50, 22)
        Me.txtaxis_le.TabIndex = 48
        '
        'txtvn_re
        '
        Me.txtvn_re.BackColor = System.Drawing.Color.White
        Me.txtvn_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvn_re.Location = New System.Drawing.Point(251, 45)
        Me.txtvn_re.Name = "txtvn_re"
        Me.txtvn_re.Size = New System.Drawing.Size(50, 22)
        Me.txtvn_re.TabIndex = 45
        '
        'txtvn_le
        '
        Me.txtvn_le.BackColor = System.Drawing.Color.White
        Me.txtvn_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvn_le.Location = New System.Drawing.Point(251, 74)
        Me.txtvn_le.Name = "txtvn_le"
        Me.txtvn_le.Size = New System.Drawing.Size(50, 22)
        Me.txtvn_le.TabIndex = 49
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(11, 108)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(66, 18)
        Me.Label36.TabIndex = 173
        Me.Label36.Text = "Near Add"
        '
        'txtsph_na
        '
        Me.txtsph_na.BackColor = System.Drawing.Color.White
        Me.txtsph_na.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsph_na.Location = New System.Drawing.Point(81, 103)
        Me.txtsph_na.Name = "txtsph_na"
        Me.txtsph_na.Size = New System.Drawing.Size(50, 22)
        Me.txtsph_na.TabIndex = 50
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(11, 79)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(56, 18)
        Me.Label35.TabIndex = 172
        Me.Label35.Text = "Left Eye"
        '
        'txtcyl_na
        '
        Me.txtcyl_na.BackColor = System.Drawing.Color.White
        Me.txtcyl_na.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcyl_na.Location = New System.Drawing.Point(139, 103)
        Me.txtcyl_na.Name = "txtcyl_na"
        Me.txtcyl_na.Size = New System.Drawing.Size(50, 22)
        Me.txtcyl_na.TabIndex = 51
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(11, 50)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 18)
        Me.Label34.TabIndex = 171
        Me.Label34.Text = "Right Eye"
        '
        'txtaxis_na
        '
        Me.txtaxis_na.BackColor = System.Drawing.Color.White
        Me.txtaxis_na.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaxis_na.Location = New System.Drawing.Point(195, 103)
        Me.txtaxis_na.Name = "txtaxis_na"
        Me.txtaxis_na.Size = New System.Drawing.Size(50, 22)
        Me.txtaxis_na.TabIndex = 52
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(259, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(31, 18)
        Me.Label33.TabIndex = 170
        Me.Label33.Text = "VN."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(87, 27)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 18)
        Me.Label30.TabIndex = 167
        Me.Label30.Text = "SPH."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(199, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 18)
        Me.Label32.TabIndex = 169
        Me.Label32.Text = "AXIS."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(144, 27)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 18)
        Me.Label31.TabIndex = 168
        Me.Label31.Text = "CYL."
        '
        'txtal_le
        '
        Me.txtal_le.BackColor = System.Drawing.Color.White
        Me.txtal_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtal_le.Location = New System.Drawing.Point(175, 404)
        Me.txtal_le.Name = "txtal_le"
        Me.txtal_le.Size = New System.Drawing.Size(84, 22)
        Me.txtal_le.TabIndex = 24
        Me.txtal_le.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(10, 252)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(133, 14)
        Me.Label45.TabIndex = 352
        Me.Label45.Text = "Diagnosis (Left Eye)"
        Me.Label45.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(198, 267)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 16)
        Me.Label39.TabIndex = 342
        Me.Label39.Text = "Diabetes"
        Me.Label39.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(24, 409)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 16)
        Me.Label25.TabIndex = 134
        Me.Label25.Text = "A L"
        Me.Label25.Visible = False
        '
        'cmbvnspec_re
        '
        Me.cmbvnspec_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbvnspec_re.FormattingEnabled = True
        Me.cmbvnspec_re.Items.AddRange(New Object() {"6/6", "6/9", "6/12", "6/18", "6/24", "6/36", "6/60", "5/60", "4/60", "3/60", "2/60", "1/60", "CF", "HM", "PL", "PR", "PR Inaccurate", "No PL"})
        Me.cmbvnspec_re.Location = New System.Drawing.Point(188, 144)
        Me.cmbvnspec_re.Name = "cmbvnspec_re"
        Me.cmbvnspec_re.Size = New System.Drawing.Size(84, 22)
        Me.cmbvnspec_re.TabIndex = 13
        Me.cmbvnspec_re.Visible = False
        '
        'txtal_re
        '
        Me.txtal_re.BackColor = System.Drawing.Color.White
        Me.txtal_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtal_re.Location = New System.Drawing.Point(85, 405)
        Me.txtal_re.Name = "txtal_re"
        Me.txtal_re.Size = New System.Drawing.Size(84, 22)
        Me.txtal_re.TabIndex = 23
        Me.txtal_re.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(197, 266)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(104, 16)
        Me.Label54.TabIndex = 341
        Me.Label54.Text = "Blood Pressure"
        Me.Label54.Visible = False
        '
        'cmbvision_re
        '
        Me.cmbvision_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbvision_re.FormattingEnabled = True
        Me.cmbvision_re.Items.AddRange(New Object() {"6/6", "6/9", "6/12", "6/18", "6/24", "6/36", "6/60", "5/60", "4/60", "3/60", "2/60", "1/60", "CF", "HM", "PL", "PR", "PR Inaccurate", "No PL"})
        Me.cmbvision_re.Location = New System.Drawing.Point(187, 115)
        Me.cmbvision_re.Name = "cmbvision_re"
        Me.cmbvision_re.Size = New System.Drawing.Size(84, 22)
        Me.cmbvision_re.TabIndex = 11
        Me.cmbvision_re.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(24, 437)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 16)
        Me.Label28.TabIndex = 139
        Me.Label28.Text = "I O L"
        Me.Label28.Visible = False
        '
        'txtiop_le
        '
        Me.txtiop_le.BackColor = System.Drawing.Color.White
        Me.txtiop_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtiop_le.Location = New System.Drawing.Point(277, 200)
        Me.txtiop_le.Name = "txtiop_le"
        Me.txtiop_le.Size = New System.Drawing.Size(84, 22)
        Me.txtiop_le.TabIndex = 18
        Me.txtiop_le.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(315, 101)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(43, 16)
        Me.Label56.TabIndex = 353
        Me.Label56.Text = "BCUA"
        Me.Label56.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(287, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 16)
        Me.Label18.TabIndex = 121
        Me.Label18.Text = "Left Eye"
        Me.Label18.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(194, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 16)
        Me.Label16.TabIndex = 119
        Me.Label16.Text = "Right Eye"
        Me.Label16.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(317, 129)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 16)
        Me.Label15.TabIndex = 118
        Me.Label15.Text = "I O P"
        Me.Label15.Visible = False
        '
        'txtiop_re
        '
        Me.txtiop_re.BackColor = System.Drawing.Color.White
        Me.txtiop_re.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtiop_re.Location = New System.Drawing.Point(187, 200)
        Me.txtiop_re.Name = "txtiop_re"
        Me.txtiop_re.Size = New System.Drawing.Size(84, 22)
        Me.txtiop_re.TabIndex = 17
        Me.txtiop_re.Visible = False
        '
        'cmbvision_le
        '
        Me.cmbvision_le.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbvision_le.FormattingEnabled = True
        Me.cmbvision_le.Items.AddRange(New Object() {"6/6", "6/9", "6/12", "6/18", "6/24", "6/36", "6/60", "5/60", "4/60", "3/60", "2/60", "1/60", "CF", "HM", "PL", "PR", "PR Inaccurate", "No PL"})
        Me.cmbvision_le.Location = New System.Drawing.Point(277, 115)
        Me.cmbvision_le.Name = "cmbvision_le"
        Me.cmbvision_le.Size = New System.Drawing.Size(84, 22)
        Me.cmbvision_le.TabIndex = 12
        Me.cmbvision_le.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(370, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 16)
        Me.Label14.TabIndex = 117
        Me.Label14.Text = "Vision"
        Me.Label14.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(1003, 245)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(47, 51)
        Me.GroupBox1.TabIndex = 362
        Me.GroupBox1.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeight = 25
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(8, 21)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.DarkSlateGray
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.DataGridView1.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowTemplate.Height = 50
        Me.DataGridView1.RowTemplate.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(260, 527)
        Me.DataGridView1.TabIndex = 349
        Me.DataGridView1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.CheckBox1.Location = New System.Drawing.Point(510, 580)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(111, 22)
        Me.CheckBox1.TabIndex = 361
        Me.CheckBox1.Text = "Print Preview"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(15, 603)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(214, 32)
        Me.Button2.TabIndex = 56
        Me.Button2.Text = "Print Medicine Only (Ctrl + M)"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(464, 603)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(202, 32)
        Me.Button1.TabIndex = 55
        Me.Button1.Text = "Print Full Details (Ctrl + P)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnew.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnnew.Location = New System.Drawing.Point(214, 603)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(120, 32)
        Me.btnnew.TabIndex = 55
        Me.btnnew.Text = "New (Ctrl + N)"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'txtaid
        '
        Me.txtaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaid.Enabled = False
        Me.txtaid.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtaid.Location = New System.Drawing.Point(165, 4)
        Me.txtaid.Name = "txtaid"
        Me.txtaid.Size = New System.Drawing.Size(48, 22)
        Me.txtaid.TabIndex = 197
        Me.txtaid.Visible = False
        '
        'txtatime
        '
        Me.txtatime.Enabled = False
        Me.txtatime.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtatime.Location = New System.Drawing.Point(1116, 443)
        Me.txtatime.Mask = "90:00"
        Me.txtatime.Name = "txtatime"
        Me.txtatime.Size = New System.Drawing.Size(54, 27)
        Me.txtatime.TabIndex = 128
        Me.txtatime.ValidatingType = GetType(Date)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(1089, 449)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 16)
        Me.Label27.TabIndex = 127
        Me.Label27.Text = "At"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(987, 426)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(99, 16)
        Me.Label40.TabIndex = 126
        Me.Label40.Text = "Scheduled On"
        '
        'txtadate
        '
        Me.txtadate.Enabled = False
        Me.txtadate.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtadate.Location = New System.Drawing.Point(990, 444)
        Me.txtadate.Mask = "00/00/0000"
        Me.txtadate.Name = "txtadate"
        Me.txtadate.Size = New System.Drawing.Size(96, 27)
        Me.txtadate.TabIndex = 125
        Me.txtadate.ValidatingType = GetType(Date)
        '
        'txtgender
        '
        Me.txtgender.Enabled = False
        Me.txtgender.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgender.Location = New System.Drawing.Point(821, 8)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(26, 26)
        Me.txtgender.TabIndex = 192
        Me.txtgender.Visible = False
        '
        'txtheaderid
        '
        Me.txtheaderid.BackColor = System.Drawing.Color.White
        Me.txtheaderid.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheaderid.Location = New System.Drawing.Point(108, 1)
        Me.txtheaderid.Name = "txtheaderid"
        Me.txtheaderid.Size = New System.Drawing.Size(27, 27)
        Me.txtheaderid.TabIndex = 155
        Me.txtheaderid.Visible = False
        '
        'txtpatientid
        '
        Me.txtpatientid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpatientid.Enabled = False
        Me.txtpatientid.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtpatientid.Location = New System.Drawing.Point(362, 1)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.Size = New System.Drawing.Size(47, 23)
        Me.txtpatientid.TabIndex = 191
        Me.txtpatientid.Visible = False
        '
        'txtaddress
        '
        Me.txtaddress.Enabled = False
        Me.txtaddress.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress.Location = New System.Drawing.Point(966, 147)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(250, 27)
        Me.txtaddress.TabIndex = 184
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.txtdosage)
        Me.GroupBox3.Controls.Add(Me.txtmid)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.txtunit)
        Me.GroupBox3.Controls.Add(Me.txtcomposition)
        Me.GroupBox3.Controls.Add(Me.cbeve)
        Me.GroupBox3.Controls.Add(Me.cbaft)
        Me.GroupBox3.Controls.Add(Me.cbmor)
        Me.GroupBox3.Controls.Add(Me.lstproduct)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.cmbfreq)
        Me.GroupBox3.Controls.Add(Me.cmbintake)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.txtduration)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.dgv)
        Me.GroupBox3.Controls.Add(Me.btnadd)
        Me.GroupBox3.Controls.Add(Me.txtmedicine)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(15, 138)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(945, 424)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Medicines"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(875, 149)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 30)
        Me.Button4.TabIndex = 511
        Me.Button4.Text = "Down"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(822, 149)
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
        Me.Label59.Location = New System.Drawing.Point(762, 19)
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
        Me.txtunit.Location = New System.Drawing.Point(734, 40)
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
        'lstproduct
        '
        Me.lstproduct.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.lstproduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.id, Me.Med, Me.Composition, Me.freq})
        Me.lstproduct.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstproduct.FullRowSelect = True
        Me.lstproduct.GridLines = True
        Me.lstproduct.Location = New System.Drawing.Point(9, 66)
        Me.lstproduct.Name = "lstproduct"
        Me.lstproduct.Size = New System.Drawing.Size(494, 138)
        Me.lstproduct.TabIndex = 499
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
        Me.cmbintake.Items.AddRange(New Object() {"-", "Before Meal", "After Meal"})
        Me.cmbintake.Location = New System.Drawing.Point(630, 99)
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
        'txtduration
        '
        Me.txtduration.BackColor = System.Drawing.Color.White
        Me.txtduration.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtduration.Location = New System.Drawing.Point(734, 99)
        Me.txtduration.Name = "txtduration"
        Me.txtduration.Size = New System.Drawing.Size(100, 27)
        Me.txtduration.TabIndex = 39
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(749, 77)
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
        Me.Label52.Location = New System.Drawing.Point(654, 77)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 19)
        Me.Label52.TabIndex = 351
        Me.Label52.Text = "Intake"
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.dgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv.BackgroundColor = System.Drawing.Color.White
        Me.dgv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv.ColumnHeadersHeight = 25
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Delete, Me.medicine, Me.Compo, Me.Dosage, Me.unit, Me.mor, Me.aft, Me.eve, Me.Frequency, Me.Intake, Me.Duration, Me.did})
        Me.dgv.EnableHeadersVisualStyles = False
        Me.dgv.Location = New System.Drawing.Point(9, 185)
        Me.dgv.Name = "dgv"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.DarkSlateGray
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgv.RowHeadersVisible = False
        Me.dgv.RowHeadersWidth = 20
        Me.dgv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv.Size = New System.Drawing.Size(922, 225)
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
        Me.btnadd.Location = New System.Drawing.Point(848, 72)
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(968, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 16)
        Me.Label6.TabIndex = 185
        Me.Label6.Text = "Address"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(719, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 16)
        Me.Label5.TabIndex = 183
        Me.Label5.Text = "Gender"
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(672, 603)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(90, 32)
        Me.btnclose.TabIndex = 57
        Me.btnclose.Text = "Close (Esc)"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(877, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 16)
        Me.Label3.TabIndex = 182
        Me.Label3.Text = "Age"
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsave.Location = New System.Drawing.Point(340, 603)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(118, 32)
        Me.btnsave.TabIndex = 54
        Me.btnsave.Text = "Save (Ctrl + S)"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'txtage
        '
        Me.txtage.Enabled = False
        Me.txtage.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtage.Location = New System.Drawing.Point(879, 29)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(51, 26)
        Me.txtage.TabIndex = 181
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(13, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 16)
        Me.Label8.TabIndex = 174
        Me.Label8.Text = "Patient ID"
        '
        'rbfemale
        '
        Me.rbfemale.AutoSize = True
        Me.rbfemale.Enabled = False
        Me.rbfemale.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbfemale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.rbfemale.Location = New System.Drawing.Point(780, 31)
        Me.rbfemale.Name = "rbfemale"
        Me.rbfemale.Size = New System.Drawing.Size(74, 23)
        Me.rbfemale.TabIndex = 180
        Me.rbfemale.TabStop = True
        Me.rbfemale.Text = "Female"
        Me.rbfemale.UseVisualStyleBackColor = True
        '
        'rbmale
        '
        Me.rbmale.AutoSize = True
        Me.rbmale.Enabled = False
        Me.rbmale.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbmale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.rbmale.Location = New System.Drawing.Point(722, 31)
        Me.rbmale.Name = "rbmale"
        Me.rbmale.Size = New System.Drawing.Size(60, 23)
        Me.rbmale.TabIndex = 179
        Me.rbmale.TabStop = True
        Me.rbmale.Text = "Male"
        Me.rbmale.UseVisualStyleBackColor = True
        '
        'txtmobile
        '
        Me.txtmobile.Enabled = False
        Me.txtmobile.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.Location = New System.Drawing.Point(521, 27)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(180, 27)
        Me.txtmobile.TabIndex = 177
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(523, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 16)
        Me.Label2.TabIndex = 178
        Me.Label2.Text = "Mobile Number"
        '
        'txtpid
        '
        Me.txtpid.Enabled = False
        Me.txtpid.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpid.Location = New System.Drawing.Point(15, 28)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(209, 27)
        Me.txtpid.TabIndex = 173
        '
        'txtname
        '
        Me.txtname.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(247, 28)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(250, 27)
        Me.txtname.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(245, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 176
        Me.Label4.Text = "Patient Name"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(83, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 23)
        Me.Label12.TabIndex = 186
        Me.Label12.Text = "*"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(337, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 23)
        Me.Label9.TabIndex = 187
        Me.Label9.Text = "*"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(970, 642)
        Me.ShapeContainer1.TabIndex = 202
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -27
        Me.LineShape1.X2 = 1317
        Me.LineShape1.Y1 = 578
        Me.LineShape1.Y2 = 578
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -6
        Me.LineShape2.X2 = 1338
        Me.LineShape2.Y1 = 122
        Me.LineShape2.Y2 = 122
        '
        'txtcomplaints
        '
        Me.txtcomplaints.BackColor = System.Drawing.Color.White
        Me.txtcomplaints.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcomplaints.Location = New System.Drawing.Point(98, 78)
        Me.txtcomplaints.Name = "txtcomplaints"
        Me.txtcomplaints.Size = New System.Drawing.Size(838, 26)
        Me.txtcomplaints.TabIndex = 2
        '
        'txtchk
        '
        Me.txtchk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtchk.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtchk.Location = New System.Drawing.Point(1098, 12)
        Me.txtchk.Name = "txtchk"
        Me.txtchk.Size = New System.Drawing.Size(134, 22)
        Me.txtchk.TabIndex = 73
        Me.txtchk.Visible = False
        '
        'txtid
        '
        Me.txtid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtid.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtid.Location = New System.Drawing.Point(1192, 70)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(27, 22)
        Me.txtid.TabIndex = 60
        Me.txtid.Visible = False
        '
        'txtrowindex
        '
        Me.txtrowindex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrowindex.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrowindex.Location = New System.Drawing.Point(1192, 43)
        Me.txtrowindex.Name = "txtrowindex"
        Me.txtrowindex.Size = New System.Drawing.Size(40, 22)
        Me.txtrowindex.TabIndex = 61
        Me.txtrowindex.Visible = False
        '
        'PrescriptionEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(977, 655)
        Me.Controls.Add(Me.txtchk)
        Me.Controls.Add(Me.txtrowindex)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "PrescriptionEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrescriptionEntry"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gbmedicine.ResumeLayout(False)
        Me.gbmedicine.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
