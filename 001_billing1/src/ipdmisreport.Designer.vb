<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ipdmisreport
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.cbrefby = New System.Windows.Forms.CheckBox
        Me.cmbrefby = New System.Windows.Forms.ComboBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.cbdisdate = New System.Windows.Forms.CheckBox
        Me.cbadmdate = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtp4 = New System.Windows.Forms.DateTimePicker
        Me.dtp3 = New System.Windows.Forms.DateTimePicker
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.cbtest = New System.Windows.Forms.CheckBox
        Me.txttest = New System.Windows.Forms.ComboBox
        Me.cbcat = New System.Windows.Forms.CheckBox
        Me.cmbcategory = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.cbstatus = New System.Windows.Forms.CheckBox
        Me.cbtpa = New System.Windows.Forms.CheckBox
        Me.cmbtpa = New System.Windows.Forms.ComboBox
        Me.cbdoctor = New System.Windows.Forms.CheckBox
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.cbuser = New System.Windows.Forms.CheckBox
        Me.cmbuser = New System.Windows.Forms.ComboBox
        Me.dtp2 = New System.Windows.Forms.DateTimePicker
        Me.dtp1 = New System.Windows.Forms.DateTimePicker
        Me.crv = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnclose = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.crv)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnclose)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1191, 620)
        Me.Panel1.TabIndex = 376
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.cbrefby)
        Me.GroupBox1.Controls.Add(Me.cmbrefby)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.cbdisdate)
        Me.GroupBox1.Controls.Add(Me.cbadmdate)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.dtp4)
        Me.GroupBox1.Controls.Add(Me.dtp3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.cbtest)
        Me.GroupBox1.Controls.Add(Me.txttest)
        Me.GroupBox1.Controls.Add(Me.cbcat)
        Me.GroupBox1.Controls.Add(Me.cmbcategory)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.cbstatus)
        Me.GroupBox1.Controls.Add(Me.cbtpa)
        Me.GroupBox1.Controls.Add(Me.cmbtpa)
        Me.GroupBox1.Controls.Add(Me.cbdoctor)
        Me.GroupBox1.Controls.Add(Me.cmbdoctor)
        Me.GroupBox1.Controls.Add(Me.cbuser)
        Me.GroupBox1.Controls.Add(Me.cmbuser)
        Me.GroupBox1.Controls.Add(Me.dtp2)
        Me.GroupBox1.Controls.Add(Me.dtp1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 51)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(395, 546)
        Me.GroupBox1.TabIndex = 378
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filters"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.Location = New System.Drawing.Point(192, 384)
        Me.Button5.Margin = New System.Windows.Forms.Padding(1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(129, 28)
        Me.Button5.TabIndex = 430
        Me.Button5.Text = "Refund"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'cbrefby
        '
        Me.cbrefby.AutoSize = True
        Me.cbrefby.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbrefby.Location = New System.Drawing.Point(24, 161)
        Me.cbrefby.Name = "cbrefby"
        Me.cbrefby.Size = New System.Drawing.Size(96, 22)
        Me.cbrefby.TabIndex = 429
        Me.cbrefby.Text = "Ref By Doc."
        Me.cbrefby.UseVisualStyleBackColor = True
        '
        'cmbrefby
        '
        Me.cmbrefby.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrefby.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbrefby.BackColor = System.Drawing.Color.White
        Me.cmbrefby.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbrefby.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(120, 159)
        Me.cmbrefby.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbrefby.MaxLength = 10
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(248, 26)
        Me.cmbrefby.TabIndex = 428
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button4.Location = New System.Drawing.Point(124, 284)
        Me.Button4.Margin = New System.Windows.Forms.Padding(1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(129, 28)
        Me.Button4.TabIndex = 427
        Me.Button4.Text = "Discharge Details"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'cbdisdate
        '
        Me.cbdisdate.AutoSize = True
        Me.cbdisdate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbdisdate.Location = New System.Drawing.Point(24, 246)
        Me.cbdisdate.Name = "cbdisdate"
        Me.cbdisdate.Size = New System.Drawing.Size(82, 22)
        Me.cbdisdate.TabIndex = 426
        Me.cbdisdate.Text = "Dis. Date"
        Me.cbdisdate.UseVisualStyleBackColor = True
        '
        'cbadmdate
        '
        Me.cbadmdate.AutoSize = True
        Me.cbadmdate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbadmdate.Location = New System.Drawing.Point(23, 30)
        Me.cbadmdate.Name = "cbadmdate"
        Me.cbadmdate.Size = New System.Drawing.Size(92, 22)
        Me.cbadmdate.TabIndex = 425
        Me.cbadmdate.Text = "Adm. Date"
        Me.cbadmdate.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(232, 249)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 18)
        Me.Label4.TabIndex = 424
        Me.Label4.Text = "To"
        '
        'dtp4
        '
        Me.dtp4.Location = New System.Drawing.Point(262, 246)
        Me.dtp4.Name = "dtp4"
        Me.dtp4.Size = New System.Drawing.Size(104, 26)
        Me.dtp4.TabIndex = 422
        '
        'dtp3
        '
        Me.dtp3.Location = New System.Drawing.Point(120, 245)
        Me.dtp3.Name = "dtp3"
        Me.dtp3.Size = New System.Drawing.Size(104, 26)
        Me.dtp3.TabIndex = 421
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(49, 384)
        Me.Button2.Margin = New System.Windows.Forms.Padding(1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 28)
        Me.Button2.TabIndex = 403
        Me.Button2.Text = "Payment Receipt"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(243, 511)
        Me.Button1.Margin = New System.Windows.Forms.Padding(1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 28)
        Me.Button1.TabIndex = 420
        Me.Button1.Text = "Print"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'cbtest
        '
        Me.cbtest.AutoSize = True
        Me.cbtest.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtest.Location = New System.Drawing.Point(26, 475)
        Me.cbtest.Name = "cbtest"
        Me.cbtest.Size = New System.Drawing.Size(92, 22)
        Me.cbtest.TabIndex = 419
        Me.cbtest.Text = "Test Name"
        Me.cbtest.UseVisualStyleBackColor = True
        Me.cbtest.Visible = False
        '
        'txttest
        '
        Me.txttest.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txttest.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txttest.BackColor = System.Drawing.Color.White
        Me.txttest.DropDownWidth = 250
        Me.txttest.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttest.FormattingEnabled = True
        Me.txttest.Items.AddRange(New Object() {"TEST", "IPD", "TEST/IPD"})
        Me.txttest.Location = New System.Drawing.Point(120, 473)
        Me.txttest.Margin = New System.Windows.Forms.Padding(1)
        Me.txttest.Name = "txttest"
        Me.txttest.Size = New System.Drawing.Size(251, 26)
        Me.txttest.TabIndex = 418
        Me.txttest.Visible = False
        '
        'cbcat
        '
        Me.cbcat.AutoSize = True
        Me.cbcat.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbcat.Location = New System.Drawing.Point(26, 444)
        Me.cbcat.Name = "cbcat"
        Me.cbcat.Size = New System.Drawing.Size(82, 22)
        Me.cbcat.TabIndex = 417
        Me.cbcat.Text = "Category"
        Me.cbcat.UseVisualStyleBackColor = True
        Me.cbcat.Visible = False
        '
        'cmbcategory
        '
        Me.cmbcategory.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbcategory.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbcategory.BackColor = System.Drawing.Color.White
        Me.cmbcategory.DropDownWidth = 250
        Me.cmbcategory.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcategory.FormattingEnabled = True
        Me.cmbcategory.Items.AddRange(New Object() {"TEST", "IPD", "TEST/IPD"})
        Me.cmbcategory.Location = New System.Drawing.Point(120, 442)
        Me.cmbcategory.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbcategory.Name = "cmbcategory"
        Me.cmbcategory.Size = New System.Drawing.Size(251, 26)
        Me.cmbcategory.TabIndex = 416
        Me.cmbcategory.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(231, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 18)
        Me.Label3.TabIndex = 415
        Me.Label3.Text = "To"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Location = New System.Drawing.Point(238, 197)
        Me.Button3.Margin = New System.Windows.Forms.Padding(1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(129, 28)
        Me.Button3.TabIndex = 392
        Me.Button3.Text = "Admission Details"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'cbstatus
        '
        Me.cbstatus.AutoSize = True
        Me.cbstatus.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbstatus.Location = New System.Drawing.Point(25, 197)
        Me.cbstatus.Name = "cbstatus"
        Me.cbstatus.Size = New System.Drawing.Size(121, 22)
        Me.cbstatus.TabIndex = 414
        Me.cbstatus.Text = "Balance Entries"
        Me.cbstatus.UseVisualStyleBackColor = True
        '
        'cbtpa
        '
        Me.cbtpa.AutoSize = True
        Me.cbtpa.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtpa.Location = New System.Drawing.Point(23, 92)
        Me.cbtpa.Name = "cbtpa"
        Me.cbtpa.Size = New System.Drawing.Size(90, 22)
        Me.cbtpa.TabIndex = 413
        Me.cbtpa.Text = "TPA/Yojna"
        Me.cbtpa.UseVisualStyleBackColor = True
        '
        'cmbtpa
        '
        Me.cmbtpa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtpa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtpa.BackColor = System.Drawing.Color.White
        Me.cmbtpa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbtpa.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtpa.FormattingEnabled = True
        Me.cmbtpa.Location = New System.Drawing.Point(119, 90)
        Me.cmbtpa.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbtpa.MaxLength = 10
        Me.cmbtpa.Name = "cmbtpa"
        Me.cmbtpa.Size = New System.Drawing.Size(248, 26)
        Me.cmbtpa.TabIndex = 406
        '
        'cbdoctor
        '
        Me.cbdoctor.AutoSize = True
        Me.cbdoctor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbdoctor.Location = New System.Drawing.Point(23, 62)
        Me.cbdoctor.Name = "cbdoctor"
        Me.cbdoctor.Size = New System.Drawing.Size(68, 22)
        Me.cbdoctor.TabIndex = 405
        Me.cbdoctor.Text = "Doctor"
        Me.cbdoctor.UseVisualStyleBackColor = True
        '
        'cmbdoctor
        '
        Me.cmbdoctor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(120, 59)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(246, 26)
        Me.cmbdoctor.TabIndex = 404
        '
        'cbuser
        '
        Me.cbuser.AutoSize = True
        Me.cbuser.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbuser.Location = New System.Drawing.Point(24, 127)
        Me.cbuser.Name = "cbuser"
        Me.cbuser.Size = New System.Drawing.Size(56, 22)
        Me.cbuser.TabIndex = 399
        Me.cbuser.Text = "User"
        Me.cbuser.UseVisualStyleBackColor = True
        '
        'cmbuser
        '
        Me.cmbuser.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbuser.FormattingEnabled = True
        Me.cmbuser.Location = New System.Drawing.Point(120, 124)
        Me.cmbuser.Name = "cmbuser"
        Me.cmbuser.Size = New System.Drawing.Size(248, 26)
        Me.cmbuser.TabIndex = 398
        '
        'dtp2
        '
        Me.dtp2.Location = New System.Drawing.Point(261, 26)
        Me.dtp2.Name = "dtp2"
        Me.dtp2.Size = New System.Drawing.Size(104, 26)
        Me.dtp2.TabIndex = 1
        '
        'dtp1
        '
        Me.dtp1.Location = New System.Drawing.Point(119, 25)
        Me.dtp1.Name = "dtp1"
        Me.dtp1.Size = New System.Drawing.Size(104, 26)
        Me.dtp1.TabIndex = 0
        '
        'crv
        '
        Me.crv.ActiveViewIndex = -1
        Me.crv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crv.Cursor = System.Windows.Forms.Cursors.Default
        Me.crv.Location = New System.Drawing.Point(418, 55)
        Me.crv.Name = "crv"
        Me.crv.ShowGroupTreeButton = False
        Me.crv.ShowLogo = False
        Me.crv.ShowParameterPanelButton = False
        Me.crv.Size = New System.Drawing.Size(760, 546)
        Me.crv.TabIndex = 374
        Me.crv.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 23)
        Me.Label1.TabIndex = 369
        Me.Label1.Text = "IPD Details"
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnclose.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(1116, 10)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(1)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(65, 28)
        Me.btnclose.TabIndex = 368
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1189, 618)
        Me.ShapeContainer1.TabIndex = 370
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -125
        Me.LineShape1.X2 = 1218
        Me.LineShape1.Y1 = 46
        Me.LineShape1.Y2 = 46
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(29, 349)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(84, 22)
        Me.CheckBox1.TabIndex = 434
        Me.CheckBox1.Text = "Pay. Date"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(229, 351)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 18)
        Me.Label2.TabIndex = 433
        Me.Label2.Text = "To"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(117, 345)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(104, 26)
        Me.DateTimePicker1.TabIndex = 432
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(257, 347)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(104, 26)
        Me.DateTimePicker2.TabIndex = 431
        '
        'ipdmisreport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1198, 626)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ipdmisreport"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cbtest As System.Windows.Forms.CheckBox
    Friend WithEvents txttest As System.Windows.Forms.ComboBox
    Friend WithEvents cbcat As System.Windows.Forms.CheckBox
    Friend WithEvents cmbcategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents cbstatus As System.Windows.Forms.CheckBox
    Friend WithEvents cbtpa As System.Windows.Forms.CheckBox
    Friend WithEvents cmbtpa As System.Windows.Forms.ComboBox
    Friend WithEvents cbdoctor As System.Windows.Forms.CheckBox
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents cbuser As System.Windows.Forms.CheckBox
    Friend WithEvents cmbuser As System.Windows.Forms.ComboBox
    Friend WithEvents dtp2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents crv As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtp4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbdisdate As System.Windows.Forms.CheckBox
    Friend WithEvents cbadmdate As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents cbrefby As System.Windows.Forms.CheckBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
End Class
