' Designer for opdentrygynaec, written for this project: the first commit has the form's code (a copy of
' NewAppointment under another name, opened by nothing) but no designer. It declares the controls the
' code uses without declaring, with NewAppointment.Designer.vb's types for the same names, and creates
' every control of the form, plainly laid out.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opdentrygynaec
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstproduct = New System.Windows.Forms.ListView()
        Me.id = New System.Windows.Forms.ColumnHeader()
        Me.age = New System.Windows.Forms.ColumnHeader()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.txtpatientid = New System.Windows.Forms.TextBox()
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.rbmale = New System.Windows.Forms.RadioButton()
        Me.rbfemale = New System.Windows.Forms.RadioButton()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtmobile = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtregcharges = New System.Windows.Forms.TextBox()
        Me.txtadate = New System.Windows.Forms.MaskedTextBox()
        Me.txtatime = New System.Windows.Forms.MaskedTextBox()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtcnotes = New System.Windows.Forms.TextBox()
        Me.cmbbp = New System.Windows.Forms.ComboBox()
        Me.cmbdiabetes = New System.Windows.Forms.ComboBox()
        Me.cmbarthritis = New System.Windows.Forms.ComboBox()
        Me.cmbthyroid = New System.Windows.Forms.ComboBox()
        Me.chkbilling = New System.Windows.Forms.CheckBox()
        Me.txtbillingstatus = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cmbstatus = New System.Windows.Forms.ComboBox()
        Me.txtpaymentfor = New System.Windows.Forms.ComboBox()
        Me.cmbpayment = New System.Windows.Forms.ComboBox()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.txtchallan = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbg = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cmbsex = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbage = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmbdmy = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cmbdtype = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstproduct
        '
        Me.lstproduct.Location = New System.Drawing.Point(80, 37)
        Me.lstproduct.Name = "lstproduct"
        Me.lstproduct.Size = New System.Drawing.Size(480, 200)
        Me.lstproduct.TabIndex = 40
        Me.lstproduct.FullRowSelect = True
        Me.lstproduct.GridLines = True
        Me.lstproduct.HideSelection = False
        Me.lstproduct.MultiSelect = False
        Me.lstproduct.UseCompatibleStateImageBehavior = False
        Me.lstproduct.View = System.Windows.Forms.View.Details
        Me.lstproduct.Visible = False
        Me.lstproduct.Columns.Add(Me.id)
        Me.lstproduct.Columns.Add("P.No", 70)
        Me.lstproduct.Columns.Add("Name", 200)
        Me.lstproduct.Columns.Add(Me.age)
        Me.lstproduct.Columns.Add("Mobile", 100)
        '
        'id
        '
        Me.id.Text = "ID"
        Me.id.Width = 50
        '
        'age
        '
        Me.age.Text = "Age"
        Me.age.Width = 50
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(12, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 20)
        Me.Label29.Text = "Search"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(80, 12)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(250, 23)
        Me.TextBox2.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(340, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Old"
        '
        'txtid
        '
        Me.txtid.Location = New System.Drawing.Point(420, 12)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(40, 23)
        Me.txtid.TabIndex = 41
        Me.txtid.Visible = False
        '
        'txtpatientid
        '
        Me.txtpatientid.Location = New System.Drawing.Point(465, 12)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.Size = New System.Drawing.Size(40, 23)
        Me.txtpatientid.TabIndex = 42
        Me.txtpatientid.Visible = False
        '
        'txtpid
        '
        Me.txtpid.Location = New System.Drawing.Point(12, 45)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(80, 23)
        Me.txtpid.TabIndex = 2
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(100, 45)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(250, 23)
        Me.txtname.TabIndex = 3
        '
        'rbmale
        '
        Me.rbmale.Location = New System.Drawing.Point(360, 45)
        Me.rbmale.Name = "rbmale"
        Me.rbmale.Size = New System.Drawing.Size(65, 23)
        Me.rbmale.TabIndex = 4
        Me.rbmale.Text = "Male"
        '
        'rbfemale
        '
        Me.rbfemale.Location = New System.Drawing.Point(430, 45)
        Me.rbfemale.Name = "rbfemale"
        Me.rbfemale.Size = New System.Drawing.Size(70, 23)
        Me.rbfemale.TabIndex = 5
        Me.rbfemale.Text = "Female"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(505, 45)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(70, 23)
        Me.txtgender.TabIndex = 6
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(580, 45)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(50, 23)
        Me.txtage.TabIndex = 7
        '
        'txtmobile
        '
        Me.txtmobile.Location = New System.Drawing.Point(12, 77)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(150, 23)
        Me.txtmobile.TabIndex = 8
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(170, 77)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(400, 23)
        Me.txtaddress.TabIndex = 9
        '
        'txtregcharges
        '
        Me.txtregcharges.Location = New System.Drawing.Point(580, 77)
        Me.txtregcharges.Name = "txtregcharges"
        Me.txtregcharges.Size = New System.Drawing.Size(70, 23)
        Me.txtregcharges.TabIndex = 10
        '
        'txtadate
        '
        Me.txtadate.Location = New System.Drawing.Point(12, 109)
        Me.txtadate.Name = "txtadate"
        Me.txtadate.Size = New System.Drawing.Size(90, 23)
        Me.txtadate.TabIndex = 11
        '
        'txtatime
        '
        Me.txtatime.Location = New System.Drawing.Point(110, 109)
        Me.txtatime.Name = "txtatime"
        Me.txtatime.Size = New System.Drawing.Size(60, 23)
        Me.txtatime.TabIndex = 12
        '
        'cmbdoctor
        '
        Me.cmbdoctor.Location = New System.Drawing.Point(180, 109)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(250, 23)
        Me.cmbdoctor.TabIndex = 13
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(12, 141)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(300, 23)
        Me.txtnotes.TabIndex = 14
        '
        'txtcnotes
        '
        Me.txtcnotes.Location = New System.Drawing.Point(320, 141)
        Me.txtcnotes.Name = "txtcnotes"
        Me.txtcnotes.Size = New System.Drawing.Size(330, 23)
        Me.txtcnotes.TabIndex = 15
        '
        'cmbbp
        '
        Me.cmbbp.Location = New System.Drawing.Point(12, 173)
        Me.cmbbp.Name = "cmbbp"
        Me.cmbbp.Size = New System.Drawing.Size(90, 23)
        Me.cmbbp.TabIndex = 16
        '
        'cmbdiabetes
        '
        Me.cmbdiabetes.Location = New System.Drawing.Point(110, 173)
        Me.cmbdiabetes.Name = "cmbdiabetes"
        Me.cmbdiabetes.Size = New System.Drawing.Size(90, 23)
        Me.cmbdiabetes.TabIndex = 17
        '
        'cmbarthritis
        '
        Me.cmbarthritis.Location = New System.Drawing.Point(210, 173)
        Me.cmbarthritis.Name = "cmbarthritis"
        Me.cmbarthritis.Size = New System.Drawing.Size(90, 23)
        Me.cmbarthritis.TabIndex = 18
        '
        'cmbthyroid
        '
        Me.cmbthyroid.Location = New System.Drawing.Point(310, 173)
        Me.cmbthyroid.Name = "cmbthyroid"
        Me.cmbthyroid.Size = New System.Drawing.Size(90, 23)
        Me.cmbthyroid.TabIndex = 19
        '
        'chkbilling
        '
        Me.chkbilling.Location = New System.Drawing.Point(12, 205)
        Me.chkbilling.Name = "chkbilling"
        Me.chkbilling.Size = New System.Drawing.Size(80, 22)
        Me.chkbilling.TabIndex = 20
        Me.chkbilling.Text = "Billing"
        '
        'txtbillingstatus
        '
        Me.txtbillingstatus.Location = New System.Drawing.Point(100, 205)
        Me.txtbillingstatus.Name = "txtbillingstatus"
        Me.txtbillingstatus.Size = New System.Drawing.Size(70, 23)
        Me.txtbillingstatus.TabIndex = 43
        Me.txtbillingstatus.Text = "Pending"
        Me.txtbillingstatus.Visible = False
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(180, 208)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 20)
        Me.Label34.Text = "Date 1"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(232, 205)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 23)
        Me.DateTimePicker1.TabIndex = 21
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(350, 208)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 20)
        Me.Label35.Text = "Date 2"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(402, 205)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(110, 23)
        Me.DateTimePicker2.TabIndex = 22
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(520, 205)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(100, 22)
        Me.CheckBox1.TabIndex = 23
        Me.CheckBox1.Text = "CheckBox1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmbstatus)
        Me.GroupBox4.Controls.Add(Me.txtpaymentfor)
        Me.GroupBox4.Controls.Add(Me.cmbpayment)
        Me.GroupBox4.Controls.Add(Me.txtamt)
        Me.GroupBox4.Controls.Add(Me.txtchallan)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 232)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(640, 60)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.Visible = False
        '
        'cmbstatus
        '
        Me.cmbstatus.Items.AddRange(New Object() {"New", "Old", "Emergency", "FREE"})
        Me.cmbstatus.Location = New System.Drawing.Point(8, 22)
        Me.cmbstatus.Name = "cmbstatus"
        Me.cmbstatus.Size = New System.Drawing.Size(100, 23)
        Me.cmbstatus.TabIndex = 0
        '
        'txtpaymentfor
        '
        Me.txtpaymentfor.Items.AddRange(New Object() {"Consultation", "Other"})
        Me.txtpaymentfor.Location = New System.Drawing.Point(115, 22)
        Me.txtpaymentfor.Name = "txtpaymentfor"
        Me.txtpaymentfor.Size = New System.Drawing.Size(150, 23)
        Me.txtpaymentfor.TabIndex = 1
        '
        'cmbpayment
        '
        Me.cmbpayment.Items.AddRange(New Object() {"Cash", "Card", "Online", "UPI", "Credit", "Paytm", "Phonepe", "Cheque"})
        Me.cmbpayment.Location = New System.Drawing.Point(272, 22)
        Me.cmbpayment.Name = "cmbpayment"
        Me.cmbpayment.Size = New System.Drawing.Size(100, 23)
        Me.cmbpayment.TabIndex = 2
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(380, 22)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(80, 23)
        Me.txtamt.TabIndex = 3
        '
        'txtchallan
        '
        Me.txtchallan.Location = New System.Drawing.Point(468, 22)
        Me.txtchallan.Name = "txtchallan"
        Me.txtchallan.Size = New System.Drawing.Size(90, 23)
        Me.txtchallan.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.cmbg)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.cmbsex)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.cmbage)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.cmbdmy)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.cmbdtype)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.dgv)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 300)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(790, 205)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.Text = "Obstetric history"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 18)
        Me.Label28.Text = "G"
        '
        'cmbg
        '
        Me.cmbg.Location = New System.Drawing.Point(8, 40)
        Me.cmbg.Name = "cmbg"
        Me.cmbg.Size = New System.Drawing.Size(80, 23)
        Me.cmbg.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(95, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 18)
        Me.Label30.Text = "Sex"
        '
        'cmbsex
        '
        Me.cmbsex.Location = New System.Drawing.Point(95, 40)
        Me.cmbsex.Name = "cmbsex"
        Me.cmbsex.Size = New System.Drawing.Size(80, 23)
        Me.cmbsex.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(182, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 18)
        Me.Label31.Text = "Age"
        '
        'cmbage
        '
        Me.cmbage.Location = New System.Drawing.Point(182, 40)
        Me.cmbage.Name = "cmbage"
        Me.cmbage.Size = New System.Drawing.Size(60, 23)
        Me.cmbage.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(250, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 18)
        Me.Label32.Text = "D/M/Y"
        '
        'cmbdmy
        '
        Me.cmbdmy.Location = New System.Drawing.Point(250, 40)
        Me.cmbdmy.Name = "cmbdmy"
        Me.cmbdmy.Size = New System.Drawing.Size(80, 23)
        Me.cmbdmy.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(338, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 18)
        Me.Label33.Text = "Type"
        '
        'cmbdtype
        '
        Me.cmbdtype.Location = New System.Drawing.Point(338, 40)
        Me.cmbdtype.Name = "cmbdtype"
        Me.cmbdtype.Size = New System.Drawing.Size(120, 23)
        Me.cmbdtype.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(466, 39)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 25)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Add"
        '
        'dgv
        '
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.dgv.Location = New System.Drawing.Point(8, 72)
        Me.dgv.Name = "dgv"
        Me.dgv.Size = New System.Drawing.Size(774, 125)
        Me.dgv.TabIndex = 6
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "G"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Sex"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Age"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "D/M/Y"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Type"
        Me.Column7.Name = "Column7"
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(520, 515)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(90, 30)
        Me.btnsave.TabIndex = 26
        Me.btnsave.Text = "Save"
        '
        'btnnew
        '
        Me.btnnew.Location = New System.Drawing.Point(615, 515)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(90, 30)
        Me.btnnew.TabIndex = 27
        Me.btnnew.Text = "New"
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(710, 515)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(90, 30)
        Me.btnclose.TabIndex = 28
        Me.btnclose.Text = "Close"
        '
        'opdentrygynaec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 560)
        Me.Text = "OPD Entry"
        Me.Controls.Add(Me.lstproduct)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.txtpatientid)
        Me.Controls.Add(Me.txtpid)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.rbmale)
        Me.Controls.Add(Me.rbfemale)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtmobile)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.txtregcharges)
        Me.Controls.Add(Me.txtadate)
        Me.Controls.Add(Me.txtatime)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.txtcnotes)
        Me.Controls.Add(Me.cmbbp)
        Me.Controls.Add(Me.cmbdiabetes)
        Me.Controls.Add(Me.cmbarthritis)
        Me.Controls.Add(Me.cmbthyroid)
        Me.Controls.Add(Me.chkbilling)
        Me.Controls.Add(Me.txtbillingstatus)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.btnclose)
        Me.Name = "opdentrygynaec"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents txtadate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtatime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtcnotes As System.Windows.Forms.TextBox
    Friend WithEvents cmbbp As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdiabetes As System.Windows.Forms.ComboBox
    Friend WithEvents cmbarthritis As System.Windows.Forms.ComboBox
    Friend WithEvents cmbthyroid As System.Windows.Forms.ComboBox
    Friend WithEvents chkbilling As System.Windows.Forms.CheckBox
    Friend WithEvents txtbillingstatus As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbstatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtpaymentfor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbpayment As System.Windows.Forms.ComboBox
    Friend WithEvents txtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtchallan As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
