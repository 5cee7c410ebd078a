<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class User_Entry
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtuserid = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtpassword = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbrole = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chk_patient = New System.Windows.Forms.CheckBox()
        Me.chk_opd = New System.Windows.Forms.CheckBox()
        Me.chk_test_billing = New System.Windows.Forms.CheckBox()
        Me.chk_prescription = New System.Windows.Forms.CheckBox()
        Me.chk_master = New System.Windows.Forms.CheckBox()
        Me.chk_backup = New System.Windows.Forms.CheckBox()
        Me.chk_user = New System.Windows.Forms.CheckBox()
        Me.chk_voucher = New System.Windows.Forms.CheckBox()
        Me.chk_mis_report = New System.Windows.Forms.CheckBox()
        Me.chk_setting = New System.Windows.Forms.CheckBox()
        Me.chk_ipd_full = New System.Windows.Forms.CheckBox()
        Me.chk_bulk_delete = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkedit = New System.Windows.Forms.CheckBox()
        Me.chkdelete = New System.Windows.Forms.CheckBox()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User Name"
        '
        'txtuserid
        '
        Me.txtuserid.MaxLength = 50
        Me.txtuserid.Location = New System.Drawing.Point(130, 20)
        Me.txtuserid.Name = "txtuserid"
        Me.txtuserid.Size = New System.Drawing.Size(220, 26)
        Me.txtuserid.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Password"
        '
        'txtpassword
        '
        Me.txtpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpassword.Location = New System.Drawing.Point(130, 56)
        Me.txtpassword.Name = "txtpassword"
        Me.txtpassword.Size = New System.Drawing.Size(220, 26)
        Me.txtpassword.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Role"
        '
        'cmbrole
        '
        Me.cmbrole.FormattingEnabled = True
        Me.cmbrole.Items.AddRange(New Object() {"admin", "doctor", "user"})
        Me.cmbrole.Location = New System.Drawing.Point(130, 92)
        Me.cmbrole.Name = "cmbrole"
        Me.cmbrole.Size = New System.Drawing.Size(220, 26)
        Me.cmbrole.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Doctor"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdoctor.Location = New System.Drawing.Point(130, 128)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(220, 26)
        Me.cmbdoctor.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk_patient)
        Me.GroupBox1.Controls.Add(Me.chk_opd)
        Me.GroupBox1.Controls.Add(Me.chk_test_billing)
        Me.GroupBox1.Controls.Add(Me.chk_prescription)
        Me.GroupBox1.Controls.Add(Me.chk_master)
        Me.GroupBox1.Controls.Add(Me.chk_backup)
        Me.GroupBox1.Controls.Add(Me.chk_user)
        Me.GroupBox1.Controls.Add(Me.chk_voucher)
        Me.GroupBox1.Controls.Add(Me.chk_mis_report)
        Me.GroupBox1.Controls.Add(Me.chk_setting)
        Me.GroupBox1.Controls.Add(Me.chk_ipd_full)
        Me.GroupBox1.Controls.Add(Me.chk_bulk_delete)
        Me.GroupBox1.Location = New System.Drawing.Point(370, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(370, 180)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Access"
        '
        'chk_patient
        '
        Me.chk_patient.Location = New System.Drawing.Point(15, 25)
        Me.chk_patient.Name = "chk_patient"
        Me.chk_patient.Size = New System.Drawing.Size(170, 22)
        Me.chk_patient.TabIndex = 9
        Me.chk_patient.Text = "patient"
        Me.chk_patient.UseVisualStyleBackColor = True
        '
        'chk_opd
        '
        Me.chk_opd.Location = New System.Drawing.Point(190, 25)
        Me.chk_opd.Name = "chk_opd"
        Me.chk_opd.Size = New System.Drawing.Size(170, 22)
        Me.chk_opd.TabIndex = 10
        Me.chk_opd.Text = "opd"
        Me.chk_opd.UseVisualStyleBackColor = True
        '
        'chk_test_billing
        '
        Me.chk_test_billing.Location = New System.Drawing.Point(15, 50)
        Me.chk_test_billing.Name = "chk_test_billing"
        Me.chk_test_billing.Size = New System.Drawing.Size(170, 22)
        Me.chk_test_billing.TabIndex = 11
        Me.chk_test_billing.Text = "test_billing"
        Me.chk_test_billing.UseVisualStyleBackColor = True
        '
        'chk_prescription
        '
        Me.chk_prescription.Location = New System.Drawing.Point(190, 50)
        Me.chk_prescription.Name = "chk_prescription"
        Me.chk_prescription.Size = New System.Drawing.Size(170, 22)
        Me.chk_prescription.TabIndex = 12
        Me.chk_prescription.Text = "prescription"
        Me.chk_prescription.UseVisualStyleBackColor = True
        '
        'chk_master
        '
        Me.chk_master.Location = New System.Drawing.Point(15, 75)
        Me.chk_master.Name = "chk_master"
        Me.chk_master.Size = New System.Drawing.Size(170, 22)
        Me.chk_master.TabIndex = 13
        Me.chk_master.Text = "master"
        Me.chk_master.UseVisualStyleBackColor = True
        '
        'chk_backup
        '
        Me.chk_backup.Location = New System.Drawing.Point(190, 75)
        Me.chk_backup.Name = "chk_backup"
        Me.chk_backup.Size = New System.Drawing.Size(170, 22)
        Me.chk_backup.TabIndex = 14
        Me.chk_backup.Text = "backup"
        Me.chk_backup.UseVisualStyleBackColor = True
        '
        'chk_user
        '
        Me.chk_user.Location = New System.Drawing.Point(15, 100)
        Me.chk_user.Name = "chk_user"
        Me.chk_user.Size = New System.Drawing.Size(170, 22)
        Me.chk_user.TabIndex = 15
        Me.chk_user.Text = "user"
        Me.chk_user.UseVisualStyleBackColor = True
        '
        'chk_voucher
        '
        Me.chk_voucher.Location = New System.Drawing.Point(190, 100)
        Me.chk_voucher.Name = "chk_voucher"
        Me.chk_voucher.Size = New System.Drawing.Size(170, 22)
        Me.chk_voucher.TabIndex = 16
        Me.chk_voucher.Text = "voucher"
        Me.chk_voucher.UseVisualStyleBackColor = True
        '
        'chk_mis_report
        '
        Me.chk_mis_report.Location = New System.Drawing.Point(15, 125)
        Me.chk_mis_report.Name = "chk_mis_report"
        Me.chk_mis_report.Size = New System.Drawing.Size(170, 22)
        Me.chk_mis_report.TabIndex = 17
        Me.chk_mis_report.Text = "mis_report"
        Me.chk_mis_report.UseVisualStyleBackColor = True
        '
        'chk_setting
        '
        Me.chk_setting.Location = New System.Drawing.Point(190, 125)
        Me.chk_setting.Name = "chk_setting"
        Me.chk_setting.Size = New System.Drawing.Size(170, 22)
        Me.chk_setting.TabIndex = 18
        Me.chk_setting.Text = "setting"
        Me.chk_setting.UseVisualStyleBackColor = True
        '
        'chk_ipd_full
        '
        Me.chk_ipd_full.Location = New System.Drawing.Point(15, 150)
        Me.chk_ipd_full.Name = "chk_ipd_full"
        Me.chk_ipd_full.Size = New System.Drawing.Size(170, 22)
        Me.chk_ipd_full.TabIndex = 19
        Me.chk_ipd_full.Text = "ipd_full"
        Me.chk_ipd_full.UseVisualStyleBackColor = True
        '
        'chk_bulk_delete
        '
        Me.chk_bulk_delete.Location = New System.Drawing.Point(190, 150)
        Me.chk_bulk_delete.Name = "chk_bulk_delete"
        Me.chk_bulk_delete.Size = New System.Drawing.Size(170, 22)
        Me.chk_bulk_delete.TabIndex = 20
        Me.chk_bulk_delete.Text = "bulk_delete"
        Me.chk_bulk_delete.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkedit)
        Me.GroupBox2.Controls.Add(Me.chkdelete)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 55)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Level"
        '
        'chkedit
        '
        Me.chkedit.Location = New System.Drawing.Point(15, 22)
        Me.chkedit.Name = "chkedit"
        Me.chkedit.Size = New System.Drawing.Size(120, 22)
        Me.chkedit.TabIndex = 22
        Me.chkedit.Text = "EDIT"
        Me.chkedit.UseVisualStyleBackColor = True
        '
        'chkdelete
        '
        Me.chkdelete.Location = New System.Drawing.Point(150, 22)
        Me.chkdelete.Name = "chkdelete"
        Me.chkdelete.Size = New System.Drawing.Size(120, 22)
        Me.chkdelete.TabIndex = 23
        Me.chkdelete.Text = "DELETE"
        Me.chkdelete.UseVisualStyleBackColor = True
        '
        'txtid
        '
        Me.txtid.Visible = False
        Me.txtid.Location = New System.Drawing.Point(20, 230)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(60, 26)
        Me.txtid.TabIndex = 24
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsave.Location = New System.Drawing.Point(420, 225)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(100, 34)
        Me.btnsave.TabIndex = 25
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnew.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnnew.Location = New System.Drawing.Point(530, 225)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(100, 34)
        Me.btnnew.TabIndex = 26
        Me.btnnew.Text = "New"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(640, 225)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(100, 34)
        Me.btnclose.TabIndex = 27
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.AllowUserToDeleteRows = False
        Me.dgv.BackgroundColor = System.Drawing.Color.White
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv.ReadOnly = True
        Me.dgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv.Location = New System.Drawing.Point(20, 275)
        Me.dgv.Name = "dgv"
        Me.dgv.Size = New System.Drawing.Size(720, 250)
        Me.dgv.TabIndex = 28
        '
        'User_Entry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(760, 540)
        Me.Controls.Add(Me.dgv)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbrole)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtpassword)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtuserid)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "User_Entry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Users"
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtuserid As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtpassword As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbrole As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chk_patient As System.Windows.Forms.CheckBox
    Friend WithEvents chk_opd As System.Windows.Forms.CheckBox
    Friend WithEvents chk_test_billing As System.Windows.Forms.CheckBox
    Friend WithEvents chk_prescription As System.Windows.Forms.CheckBox
    Friend WithEvents chk_master As System.Windows.Forms.CheckBox
    Friend WithEvents chk_backup As System.Windows.Forms.CheckBox
    Friend WithEvents chk_user As System.Windows.Forms.CheckBox
    Friend WithEvents chk_voucher As System.Windows.Forms.CheckBox
    Friend WithEvents chk_mis_report As System.Windows.Forms.CheckBox
    Friend WithEvents chk_setting As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ipd_full As System.Windows.Forms.CheckBox
    Friend WithEvents chk_bulk_delete As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkedit As System.Windows.Forms.CheckBox
    Friend WithEvents chkdelete As System.Windows.Forms.CheckBox
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
End Class
