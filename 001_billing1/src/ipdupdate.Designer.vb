<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ipdupdate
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtsn = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtmobile = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtadmit = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtward = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtbed = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtdoctor = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txttpa = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtdischarge = New System.Windows.Forms.TextBox()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.txtpatientid = New System.Windows.Forms.TextBox()
        Me.txttpaid = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btncharges = New System.Windows.Forms.Button()
        Me.btnreceipt = New System.Windows.Forms.Button()
        Me.btnrefund = New System.Windows.Forms.Button()
        Me.btnpres = New System.Windows.Forms.Button()
        Me.btndischargeticket = New System.Windows.Forms.Button()
        Me.btndischargesummary = New System.Windows.Forms.Button()
        Me.btnedit = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnprintadmission = New System.Windows.Forms.Button()
        Me.btnprintriskbond1 = New System.Windows.Forms.Button()
        Me.btnprintriskbond2 = New System.Windows.Forms.Button()
        Me.btnprintdischarge = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbreceipt = New System.Windows.Forms.ComboBox()
        Me.btnprintreceipt = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtsn)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtpid)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtname)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtmobile)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtadmit)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtward)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtbed)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtdoctor)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txttpa)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtdischarge)
        Me.GroupBox1.Controls.Add(Me.txtid)
        Me.GroupBox1.Controls.Add(Me.txtpatientid)
        Me.GroupBox1.Controls.Add(Me.txttpaid)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(650, 215)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Admission"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "IPD No."
        '
        'txtsn
        '
        Me.txtsn.ReadOnly = True
        Me.txtsn.BackColor = System.Drawing.Color.White
        Me.txtsn.Location = New System.Drawing.Point(115, 25)
        Me.txtsn.Name = "txtsn"
        Me.txtsn.Size = New System.Drawing.Size(200, 26)
        Me.txtsn.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Patient ID"
        '
        'txtpid
        '
        Me.txtpid.ReadOnly = True
        Me.txtpid.BackColor = System.Drawing.Color.White
        Me.txtpid.Location = New System.Drawing.Point(115, 61)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(200, 26)
        Me.txtpid.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Name"
        '
        'txtname
        '
        Me.txtname.ReadOnly = True
        Me.txtname.BackColor = System.Drawing.Color.White
        Me.txtname.Location = New System.Drawing.Point(115, 97)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(200, 26)
        Me.txtname.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Mobile"
        '
        'txtmobile
        '
        Me.txtmobile.ReadOnly = True
        Me.txtmobile.BackColor = System.Drawing.Color.White
        Me.txtmobile.Location = New System.Drawing.Point(115, 133)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(200, 26)
        Me.txtmobile.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Admit Date"
        '
        'txtadmit
        '
        Me.txtadmit.ReadOnly = True
        Me.txtadmit.BackColor = System.Drawing.Color.White
        Me.txtadmit.Location = New System.Drawing.Point(115, 169)
        Me.txtadmit.Name = "txtadmit"
        Me.txtadmit.Size = New System.Drawing.Size(200, 26)
        Me.txtadmit.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(340, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 18)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Ward"
        '
        'txtward
        '
        Me.txtward.ReadOnly = True
        Me.txtward.BackColor = System.Drawing.Color.White
        Me.txtward.Location = New System.Drawing.Point(430, 25)
        Me.txtward.Name = "txtward"
        Me.txtward.Size = New System.Drawing.Size(200, 26)
        Me.txtward.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(340, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 18)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Bed"
        '
        'txtbed
        '
        Me.txtbed.ReadOnly = True
        Me.txtbed.BackColor = System.Drawing.Color.White
        Me.txtbed.Location = New System.Drawing.Point(430, 61)
        Me.txtbed.Name = "txtbed"
        Me.txtbed.Size = New System.Drawing.Size(200, 26)
        Me.txtbed.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(340, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 18)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Doctor"
        '
        'txtdoctor
        '
        Me.txtdoctor.ReadOnly = True
        Me.txtdoctor.BackColor = System.Drawing.Color.White
        Me.txtdoctor.Location = New System.Drawing.Point(430, 97)
        Me.txtdoctor.Name = "txtdoctor"
        Me.txtdoctor.Size = New System.Drawing.Size(200, 26)
        Me.txtdoctor.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(340, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 18)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "TPA"
        '
        'txttpa
        '
        Me.txttpa.ReadOnly = True
        Me.txttpa.BackColor = System.Drawing.Color.White
        Me.txttpa.Location = New System.Drawing.Point(430, 133)
        Me.txttpa.Name = "txttpa"
        Me.txttpa.Size = New System.Drawing.Size(200, 26)
        Me.txttpa.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(340, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 18)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Discharge"
        '
        'txtdischarge
        '
        Me.txtdischarge.ReadOnly = True
        Me.txtdischarge.BackColor = System.Drawing.Color.White
        Me.txtdischarge.Location = New System.Drawing.Point(430, 169)
        Me.txtdischarge.Name = "txtdischarge"
        Me.txtdischarge.Size = New System.Drawing.Size(200, 26)
        Me.txtdischarge.TabIndex = 20
        '
        'txtid
        '
        Me.txtid.Visible = False
        Me.txtid.Location = New System.Drawing.Point(15, 190)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(60, 26)
        Me.txtid.TabIndex = 21
        '
        'txtpatientid
        '
        Me.txtpatientid.Visible = False
        Me.txtpatientid.Location = New System.Drawing.Point(80, 190)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.Size = New System.Drawing.Size(60, 26)
        Me.txtpatientid.TabIndex = 22
        '
        'txttpaid
        '
        Me.txttpaid.Visible = False
        Me.txttpaid.Location = New System.Drawing.Point(145, 190)
        Me.txttpaid.Name = "txttpaid"
        Me.txttpaid.Size = New System.Drawing.Size(60, 26)
        Me.txttpaid.TabIndex = 23
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btncharges)
        Me.GroupBox2.Controls.Add(Me.btnreceipt)
        Me.GroupBox2.Controls.Add(Me.btnrefund)
        Me.GroupBox2.Controls.Add(Me.btnpres)
        Me.GroupBox2.Controls.Add(Me.btndischargeticket)
        Me.GroupBox2.Controls.Add(Me.btndischargesummary)
        Me.GroupBox2.Controls.Add(Me.btnedit)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 230)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(650, 110)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Open"
        '
        'btncharges
        '
        Me.btncharges.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btncharges.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncharges.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btncharges.Location = New System.Drawing.Point(15, 25)
        Me.btncharges.Name = "btncharges"
        Me.btncharges.Size = New System.Drawing.Size(150, 34)
        Me.btncharges.TabIndex = 25
        Me.btncharges.Text = "Charges"
        Me.btncharges.UseVisualStyleBackColor = False
        '
        'btnreceipt
        '
        Me.btnreceipt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnreceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnreceipt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnreceipt.Location = New System.Drawing.Point(172, 25)
        Me.btnreceipt.Name = "btnreceipt"
        Me.btnreceipt.Size = New System.Drawing.Size(150, 34)
        Me.btnreceipt.TabIndex = 26
        Me.btnreceipt.Text = "Receipt"
        Me.btnreceipt.UseVisualStyleBackColor = False
        '
        'btnrefund
        '
        Me.btnrefund.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnrefund.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnrefund.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnrefund.Location = New System.Drawing.Point(329, 25)
        Me.btnrefund.Name = "btnrefund"
        Me.btnrefund.Size = New System.Drawing.Size(150, 34)
        Me.btnrefund.TabIndex = 27
        Me.btnrefund.Text = "Refund"
        Me.btnrefund.UseVisualStyleBackColor = False
        '
        'btnpres
        '
        Me.btnpres.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnpres.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnpres.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnpres.Location = New System.Drawing.Point(486, 25)
        Me.btnpres.Name = "btnpres"
        Me.btnpres.Size = New System.Drawing.Size(150, 34)
        Me.btnpres.TabIndex = 28
        Me.btnpres.Text = "Medication"
        Me.btnpres.UseVisualStyleBackColor = False
        '
        'btndischargeticket
        '
        Me.btndischargeticket.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btndischargeticket.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndischargeticket.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btndischargeticket.Location = New System.Drawing.Point(15, 65)
        Me.btndischargeticket.Name = "btndischargeticket"
        Me.btndischargeticket.Size = New System.Drawing.Size(150, 34)
        Me.btndischargeticket.TabIndex = 29
        Me.btndischargeticket.Text = "Discharge Ticket"
        Me.btndischargeticket.UseVisualStyleBackColor = False
        '
        'btndischargesummary
        '
        Me.btndischargesummary.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btndischargesummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndischargesummary.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btndischargesummary.Location = New System.Drawing.Point(172, 65)
        Me.btndischargesummary.Name = "btndischargesummary"
        Me.btndischargesummary.Size = New System.Drawing.Size(150, 34)
        Me.btndischargesummary.TabIndex = 30
        Me.btndischargesummary.Text = "Discharge Summary"
        Me.btndischargesummary.UseVisualStyleBackColor = False
        '
        'btnedit
        '
        Me.btnedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnedit.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnedit.Location = New System.Drawing.Point(329, 65)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(150, 34)
        Me.btnedit.TabIndex = 31
        Me.btnedit.Text = "Edit Admission"
        Me.btnedit.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnprintadmission)
        Me.GroupBox3.Controls.Add(Me.btnprintriskbond1)
        Me.GroupBox3.Controls.Add(Me.btnprintriskbond2)
        Me.GroupBox3.Controls.Add(Me.btnprintdischarge)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.cmbreceipt)
        Me.GroupBox3.Controls.Add(Me.btnprintreceipt)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 345)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(650, 110)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Print"
        '
        'btnprintadmission
        '
        Me.btnprintadmission.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnprintadmission.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnprintadmission.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnprintadmission.Location = New System.Drawing.Point(15, 25)
        Me.btnprintadmission.Name = "btnprintadmission"
        Me.btnprintadmission.Size = New System.Drawing.Size(150, 34)
        Me.btnprintadmission.TabIndex = 33
        Me.btnprintadmission.Text = "Admission Form"
        Me.btnprintadmission.UseVisualStyleBackColor = False
        '
        'btnprintriskbond1
        '
        Me.btnprintriskbond1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnprintriskbond1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnprintriskbond1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnprintriskbond1.Location = New System.Drawing.Point(172, 25)
        Me.btnprintriskbond1.Name = "btnprintriskbond1"
        Me.btnprintriskbond1.Size = New System.Drawing.Size(150, 34)
        Me.btnprintriskbond1.TabIndex = 34
        Me.btnprintriskbond1.Text = "Risk Bond 1"
        Me.btnprintriskbond1.UseVisualStyleBackColor = False
        '
        'btnprintriskbond2
        '
        Me.btnprintriskbond2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnprintriskbond2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnprintriskbond2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnprintriskbond2.Location = New System.Drawing.Point(329, 25)
        Me.btnprintriskbond2.Name = "btnprintriskbond2"
        Me.btnprintriskbond2.Size = New System.Drawing.Size(150, 34)
        Me.btnprintriskbond2.TabIndex = 35
        Me.btnprintriskbond2.Text = "Risk Bond 2"
        Me.btnprintriskbond2.UseVisualStyleBackColor = False
        '
        'btnprintdischarge
        '
        Me.btnprintdischarge.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnprintdischarge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnprintdischarge.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnprintdischarge.Location = New System.Drawing.Point(486, 25)
        Me.btnprintdischarge.Name = "btnprintdischarge"
        Me.btnprintdischarge.Size = New System.Drawing.Size(150, 34)
        Me.btnprintdischarge.TabIndex = 36
        Me.btnprintdischarge.Text = "Discharge Summary"
        Me.btnprintdischarge.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 18)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Receipt"
        '
        'cmbreceipt
        '
        Me.cmbreceipt.FormattingEnabled = True
        Me.cmbreceipt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbreceipt.Location = New System.Drawing.Point(115, 68)
        Me.cmbreceipt.Name = "cmbreceipt"
        Me.cmbreceipt.Size = New System.Drawing.Size(200, 26)
        Me.cmbreceipt.TabIndex = 38
        '
        'btnprintreceipt
        '
        Me.btnprintreceipt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnprintreceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnprintreceipt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnprintreceipt.Location = New System.Drawing.Point(329, 65)
        Me.btnprintreceipt.Name = "btnprintreceipt"
        Me.btnprintreceipt.Size = New System.Drawing.Size(150, 34)
        Me.btnprintreceipt.TabIndex = 39
        Me.btnprintreceipt.Text = "Print Receipt"
        Me.btnprintreceipt.UseVisualStyleBackColor = False
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(562, 465)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(100, 34)
        Me.btnclose.TabIndex = 40
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'ipdupdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(675, 510)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ipdupdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IPD Details"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtsn As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtadmit As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtward As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtbed As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtdoctor As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txttpa As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtdischarge As System.Windows.Forms.TextBox
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents txttpaid As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btncharges As System.Windows.Forms.Button
    Friend WithEvents btnreceipt As System.Windows.Forms.Button
    Friend WithEvents btnrefund As System.Windows.Forms.Button
    Friend WithEvents btnpres As System.Windows.Forms.Button
    Friend WithEvents btndischargeticket As System.Windows.Forms.Button
    Friend WithEvents btndischargesummary As System.Windows.Forms.Button
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnprintadmission As System.Windows.Forms.Button
    Friend WithEvents btnprintriskbond1 As System.Windows.Forms.Button
    Friend WithEvents btnprintriskbond2 As System.Windows.Forms.Button
    Friend WithEvents btnprintdischarge As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbreceipt As System.Windows.Forms.ComboBox
    Friend WithEvents btnprintreceipt As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
