<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ipd_refund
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.s = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dgvrefund = New System.Windows.Forms.DataGridView()
        Me.refundedit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.refundprint = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.refundid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.refunduser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.refundedate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.refundno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.refundamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.refundmode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtrefunddate = New System.Windows.Forms.DateTimePicker()
        Me.txtrefundno = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtrefundmode = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.txtrefundid = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.txtrefundamt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtpatientid = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtadmdate = New System.Windows.Forms.DateTimePicker()
        Me.txtsn = New System.Windows.Forms.TextBox()
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.s.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvrefund, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        's
        '
        Me.s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s.Controls.Add(Me.GroupBox2)
        Me.s.Controls.Add(Me.txtpatientid)
        Me.s.Controls.Add(Me.GroupBox1)
        Me.s.Controls.Add(Me.Label11)
        Me.s.Controls.Add(Me.txtid)
        Me.s.Location = New System.Drawing.Point(4, 4)
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(1229, 573)
        Me.s.TabIndex = 282
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dgvrefund)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 53)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1207, 511)
        Me.GroupBox2.TabIndex = 448
        Me.GroupBox2.TabStop = False
        '
        'dgvrefund
        '
        Me.dgvrefund.AllowUserToAddRows = False
        Me.dgvrefund.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvrefund.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvrefund.BackgroundColor = System.Drawing.Color.White
        Me.dgvrefund.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvrefund.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvrefund.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvrefund.ColumnHeadersHeight = 25
        Me.dgvrefund.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvrefund.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.refundedit, Me.refundprint, Me.refundid, Me.refunduser, Me.refundedate, Me.refundno, Me.refundamt, Me.refundmode})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvrefund.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvrefund.EnableHeadersVisualStyles = False
        Me.dgvrefund.GridColor = System.Drawing.Color.SteelBlue
        Me.dgvrefund.Location = New System.Drawing.Point(7, 111)
        Me.dgvrefund.Name = "dgvrefund"
        Me.dgvrefund.ReadOnly = True
        Me.dgvrefund.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvrefund.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvrefund.RowHeadersWidth = 20
        Me.dgvrefund.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvrefund.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.dgvrefund.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgvrefund.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvrefund.Size = New System.Drawing.Size(1194, 394)
        Me.dgvrefund.TabIndex = 463
        '
        'refundedit
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.refundedit.DefaultCellStyle = DataGridViewCellStyle2
        Me.refundedit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.refundedit.HeaderText = "Edit"
        Me.refundedit.Name = "refundedit"
        Me.refundedit.ReadOnly = True
        Me.refundedit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.refundedit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.refundedit.Text = "Edit"
        Me.refundedit.UseColumnTextForButtonValue = True
        Me.refundedit.Width = 75
        '
        'refundprint
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.refundprint.DefaultCellStyle = DataGridViewCellStyle4
        Me.refundprint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.refundprint.HeaderText = "Print"
        Me.refundprint.Name = "refundprint"
        Me.refundprint.ReadOnly = True
        Me.refundprint.Text = "Print"
        Me.refundprint.UseColumnTextForButtonValue = True
        Me.refundprint.Width = 75
        '
        'refundid
        '
        Me.refundid.HeaderText = "ID"
        Me.refundid.Name = "refundid"
        Me.refundid.ReadOnly = True
        '
        'refunduser
        '
        Me.refunduser.HeaderText = "User"
        Me.refunduser.Name = "refunduser"
        Me.refunduser.ReadOnly = True
        '
        'refundedate
        '
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.refundedate.DefaultCellStyle = DataGridViewCellStyle5
        Me.refundedate.HeaderText = "Entry"
        Me.refundedate.Name = "refundedate"
        Me.refundedate.ReadOnly = True
        '
        'refundno
        '
        Me.refundno.HeaderText = "Rec.No."
        Me.refundno.Name = "refundno"
        Me.refundno.ReadOnly = True
        '
        'refundamt
        '
        Me.refundamt.HeaderText = "Amount"
        Me.refundamt.Name = "refundamt"
        Me.refundamt.ReadOnly = True
        '
        'refundmode
        '
        Me.refundmode.HeaderText = "Description"
        Me.refundmode.Name = "refundmode"
        Me.refundmode.ReadOnly = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.txtrefunddate)
        Me.GroupBox3.Controls.Add(Me.txtrefundno)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtrefundmode)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Button10)
        Me.GroupBox3.Controls.Add(Me.txtrefundid)
        Me.GroupBox3.Controls.Add(Me.Button11)
        Me.GroupBox3.Controls.Add(Me.txtrefundamt)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(7, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1194, 95)
        Me.GroupBox3.TabIndex = 440
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Add New Entry"
        '
        'txtrefunddate
        '
        Me.txtrefunddate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrefunddate.CustomFormat = ""
        Me.txtrefunddate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrefunddate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtrefunddate.Location = New System.Drawing.Point(16, 50)
        Me.txtrefunddate.Name = "txtrefunddate"
        Me.txtrefunddate.Size = New System.Drawing.Size(140, 26)
        Me.txtrefunddate.TabIndex = 491
        '
        'txtrefundno
        '
        Me.txtrefundno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrefundno.Enabled = False
        Me.txtrefundno.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.txtrefundno.ForeColor = System.Drawing.Color.Maroon
        Me.txtrefundno.Location = New System.Drawing.Point(384, 30)
        Me.txtrefundno.Margin = New System.Windows.Forms.Padding(1)
        Me.txtrefundno.Name = "txtrefundno"
        Me.txtrefundno.Size = New System.Drawing.Size(45, 15)
        Me.txtrefundno.TabIndex = 490
        Me.txtrefundno.TabStop = False
        Me.txtrefundno.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(290, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 16)
        Me.Label6.TabIndex = 489
        Me.Label6.Text = "Mode"
        '
        'txtrefundmode
        '
        Me.txtrefundmode.FormattingEnabled = True
        Me.txtrefundmode.Items.AddRange(New Object() {"Cash", "Card", "Online", "UPI", "Credit", "Paytm", "Phonepe", "Cheque"})
        Me.txtrefundmode.Location = New System.Drawing.Point(293, 49)
        Me.txtrefundmode.Name = "txtrefundmode"
        Me.txtrefundmode.Size = New System.Drawing.Size(121, 27)
        Me.txtrefundmode.TabIndex = 488
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(158, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 16)
        Me.Label7.TabIndex = 487
        Me.Label7.Text = "Amount"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button10.Location = New System.Drawing.Point(501, 48)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(72, 28)
        Me.Button10.TabIndex = 486
        Me.Button10.Text = "Refresh"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'txtrefundid
        '
        Me.txtrefundid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrefundid.Enabled = False
        Me.txtrefundid.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.txtrefundid.ForeColor = System.Drawing.Color.Maroon
        Me.txtrefundid.Location = New System.Drawing.Point(337, 30)
        Me.txtrefundid.Margin = New System.Windows.Forms.Padding(1)
        Me.txtrefundid.Name = "txtrefundid"
        Me.txtrefundid.Size = New System.Drawing.Size(45, 15)
        Me.txtrefundid.TabIndex = 485
        Me.txtrefundid.TabStop = False
        Me.txtrefundid.Visible = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button11.Location = New System.Drawing.Point(423, 48)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(72, 28)
        Me.Button11.TabIndex = 484
        Me.Button11.Text = "Save"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'txtrefundamt
        '
        Me.txtrefundamt.BackColor = System.Drawing.Color.White
        Me.txtrefundamt.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrefundamt.Location = New System.Drawing.Point(161, 49)
        Me.txtrefundamt.MaxLength = 100
        Me.txtrefundamt.Name = "txtrefundamt"
        Me.txtrefundamt.Size = New System.Drawing.Size(126, 27)
        Me.txtrefundamt.TabIndex = 482
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(14, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 16)
        Me.Label8.TabIndex = 483
        Me.Label8.Text = "Entry Datetime"
        '
        'txtpatientid
        '
        Me.txtpatientid.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtpatientid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpatientid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientid.Location = New System.Drawing.Point(3, 38)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.ReadOnly = True
        Me.txtpatientid.Size = New System.Drawing.Size(34, 19)
        Me.txtpatientid.TabIndex = 131
        Me.txtpatientid.TabStop = False
        Me.txtpatientid.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtadmdate)
        Me.GroupBox1.Controls.Add(Me.txtsn)
        Me.GroupBox1.Controls.Add(Me.txtpid)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtname)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(135, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1081, 52)
        Me.GroupBox1.TabIndex = 447
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Patient Details"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(929, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 18)
        Me.Label10.TabIndex = 452
        Me.Label10.Text = "Total"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1008, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 23)
        Me.Label5.TabIndex = 449
        Me.Label5.Text = "0.00"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(198, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 18)
        Me.Label3.TabIndex = 451
        Me.Label3.Text = "Adm. Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 18)
        Me.Label1.TabIndex = 338
        Me.Label1.Text = "IPD NO."
        '
        'txtadmdate
        '
        Me.txtadmdate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadmdate.CustomFormat = "dd-MM-yyyy HH:mm"
        Me.txtadmdate.Enabled = False
        Me.txtadmdate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadmdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtadmdate.Location = New System.Drawing.Point(274, 19)
        Me.txtadmdate.Name = "txtadmdate"
        Me.txtadmdate.Size = New System.Drawing.Size(140, 26)
        Me.txtadmdate.TabIndex = 450
        '
        'txtsn
        '
        Me.txtsn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtsn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsn.Location = New System.Drawing.Point(67, 23)
        Me.txtsn.Name = "txtsn"
        Me.txtsn.ReadOnly = True
        Me.txtsn.Size = New System.Drawing.Size(99, 20)
        Me.txtsn.TabIndex = 337
        Me.txtsn.TabStop = False
        '
        'txtpid
        '
        Me.txtpid.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpid.Location = New System.Drawing.Point(489, 22)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.ReadOnly = True
        Me.txtpid.Size = New System.Drawing.Size(71, 19)
        Me.txtpid.TabIndex = 76
        Me.txtpid.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(447, 22)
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
        Me.txtname.Location = New System.Drawing.Point(683, 22)
        Me.txtname.MaxLength = 50
        Me.txtname.Name = "txtname"
        Me.txtname.ReadOnly = True
        Me.txtname.Size = New System.Drawing.Size(220, 19)
        Me.txtname.TabIndex = 1
        Me.txtname.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(587, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 18)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Patient Name"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(8, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 23)
        Me.Label11.TabIndex = 120
        Me.Label11.Text = "IPD Refund"
        '
        'txtid
        '
        Me.txtid.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtid.Location = New System.Drawing.Point(43, 38)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(33, 19)
        Me.txtid.TabIndex = 133
        Me.txtid.Visible = False
        '
        'ipd_refund
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1240, 584)
        Me.Controls.Add(Me.s)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ipd_refund"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.s.ResumeLayout(False)
        Me.s.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvrefund, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents s As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtadmdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtsn As System.Windows.Forms.TextBox
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents txtrefunddate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtrefundno As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtrefundmode As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents txtrefundid As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents txtrefundamt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dgvrefund As System.Windows.Forms.DataGridView
    Friend WithEvents refundedit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents refundprint As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents refundid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents refunduser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents refundedate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents refundno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents refundamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents refundmode As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
