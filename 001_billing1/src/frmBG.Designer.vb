<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBG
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
        Me.btnnewappointment = New System.Windows.Forms.Button()
        Me.btnappointments = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btntestbilling = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnnewipd = New System.Windows.Forms.Button()
        Me.btnipdentries = New System.Windows.Forms.Button()
        Me.btndischarged = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnprescription = New System.Windows.Forms.Button()
        Me.btneyeprescription = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblstatus = New System.Windows.Forms.Label()
        Me.lblvalidity = New System.Windows.Forms.Label()
        Me.lblmacid = New System.Windows.Forms.Label()
        Me.lblaccess_main = New System.Windows.Forms.Label()
        Me.lblnextvmacid = New System.Windows.Forms.Label()
        Me.txtlastverify = New System.Windows.Forms.TextBox()
        Me.txtwainstance = New System.Windows.Forms.TextBox()
        Me.txtwatoken = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnnewappointment, Me.btnappointments})
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(20, 130)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(210, 160)
        Me.GroupBox1.Text = "OPD"
        Me.GroupBox1.Visible = False
        '
        'btnnewappointment
        '
        Me.btnnewappointment.Location = New System.Drawing.Point(15, 25)
        Me.btnnewappointment.Name = "btnnewappointment"
        Me.btnnewappointment.Size = New System.Drawing.Size(180, 30)
        Me.btnnewappointment.Text = "New Appointment"
        '
        'btnappointments
        '
        Me.btnappointments.Location = New System.Drawing.Point(15, 65)
        Me.btnappointments.Name = "btnappointments"
        Me.btnappointments.Size = New System.Drawing.Size(180, 30)
        Me.btnappointments.Text = "Search Appointments"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.btntestbilling})
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(250, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 160)
        Me.GroupBox2.Text = "Test Billing"
        Me.GroupBox2.Visible = False
        '
        'btntestbilling
        '
        Me.btntestbilling.Location = New System.Drawing.Point(15, 25)
        Me.btntestbilling.Name = "btntestbilling"
        Me.btntestbilling.Size = New System.Drawing.Size(180, 30)
        Me.btntestbilling.Text = "Test Billing"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnnewipd, Me.btnipdentries, Me.btndischarged})
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(480, 130)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(210, 160)
        Me.GroupBox3.Text = "IPD"
        Me.GroupBox3.Visible = False
        '
        'btnnewipd
        '
        Me.btnnewipd.Location = New System.Drawing.Point(15, 25)
        Me.btnnewipd.Name = "btnnewipd"
        Me.btnnewipd.Size = New System.Drawing.Size(180, 30)
        Me.btnnewipd.Text = "New Admission"
        '
        'btnipdentries
        '
        Me.btnipdentries.Location = New System.Drawing.Point(15, 65)
        Me.btnipdentries.Name = "btnipdentries"
        Me.btnipdentries.Size = New System.Drawing.Size(180, 30)
        Me.btnipdentries.Text = "IPD Entries"
        '
        'btndischarged
        '
        Me.btndischarged.Location = New System.Drawing.Point(15, 105)
        Me.btndischarged.Name = "btndischarged"
        Me.btndischarged.Size = New System.Drawing.Size(180, 30)
        Me.btndischarged.Text = "Discharged Patients"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnprescription, Me.btneyeprescription})
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(710, 130)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(210, 160)
        Me.GroupBox4.Text = "Prescription"
        Me.GroupBox4.Visible = False
        '
        'btnprescription
        '
        Me.btnprescription.Location = New System.Drawing.Point(15, 25)
        Me.btnprescription.Name = "btnprescription"
        Me.btnprescription.Size = New System.Drawing.Size(180, 30)
        Me.btnprescription.Text = "Prescription"
        '
        'btneyeprescription
        '
        Me.btneyeprescription.Location = New System.Drawing.Point(15, 65)
        Me.btneyeprescription.Name = "btneyeprescription"
        Me.btneyeprescription.Size = New System.Drawing.Size(180, 30)
        Me.btneyeprescription.Text = "Eye Prescription"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 45)
        Me.Label8.Name = "Label8"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 70)
        Me.Label2.Name = "Label2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 95)
        Me.Label12.Name = "Label12"
        '
        'lblstatus
        '
        Me.lblstatus.AutoSize = True
        Me.lblstatus.Name = "lblstatus"
        Me.lblstatus.Visible = False
        '
        'lblvalidity
        '
        Me.lblvalidity.AutoSize = True
        Me.lblvalidity.Name = "lblvalidity"
        Me.lblvalidity.Text = "2000-01-01"
        Me.lblvalidity.Visible = False
        '
        'lblmacid
        '
        Me.lblmacid.AutoSize = True
        Me.lblmacid.Name = "lblmacid"
        Me.lblmacid.Visible = False
        '
        'lblaccess_main
        '
        Me.lblaccess_main.AutoSize = True
        Me.lblaccess_main.Name = "lblaccess_main"
        Me.lblaccess_main.Visible = False
        '
        'lblnextvmacid
        '
        Me.lblnextvmacid.AutoSize = True
        Me.lblnextvmacid.Name = "lblnextvmacid"
        Me.lblnextvmacid.Visible = False
        '
        'txtlastverify
        '
        Me.txtlastverify.Name = "txtlastverify"
        Me.txtlastverify.Text = "2000-01-01"
        Me.txtlastverify.Visible = False
        '
        'txtwainstance
        '
        Me.txtwainstance.Name = "txtwainstance"
        Me.txtwainstance.Visible = False
        '
        'txtwatoken
        '
        Me.txtwatoken.Name = "txtwatoken"
        Me.txtwatoken.Visible = False
        '
        'frmBG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 320)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GroupBox2, Me.GroupBox3, Me.GroupBox4, Me.Label1, Me.Label8, Me.Label2, Me.Label12, Me.lblstatus, Me.lblvalidity, Me.lblmacid, Me.lblaccess_main, Me.lblnextvmacid, Me.txtlastverify, Me.txtwainstance, Me.txtwatoken})
        Me.Name = "frmBG"
        Me.Text = "Dashboard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnnewappointment As System.Windows.Forms.Button
    Friend WithEvents btnappointments As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btntestbilling As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnnewipd As System.Windows.Forms.Button
    Friend WithEvents btnipdentries As System.Windows.Forms.Button
    Friend WithEvents btndischarged As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnprescription As System.Windows.Forms.Button
    Friend WithEvents btneyeprescription As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblstatus As System.Windows.Forms.Label
    Friend WithEvents lblvalidity As System.Windows.Forms.Label
    Friend WithEvents lblmacid As System.Windows.Forms.Label
    Friend WithEvents lblaccess_main As System.Windows.Forms.Label
    Friend WithEvents lblnextvmacid As System.Windows.Forms.Label
    Friend WithEvents txtlastverify As System.Windows.Forms.TextBox
    Friend WithEvents txtwainstance As System.Windows.Forms.TextBox
    Friend WithEvents txtwatoken As System.Windows.Forms.TextBox
End Class
