<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class database_setup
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
        Me.txtserver = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtdatabase = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtuser = New System.Windows.Forms.TextBox()
        Me.Password = New System.Windows.Forms.Label()
        Me.txtpswd = New System.Windows.Forms.TextBox()
        Me.btnDebug = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbbackup = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtdatapath = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.cmbprinter = New System.Windows.Forms.ComboBox()
        Me.cmbbackupinterval = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmblptype = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txttop = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtbottom = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtrb1heading = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtrb1content = New System.Windows.Forms.TextBox()
        Me.txtrb2heading = New System.Windows.Forms.TextBox()
        Me.txtrb2content = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtserver
        '
        Me.txtserver.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtserver.FormattingEnabled = True
        Me.txtserver.Items.AddRange(New Object() {".\SQLEXPRESS", "."})
        Me.txtserver.Location = New System.Drawing.Point(22, 50)
        Me.txtserver.Name = "txtserver"
        Me.txtserver.Size = New System.Drawing.Size(233, 26)
        Me.txtserver.TabIndex = 358
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(18, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 18)
        Me.Label2.TabIndex = 357
        Me.Label2.Text = "Database"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(18, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 18)
        Me.Label1.TabIndex = 356
        Me.Label1.Text = "Server"
        '
        'txtdatabase
        '
        Me.txtdatabase.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtdatabase.Location = New System.Drawing.Point(21, 116)
        Me.txtdatabase.Name = "txtdatabase"
        Me.txtdatabase.Size = New System.Drawing.Size(234, 26)
        Me.txtdatabase.TabIndex = 355
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(19, 158)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 18)
        Me.Label3.TabIndex = 360
        Me.Label3.Text = "Database User ID"
        '
        'txtuser
        '
        Me.txtuser.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtuser.Location = New System.Drawing.Point(22, 180)
        Me.txtuser.Name = "txtuser"
        Me.txtuser.Size = New System.Drawing.Size(234, 26)
        Me.txtuser.TabIndex = 359
        '
        'Password
        '
        Me.Password.AutoSize = True
        Me.Password.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Password.Location = New System.Drawing.Point(19, 222)
        Me.Password.Name = "Password"
        Me.Password.Size = New System.Drawing.Size(127, 18)
        Me.Password.TabIndex = 362
        Me.Password.Text = "Database Password"
        '
        'txtpswd
        '
        Me.txtpswd.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtpswd.Location = New System.Drawing.Point(22, 244)
        Me.txtpswd.Name = "txtpswd"
        Me.txtpswd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpswd.Size = New System.Drawing.Size(234, 26)
        Me.txtpswd.TabIndex = 361
        '
        'btnDebug
        '
        Me.btnDebug.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnDebug.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDebug.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDebug.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDebug.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnDebug.Location = New System.Drawing.Point(409, 567)
        Me.btnDebug.Margin = New System.Windows.Forms.Padding(1)
        Me.btnDebug.Name = "btnDebug"
        Me.btnDebug.Size = New System.Drawing.Size(91, 27)
        Me.btnDebug.TabIndex = 363
        Me.btnDebug.Text = "Update"
        Me.btnDebug.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(505, 567)
        Me.Button1.Margin = New System.Windows.Forms.Padding(1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 27)
        Me.Button1.TabIndex = 364
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(276, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 18)
        Me.Label4.TabIndex = 366
        Me.Label4.Text = "Printer"
        '
        'cbbackup
        '
        Me.cbbackup.AutoSize = True
        Me.cbbackup.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbbackup.Location = New System.Drawing.Point(279, 117)
        Me.cbbackup.Name = "cbbackup"
        Me.cbbackup.Size = New System.Drawing.Size(104, 22)
        Me.cbbackup.TabIndex = 367
        Me.cbbackup.Text = "Auto Backup"
        Me.cbbackup.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(276, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 18)
        Me.Label5.TabIndex = 369
        Me.Label5.Text = "Data Backup"
        '
        'txtdatapath
        '
        Me.txtdatapath.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtdatapath.Location = New System.Drawing.Point(279, 180)
        Me.txtdatapath.Name = "txtdatapath"
        Me.txtdatapath.Size = New System.Drawing.Size(208, 26)
        Me.txtdatapath.TabIndex = 368
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button2.Location = New System.Drawing.Point(482, 179)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(27, 28)
        Me.Button2.TabIndex = 370
        Me.Button2.Text = "+"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmbprinter
        '
        Me.cmbprinter.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmbprinter.FormattingEnabled = True
        Me.cmbprinter.Location = New System.Drawing.Point(279, 51)
        Me.cmbprinter.Name = "cmbprinter"
        Me.cmbprinter.Size = New System.Drawing.Size(233, 26)
        Me.cmbprinter.TabIndex = 371
        '
        'cmbbackupinterval
        '
        Me.cmbbackupinterval.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmbbackupinterval.FormattingEnabled = True
        Me.cmbbackupinterval.Items.AddRange(New Object() {"1 Hour", "3 Hours", "6 Hours", "12 Hours", "24 Hours"})
        Me.cmbbackupinterval.Location = New System.Drawing.Point(279, 245)
        Me.cmbbackupinterval.Name = "cmbbackupinterval"
        Me.cmbbackupinterval.Size = New System.Drawing.Size(233, 26)
        Me.cmbbackupinterval.TabIndex = 372
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(276, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 18)
        Me.Label6.TabIndex = 373
        Me.Label6.Text = "Backup Interval"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.txtserver)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtdatabase)
        Me.GroupBox1.Controls.Add(Me.cmbbackupinterval)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbprinter)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.txtuser)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtdatapath)
        Me.GroupBox1.Controls.Add(Me.txtpswd)
        Me.GroupBox1.Controls.Add(Me.cbbackup)
        Me.GroupBox1.Controls.Add(Me.Password)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 338)
        Me.GroupBox1.TabIndex = 374
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Settings"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(391, 118)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(45, 18)
        Me.LinkLabel1.TabIndex = 374
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Check"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.cmblptype)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txttop)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtbottom)
        Me.Panel1.Location = New System.Drawing.Point(8, 350)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 78)
        Me.Panel1.TabIndex = 410
        '
        'cmblptype
        '
        Me.cmblptype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblptype.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmblptype.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.cmblptype.FormattingEnabled = True
        Me.cmblptype.Items.AddRange(New Object() {"Blank", "Default", "UserDefined"})
        Me.cmblptype.Location = New System.Drawing.Point(210, 44)
        Me.cmblptype.Name = "cmblptype"
        Me.cmblptype.Size = New System.Drawing.Size(105, 26)
        Me.cmblptype.TabIndex = 411
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(208, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 18)
        Me.Label11.TabIndex = 412
        Me.Label11.Text = "Letterpad Type"
        '
        'txttop
        '
        Me.txttop.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttop.Location = New System.Drawing.Point(11, 44)
        Me.txttop.Name = "txttop"
        Me.txttop.Size = New System.Drawing.Size(74, 26)
        Me.txttop.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(100, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 18)
        Me.Label8.TabIndex = 403
        Me.Label8.Text = "Bottom"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(9, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 18)
        Me.Label9.TabIndex = 402
        Me.Label9.Text = "Top"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(7, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 18)
        Me.Label10.TabIndex = 377
        Me.Label10.Text = "Letterpad Margin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtbottom
        '
        Me.txtbottom.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbottom.Location = New System.Drawing.Point(102, 44)
        Me.txtbottom.Name = "txtbottom"
        Me.txtbottom.Size = New System.Drawing.Size(74, 26)
        Me.txtbottom.TabIndex = 17
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(994, 547)
        Me.TabControl1.TabIndex = 411
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(986, 516)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtrb2heading)
        Me.TabPage2.Controls.Add(Me.txtrb2content)
        Me.TabPage2.Controls.Add(Me.txtrb1heading)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.txtrb1content)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(986, 516)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtrb1heading
        '
        Me.txtrb1heading.Location = New System.Drawing.Point(15, 31)
        Me.txtrb1heading.Name = "txtrb1heading"
        Me.txtrb1heading.Size = New System.Drawing.Size(660, 26)
        Me.txtrb1heading.TabIndex = 378
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(13, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 18)
        Me.Label7.TabIndex = 374
        Me.Label7.Text = "Risk Bond"
        '
        'txtrb1content
        '
        Me.txtrb1content.Location = New System.Drawing.Point(15, 59)
        Me.txtrb1content.Multiline = True
        Me.txtrb1content.Name = "txtrb1content"
        Me.txtrb1content.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtrb1content.Size = New System.Drawing.Size(660, 190)
        Me.txtrb1content.TabIndex = 0
        '
        'txtrb2heading
        '
        Me.txtrb2heading.Location = New System.Drawing.Point(15, 282)
        Me.txtrb2heading.Name = "txtrb2heading"
        Me.txtrb2heading.Size = New System.Drawing.Size(660, 26)
        Me.txtrb2heading.TabIndex = 380
        '
        'txtrb2content
        '
        Me.txtrb2content.Location = New System.Drawing.Point(15, 310)
        Me.txtrb2content.Multiline = True
        Me.txtrb2content.Name = "txtrb2content"
        Me.txtrb2content.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtrb2content.Size = New System.Drawing.Size(660, 190)
        Me.txtrb2content.TabIndex = 379
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(12, 261)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 18)
        Me.Label12.TabIndex = 381
        Me.Label12.Text = "Surgery Risk Bond"
        '
        'database_setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 611)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnDebug)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "database_setup"
        Me.Text = "Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtserver As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtdatabase As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtuser As System.Windows.Forms.TextBox
    Friend WithEvents Password As System.Windows.Forms.Label
    Friend WithEvents txtpswd As System.Windows.Forms.TextBox
    Friend WithEvents btnDebug As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbbackup As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtdatapath As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmbprinter As System.Windows.Forms.ComboBox
    Friend WithEvents cmbbackupinterval As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txttop As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtbottom As System.Windows.Forms.TextBox
    Friend WithEvents cmblptype As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtrb1content As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtrb1heading As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtrb2heading As System.Windows.Forms.TextBox
    Friend WithEvents txtrb2content As System.Windows.Forms.TextBox
End Class
