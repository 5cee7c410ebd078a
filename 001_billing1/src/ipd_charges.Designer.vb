<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ipd_charges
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
        Me.s = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lststudent = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.dgvbilling = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn5 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.billingid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingEntry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingparticular = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingintime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingouttime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingrate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ihcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.billingUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.username = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtipdcode = New System.Windows.Forms.TextBox()
        Me.txtdescription = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtsortorder = New System.Windows.Forms.TextBox()
        Me.txtcategory = New System.Windows.Forms.TextBox()
        Me.txtheadid = New System.Windows.Forms.TextBox()
        Me.txtchargesid = New System.Windows.Forms.TextBox()
        Me.txtproduct = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtoutdate = New System.Windows.Forms.DateTimePicker()
        Me.txtindate = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtrate = New System.Windows.Forms.TextBox()
        Me.btnadd_billing = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmbunit = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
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
        CType(Me.dgvbilling, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.s.Location = New System.Drawing.Point(3, 4)
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(1229, 573)
        Me.s.TabIndex = 280
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lststudent)
        Me.GroupBox2.Controls.Add(Me.dgvbilling)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 53)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1207, 511)
        Me.GroupBox2.TabIndex = 448
        Me.GroupBox2.TabStop = False
        '
        'lststudent
        '
        Me.lststudent.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.lststudent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lststudent.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lststudent.FullRowSelect = True
        Me.lststudent.GridLines = True
        Me.lststudent.Location = New System.Drawing.Point(15, 75)
        Me.lststudent.Name = "lststudent"
        Me.lststudent.Size = New System.Drawing.Size(382, 319)
        Me.lststudent.TabIndex = 443
        Me.lststudent.UseCompatibleStateImageBehavior = False
        Me.lststudent.View = System.Windows.Forms.View.Details
        Me.lststudent.Visible = False
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "id"
        Me.ColumnHeader8.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Test Name"
        Me.ColumnHeader1.Width = 378
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Unit"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 0
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Rate"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 0
        '
        'dgvbilling
        '
        Me.dgvbilling.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvbilling.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvbilling.BackgroundColor = System.Drawing.Color.White
        Me.dgvbilling.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvbilling.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvbilling.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvbilling.ColumnHeadersHeight = 25
        Me.dgvbilling.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvbilling.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn5, Me.DataGridViewButtonColumn6, Me.billingid, Me.billingEntry, Me.billingparticular, Me.desc, Me.billingintime, Me.billingouttime, Me.billingDesc, Me.billingqty, Me.billingunit, Me.billingrate, Me.billingAmt, Me.ihcode, Me.billingUser, Me.username})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbilling.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvbilling.EnableHeadersVisualStyles = False
        Me.dgvbilling.GridColor = System.Drawing.Color.SteelBlue
        Me.dgvbilling.Location = New System.Drawing.Point(6, 159)
        Me.dgvbilling.Name = "dgvbilling"
        Me.dgvbilling.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvbilling.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvbilling.RowHeadersWidth = 20
        Me.dgvbilling.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvbilling.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.dgvbilling.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgvbilling.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvbilling.Size = New System.Drawing.Size(1195, 341)
        Me.dgvbilling.TabIndex = 441
        '
        'DataGridViewButtonColumn5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewButtonColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewButtonColumn5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn5.HeaderText = "Edit"
        Me.DataGridViewButtonColumn5.Name = "DataGridViewButtonColumn5"
        Me.DataGridViewButtonColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn5.Text = "Edit"
        Me.DataGridViewButtonColumn5.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn5.Visible = False
        Me.DataGridViewButtonColumn5.Width = 75
        '
        'DataGridViewButtonColumn6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewButtonColumn6.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewButtonColumn6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataGridViewButtonColumn6.HeaderText = "Delete"
        Me.DataGridViewButtonColumn6.Name = "DataGridViewButtonColumn6"
        Me.DataGridViewButtonColumn6.Text = "Delete"
        Me.DataGridViewButtonColumn6.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn6.Visible = False
        Me.DataGridViewButtonColumn6.Width = 75
        '
        'billingid
        '
        Me.billingid.HeaderText = "ID"
        Me.billingid.Name = "billingid"
        '
        'billingEntry
        '
        Me.billingEntry.HeaderText = "Entry"
        Me.billingEntry.Name = "billingEntry"
        '
        'billingparticular
        '
        Me.billingparticular.HeaderText = "Particular"
        Me.billingparticular.Name = "billingparticular"
        '
        'desc
        '
        Me.desc.HeaderText = "Description"
        Me.desc.Name = "desc"
        '
        'billingintime
        '
        Me.billingintime.HeaderText = "In time"
        Me.billingintime.Name = "billingintime"
        '
        'billingouttime
        '
        Me.billingouttime.HeaderText = "Out time"
        Me.billingouttime.Name = "billingouttime"
        '
        'billingDesc
        '
        Me.billingDesc.HeaderText = "Category"
        Me.billingDesc.Name = "billingDesc"
        '
        'billingqty
        '
        Me.billingqty.HeaderText = "Qty"
        Me.billingqty.Name = "billingqty"
        Me.billingqty.Width = 75
        '
        'billingunit
        '
        Me.billingunit.HeaderText = "Unit"
        Me.billingunit.Name = "billingunit"
        Me.billingunit.Width = 75
        '
        'billingrate
        '
        Me.billingrate.HeaderText = "Rate"
        Me.billingrate.Name = "billingrate"
        Me.billingrate.Width = 75
        '
        'billingAmt
        '
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.billingAmt.DefaultCellStyle = DataGridViewCellStyle7
        Me.billingAmt.HeaderText = "Amount"
        Me.billingAmt.Name = "billingAmt"
        '
        'ihcode
        '
        Me.ihcode.HeaderText = "Code"
        Me.ihcode.Name = "ihcode"
        '
        'billingUser
        '
        Me.billingUser.HeaderText = "User"
        Me.billingUser.Name = "billingUser"
        Me.billingUser.Visible = False
        '
        'username
        '
        Me.username.HeaderText = "Entered By"
        Me.username.Name = "username"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.txtipdcode)
        Me.GroupBox3.Controls.Add(Me.txtdescription)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtsortorder)
        Me.GroupBox3.Controls.Add(Me.txtcategory)
        Me.GroupBox3.Controls.Add(Me.txtheadid)
        Me.GroupBox3.Controls.Add(Me.txtchargesid)
        Me.GroupBox3.Controls.Add(Me.txtproduct)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txtoutdate)
        Me.GroupBox3.Controls.Add(Me.txtindate)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.txtqty)
        Me.GroupBox3.Controls.Add(Me.txtrate)
        Me.GroupBox3.Controls.Add(Me.btnadd_billing)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.cmbunit)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(7, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1194, 139)
        Me.GroupBox3.TabIndex = 440
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Add New Entry"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(938, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 18)
        Me.Label13.TabIndex = 454
        Me.Label13.Text = "Code"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(679, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 18)
        Me.Label12.TabIndex = 453
        Me.Label12.Text = "Note / Remarks"
        '
        'txtipdcode
        '
        Me.txtipdcode.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtipdcode.ForeColor = System.Drawing.Color.Black
        Me.txtipdcode.Location = New System.Drawing.Point(904, 95)
        Me.txtipdcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtipdcode.MaxLength = 100
        Me.txtipdcode.Name = "txtipdcode"
        Me.txtipdcode.Size = New System.Drawing.Size(125, 26)
        Me.txtipdcode.TabIndex = 452
        '
        'txtdescription
        '
        Me.txtdescription.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdescription.ForeColor = System.Drawing.Color.Black
        Me.txtdescription.Location = New System.Drawing.Point(547, 95)
        Me.txtdescription.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtdescription.MaxLength = 100
        Me.txtdescription.Name = "txtdescription"
        Me.txtdescription.Size = New System.Drawing.Size(351, 26)
        Me.txtdescription.TabIndex = 451
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(434, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 18)
        Me.Label6.TabIndex = 450
        Me.Label6.Text = "Category"
        '
        'txtsortorder
        '
        Me.txtsortorder.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsortorder.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsortorder.Location = New System.Drawing.Point(517, 14)
        Me.txtsortorder.Name = "txtsortorder"
        Me.txtsortorder.ReadOnly = True
        Me.txtsortorder.Size = New System.Drawing.Size(53, 19)
        Me.txtsortorder.TabIndex = 449
        Me.txtsortorder.Visible = False
        '
        'txtcategory
        '
        Me.txtcategory.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcategory.ForeColor = System.Drawing.Color.Black
        Me.txtcategory.Location = New System.Drawing.Point(396, 38)
        Me.txtcategory.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtcategory.MaxLength = 100
        Me.txtcategory.Name = "txtcategory"
        Me.txtcategory.ReadOnly = True
        Me.txtcategory.Size = New System.Drawing.Size(145, 26)
        Me.txtcategory.TabIndex = 2
        '
        'txtheadid
        '
        Me.txtheadid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtheadid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheadid.Location = New System.Drawing.Point(260, 15)
        Me.txtheadid.Name = "txtheadid"
        Me.txtheadid.ReadOnly = True
        Me.txtheadid.Size = New System.Drawing.Size(53, 19)
        Me.txtheadid.TabIndex = 447
        Me.txtheadid.Visible = False
        '
        'txtchargesid
        '
        Me.txtchargesid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtchargesid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtchargesid.Location = New System.Drawing.Point(205, 14)
        Me.txtchargesid.Name = "txtchargesid"
        Me.txtchargesid.ReadOnly = True
        Me.txtchargesid.Size = New System.Drawing.Size(53, 19)
        Me.txtchargesid.TabIndex = 446
        Me.txtchargesid.Visible = False
        '
        'txtproduct
        '
        Me.txtproduct.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtproduct.ForeColor = System.Drawing.Color.Black
        Me.txtproduct.Location = New System.Drawing.Point(8, 38)
        Me.txtproduct.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtproduct.MaxLength = 100
        Me.txtproduct.Name = "txtproduct"
        Me.txtproduct.Size = New System.Drawing.Size(382, 26)
        Me.txtproduct.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(743, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 18)
        Me.Label7.TabIndex = 445
        Me.Label7.Text = "Out"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(604, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 18)
        Me.Label8.TabIndex = 444
        Me.Label8.Text = "In"
        '
        'txtoutdate
        '
        Me.txtoutdate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtoutdate.CustomFormat = "dd-MM-yyyy HH:mm"
        Me.txtoutdate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtoutdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtoutdate.Location = New System.Drawing.Point(693, 38)
        Me.txtoutdate.Name = "txtoutdate"
        Me.txtoutdate.Size = New System.Drawing.Size(140, 26)
        Me.txtoutdate.TabIndex = 4
        '
        'txtindate
        '
        Me.txtindate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtindate.CustomFormat = "dd-MM-yyyy HH:mm"
        Me.txtindate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtindate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtindate.Location = New System.Drawing.Point(547, 38)
        Me.txtindate.Name = "txtindate"
        Me.txtindate.Size = New System.Drawing.Size(140, 26)
        Me.txtindate.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(1114, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 28)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Refresh"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'txtqty
        '
        Me.txtqty.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtqty.Location = New System.Drawing.Point(839, 38)
        Me.txtqty.Margin = New System.Windows.Forms.Padding(1)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(60, 26)
        Me.txtqty.TabIndex = 5
        Me.txtqty.Text = "0"
        '
        'txtrate
        '
        Me.txtrate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrate.Location = New System.Drawing.Point(969, 38)
        Me.txtrate.Margin = New System.Windows.Forms.Padding(1)
        Me.txtrate.Name = "txtrate"
        Me.txtrate.Size = New System.Drawing.Size(60, 26)
        Me.txtrate.TabIndex = 7
        '
        'btnadd_billing
        '
        Me.btnadd_billing.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnadd_billing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnadd_billing.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd_billing.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnadd_billing.Location = New System.Drawing.Point(1035, 37)
        Me.btnadd_billing.Name = "btnadd_billing"
        Me.btnadd_billing.Size = New System.Drawing.Size(72, 28)
        Me.btnadd_billing.TabIndex = 8
        Me.btnadd_billing.Text = "Add"
        Me.btnadd_billing.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(916, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 18)
        Me.Label24.TabIndex = 318
        Me.Label24.Text = "Unit"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(166, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 18)
        Me.Label17.TabIndex = 317
        Me.Label17.Text = "Particular"
        '
        'cmbunit
        '
        Me.cmbunit.Enabled = False
        Me.cmbunit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbunit.FormattingEnabled = True
        Me.cmbunit.Location = New System.Drawing.Point(904, 38)
        Me.cmbunit.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbunit.Name = "cmbunit"
        Me.cmbunit.Size = New System.Drawing.Size(60, 26)
        Me.cmbunit.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(852, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 18)
        Me.Label16.TabIndex = 319
        Me.Label16.Text = "Qty"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(980, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 18)
        Me.Label9.TabIndex = 322
        Me.Label9.Text = "Rate"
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
        Me.Label5.Location = New System.Drawing.Point(991, 18)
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
        'ipd_charges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 581)
        Me.Controls.Add(Me.s)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ipd_charges"
        Me.s.ResumeLayout(False)
        Me.s.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvbilling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents s As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents txtsn As System.Windows.Forms.TextBox
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvbilling As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtchargesid As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtoutdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtindate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents txtrate As System.Windows.Forms.TextBox
    Friend WithEvents btnadd_billing As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbunit As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lststudent As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtproduct As System.Windows.Forms.TextBox
    Friend WithEvents txtheadid As System.Windows.Forms.TextBox
    Friend WithEvents txtcategory As System.Windows.Forms.TextBox
    Friend WithEvents txtsortorder As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtadmdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtdescription As System.Windows.Forms.TextBox
    Friend WithEvents txtipdcode As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewButtonColumn5 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn6 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents billingid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingEntry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingparticular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingintime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingouttime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingrate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ihcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents billingUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents username As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
