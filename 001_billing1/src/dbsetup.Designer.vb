<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dbsetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dbsetup))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtserver = New System.Windows.Forms.ComboBox()
        Me.txtdatabase = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtuser = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtpswd = New System.Windows.Forms.TextBox()
        Me.Password = New System.Windows.Forms.Label()
        Me.txtquery = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btngetlicdetails = New System.Windows.Forms.Button()
        Me.txtoldkey = New System.Windows.Forms.TextBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtserver)
        Me.GroupBox1.Controls.Add(Me.txtdatabase)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtuser)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtpswd)
        Me.GroupBox1.Controls.Add(Me.Password)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(518, 135)
        Me.GroupBox1.TabIndex = 378
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Server Setting"
        '
        'txtserver
        '
        Me.txtserver.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtserver.FormattingEnabled = True
        Me.txtserver.Items.AddRange(New Object() {".\SQLEXPRESS", "."})
        Me.txtserver.Location = New System.Drawing.Point(13, 39)
        Me.txtserver.Name = "txtserver"
        Me.txtserver.Size = New System.Drawing.Size(233, 26)
        Me.txtserver.TabIndex = 2
        '
        'txtdatabase
        '
        Me.txtdatabase.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtdatabase.Location = New System.Drawing.Point(269, 39)
        Me.txtdatabase.Name = "txtdatabase"
        Me.txtdatabase.Size = New System.Drawing.Size(234, 26)
        Me.txtdatabase.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(9, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 18)
        Me.Label1.TabIndex = 356
        Me.Label1.Text = "Server"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(266, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 18)
        Me.Label2.TabIndex = 357
        Me.Label2.Text = "Database"
        '
        'txtuser
        '
        Me.txtuser.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtuser.Location = New System.Drawing.Point(12, 95)
        Me.txtuser.Name = "txtuser"
        Me.txtuser.Size = New System.Drawing.Size(234, 26)
        Me.txtuser.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(9, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 18)
        Me.Label3.TabIndex = 360
        Me.Label3.Text = "Database User ID"
        '
        'txtpswd
        '
        Me.txtpswd.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtpswd.Location = New System.Drawing.Point(269, 95)
        Me.txtpswd.Name = "txtpswd"
        Me.txtpswd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpswd.Size = New System.Drawing.Size(234, 26)
        Me.txtpswd.TabIndex = 5
        '
        'Password
        '
        Me.Password.AutoSize = True
        Me.Password.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Password.Location = New System.Drawing.Point(266, 73)
        Me.Password.Name = "Password"
        Me.Password.Size = New System.Drawing.Size(127, 18)
        Me.Password.TabIndex = 362
        Me.Password.Text = "Database Password"
        '
        'txtquery
        '
        Me.txtquery.Location = New System.Drawing.Point(553, 31)
        Me.txtquery.Multiline = True
        Me.txtquery.Name = "txtquery"
        Me.txtquery.ReadOnly = True
        Me.txtquery.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtquery.Size = New System.Drawing.Size(291, 263)
        Me.txtquery.TabIndex = 380
        Me.txtquery.Text = resources.GetString("txtquery.Text")
        Me.txtquery.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Location = New System.Drawing.Point(448, 145)
        Me.Button3.Margin = New System.Windows.Forms.Padding(1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 26)
        Me.Button3.TabIndex = 379
        Me.Button3.Text = "Create DB"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(393, 145)
        Me.Button1.Margin = New System.Windows.Forms.Padding(1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 26)
        Me.Button1.TabIndex = 383
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(8, 146)
        Me.Button2.Margin = New System.Windows.Forms.Padding(1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 26)
        Me.Button2.TabIndex = 384
        Me.Button2.Text = "Reset Password"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.btngetlicdetails)
        Me.GroupBox2.Controls.Add(Me.txtoldkey)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(57, 13)
        Me.GroupBox2.TabIndex = 385
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Password Reset"
        Me.GroupBox2.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(242, 85)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(36, 18)
        Me.LinkLabel1.TabIndex = 215
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Back"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(11, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 18)
        Me.Label18.TabIndex = 214
        Me.Label18.Text = "Key"
        '
        'btngetlicdetails
        '
        Me.btngetlicdetails.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btngetlicdetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btngetlicdetails.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btngetlicdetails.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btngetlicdetails.Location = New System.Drawing.Point(113, 79)
        Me.btngetlicdetails.Name = "btngetlicdetails"
        Me.btngetlicdetails.Size = New System.Drawing.Size(120, 30)
        Me.btngetlicdetails.TabIndex = 212
        Me.btngetlicdetails.Text = "Reset Password"
        Me.btngetlicdetails.UseVisualStyleBackColor = False
        '
        'txtoldkey
        '
        Me.txtoldkey.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtoldkey.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtoldkey.Location = New System.Drawing.Point(13, 42)
        Me.txtoldkey.MaxLength = 200
        Me.txtoldkey.Name = "txtoldkey"
        Me.txtoldkey.Size = New System.Drawing.Size(369, 31)
        Me.txtoldkey.TabIndex = 213
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(303, 149)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(82, 18)
        Me.LinkLabel2.TabIndex = 386
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Registration"
        '
        'dbsetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(533, 181)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtquery)
        Me.Controls.Add(Me.Button3)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "dbsetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtserver As System.Windows.Forms.ComboBox
    Friend WithEvents txtdatabase As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtuser As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtpswd As System.Windows.Forms.TextBox
    Friend WithEvents Password As System.Windows.Forms.Label
    Friend WithEvents txtquery As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtoldkey As System.Windows.Forms.TextBox
    Friend WithEvents btngetlicdetails As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

End Class
