<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Registration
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gboffline = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtofflinekey = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtofflinenvd = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtofflineac = New System.Windows.Forms.TextBox()
        Me.btnofflineactivate = New System.Windows.Forms.Button()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.gbactivation = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnnewregistration = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtoldkey = New System.Windows.Forms.TextBox()
        Me.btngetlicdetails = New System.Windows.Forms.Button()
        Me.btnchangesystemid = New System.Windows.Forms.Button()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.gbtrail = New System.Windows.Forms.GroupBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.btntrailactivate = New System.Windows.Forms.Button()
        Me.btntrailreg = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtapppath = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtgmail = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtadds = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtgst = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtcontact = New System.Windows.Forms.TextBox()
        Me.txtno = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtregkey = New System.Windows.Forms.TextBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtfooter = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.gboffline.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.gbactivation.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.gbtrail.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.gboffline)
        Me.Panel1.Controls.Add(Me.gbactivation)
        Me.Panel1.Controls.Add(Me.gbtrail)
        Me.Panel1.Controls.Add(Me.LinkLabel9)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.LinkLabel8)
        Me.Panel1.Controls.Add(Me.LinkLabel6)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.btnclose)
        Me.Panel1.Controls.Add(Me.btnsave)
        Me.Panel1.Controls.Add(Me.txtid)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(508, 448)
        Me.Panel1.TabIndex = 0
        '
        'gboffline
        '
        Me.gboffline.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gboffline.Controls.Add(Me.Panel3)
        Me.gboffline.Controls.Add(Me.LinkLabel7)
        Me.gboffline.Controls.Add(Me.Label20)
        Me.gboffline.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboffline.Location = New System.Drawing.Point(33, 53)
        Me.gboffline.Name = "gboffline"
        Me.gboffline.Size = New System.Drawing.Size(421, 278)
        Me.gboffline.TabIndex = 212
        Me.gboffline.TabStop = False
        Me.gboffline.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.txtofflinekey)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.txtofflinenvd)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.txtofflineac)
        Me.Panel3.Controls.Add(Me.btnofflineactivate)
        Me.Panel3.Location = New System.Drawing.Point(12, 39)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(397, 234)
        Me.Panel3.TabIndex = 211
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(12, 119)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 18)
        Me.Label22.TabIndex = 215
        Me.Label22.Text = "Key"
        '
        'txtofflinekey
        '
        Me.txtofflinekey.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtofflinekey.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtofflinekey.Location = New System.Drawing.Point(14, 139)
        Me.txtofflinekey.MaxLength = 200
        Me.txtofflinekey.Name = "txtofflinekey"
        Me.txtofflinekey.Size = New System.Drawing.Size(369, 31)
        Me.txtofflinekey.TabIndex = 214
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(13, 65)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 18)
        Me.Label21.TabIndex = 213
        Me.Label21.Text = "NVD"
        '
        'txtofflinenvd
        '
        Me.txtofflinenvd.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtofflinenvd.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtofflinenvd.Location = New System.Drawing.Point(15, 85)
        Me.txtofflinenvd.MaxLength = 200
        Me.txtofflinenvd.Name = "txtofflinenvd"
        Me.txtofflinenvd.Size = New System.Drawing.Size(369, 31)
        Me.txtofflinenvd.TabIndex = 212
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(12, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 18)
        Me.Label19.TabIndex = 211
        Me.Label19.Text = "AC"
        '
        'txtofflineac
        '
        Me.txtofflineac.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtofflineac.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtofflineac.Location = New System.Drawing.Point(14, 28)
        Me.txtofflineac.MaxLength = 200
        Me.txtofflineac.Name = "txtofflineac"
        Me.txtofflineac.Size = New System.Drawing.Size(369, 31)
        Me.txtofflineac.TabIndex = 209
        '
        'btnofflineactivate
        '
        Me.btnofflineactivate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnofflineactivate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnofflineactivate.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnofflineactivate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnofflineactivate.Location = New System.Drawing.Point(14, 183)
        Me.btnofflineactivate.Name = "btnofflineactivate"
        Me.btnofflineactivate.Size = New System.Drawing.Size(130, 30)
        Me.btnofflineactivate.TabIndex = 207
        Me.btnofflineactivate.Text = "Activate Offline"
        Me.btnofflineactivate.UseVisualStyleBackColor = False
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(374, 13)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel7.TabIndex = 207
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Close"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(96, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(238, 19)
        Me.Label20.TabIndex = 203
        Me.Label20.Text = "Activation Details (For Paid Users)"
        '
        'gbactivation
        '
        Me.gbactivation.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gbactivation.Controls.Add(Me.Panel2)
        Me.gbactivation.Controls.Add(Me.LinkLabel4)
        Me.gbactivation.Controls.Add(Me.Label15)
        Me.gbactivation.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbactivation.Location = New System.Drawing.Point(33, 51)
        Me.gbactivation.Name = "gbactivation"
        Me.gbactivation.Size = New System.Drawing.Size(421, 198)
        Me.gbactivation.TabIndex = 199
        Me.gbactivation.TabStop = False
        Me.gbactivation.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.btnnewregistration)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.txtoldkey)
        Me.Panel2.Controls.Add(Me.btngetlicdetails)
        Me.Panel2.Controls.Add(Me.btnchangesystemid)
        Me.Panel2.Location = New System.Drawing.Point(12, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(397, 144)
        Me.Panel2.TabIndex = 211
        '
        'btnnewregistration
        '
        Me.btnnewregistration.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnnewregistration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnnewregistration.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnnewregistration.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnnewregistration.Location = New System.Drawing.Point(12, 11)
        Me.btnnewregistration.Name = "btnnewregistration"
        Me.btnnewregistration.Size = New System.Drawing.Size(127, 30)
        Me.btnnewregistration.TabIndex = 206
        Me.btnnewregistration.Text = "New Registration"
        Me.btnnewregistration.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(12, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 18)
        Me.Label18.TabIndex = 211
        Me.Label18.Text = "Key"
        '
        'txtoldkey
        '
        Me.txtoldkey.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtoldkey.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtoldkey.Location = New System.Drawing.Point(14, 68)
        Me.txtoldkey.MaxLength = 200
        Me.txtoldkey.Name = "txtoldkey"
        Me.txtoldkey.Size = New System.Drawing.Size(369, 31)
        Me.txtoldkey.TabIndex = 209
        '
        'btngetlicdetails
        '
        Me.btngetlicdetails.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btngetlicdetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btngetlicdetails.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btngetlicdetails.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btngetlicdetails.Location = New System.Drawing.Point(14, 105)
        Me.btngetlicdetails.Name = "btngetlicdetails"
        Me.btngetlicdetails.Size = New System.Drawing.Size(106, 30)
        Me.btngetlicdetails.TabIndex = 207
        Me.btngetlicdetails.Text = "Activate"
        Me.btngetlicdetails.UseVisualStyleBackColor = False
        '
        'btnchangesystemid
        '
        Me.btnchangesystemid.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnchangesystemid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnchangesystemid.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnchangesystemid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnchangesystemid.Location = New System.Drawing.Point(143, 11)
        Me.btnchangesystemid.Name = "btnchangesystemid"
        Me.btnchangesystemid.Size = New System.Drawing.Size(242, 30)
        Me.btnchangesystemid.TabIndex = 210
        Me.btnchangesystemid.Text = "Change System With Existing Key"
        Me.btnchangesystemid.UseVisualStyleBackColor = False
        Me.btnchangesystemid.Visible = False
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(374, 13)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel4.TabIndex = 207
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Close"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(96, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(238, 19)
        Me.Label15.TabIndex = 203
        Me.Label15.Text = "Activation Details (For Paid Users)"
        '
        'gbtrail
        '
        Me.gbtrail.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gbtrail.Controls.Add(Me.LinkLabel5)
        Me.gbtrail.Controls.Add(Me.btntrailactivate)
        Me.gbtrail.Controls.Add(Me.btntrailreg)
        Me.gbtrail.Controls.Add(Me.Label16)
        Me.gbtrail.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbtrail.Location = New System.Drawing.Point(33, 255)
        Me.gbtrail.Name = "gbtrail"
        Me.gbtrail.Size = New System.Drawing.Size(421, 83)
        Me.gbtrail.TabIndex = 200
        Me.gbtrail.TabStop = False
        Me.gbtrail.Visible = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(373, 16)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel5.TabIndex = 207
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Close"
        '
        'btntrailactivate
        '
        Me.btntrailactivate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btntrailactivate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btntrailactivate.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btntrailactivate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btntrailactivate.Location = New System.Drawing.Point(155, 36)
        Me.btntrailactivate.Name = "btntrailactivate"
        Me.btntrailactivate.Size = New System.Drawing.Size(87, 30)
        Me.btntrailactivate.TabIndex = 207
        Me.btntrailactivate.Text = "Activate"
        Me.btntrailactivate.UseVisualStyleBackColor = False
        '
        'btntrailreg
        '
        Me.btntrailreg.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btntrailreg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btntrailreg.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btntrailreg.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btntrailreg.Location = New System.Drawing.Point(19, 36)
        Me.btntrailreg.Name = "btntrailreg"
        Me.btntrailreg.Size = New System.Drawing.Size(130, 30)
        Me.btntrailreg.TabIndex = 206
        Me.btntrailreg.Text = "New Registration"
        Me.btntrailreg.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(6, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 18)
        Me.Label16.TabIndex = 203
        Me.Label16.Text = "Trail"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Location = New System.Drawing.Point(138, 416)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(88, 14)
        Me.LinkLabel9.TabIndex = 215
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Terms of Use"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(515, 13)
        Me.TextBox1.MaxLength = 300
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(76, 19)
        Me.TextBox1.TabIndex = 15
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(138, 390)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(112, 14)
        Me.LinkLabel8.TabIndex = 214
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Offline Activation"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(13, 390)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(115, 14)
        Me.LinkLabel6.TabIndex = 213
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "7 Day Free Demo"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 416)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(115, 14)
        Me.LinkLabel1.TabIndex = 206
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Activation Details"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtapppath)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtname)
        Me.GroupBox3.Controls.Add(Me.txtgmail)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtadds)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtgst)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtcontact)
        Me.GroupBox3.Controls.Add(Me.txtno)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 51)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(489, 328)
        Me.GroupBox3.TabIndex = 206
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Hospital Details"
        '
        'txtapppath
        '
        Me.txtapppath.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtapppath.Location = New System.Drawing.Point(250, 290)
        Me.txtapppath.Multiline = True
        Me.txtapppath.Name = "txtapppath"
        Me.txtapppath.Size = New System.Drawing.Size(229, 32)
        Me.txtapppath.TabIndex = 379
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 18)
        Me.Label2.TabIndex = 205
        Me.Label2.Text = "Hospital Name"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(255, 158)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 18)
        Me.Label13.TabIndex = 205
        Me.Label13.Text = "Email ID"
        '
        'txtname
        '
        Me.txtname.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtname.Location = New System.Drawing.Point(12, 41)
        Me.txtname.MaxLength = 200
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(467, 26)
        Me.txtname.TabIndex = 204
        '
        'txtgmail
        '
        Me.txtgmail.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.txtgmail.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtgmail.Location = New System.Drawing.Point(258, 177)
        Me.txtgmail.MaxLength = 50
        Me.txtgmail.Name = "txtgmail"
        Me.txtgmail.Size = New System.Drawing.Size(221, 26)
        Me.txtgmail.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 18)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Address + Contact "
        '
        'txtadds
        '
        Me.txtadds.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadds.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtadds.Location = New System.Drawing.Point(11, 94)
        Me.txtadds.MaxLength = 200
        Me.txtadds.Multiline = True
        Me.txtadds.Name = "txtadds"
        Me.txtadds.Size = New System.Drawing.Size(468, 56)
        Me.txtadds.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(7, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 18)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Registration No."
        '
        'txtgst
        '
        Me.txtgst.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgst.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtgst.Location = New System.Drawing.Point(10, 177)
        Me.txtgst.MaxLength = 30
        Me.txtgst.Name = "txtgst"
        Me.txtgst.Size = New System.Drawing.Size(233, 26)
        Me.txtgst.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(8, 209)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 18)
        Me.Label6.TabIndex = 184
        Me.Label6.Text = "Contact Person"
        '
        'txtcontact
        '
        Me.txtcontact.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcontact.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtcontact.Location = New System.Drawing.Point(11, 229)
        Me.txtcontact.MaxLength = 20
        Me.txtcontact.Name = "txtcontact"
        Me.txtcontact.Size = New System.Drawing.Size(233, 26)
        Me.txtcontact.TabIndex = 5
        '
        'txtno
        '
        Me.txtno.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtno.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtno.Location = New System.Drawing.Point(11, 282)
        Me.txtno.MaxLength = 50
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(233, 26)
        Me.txtno.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(9, 262)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 18)
        Me.Label7.TabIndex = 186
        Me.Label7.Text = "Mobile No."
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnclose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnclose.Location = New System.Drawing.Point(420, 390)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(75, 26)
        Me.btnclose.TabIndex = 16
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnsave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnsave.Location = New System.Drawing.Point(339, 390)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 26)
        Me.btnsave.TabIndex = 15
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'txtid
        '
        Me.txtid.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtid.Location = New System.Drawing.Point(468, 13)
        Me.txtid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(27, 22)
        Me.txtid.TabIndex = 202
        Me.txtid.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Update Profile"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(506, 446)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -16
        Me.LineShape1.X2 = 1095
        Me.LineShape1.Y1 = 41
        Me.LineShape1.Y2 = 41
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.txtregkey)
        Me.GroupBox2.Controls.Add(Me.LinkLabel2)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(518, 43)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(37, 11)
        Me.GroupBox2.TabIndex = 198
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'txtregkey
        '
        Me.txtregkey.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregkey.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtregkey.Location = New System.Drawing.Point(9, 70)
        Me.txtregkey.MaxLength = 200
        Me.txtregkey.Name = "txtregkey"
        Me.txtregkey.Size = New System.Drawing.Size(315, 31)
        Me.txtregkey.TabIndex = 206
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(279, 14)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(42, 14)
        Me.LinkLabel2.TabIndex = 207
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Close"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Maroon
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(15, 153)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 26)
        Me.Button3.TabIndex = 208
        Me.Button3.Text = "De-activate"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(151, 119)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 26)
        Me.Button2.TabIndex = 207
        Me.Button2.Text = "Activate"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(15, 119)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 26)
        Me.Button1.TabIndex = 206
        Me.Button1.Text = "New Registration"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(6, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(186, 18)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "Activation Code (Do not edit)"
        '
        'txtfooter
        '
        Me.txtfooter.BackColor = System.Drawing.Color.Black
        Me.txtfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfooter.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfooter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtfooter.Location = New System.Drawing.Point(520, 9)
        Me.txtfooter.MaxLength = 300
        Me.txtfooter.Multiline = True
        Me.txtfooter.Name = "txtfooter"
        Me.txtfooter.Size = New System.Drawing.Size(23, 28)
        Me.txtfooter.TabIndex = 14
        Me.txtfooter.Visible = False
        '
        'Registration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(516, 455)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtfooter)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Registration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gboffline.ResumeLayout(False)
        Me.gboffline.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.gbactivation.ResumeLayout(False)
        Me.gbactivation.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.gbtrail.ResumeLayout(False)
        Me.gbtrail.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents txtgst As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtadds As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtno As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtcontact As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtgmail As System.Windows.Forms.TextBox
    Friend WithEvents txtfooter As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents gbactivation As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents btngetlicdetails As System.Windows.Forms.Button
    Friend WithEvents btnnewregistration As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtregkey As System.Windows.Forms.TextBox
    Friend WithEvents txtoldkey As System.Windows.Forms.TextBox
    Friend WithEvents gbtrail As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents btntrailactivate As System.Windows.Forms.Button
    Friend WithEvents btntrailreg As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnchangesystemid As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents gboffline As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtofflineac As System.Windows.Forms.TextBox
    Friend WithEvents btnofflineactivate As System.Windows.Forms.Button
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtofflinekey As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtofflinenvd As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents txtapppath As System.Windows.Forms.TextBox
End Class
