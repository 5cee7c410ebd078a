<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewAppointment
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
        Me.s = New System.Windows.Forms.Panel()
        Me.txtregcharges = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtchallan = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbbp = New System.Windows.Forms.ComboBox()
        Me.txtcnotes = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmbdiabetes = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbthyroid = New System.Windows.Forms.ComboBox()
        Me.cmbarthritis = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lstproduct = New System.Windows.Forms.ListView()
        Me.id = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pno = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PatientName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.age = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Mobile = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbtpa = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtadate = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtatime = New System.Windows.Forms.MaskedTextBox()
        Me.chkbilling = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtbillingstatus = New System.Windows.Forms.TextBox()
        Me.txtpaymentfor = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbpayment = New System.Windows.Forms.ComboBox()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbstatus = New System.Windows.Forms.ComboBox()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblpstatus = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.txtdailyno = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtmobile = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.txtpatientid = New System.Windows.Forms.TextBox()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.s.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        's
        '
        Me.s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s.Controls.Add(Me.txtregcharges)
        Me.s.Controls.Add(Me.Label23)
        Me.s.Controls.Add(Me.txtchallan)
        Me.s.Controls.Add(Me.Panel2)
        Me.s.Controls.Add(Me.lstproduct)
        Me.s.Controls.Add(Me.txtnotes)
        Me.s.Controls.Add(Me.Label9)
        Me.s.Controls.Add(Me.Panel1)
        Me.s.Controls.Add(Me.GroupBox1)
        Me.s.Controls.Add(Me.btnclose)
        Me.s.Controls.Add(Me.btnsave)
        Me.s.Controls.Add(Me.btnnew)
        Me.s.Controls.Add(Me.Label11)
        Me.s.Controls.Add(Me.ShapeContainer1)
        Me.s.Location = New System.Drawing.Point(4, 3)
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(652, 563)
        Me.s.TabIndex = 0
        '
        'txtregcharges
        '
        Me.txtregcharges.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtregcharges.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtregcharges.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregcharges.Location = New System.Drawing.Point(552, 12)
        Me.txtregcharges.Margin = New System.Windows.Forms.Padding(1)
        Me.txtregcharges.MaxLength = 10
        Me.txtregcharges.Name = "txtregcharges"
        Me.txtregcharges.Size = New System.Drawing.Size(90, 19)
        Me.txtregcharges.TabIndex = 7
        Me.txtregcharges.Text = "0"
        Me.txtregcharges.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(461, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(87, 18)
        Me.Label23.TabIndex = 336
        Me.Label23.Text = "Reg. Charges"
        Me.Label23.Visible = False
        '
        'txtchallan
        '
        Me.txtchallan.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtchallan.ForeColor = System.Drawing.Color.Maroon
        Me.txtchallan.Location = New System.Drawing.Point(679, 136)
        Me.txtchallan.Margin = New System.Windows.Forms.Padding(1)
        Me.txtchallan.Name = "txtchallan"
        Me.txtchallan.ReadOnly = True
        Me.txtchallan.Size = New System.Drawing.Size(105, 26)
        Me.txtchallan.TabIndex = 15
        Me.txtchallan.TabStop = False
        Me.txtchallan.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmbbp)
        Me.Panel2.Controls.Add(Me.txtcnotes)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.cmbdiabetes)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.cmbthyroid)
        Me.Panel2.Controls.Add(Me.cmbarthritis)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Location = New System.Drawing.Point(12, 404)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(626, 91)
        Me.Panel2.TabIndex = 265
        '
        'cmbbp
        '
        Me.cmbbp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbbp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbbp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbbp.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbbp.FormattingEnabled = True
        Me.cmbbp.Location = New System.Drawing.Point(45, 11)
        Me.cmbbp.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbbp.MaxLength = 10
        Me.cmbbp.Name = "cmbbp"
        Me.cmbbp.Size = New System.Drawing.Size(80, 26)
        Me.cmbbp.TabIndex = 12
        '
        'txtcnotes
        '
        Me.txtcnotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcnotes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcnotes.Location = New System.Drawing.Point(72, 51)
        Me.txtcnotes.MaxLength = 50
        Me.txtcnotes.Multiline = True
        Me.txtcnotes.Name = "txtcnotes"
        Me.txtcnotes.Size = New System.Drawing.Size(537, 23)
        Me.txtcnotes.TabIndex = 16
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(10, 53)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(61, 18)
        Me.Label22.TabIndex = 178
        Me.Label22.Text = "Remarks"
        '
        'cmbdiabetes
        '
        Me.cmbdiabetes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdiabetes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdiabetes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdiabetes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdiabetes.FormattingEnabled = True
        Me.cmbdiabetes.Location = New System.Drawing.Point(533, 13)
        Me.cmbdiabetes.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbdiabetes.MaxLength = 10
        Me.cmbdiabetes.Name = "cmbdiabetes"
        Me.cmbdiabetes.Size = New System.Drawing.Size(80, 26)
        Me.cmbdiabetes.TabIndex = 15
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(292, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 18)
        Me.Label19.TabIndex = 258
        Me.Label19.Text = "SPO2 / Pulse"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(468, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 18)
        Me.Label20.TabIndex = 138
        Me.Label20.Text = "Diabetes"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(8, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 18)
        Me.Label10.TabIndex = 137
        Me.Label10.Text = "B.P."
        '
        'cmbthyroid
        '
        Me.cmbthyroid.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbthyroid.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbthyroid.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbthyroid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbthyroid.FormattingEnabled = True
        Me.cmbthyroid.Location = New System.Drawing.Point(380, 13)
        Me.cmbthyroid.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbthyroid.MaxLength = 10
        Me.cmbthyroid.Name = "cmbthyroid"
        Me.cmbthyroid.Size = New System.Drawing.Size(80, 26)
        Me.cmbthyroid.TabIndex = 14
        '
        'cmbarthritis
        '
        Me.cmbarthritis.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbarthritis.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbarthritis.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbarthritis.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbarthritis.FormattingEnabled = True
        Me.cmbarthritis.Location = New System.Drawing.Point(197, 13)
        Me.cmbarthritis.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbarthritis.MaxLength = 10
        Me.cmbarthritis.Name = "cmbarthritis"
        Me.cmbarthritis.Size = New System.Drawing.Size(80, 26)
        Me.cmbarthritis.TabIndex = 13
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(141, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 18)
        Me.Label21.TabIndex = 139
        Me.Label21.Text = "Weight"
        '
        'lstproduct
        '
        Me.lstproduct.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.lstproduct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.id, Me.pno, Me.PatientName, Me.age, Me.Mobile})
        Me.lstproduct.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstproduct.FullRowSelect = True
        Me.lstproduct.GridLines = True
        Me.lstproduct.Location = New System.Drawing.Point(27, 120)
        Me.lstproduct.Name = "lstproduct"
        Me.lstproduct.Size = New System.Drawing.Size(370, 261)
        Me.lstproduct.TabIndex = 259
        Me.lstproduct.UseCompatibleStateImageBehavior = False
        Me.lstproduct.View = System.Windows.Forms.View.Details
        Me.lstproduct.Visible = False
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
        Me.Mobile.Width = 105
        '
        'txtnotes
        '
        Me.txtnotes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnotes.Location = New System.Drawing.Point(679, 79)
        Me.txtnotes.MaxLength = 50
        Me.txtnotes.Multiline = True
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(82, 53)
        Me.txtnotes.TabIndex = 10
        Me.txtnotes.Text = "0"
        Me.txtnotes.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(697, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 16)
        Me.Label9.TabIndex = 117
        Me.Label9.Text = "Notes"
        Me.Label9.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmbrefby)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.cmbtpa)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtadate)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtatime)
        Me.Panel1.Controls.Add(Me.chkbilling)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.cmbdoctor)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Location = New System.Drawing.Point(12, 219)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(625, 174)
        Me.Panel1.TabIndex = 264
        '
        'cmbrefby
        '
        Me.cmbrefby.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrefby.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbrefby.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbrefby.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(365, 49)
        Me.cmbrefby.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbrefby.MaxLength = 10
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(248, 26)
        Me.cmbrefby.TabIndex = 266
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(287, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 18)
        Me.Label13.TabIndex = 267
        Me.Label13.Text = "Ref By Doc."
        '
        'cmbtpa
        '
        Me.cmbtpa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtpa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtpa.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbtpa.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtpa.FormattingEnabled = True
        Me.cmbtpa.Location = New System.Drawing.Point(80, 49)
        Me.cmbtpa.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbtpa.MaxLength = 10
        Me.cmbtpa.Name = "cmbtpa"
        Me.cmbtpa.Size = New System.Drawing.Size(176, 26)
        Me.cmbtpa.TabIndex = 264
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(10, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 18)
        Me.Label12.TabIndex = 265
        Me.Label12.Text = "Category"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 18)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "Scheduled"
        '
        'txtadate
        '
        Me.txtadate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtadate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadate.Location = New System.Drawing.Point(82, 12)
        Me.txtadate.Mask = "00/00/0000"
        Me.txtadate.Name = "txtadate"
        Me.txtadate.Size = New System.Drawing.Size(87, 26)
        Me.txtadate.TabIndex = 3
        Me.txtadate.ValidatingType = GetType(Date)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(175, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 18)
        Me.Label8.TabIndex = 114
        Me.Label8.Text = "At"
        '
        'txtatime
        '
        Me.txtatime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtatime.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtatime.Location = New System.Drawing.Point(203, 11)
        Me.txtatime.Mask = "90:00"
        Me.txtatime.Name = "txtatime"
        Me.txtatime.Size = New System.Drawing.Size(53, 26)
        Me.txtatime.TabIndex = 4
        Me.txtatime.ValidatingType = GetType(Date)
        '
        'chkbilling
        '
        Me.chkbilling.AutoSize = True
        Me.chkbilling.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbilling.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.chkbilling.Location = New System.Drawing.Point(15, 85)
        Me.chkbilling.Name = "chkbilling"
        Me.chkbilling.Size = New System.Drawing.Size(66, 22)
        Me.chkbilling.TabIndex = 6
        Me.chkbilling.Text = "Billing"
        Me.chkbilling.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.txtbillingstatus)
        Me.GroupBox4.Controls.Add(Me.txtpaymentfor)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.cmbpayment)
        Me.GroupBox4.Controls.Add(Me.txtamt)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.cmbstatus)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(11, 87)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(600, 74)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(428, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 18)
        Me.Label16.TabIndex = 334
        Me.Label16.Text = "Mode"
        '
        'txtbillingstatus
        '
        Me.txtbillingstatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtbillingstatus.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbillingstatus.Location = New System.Drawing.Point(72, -6)
        Me.txtbillingstatus.Name = "txtbillingstatus"
        Me.txtbillingstatus.Size = New System.Drawing.Size(71, 20)
        Me.txtbillingstatus.TabIndex = 129
        Me.txtbillingstatus.Text = "Pending"
        Me.txtbillingstatus.Visible = False
        '
        'txtpaymentfor
        '
        Me.txtpaymentfor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtpaymentfor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtpaymentfor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtpaymentfor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaymentfor.FormattingEnabled = True
        Me.txtpaymentfor.Items.AddRange(New Object() {"Consultation", "Other"})
        Me.txtpaymentfor.Location = New System.Drawing.Point(232, 37)
        Me.txtpaymentfor.Margin = New System.Windows.Forms.Padding(1)
        Me.txtpaymentfor.MaxLength = 20
        Me.txtpaymentfor.Name = "txtpaymentfor"
        Me.txtpaymentfor.Size = New System.Drawing.Size(182, 26)
        Me.txtpaymentfor.TabIndex = 10
        Me.txtpaymentfor.Text = "Consultation"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(229, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 18)
        Me.Label14.TabIndex = 333
        Me.Label14.Text = "Payment For"
        '
        'cmbpayment
        '
        Me.cmbpayment.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpayment.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbpayment.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpayment.FormattingEnabled = True
        Me.cmbpayment.Items.AddRange(New Object() {"Cash", "Card", "Online", "UPI", "Credit", "Paytm", "Phonepe", "Cheque"})
        Me.cmbpayment.Location = New System.Drawing.Point(431, 36)
        Me.cmbpayment.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbpayment.MaxLength = 10
        Me.cmbpayment.Name = "cmbpayment"
        Me.cmbpayment.Size = New System.Drawing.Size(82, 26)
        Me.cmbpayment.TabIndex = 11
        Me.cmbpayment.Text = "Cash"
        '
        'txtamt
        '
        Me.txtamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtamt.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamt.Location = New System.Drawing.Point(132, 37)
        Me.txtamt.Margin = New System.Windows.Forms.Padding(1)
        Me.txtamt.MaxLength = 10
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(82, 26)
        Me.txtamt.TabIndex = 8
        Me.txtamt.Text = "400"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(130, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 18)
        Me.Label17.TabIndex = 331
        Me.Label17.Text = "Amount"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(7, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 18)
        Me.Label18.TabIndex = 329
        Me.Label18.Text = "Status"
        '
        'cmbstatus
        '
        Me.cmbstatus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbstatus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbstatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbstatus.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbstatus.FormattingEnabled = True
        Me.cmbstatus.Items.AddRange(New Object() {"New", "Old", "Emergency", "FREE"})
        Me.cmbstatus.Location = New System.Drawing.Point(9, 37)
        Me.cmbstatus.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbstatus.MaxLength = 10
        Me.cmbstatus.Name = "cmbstatus"
        Me.cmbstatus.Size = New System.Drawing.Size(105, 26)
        Me.cmbstatus.TabIndex = 9
        Me.cmbstatus.Text = "New"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdoctor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(365, 12)
        Me.cmbdoctor.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbdoctor.MaxLength = 10
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(248, 26)
        Me.cmbdoctor.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(287, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(75, 18)
        Me.Label26.TabIndex = 263
        Me.Label26.Text = "Consultant"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblpstatus)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.txtdailyno)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.txtpid)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtname)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtgender)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtage)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtmobile)
        Me.GroupBox1.Controls.Add(Me.txtaddress)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtid)
        Me.GroupBox1.Controls.Add(Me.txtpatientid)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(13, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(626, 161)
        Me.GroupBox1.TabIndex = 262
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Patient Details"
        '
        'lblpstatus
        '
        Me.lblpstatus.AutoSize = True
        Me.lblpstatus.BackColor = System.Drawing.Color.Transparent
        Me.lblpstatus.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpstatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.lblpstatus.Location = New System.Drawing.Point(486, 49)
        Me.lblpstatus.Name = "lblpstatus"
        Me.lblpstatus.Size = New System.Drawing.Size(13, 18)
        Me.lblpstatus.TabIndex = 337
        Me.lblpstatus.Text = "-"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(328, 78)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(125, 18)
        Me.LinkLabel1.TabIndex = 338
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Edit Patient Details"
        Me.LinkLabel1.Visible = False
        '
        'txtdailyno
        '
        Me.txtdailyno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdailyno.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdailyno.Location = New System.Drawing.Point(555, 71)
        Me.txtdailyno.Name = "txtdailyno"
        Me.txtdailyno.ReadOnly = True
        Me.txtdailyno.Size = New System.Drawing.Size(56, 20)
        Me.txtdailyno.TabIndex = 337
        Me.txtdailyno.TabStop = False
        Me.txtdailyno.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(390, 44)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 28)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Add New"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(12, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(189, 18)
        Me.Label29.TabIndex = 261
        Me.Label29.Text = "Search UPID / Name / Mobile"
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(14, 45)
        Me.TextBox2.MaxLength = 50
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(369, 26)
        Me.TextBox2.TabIndex = 1
        '
        'txtpid
        '
        Me.txtpid.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpid.Location = New System.Drawing.Point(74, 81)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.ReadOnly = True
        Me.txtpid.Size = New System.Drawing.Size(220, 19)
        Me.txtpid.TabIndex = 76
        Me.txtpid.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 18)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "UPID"
        '
        'txtname
        '
        Me.txtname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtname.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtname.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(74, 105)
        Me.txtname.MaxLength = 50
        Me.txtname.Name = "txtname"
        Me.txtname.ReadOnly = True
        Me.txtname.Size = New System.Drawing.Size(220, 19)
        Me.txtname.TabIndex = 1
        Me.txtname.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 18)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "Name"
        '
        'txtgender
        '
        Me.txtgender.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtgender.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtgender.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgender.Location = New System.Drawing.Point(74, 129)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.ReadOnly = True
        Me.txtgender.Size = New System.Drawing.Size(82, 19)
        Me.txtgender.TabIndex = 132
        Me.txtgender.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 18)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "Gender"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(176, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 18)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "Age"
        '
        'txtage
        '
        Me.txtage.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtage.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtage.Location = New System.Drawing.Point(212, 129)
        Me.txtage.MaxLength = 3
        Me.txtage.Name = "txtage"
        Me.txtage.ReadOnly = True
        Me.txtage.Size = New System.Drawing.Size(82, 19)
        Me.txtage.TabIndex = 4
        Me.txtage.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(326, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 18)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Mobile"
        '
        'txtmobile
        '
        Me.txtmobile.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtmobile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmobile.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.Location = New System.Drawing.Point(388, 103)
        Me.txtmobile.MaxLength = 22
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.ReadOnly = True
        Me.txtmobile.Size = New System.Drawing.Size(220, 19)
        Me.txtmobile.TabIndex = 5
        Me.txtmobile.TabStop = False
        '
        'txtaddress
        '
        Me.txtaddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtaddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtaddress.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress.Location = New System.Drawing.Point(388, 129)
        Me.txtaddress.MaxLength = 100
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.ReadOnly = True
        Me.txtaddress.Size = New System.Drawing.Size(220, 19)
        Me.txtaddress.TabIndex = 6
        Me.txtaddress.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(326, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 18)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "Address"
        '
        'txtid
        '
        Me.txtid.BackColor = System.Drawing.Color.White
        Me.txtid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtid.Location = New System.Drawing.Point(591, 17)
        Me.txtid.Name = "txtid"
        Me.txtid.ReadOnly = True
        Me.txtid.Size = New System.Drawing.Size(26, 19)
        Me.txtid.TabIndex = 133
        Me.txtid.Visible = False
        '
        'txtpatientid
        '
        Me.txtpatientid.BackColor = System.Drawing.Color.White
        Me.txtpatientid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpatientid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientid.Location = New System.Drawing.Point(558, 17)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.ReadOnly = True
        Me.txtpatientid.Size = New System.Drawing.Size(26, 19)
        Me.txtpatientid.TabIndex = 131
        Me.txtpatientid.Visible = False
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(366, 512)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(75, 30)
        Me.btnclose.TabIndex = 18
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsave.Location = New System.Drawing.Point(285, 512)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 30)
        Me.btnsave.TabIndex = 17
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnew.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnnew.Location = New System.Drawing.Point(205, 512)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(75, 30)
        Me.btnnew.TabIndex = 19
        Me.btnnew.Text = "New"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(7, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(226, 23)
        Me.Label11.TabIndex = 120
        Me.Label11.Text = "Appointment && OPD Billing"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(650, 561)
        Me.ShapeContainer1.TabIndex = 256
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -383
        Me.LineShape2.X2 = 961
        Me.LineShape2.Y1 = 42
        Me.LineShape2.Y2 = 42
        '
        'NewAppointment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(657, 568)
        Me.Controls.Add(Me.s)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "NewAppointment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.s.ResumeLayout(False)
        Me.s.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents s As System.Windows.Forms.Panel
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtatime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtadate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents chkbilling As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbpayment As System.Windows.Forms.ComboBox
    Friend WithEvents txtamt As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbstatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtbillingstatus As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbarthritis As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdiabetes As System.Windows.Forms.ComboBox
    Friend WithEvents cmbbp As System.Windows.Forms.ComboBox
    Friend WithEvents txtcnotes As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtpaymentfor As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtchallan As System.Windows.Forms.TextBox
    Friend WithEvents cmbthyroid As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lstproduct As System.Windows.Forms.ListView
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents pno As System.Windows.Forms.ColumnHeader
    Friend WithEvents PatientName As System.Windows.Forms.ColumnHeader
    Friend WithEvents age As System.Windows.Forms.ColumnHeader
    Friend WithEvents Mobile As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtregcharges As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtdailyno As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbtpa As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblpstatus As System.Windows.Forms.Label
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
