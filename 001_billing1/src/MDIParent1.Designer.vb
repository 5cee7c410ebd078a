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
        Me.mnupatiententry = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnunewappointment = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuappointmentmaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnutestbilling = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuaddprescription = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuprescriptionentry = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnumedicineadd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnunewipd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuipdreport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuipddischarged = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuotbilling = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnudischargeentry = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnutparateipd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnutparatetest = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnudocmaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnupresc_sugg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuaccountmaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnucashbook = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuopdmis = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuipdmis = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnutestmis = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuvoucher = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuuser = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnubackupnow = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnudatabasesetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnudbsetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuregistration = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.menu_patient.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnupatiententry})
        Me.menu_patient.Name = "menu_patient"
        Me.menu_patient.Text = "Patient"
        '
        'menu_opd
        '
        Me.menu_opd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnunewappointment, Me.mnuappointmentmaster})
        Me.menu_opd.Name = "menu_opd"
        Me.menu_opd.Text = "OPD"
        Me.menu_opd.Enabled = False
        '
        'menu_testbilling
        '
        Me.menu_testbilling.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnutestbilling})
        Me.menu_testbilling.Name = "menu_testbilling"
        Me.menu_testbilling.Text = "Test Billing"
        Me.menu_testbilling.Enabled = False
        '
        'menu_prescription
        '
        Me.menu_prescription.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuaddprescription, Me.mnuprescriptionentry, Me.mnumedicineadd})
        Me.menu_prescription.Name = "menu_prescription"
        Me.menu_prescription.Text = "Prescription"
        Me.menu_prescription.Enabled = False
        '
        'menu_ipd
        '
        Me.menu_ipd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnunewipd, Me.mnuipdreport, Me.mnuipddischarged, Me.mnuotbilling, Me.mnudischargeentry})
        Me.menu_ipd.Name = "menu_ipd"
        Me.menu_ipd.Text = "IPD"
        Me.menu_ipd.Enabled = False
        '
        'menu_master
        '
        Me.menu_master.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnutparateipd, Me.mnutparatetest, Me.mnudocmaster, Me.mnupresc_sugg, Me.mnuaccountmaster})
        Me.menu_master.Name = "menu_master"
        Me.menu_master.Text = "Master"
        '
        'menu_mis
        '
        Me.menu_mis.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnucashbook, Me.mnuopdmis, Me.mnuipdmis, Me.mnutestmis})
        Me.menu_mis.Name = "menu_mis"
        Me.menu_mis.Text = "MIS Reports"
        '
        'menu_voucher
        '
        Me.menu_voucher.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuvoucher})
        Me.menu_voucher.Name = "menu_voucher"
        Me.menu_voucher.Text = "Voucher"
        Me.menu_voucher.Visible = False
        '
        'menu_user
        '
        Me.menu_user.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuuser})
        Me.menu_user.Name = "menu_user"
        Me.menu_user.Text = "User"
        '
        'menu_backup
        '
        Me.menu_backup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnubackupnow})
        Me.menu_backup.Name = "menu_backup"
        Me.menu_backup.Text = "Backup"
        '
        'menu_setting
        '
        Me.menu_setting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnudatabasesetup, Me.mnudbsetup, Me.mnuregistration})
        Me.menu_setting.Name = "menu_setting"
        Me.menu_setting.Text = "Setting"
        Me.menu_setting.Visible = False
        '
        'mnupatiententry
        '
        Me.mnupatiententry.Name = "mnupatiententry"
        Me.mnupatiententry.Tag = "newpatiententry"
        Me.mnupatiententry.Text = "Patient Entry"
        '
        'mnunewappointment
        '
        Me.mnunewappointment.Name = "mnunewappointment"
        Me.mnunewappointment.Tag = "NewAppointment"
        Me.mnunewappointment.Text = "New Appointment"
        '
        'mnuappointmentmaster
        '
        Me.mnuappointmentmaster.Name = "mnuappointmentmaster"
        Me.mnuappointmentmaster.Tag = "AppointmentMaster"
        Me.mnuappointmentmaster.Text = "Search Appointments"
        '
        'mnutestbilling
        '
        Me.mnutestbilling.Name = "mnutestbilling"
        Me.mnutestbilling.Tag = "frmSalesInvoiceEntry"
        Me.mnutestbilling.Text = "Test Billing"
        '
        'mnuaddprescription
        '
        Me.mnuaddprescription.Name = "mnuaddprescription"
        Me.mnuaddprescription.Tag = "AddPrescription"
        Me.mnuaddprescription.Text = "Prescription"
        '
        'mnuprescriptionentry
        '
        Me.mnuprescriptionentry.Name = "mnuprescriptionentry"
        Me.mnuprescriptionentry.Tag = "PrescriptionEntry"
        Me.mnuprescriptionentry.Text = "Eye Prescription"
        '
        'mnumedicineadd
        '
        Me.mnumedicineadd.Name = "mnumedicineadd"
        Me.mnumedicineadd.Tag = "frmMedicineAdd"
        Me.mnumedicineadd.Text = "Add New Medicine"
        '
        'mnunewipd
        '
        Me.mnunewipd.Name = "mnunewipd"
        Me.mnunewipd.Tag = "addnewipd"
        Me.mnunewipd.Text = "New Admission"
        '
        'mnuipdreport
        '
        Me.mnuipdreport.Name = "mnuipdreport"
        Me.mnuipdreport.Tag = "frmIPDreport"
        Me.mnuipdreport.Text = "IPD Entries"
        '
        'mnuipddischarged
        '
        Me.mnuipddischarged.Name = "mnuipddischarged"
        Me.mnuipddischarged.Tag = "ipdreport_discharged"
        Me.mnuipddischarged.Text = "Discharged Patients"
        '
        'mnuotbilling
        '
        Me.mnuotbilling.Name = "mnuotbilling"
        Me.mnuotbilling.Tag = "OTBillingEntry"
        Me.mnuotbilling.Text = "OT Billing"
        '
        'mnudischargeentry
        '
        Me.mnudischargeentry.Name = "mnudischargeentry"
        Me.mnudischargeentry.Tag = "DischargeEntry"
        Me.mnudischargeentry.Text = "Day Care Discharge"
        '
        'mnutparateipd
        '
        Me.mnutparateipd.Name = "mnutparateipd"
        Me.mnutparateipd.Tag = "frmtparateipdvb"
        Me.mnutparateipd.Text = "IPD Charges (TPA)"
        '
        'mnutparatetest
        '
        Me.mnutparatetest.Name = "mnutparatetest"
        Me.mnutparatetest.Tag = "frmtparatetest"
        Me.mnutparatetest.Text = "Test Charges (TPA)"
        '
        'mnudocmaster
        '
        Me.mnudocmaster.Name = "mnudocmaster"
        Me.mnudocmaster.Tag = "docmaster"
        Me.mnudocmaster.Text = "Doctors"
        '
        'mnupresc_sugg
        '
        Me.mnupresc_sugg.Name = "mnupresc_sugg"
        Me.mnupresc_sugg.Tag = "frmpresc_sugg_master"
        Me.mnupresc_sugg.Text = "Prescription Suggestions"
        '
        'mnuaccountmaster
        '
        Me.mnuaccountmaster.Name = "mnuaccountmaster"
        Me.mnuaccountmaster.Tag = "frmaccountmaster"
        Me.mnuaccountmaster.Text = "Accounts"
        '
        'mnucashbook
        '
        Me.mnucashbook.Name = "mnucashbook"
        Me.mnucashbook.Tag = "cashbookreport"
        Me.mnucashbook.Text = "Cash Book"
        '
        'mnuopdmis
        '
        Me.mnuopdmis.Name = "mnuopdmis"
        Me.mnuopdmis.Tag = "opdmisreport"
        Me.mnuopdmis.Text = "OPD Details"
        '
        'mnuipdmis
        '
        Me.mnuipdmis.Name = "mnuipdmis"
        Me.mnuipdmis.Tag = "ipdmisreport"
        Me.mnuipdmis.Text = "IPD Details"
        '
        'mnutestmis
        '
        Me.mnutestmis.Name = "mnutestmis"
        Me.mnutestmis.Tag = "testmisreport"
        Me.mnutestmis.Text = "Test Details"
        '
        'mnuvoucher
        '
        Me.mnuvoucher.Name = "mnuvoucher"
        Me.mnuvoucher.Tag = "frmvoucher"
        Me.mnuvoucher.Text = "Voucher"
        '
        'mnuuser
        '
        Me.mnuuser.Name = "mnuuser"
        Me.mnuuser.Tag = "User_Entry"
        Me.mnuuser.Text = "Users"
        '
        'mnubackupnow
        '
        Me.mnubackupnow.Name = "mnubackupnow"
        Me.mnubackupnow.Text = "Backup Now"
        '
        'mnudatabasesetup
        '
        Me.mnudatabasesetup.Name = "mnudatabasesetup"
        Me.mnudatabasesetup.Tag = "database_setup"
        Me.mnudatabasesetup.Text = "Settings"
        '
        'mnudbsetup
        '
        Me.mnudbsetup.Name = "mnudbsetup"
        Me.mnudbsetup.Tag = "dbsetup"
        Me.mnudbsetup.Text = "Database Setup"
        '
        'mnuregistration
        '
        Me.mnuregistration.Name = "mnuregistration"
        Me.mnuregistration.Tag = "Registration"
        Me.mnuregistration.Text = "Registration"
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
    Friend WithEvents mnupatiententry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnunewappointment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuappointmentmaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnutestbilling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuaddprescription As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuprescriptionentry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnumedicineadd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnunewipd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuipdreport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuipddischarged As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuotbilling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnudischargeentry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnutparateipd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnutparatetest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnudocmaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnupresc_sugg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuaccountmaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnucashbook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuopdmis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuipdmis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnutestmis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuvoucher As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuuser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnubackupnow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnudatabasesetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnudbsetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuregistration As System.Windows.Forms.ToolStripMenuItem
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
