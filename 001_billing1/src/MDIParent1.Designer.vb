<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.menu_patient = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_opd = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_testbilling = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_prescription = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_ipd = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_master = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_mis = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_voucher = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_user = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_backup = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_setting = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.Hospital = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Address = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblregno = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbldocid = New System.Windows.Forms.Label()
        Me.lblaccess = New System.Windows.Forms.Label()
        Me.lbllevel = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.StatusStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_patient, Me.menu_opd, Me.menu_testbilling, Me.menu_prescription, Me.menu_ipd, Me.menu_master, Me.menu_mis, Me.menu_voucher, Me.menu_user, Me.menu_backup, Me.menu_setting})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip2.TabIndex = 0
        Me.MenuStrip2.Visible = False
        '
        'menu_patient
        '
        Me.menu_patient.Name = "menu_patient"
        Me.menu_patient.Text = "Patient"
        '
        'menu_opd
        '
        Me.menu_opd.Name = "menu_opd"
        Me.menu_opd.Text = "OPD"
        Me.menu_opd.Enabled = False
        '
        'menu_testbilling
        '
        Me.menu_testbilling.Name = "menu_testbilling"
        Me.menu_testbilling.Text = "Test Billing"
        Me.menu_testbilling.Enabled = False
        '
        'menu_prescription
        '
        Me.menu_prescription.Name = "menu_prescription"
        Me.menu_prescription.Text = "Prescription"
        Me.menu_prescription.Enabled = False
        '
        'menu_ipd
        '
        Me.menu_ipd.Name = "menu_ipd"
        Me.menu_ipd.Text = "IPD"
        Me.menu_ipd.Enabled = False
        '
        'menu_master
        '
        Me.menu_master.Name = "menu_master"
        Me.menu_master.Text = "Master"
        '
        'menu_mis
        '
        Me.menu_mis.Name = "menu_mis"
        Me.menu_mis.Text = "MIS Reports"
        '
        'menu_voucher
        '
        Me.menu_voucher.Name = "menu_voucher"
        Me.menu_voucher.Text = "Voucher"
        Me.menu_voucher.Visible = False
        '
        'menu_user
        '
        Me.menu_user.Name = "menu_user"
        Me.menu_user.Text = "User"
        '
        'menu_backup
        '
        Me.menu_backup.Name = "menu_backup"
        Me.menu_backup.Text = "Backup"
        '
        'menu_setting
        '
        Me.menu_setting.Name = "menu_setting"
        Me.menu_setting.Text = "Setting"
        Me.menu_setting.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblstatus})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1024, 22)
        Me.StatusStrip1.TabIndex = 1
        '
        'lblstatus
        '
        Me.lblstatus.Name = "lblstatus"
        Me.lblstatus.Text = "Please login"
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Hospital, Me.Address, Me.lblregno})
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(1024, 22)
        Me.StatusStrip2.TabIndex = 2
        '
        'Hospital
        '
        Me.Hospital.Name = "Hospital"
        '
        'Address
        '
        Me.Address.Name = "Address"
        '
        'lblregno
        '
        Me.lblregno.Name = "lblregno"
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Visible = False
        '
        'lbldocid
        '
        Me.lbldocid.Name = "lbldocid"
        Me.lbldocid.Visible = False
        '
        'lblaccess
        '
        Me.lblaccess.Name = "lblaccess"
        Me.lblaccess.Visible = False
        '
        'lbllevel
        '
        Me.lbllevel.Name = "lbllevel"
        Me.lbllevel.Visible = False
        '
        'Timer1
        '
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbldocid)
        Me.Controls.Add(Me.lblaccess)
        Me.Controls.Add(Me.lbllevel)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip2
        Me.Name = "MDIParent1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents menu_patient As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_opd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_testbilling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_prescription As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_ipd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_master As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_mis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_voucher As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_user As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_backup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_setting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    Friend WithEvents Hospital As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Address As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblregno As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbldocid As System.Windows.Forms.Label
    Friend WithEvents lblaccess As System.Windows.Forms.Label
    Friend WithEvents lbllevel As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
