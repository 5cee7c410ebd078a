<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newpatiententry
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
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtfather = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.cmbdmy = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtdob = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtmobile = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtaadhar = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtoccupation = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbmarital = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmbreligion = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbtpa = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.txtsource = New System.Windows.Forms.TextBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Patient ID"
        '
        'txtpid
        '
        Me.txtpid.ReadOnly = True
        Me.txtpid.BackColor = System.Drawing.Color.White
        Me.txtpid.Location = New System.Drawing.Point(130, 20)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(220, 26)
        Me.txtpid.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Title"
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Items.AddRange(New Object() {"Mr.", "Mrs.", "Ms.", "Master", "Baby", "Dr."})
        Me.cmbtitle.Location = New System.Drawing.Point(130, 56)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(220, 26)
        Me.cmbtitle.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(130, 92)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(220, 26)
        Me.txtname.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Father/Husband"
        '
        'txtfather
        '
        Me.txtfather.Location = New System.Drawing.Point(130, 128)
        Me.txtfather.Name = "txtfather"
        Me.txtfather.Size = New System.Drawing.Size(220, 26)
        Me.txtfather.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Items.AddRange(New Object() {"Male", "Female", "Other"})
        Me.cmbgender.Location = New System.Drawing.Point(130, 164)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(220, 26)
        Me.cmbgender.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 18)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(130, 200)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(100, 26)
        Me.txtage.TabIndex = 11
        '
        'cmbdmy
        '
        Me.cmbdmy.FormattingEnabled = True
        Me.cmbdmy.Items.AddRange(New Object() {"Y", "M", "D"})
        Me.cmbdmy.Location = New System.Drawing.Point(240, 200)
        Me.cmbdmy.Name = "cmbdmy"
        Me.cmbdmy.Size = New System.Drawing.Size(110, 26)
        Me.cmbdmy.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 239)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 18)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Date of Birth"
        '
        'txtdob
        '
        Me.txtdob.CustomFormat = "dd-MM-yyyy"
        Me.txtdob.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtdob.ShowCheckBox = True
        Me.txtdob.Location = New System.Drawing.Point(130, 236)
        Me.txtdob.Name = "txtdob"
        Me.txtdob.Size = New System.Drawing.Size(220, 26)
        Me.txtdob.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(380, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 18)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Mobile"
        '
        'txtmobile
        '
        Me.txtmobile.MaxLength = 20
        Me.txtmobile.Location = New System.Drawing.Point(480, 20)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(220, 26)
        Me.txtmobile.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(380, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 18)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Aadhar"
        '
        'txtaadhar
        '
        Me.txtaadhar.MaxLength = 20
        Me.txtaadhar.Location = New System.Drawing.Point(480, 56)
        Me.txtaadhar.Name = "txtaadhar"
        Me.txtaadhar.Size = New System.Drawing.Size(220, 26)
        Me.txtaadhar.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(380, 95)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 18)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Occupation"
        '
        'txtoccupation
        '
        Me.txtoccupation.MaxLength = 20
        Me.txtoccupation.Location = New System.Drawing.Point(480, 92)
        Me.txtoccupation.Name = "txtoccupation"
        Me.txtoccupation.Size = New System.Drawing.Size(220, 26)
        Me.txtoccupation.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(380, 131)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 18)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Marital"
        '
        'cmbmarital
        '
        Me.cmbmarital.FormattingEnabled = True
        Me.cmbmarital.Items.AddRange(New Object() {"Married", "Unmarried"})
        Me.cmbmarital.Location = New System.Drawing.Point(480, 128)
        Me.cmbmarital.Name = "cmbmarital"
        Me.cmbmarital.Size = New System.Drawing.Size(220, 26)
        Me.cmbmarital.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(380, 167)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 18)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Religion"
        '
        'cmbreligion
        '
        Me.cmbreligion.FormattingEnabled = True
        Me.cmbreligion.Items.AddRange(New Object() {"Hindu", "Muslim", "Sikh", "Christian", "Other"})
        Me.cmbreligion.Location = New System.Drawing.Point(480, 164)
        Me.cmbreligion.Name = "cmbreligion"
        Me.cmbreligion.Size = New System.Drawing.Size(220, 26)
        Me.cmbreligion.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(380, 203)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 18)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "TPA"
        '
        'cmbtpa
        '
        Me.cmbtpa.FormattingEnabled = True
        Me.cmbtpa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtpa.Location = New System.Drawing.Point(480, 200)
        Me.cmbtpa.Name = "cmbtpa"
        Me.cmbtpa.Size = New System.Drawing.Size(220, 26)
        Me.cmbtpa.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(380, 239)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 18)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Multiline = True
        Me.txtaddress.MaxLength = 200
        Me.txtaddress.Location = New System.Drawing.Point(480, 236)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(220, 56)
        Me.txtaddress.TabIndex = 28
        '
        'txtid
        '
        Me.txtid.Visible = False
        Me.txtid.Location = New System.Drawing.Point(20, 305)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(60, 26)
        Me.txtid.TabIndex = 29
        '
        'txtsource
        '
        Me.txtsource.Visible = False
        Me.txtsource.Location = New System.Drawing.Point(90, 305)
        Me.txtsource.Name = "txtsource"
        Me.txtsource.Size = New System.Drawing.Size(100, 26)
        Me.txtsource.TabIndex = 30
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsave.Location = New System.Drawing.Point(480, 305)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(100, 34)
        Me.btnsave.TabIndex = 31
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.Location = New System.Drawing.Point(600, 305)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(100, 34)
        Me.btnclose.TabIndex = 32
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'newpatiententry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(720, 355)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.txtsource)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cmbtpa)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cmbreligion)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmbmarital)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtoccupation)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtaadhar)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtmobile)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtdob)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbdmy)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtfather)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtpid)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "newpatiententry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbtitle As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtfather As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents cmbdmy As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtdob As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtaadhar As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtoccupation As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbmarital As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbreligion As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbtpa As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents txtsource As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
