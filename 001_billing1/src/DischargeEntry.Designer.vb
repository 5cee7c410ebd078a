<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DischargeEntry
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
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtchallan = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtprocedure_le = New System.Windows.Forms.TextBox()
        Me.txtprocedure_re = New System.Windows.Forms.TextBox()
        Me.txtiol_le = New System.Windows.Forms.TextBox()
        Me.txtiol_re = New System.Windows.Forms.TextBox()
        Me.txtdiagnosis_le = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtadate = New System.Windows.Forms.DateTimePicker()
        Me.cmbatype = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtdiagnosis_re = New System.Windows.Forms.TextBox()
        Me.txtsdate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtheaderid = New System.Windows.Forms.TextBox()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.txtpatientid = New System.Windows.Forms.TextBox()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.txtedate = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.rbfemale = New System.Windows.Forms.RadioButton()
        Me.rbmale = New System.Windows.Forms.RadioButton()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtddate = New System.Windows.Forms.DateTimePicker()
        Me.s.SuspendLayout()
        Me.SuspendLayout()
        '
        's
        '
        Me.s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s.Controls.Add(Me.Label19)
        Me.s.Controls.Add(Me.txtddate)
        Me.s.Controls.Add(Me.Label17)
        Me.s.Controls.Add(Me.txtchallan)
        Me.s.Controls.Add(Me.Label15)
        Me.s.Controls.Add(Me.Label16)
        Me.s.Controls.Add(Me.Label11)
        Me.s.Controls.Add(Me.Label12)
        Me.s.Controls.Add(Me.Label9)
        Me.s.Controls.Add(Me.Label2)
        Me.s.Controls.Add(Me.txtprocedure_le)
        Me.s.Controls.Add(Me.txtprocedure_re)
        Me.s.Controls.Add(Me.txtiol_le)
        Me.s.Controls.Add(Me.txtiol_re)
        Me.s.Controls.Add(Me.txtdiagnosis_le)
        Me.s.Controls.Add(Me.Label1)
        Me.s.Controls.Add(Me.Label3)
        Me.s.Controls.Add(Me.txtadate)
        Me.s.Controls.Add(Me.cmbatype)
        Me.s.Controls.Add(Me.Label8)
        Me.s.Controls.Add(Me.Label4)
        Me.s.Controls.Add(Me.Label5)
        Me.s.Controls.Add(Me.txtdiagnosis_re)
        Me.s.Controls.Add(Me.txtsdate)
        Me.s.Controls.Add(Me.Label6)
        Me.s.Controls.Add(Me.txtheaderid)
        Me.s.Controls.Add(Me.txtgender)
        Me.s.Controls.Add(Me.txtpatientid)
        Me.s.Controls.Add(Me.btnclose)
        Me.s.Controls.Add(Me.btnsave)
        Me.s.Controls.Add(Me.btnnew)
        Me.s.Controls.Add(Me.txtedate)
        Me.s.Controls.Add(Me.Label10)
        Me.s.Controls.Add(Me.Label7)
        Me.s.Controls.Add(Me.Label13)
        Me.s.Controls.Add(Me.Label14)
        Me.s.Controls.Add(Me.txtage)
        Me.s.Controls.Add(Me.rbfemale)
        Me.s.Controls.Add(Me.rbmale)
        Me.s.Controls.Add(Me.txtname)
        Me.s.Controls.Add(Me.Label18)
        Me.s.Controls.Add(Me.txtpid)
        Me.s.Controls.Add(Me.Label22)
        Me.s.Controls.Add(Me.Label25)
        Me.s.Controls.Add(Me.ShapeContainer1)
        Me.s.Location = New System.Drawing.Point(9, 10)
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(760, 410)
        Me.s.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(18, 66)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 15)
        Me.Label17.TabIndex = 405
        Me.Label17.Text = "Ref No."
        '
        'txtchallan
        '
        Me.txtchallan.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtchallan.ForeColor = System.Drawing.Color.Maroon
        Me.txtchallan.Location = New System.Drawing.Point(20, 83)
        Me.txtchallan.Margin = New System.Windows.Forms.Padding(1)
        Me.txtchallan.Name = "txtchallan"
        Me.txtchallan.ReadOnly = True
        Me.txtchallan.Size = New System.Drawing.Size(53, 23)
        Me.txtchallan.TabIndex = 406
        Me.txtchallan.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(386, 284)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 15)
        Me.Label15.TabIndex = 404
        Me.Label15.Text = "Left Eye"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(386, 257)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 15)
        Me.Label16.TabIndex = 403
        Me.Label16.Text = "Right Eye"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(11, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 15)
        Me.Label11.TabIndex = 402
        Me.Label11.Text = "Left Eye"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(11, 257)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 15)
        Me.Label12.TabIndex = 401
        Me.Label12.Text = "Right Eye"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(386, 174)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 15)
        Me.Label9.TabIndex = 400
        Me.Label9.Text = "Left Eye"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(386, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 399
        Me.Label2.Text = "Right Eye"
        '
        'txtprocedure_le
        '
        Me.txtprocedure_le.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprocedure_le.Location = New System.Drawing.Point(445, 281)
        Me.txtprocedure_le.Name = "txtprocedure_le"
        Me.txtprocedure_le.Size = New System.Drawing.Size(295, 23)
        Me.txtprocedure_le.TabIndex = 397
        '
        'txtprocedure_re
        '
        Me.txtprocedure_re.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprocedure_re.Location = New System.Drawing.Point(445, 254)
        Me.txtprocedure_re.Name = "txtprocedure_re"
        Me.txtprocedure_re.Size = New System.Drawing.Size(295, 23)
        Me.txtprocedure_re.TabIndex = 398
        '
        'txtiol_le
        '
        Me.txtiol_le.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtiol_le.Location = New System.Drawing.Point(69, 283)
        Me.txtiol_le.Name = "txtiol_le"
        Me.txtiol_le.Size = New System.Drawing.Size(301, 23)
        Me.txtiol_le.TabIndex = 395
        '
        'txtiol_re
        '
        Me.txtiol_re.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtiol_re.Location = New System.Drawing.Point(69, 254)
        Me.txtiol_re.Name = "txtiol_re"
        Me.txtiol_re.Size = New System.Drawing.Size(301, 23)
        Me.txtiol_re.TabIndex = 396
        '
        'txtdiagnosis_le
        '
        Me.txtdiagnosis_le.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdiagnosis_le.Location = New System.Drawing.Point(445, 171)
        Me.txtdiagnosis_le.Name = "txtdiagnosis_le"
        Me.txtdiagnosis_le.Size = New System.Drawing.Size(295, 23)
        Me.txtdiagnosis_le.TabIndex = 383
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 230)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 15)
        Me.Label1.TabIndex = 394
        Me.Label1.Text = "IOL Biometry Details"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(16, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 15)
        Me.Label3.TabIndex = 384
        Me.Label3.Text = "Admission Date"
        '
        'txtadate
        '
        Me.txtadate.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadate.Location = New System.Drawing.Point(18, 147)
        Me.txtadate.Margin = New System.Windows.Forms.Padding(1)
        Me.txtadate.Name = "txtadate"
        Me.txtadate.Size = New System.Drawing.Size(105, 23)
        Me.txtadate.TabIndex = 383
        '
        'cmbatype
        '
        Me.cmbatype.FormattingEnabled = True
        Me.cmbatype.Location = New System.Drawing.Point(138, 147)
        Me.cmbatype.Name = "cmbatype"
        Me.cmbatype.Size = New System.Drawing.Size(111, 22)
        Me.cmbatype.TabIndex = 385
        Me.cmbatype.Text = "Day-Care"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(384, 231)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 15)
        Me.Label8.TabIndex = 391
        Me.Label8.Text = "Surgery Procedure"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(136, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 15)
        Me.Label4.TabIndex = 386
        Me.Label4.Text = "Admission Type"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(264, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 15)
        Me.Label5.TabIndex = 388
        Me.Label5.Text = "Surgery Date"
        '
        'txtdiagnosis_re
        '
        Me.txtdiagnosis_re.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdiagnosis_re.Location = New System.Drawing.Point(445, 143)
        Me.txtdiagnosis_re.Name = "txtdiagnosis_re"
        Me.txtdiagnosis_re.Size = New System.Drawing.Size(295, 23)
        Me.txtdiagnosis_re.TabIndex = 389
        '
        'txtsdate
        '
        Me.txtsdate.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsdate.Location = New System.Drawing.Point(266, 147)
        Me.txtsdate.Margin = New System.Windows.Forms.Padding(1)
        Me.txtsdate.Name = "txtsdate"
        Me.txtsdate.Size = New System.Drawing.Size(105, 23)
        Me.txtsdate.TabIndex = 387
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(385, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 15)
        Me.Label6.TabIndex = 383
        Me.Label6.Text = "Diagnosis"
        '
        'txtheaderid
        '
        Me.txtheaderid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtheaderid.Enabled = False
        Me.txtheaderid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheaderid.Location = New System.Drawing.Point(319, 17)
        Me.txtheaderid.Name = "txtheaderid"
        Me.txtheaderid.Size = New System.Drawing.Size(40, 21)
        Me.txtheaderid.TabIndex = 378
        Me.txtheaderid.Visible = False
        '
        'txtgender
        '
        Me.txtgender.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgender.Location = New System.Drawing.Point(597, 59)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(27, 23)
        Me.txtgender.TabIndex = 132
        Me.txtgender.Visible = False
        '
        'txtpatientid
        '
        Me.txtpatientid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpatientid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientid.Location = New System.Drawing.Point(363, 17)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.Size = New System.Drawing.Size(40, 21)
        Me.txtpatientid.TabIndex = 131
        Me.txtpatientid.Visible = False
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(445, 351)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(75, 32)
        Me.btnclose.TabIndex = 128
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsave.Location = New System.Drawing.Point(364, 351)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 32)
        Me.btnsave.TabIndex = 126
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnew.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnnew.Location = New System.Drawing.Point(284, 351)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(75, 32)
        Me.btnnew.TabIndex = 127
        Me.btnnew.Text = "New"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'txtedate
        '
        Me.txtedate.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtedate.Location = New System.Drawing.Point(91, 83)
        Me.txtedate.Margin = New System.Windows.Forms.Padding(1)
        Me.txtedate.Name = "txtedate"
        Me.txtedate.Size = New System.Drawing.Size(90, 23)
        Me.txtedate.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(9, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(216, 25)
        Me.Label10.TabIndex = 120
        Me.Label10.Text = "Dischage Summary"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(90, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 15)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "Entry Date"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(545, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 15)
        Me.Label13.TabIndex = 109
        Me.Label13.Text = "Gender"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(684, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 15)
        Me.Label14.TabIndex = 108
        Me.Label14.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtage.Location = New System.Drawing.Point(686, 83)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(51, 23)
        Me.txtage.TabIndex = 107
        '
        'rbfemale
        '
        Me.rbfemale.AutoSize = True
        Me.rbfemale.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbfemale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.rbfemale.Location = New System.Drawing.Point(606, 85)
        Me.rbfemale.Name = "rbfemale"
        Me.rbfemale.Size = New System.Drawing.Size(64, 19)
        Me.rbfemale.TabIndex = 103
        Me.rbfemale.TabStop = True
        Me.rbfemale.Text = "Female"
        Me.rbfemale.UseVisualStyleBackColor = True
        '
        'rbmale
        '
        Me.rbmale.AutoSize = True
        Me.rbmale.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbmale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.rbmale.Location = New System.Drawing.Point(548, 85)
        Me.rbmale.Name = "rbmale"
        Me.rbmale.Size = New System.Drawing.Size(53, 19)
        Me.rbmale.TabIndex = 102
        Me.rbmale.TabStop = True
        Me.rbmale.Text = "Male"
        Me.rbmale.UseVisualStyleBackColor = True
        '
        'txtname
        '
        Me.txtname.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(276, 83)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(250, 23)
        Me.txtname.TabIndex = 78
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(274, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 15)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "Patient Name"
        '
        'txtpid
        '
        Me.txtpid.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpid.Location = New System.Drawing.Point(200, 83)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.ReadOnly = True
        Me.txtpid.Size = New System.Drawing.Size(58, 23)
        Me.txtpid.TabIndex = 76
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(198, 65)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 15)
        Me.Label22.TabIndex = 77
        Me.Label22.Text = "Patient ID"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(352, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 15)
        Me.Label25.TabIndex = 122
        Me.Label25.Text = "*"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(758, 408)
        Me.ShapeContainer1.TabIndex = 377
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -285
        Me.LineShape1.X2 = 1059
        Me.LineShape1.Y1 = 330
        Me.LineShape1.Y2 = 330
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -264
        Me.LineShape2.X2 = 1080
        Me.LineShape2.Y1 = 51
        Me.LineShape2.Y2 = 51
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(14, 180)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 15)
        Me.Label19.TabIndex = 408
        Me.Label19.Text = "Discharge Date"
        '
        'txtddate
        '
        Me.txtddate.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtddate.Location = New System.Drawing.Point(16, 197)
        Me.txtddate.Margin = New System.Windows.Forms.Padding(1)
        Me.txtddate.Name = "txtddate"
        Me.txtddate.Size = New System.Drawing.Size(105, 23)
        Me.txtddate.TabIndex = 407
        '
        'DischargeEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(776, 429)
        Me.Controls.Add(Me.s)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "DischargeEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DischargeEntry"
        Me.s.ResumeLayout(False)
        Me.s.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents s As System.Windows.Forms.Panel
    Friend WithEvents txtheaderid As System.Windows.Forms.TextBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents txtedate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents rbfemale As System.Windows.Forms.RadioButton
    Friend WithEvents rbmale As System.Windows.Forms.RadioButton
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbatype As System.Windows.Forms.ComboBox
    Friend WithEvents txtadate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtsdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtdiagnosis_le As System.Windows.Forms.TextBox
    Friend WithEvents txtdiagnosis_re As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents txtprocedure_le As System.Windows.Forms.TextBox
    Friend WithEvents txtprocedure_re As System.Windows.Forms.TextBox
    Friend WithEvents txtiol_le As System.Windows.Forms.TextBox
    Friend WithEvents txtiol_re As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtchallan As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtddate As System.Windows.Forms.DateTimePicker
End Class
