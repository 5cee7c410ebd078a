<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ipd_receipt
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.s = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dgvreceipt = New System.Windows.Forms.DataGridView()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtrecdate = New System.Windows.Forms.DateTimePicker()
        Me.btnrefreshpayment = New System.Windows.Forms.Button()
        Me.dgvpayment = New System.Windows.Forms.DataGridView()
        Me.rh_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.paymentamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.paymentmode = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.paymentremarks = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtrhid = New System.Windows.Forms.TextBox()
        Me.btnsaverec = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtpaymentdesc = New System.Windows.Forms.TextBox()
        Me.txtRec_SN = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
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
        Me.DataGridViewButtonColumn7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn8 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.rhid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rhuser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rhentry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rhNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rhdesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rhamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.received = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.username = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvpayment, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.s.Location = New System.Drawing.Point(3, 4)
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(1229, 573)
        Me.s.TabIndex = 281
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dgvreceipt)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 53)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1207, 511)
        Me.GroupBox2.TabIndex = 448
        Me.GroupBox2.TabStop = False
        '
        'dgvreceipt
        '
        Me.dgvreceipt.AllowUserToAddRows = False
        Me.dgvreceipt.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvreceipt.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvreceipt.BackgroundColor = System.Drawing.Color.White
        Me.dgvreceipt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvreceipt.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvreceipt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvreceipt.ColumnHeadersHeight = 25
        Me.dgvreceipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvreceipt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn7, Me.Delete, Me.DataGridViewButtonColumn8, Me.rhid, Me.rhuser, Me.rhentry, Me.rhNo, Me.rhdesc, Me.rhamt, Me.received, Me.username})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvreceipt.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvreceipt.EnableHeadersVisualStyles = False
        Me.dgvreceipt.GridColor = System.Drawing.Color.SteelBlue
        Me.dgvreceipt.Location = New System.Drawing.Point(6, 181)
        Me.dgvreceipt.Name = "dgvreceipt"
        Me.dgvreceipt.ReadOnly = True
        Me.dgvreceipt.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvreceipt.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvreceipt.RowHeadersWidth = 20
        Me.dgvreceipt.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvreceipt.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.dgvreceipt.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgvreceipt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvreceipt.Size = New System.Drawing.Size(1084, 251)
        Me.dgvreceipt.TabIndex = 462
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtrecdate)
        Me.GroupBox3.Controls.Add(Me.btnrefreshpayment)
        Me.GroupBox3.Controls.Add(Me.dgvpayment)
        Me.GroupBox3.Controls.Add(Me.txtrhid)
        Me.GroupBox3.Controls.Add(Me.btnsaverec)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtpaymentdesc)
        Me.GroupBox3.Controls.Add(Me.txtRec_SN)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(7, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1194, 165)
        Me.GroupBox3.TabIndex = 440
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Add New Entry"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(560, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 18)
        Me.Label9.TabIndex = 481
        Me.Label9.Text = "Note"
        '
        'txtrecdate
        '
        Me.txtrecdate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrecdate.CustomFormat = "dd-MM-yyyy HH:mm"
        Me.txtrecdate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrecdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtrecdate.Location = New System.Drawing.Point(563, 36)
        Me.txtrecdate.Name = "txtrecdate"
        Me.txtrecdate.Size = New System.Drawing.Size(150, 26)
        Me.txtrecdate.TabIndex = 480
        '
        'btnrefreshpayment
        '
        Me.btnrefreshpayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnrefreshpayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnrefreshpayment.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrefreshpayment.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnrefreshpayment.Location = New System.Drawing.Point(641, 125)
        Me.btnrefreshpayment.Name = "btnrefreshpayment"
        Me.btnrefreshpayment.Size = New System.Drawing.Size(72, 28)
        Me.btnrefreshpayment.TabIndex = 479
        Me.btnrefreshpayment.Text = "Refresh"
        Me.btnrefreshpayment.UseVisualStyleBackColor = False
        '
        'dgvpayment
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvpayment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvpayment.BackgroundColor = System.Drawing.Color.White
        Me.dgvpayment.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvpayment.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvpayment.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvpayment.ColumnHeadersHeight = 22
        Me.dgvpayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvpayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.rh_id, Me.paymentamt, Me.paymentmode, Me.paymentremarks})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvpayment.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvpayment.EnableHeadersVisualStyles = False
        Me.dgvpayment.GridColor = System.Drawing.Color.Brown
        Me.dgvpayment.Location = New System.Drawing.Point(16, 26)
        Me.dgvpayment.Name = "dgvpayment"
        Me.dgvpayment.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvpayment.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvpayment.RowHeadersWidth = 20
        Me.dgvpayment.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvpayment.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.dgvpayment.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgvpayment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvpayment.Size = New System.Drawing.Size(527, 127)
        Me.dgvpayment.TabIndex = 474
        '
        'rh_id
        '
        Me.rh_id.HeaderText = "rh_id"
        Me.rh_id.Name = "rh_id"
        Me.rh_id.Visible = False
        '
        'paymentamt
        '
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "0.00"
        Me.paymentamt.DefaultCellStyle = DataGridViewCellStyle9
        Me.paymentamt.HeaderText = "Amount"
        Me.paymentamt.Name = "paymentamt"
        '
        'paymentmode
        '
        Me.paymentmode.HeaderText = "Mode"
        Me.paymentmode.Items.AddRange(New Object() {"Cash", "Card", "Online", "UPI", "Credit", "Paytm", "Phonepe", "Cheque"})
        Me.paymentmode.Name = "paymentmode"
        Me.paymentmode.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.paymentmode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'paymentremarks
        '
        Me.paymentremarks.HeaderText = "Remarks"
        Me.paymentremarks.Name = "paymentremarks"
        Me.paymentremarks.Width = 300
        '
        'txtrhid
        '
        Me.txtrhid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrhid.Enabled = False
        Me.txtrhid.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.txtrhid.ForeColor = System.Drawing.Color.Maroon
        Me.txtrhid.Location = New System.Drawing.Point(784, 19)
        Me.txtrhid.Margin = New System.Windows.Forms.Padding(1)
        Me.txtrhid.Name = "txtrhid"
        Me.txtrhid.Size = New System.Drawing.Size(45, 15)
        Me.txtrhid.TabIndex = 478
        Me.txtrhid.TabStop = False
        Me.txtrhid.Visible = False
        '
        'btnsaverec
        '
        Me.btnsaverec.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnsaverec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsaverec.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsaverec.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsaverec.Location = New System.Drawing.Point(563, 125)
        Me.btnsaverec.Name = "btnsaverec"
        Me.btnsaverec.Size = New System.Drawing.Size(72, 28)
        Me.btnsaverec.TabIndex = 477
        Me.btnsaverec.Text = "Save"
        Me.btnsaverec.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(730, 39)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 14)
        Me.Label14.TabIndex = 473
        Me.Label14.Text = "Re. No."
        Me.Label14.Visible = False
        '
        'txtpaymentdesc
        '
        Me.txtpaymentdesc.BackColor = System.Drawing.Color.White
        Me.txtpaymentdesc.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaymentdesc.Location = New System.Drawing.Point(562, 89)
        Me.txtpaymentdesc.MaxLength = 100
        Me.txtpaymentdesc.Name = "txtpaymentdesc"
        Me.txtpaymentdesc.Size = New System.Drawing.Size(151, 26)
        Me.txtpaymentdesc.TabIndex = 475
        '
        'txtRec_SN
        '
        Me.txtRec_SN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRec_SN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRec_SN.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRec_SN.ForeColor = System.Drawing.Color.Maroon
        Me.txtRec_SN.Location = New System.Drawing.Point(784, 36)
        Me.txtRec_SN.Margin = New System.Windows.Forms.Padding(1)
        Me.txtRec_SN.Name = "txtRec_SN"
        Me.txtRec_SN.Size = New System.Drawing.Size(75, 19)
        Me.txtRec_SN.TabIndex = 472
        Me.txtRec_SN.TabStop = False
        Me.txtRec_SN.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(560, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(101, 18)
        Me.Label28.TabIndex = 476
        Me.Label28.Text = "Entry Datetime"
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
        Me.Label11.Size = New System.Drawing.Size(104, 23)
        Me.Label11.TabIndex = 120
        Me.Label11.Text = "IPD Charges"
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
        'DataGridViewButtonColumn7
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewButtonColumn7.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewButtonColumn7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn7.HeaderText = "Edit"
        Me.DataGridViewButtonColumn7.Name = "DataGridViewButtonColumn7"
        Me.DataGridViewButtonColumn7.ReadOnly = True
        Me.DataGridViewButtonColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn7.Text = "Edit"
        Me.DataGridViewButtonColumn7.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn7.Visible = False
        Me.DataGridViewButtonColumn7.Width = 75
        '
        'Delete
        '
        Me.Delete.HeaderText = "Delete"
        Me.Delete.Name = "Delete"
        Me.Delete.ReadOnly = True
        Me.Delete.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Delete.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Delete.Text = "Delete"
        Me.Delete.ToolTipText = "Delete"
        Me.Delete.UseColumnTextForButtonValue = True
        Me.Delete.Visible = False
        '
        'DataGridViewButtonColumn8
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewButtonColumn8.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewButtonColumn8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn8.HeaderText = "Print"
        Me.DataGridViewButtonColumn8.Name = "DataGridViewButtonColumn8"
        Me.DataGridViewButtonColumn8.ReadOnly = True
        Me.DataGridViewButtonColumn8.Text = "Print"
        Me.DataGridViewButtonColumn8.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn8.Width = 75
        '
        'rhid
        '
        Me.rhid.HeaderText = "ID"
        Me.rhid.Name = "rhid"
        Me.rhid.ReadOnly = True
        Me.rhid.Visible = False
        '
        'rhuser
        '
        Me.rhuser.HeaderText = "User"
        Me.rhuser.Name = "rhuser"
        Me.rhuser.ReadOnly = True
        Me.rhuser.Visible = False
        '
        'rhentry
        '
        Me.rhentry.HeaderText = "Entry"
        Me.rhentry.Name = "rhentry"
        Me.rhentry.ReadOnly = True
        '
        'rhNo
        '
        Me.rhNo.HeaderText = "Rec.No."
        Me.rhNo.Name = "rhNo"
        Me.rhNo.ReadOnly = True
        '
        'rhdesc
        '
        Me.rhdesc.HeaderText = "Mode & Remarks"
        Me.rhdesc.Name = "rhdesc"
        Me.rhdesc.ReadOnly = True
        '
        'rhamt
        '
        Me.rhamt.HeaderText = "Amount"
        Me.rhamt.Name = "rhamt"
        Me.rhamt.ReadOnly = True
        '
        'received
        '
        Me.received.HeaderText = "Note"
        Me.received.Name = "received"
        Me.received.ReadOnly = True
        '
        'username
        '
        Me.username.HeaderText = "Entered By"
        Me.username.Name = "username"
        Me.username.ReadOnly = True
        '
        'ipd_receipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 581)
        Me.Controls.Add(Me.s)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ipd_receipt"
        Me.Text = "ipd_receipt"
        Me.s.ResumeLayout(False)
        Me.s.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgvpayment, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtrecdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnrefreshpayment As System.Windows.Forms.Button
    Friend WithEvents dgvpayment As System.Windows.Forms.DataGridView
    Friend WithEvents rh_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paymentamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paymentmode As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents paymentremarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtrhid As System.Windows.Forms.TextBox
    Friend WithEvents btnsaverec As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtpaymentdesc As System.Windows.Forms.TextBox
    Friend WithEvents txtRec_SN As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents dgvreceipt As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewButtonColumn7 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn8 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents rhid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rhuser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rhentry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rhNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rhdesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rhamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents received As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents username As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
