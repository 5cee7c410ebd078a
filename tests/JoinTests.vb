' Tests for billing1 that drive its forms through their menu entries and buttons, then check which
' forms opened and which rows were written. Each test starts with Ready, which grants every module
' on the main window and the dashboard and makes sure one reference doctor row exists. Forms are
' reached through the My.Forms default instances, so a form opened by a click is the same instance
' the test reads back afterwards. IsOpen checks that such a form is shown as an MDI child of
' MDIParent1. Saved rows are found again by distinctive "JOIN ..." values.
Imports billing1

''' <summary>
''' The joins: MDIParent1's menus and frmBG's buttons, the patient entry handing a patient
''' back, the IPD hub ipdupdate, the small masters, the user master with login, and backup now.
''' </summary>
Public Class JoinTests
    ''' <summary>
    ''' The exact text the screens report when a required field is empty. Assertions compare it
    ''' character for character with the application's message.
    ''' </summary>
    Private Const NoSave As String = "Chould Not Save ,Pls Check The Colored Values."

    ''' <summary>
    ''' Each My.Forms property creates its form on first access and returns that live instance until
    ''' it is disposed, so reads here see the controls a click has just filled.
    ''' </summary>
    Private Shared Function Forms() As billing1.My.MyProject.MyForms
        Return billing1.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' The database and admin login (Db.Ready), what get_firm sets from a licence holding every module,
    ''' and the master rows the screens list (once per run, found again by their names).
    ''' </summary>
    Private Shared Sub Ready()
        Db.Ready()
        Ui.Run(Sub()
                   Dim m = Forms.MDIParent1, bg = Forms.frmBG
                   bg.lblaccess_main.Text = "ipd_full,prescription,test_billing,opd,"
                   ' The menus of the four modules are enabled so that their drop-down entries can
                   ' be clicked by the menu test.
                   For Each item As ToolStripItem In {m.menu_opd, m.menu_testbilling, m.menu_prescription, m.menu_ipd}
                       item.Enabled = True
                   Next
                   ' A disabled group box disables the buttons inside it, so the four dashboard
                   ' groups are enabled here.
                   For Each g As GroupBox In {bg.GroupBox1, bg.GroupBox2, bg.GroupBox3, bg.GroupBox4}
                       g.Enabled = True
                   Next
               End Sub)
        ' The insert runs only when no row has this name, so later lookups by 'Dr Join Ref' find a
        ' single docid however many tests call Ready.
        If Db.Query("select docid from tbldoctor where docname='Dr Join Ref'").Rows.Count > 0 Then Return
        Db.Query("insert into tbldoctor (docname,docaddress,doccontact) values ('Dr Join Ref','Town','900')")
    End Sub

    ''' <summary>
    ''' Visible alone is not enough. A form shown on its own, outside the main window, fails this
    ''' check.
    ''' </summary>
    Private Shared Function IsOpen(f As Form) As Boolean
        Return f.Visible AndAlso f.MdiParent Is Forms.MDIParent1
    End Function

    ''' <summary>A click on a grid cell (the grids have no other way to raise CellClick).</summary>
    Private Shared Sub ClickCell(dgv As DataGridView, column As String, value As String)
        ' A negative row means no row holds the value. Throwing here names the column and the
        ' value instead of clicking some other row.
        Dim row = RowOf(dgv, dgv.Columns(column).Index, value)
        If row < 0 Then Throw New Exception("no row with " & column & " = " & value)
        ' The master tests rely on this click loading the chosen row into the form's edit fields
        ' before they change and save it.
        Gestures.ClickCell(dgv, dgv.Columns(column).Index, row)
    End Sub

    <Fact>
    Public Sub EachMenuEntryAndDashboardButtonOpensItsScreen()
        Ready()
        Dim notOpened As New List(Of String)
        Ui.Run(Sub()
                   ' Entries whose Tag is Nothing are skipped, so only entries tagged with a
                   ' My.Forms property name are checked.
                   For Each top As ToolStripMenuItem In Forms.MDIParent1.MenuStrip2.Items
                       For Each item As ToolStripItem In top.DropDownItems
                           If item.Tag Is Nothing Then Continue For
                           item.PerformClick()
                           ' CallByName reads the My.Forms property named by the Tag. For example,
                           ' a Tag of "docmaster" gives Forms.docmaster. A Tag that names no
                           ' property makes CallByName throw, which fails the test.
                           Dim f = CType(CallByName(Forms, item.Tag.ToString, CallType.Get), Form)
                           ' Failures are collected by the entry's text rather than asserted one
                           ' at a time, so a single run lists every entry that failed to open.
                           If Not IsOpen(f) Then notOpened.Add(item.Text)
                           ' Each screen is closed before the next click, so no screen is still
                           ' open when the next one is checked.
                           f.Close()
                       Next
                   Next
                   Dim bg = Forms.frmBG
                   ' Maps each dashboard button to the My.Forms property of the screen it must
                   ' open. The same CallByName lookup is used as for the menu entries.
                   Dim buttons As New Dictionary(Of Button, String) From {
                       {bg.btnnewappointment, "NewAppointment"}, {bg.btnappointments, "AppointmentMaster"},
                       {bg.btntestbilling, "frmSalesInvoiceEntry"}, {bg.btnnewipd, "addnewipd"},
                       {bg.btnipdentries, "frmIPDreport"}, {bg.btndischarged, "ipdreport_discharged"},
                       {bg.btnprescription, "AddPrescription"}, {bg.btneyeprescription, "PrescriptionEntry"}}
                   For Each b In buttons
                       b.Key.PerformClick()
                       Dim f = CType(CallByName(Forms, b.Value, CallType.Get), Form)
                       If Not IsOpen(f) Then notOpened.Add(b.Key.Text)
                       f.Close()
                   Next
               End Sub)
        Assert.Empty(notOpened)
    End Sub

    ''' <summary>The screen that registers patients from source: opened by its menu entry, with its "add patient" button.</summary>
    Private Shared Function OpenScreen(source As String) As (Form As Form, Add As Button, PatientId As TextBox, Name As TextBox, Pid As TextBox)
        Dim f = Forms()
        Select Case source
            Case "OPD"
                f.MDIParent1.mnunewappointment.PerformClick()
                Dim a = f.NewAppointment
                Return (a, a.Button2, a.txtpatientid, a.txtname, a.txtpid)
            Case "IPD"
                f.MDIParent1.mnunewipd.PerformClick()
                Dim a = f.addnewipd
                Return (a, a.Button1, a.txtpatientid, a.txtname, a.txtpid)
            Case Else
                f.MDIParent1.mnutestbilling.PerformClick()
                Dim a = f.frmSalesInvoiceEntry
                Return (a, a.Button2, a.txtpatientid, a.txtname, a.txtpid)
        End Select
    End Function

    <Fact>
    Public Sub APatientRegisteredFromOpdIpdAndTestBillingIsHandedBack()
        Ready()
        For Each source In {"OPD", "IPD", "TESTBILLING"}
            ' Each round uses its own patient name, so the query by name below finds only that
            ' round's row.
            Dim name = "JOIN " & source & " PATIENT"
            Dim screen As (Form As Form, Add As Button, PatientId As TextBox, Name As TextBox, Pid As TextBox) = Nothing
            Ui.Run(Sub()
                       screen = OpenScreen(source)
                       screen.Add.PerformClick()
                       Dim p = Forms.newpatiententry
                       Assert.True(IsOpen(p))
                       ' The source string handed to OpenScreen must reach the patient entry's
                       ' txtsource unchanged.
                       Assert.Equal(source, p.txtsource.Text)
                       ' The rejected empty save must leave the entry form open, because the
                       ' values below are typed into that same instance.
                       If source = "OPD" Then p.btnsave.PerformClick()
                       p.txtname.Text = name
                       p.txtmobile.Text = "9100000000"
                       p.cmbgender.Text = "Female"
                       p.txtage.Text = "33"
                       p.btnsave.PerformClick()
                   End Sub)
            ' The OPD round first saves with the name empty.
            Assert.Equal(If(source = "OPD", {NoSave}, {}), Ui.Messages)
            ' Exactly one row with this name means the filled-in save inserted the patient once.
            Dim row = Db.Query("select id,pid,mobile,gender,age,edate from tblpatient where name='" & name & "'").Rows
            Assert.Equal(1, row.Count)
            Assert.Equal({"9100000000", "Female", "33"}, {row(0)("mobile").ToString, row(0)("gender").ToString, row(0)("age").ToString})
            ' Only the date part is compared, so a time stored in edate does not matter.
            Assert.Equal(Today, CDate(row(0)("edate")).Date)
            Ui.Run(Sub()
                       ' The originating screen must still be open and must show the new row's id,
                       ' name and pid. No newpatiententry may remain open, so the entry form has
                       ' closed after handing the patient back.
                       Assert.True(IsOpen(screen.Form))
                       Assert.Equal({row(0)("id").ToString, name, row(0)("pid").ToString}, {screen.PatientId.Text, screen.Name.Text, screen.Pid.Text})
                       Assert.False(Application.OpenForms.OfType(Of billing1.newpatiententry).Any)
                       screen.Form.Close()
                   End Sub)
        Next
    End Sub

    <Fact>
    Public Sub APatientIsEditedFromTheAppointmentScreen()
        Ready()
        ' A fixed pid and mobile number let the test check both the prefill and, afterwards, that
        ' these fields survived the edit.
        Db.Query("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,f1) values (getdate(),'97001','JOIN EDIT ME','9200000000','Male',50,'Old Road','')")
        Dim id = ScalarText("select id from tblpatient where name='JOIN EDIT ME'")
        Ui.Run(Sub()
                   Forms.MDIParent1.mnunewappointment.PerformClick()
                   ' The id is typed before LinkLabel1 is clicked, so the entry form opens for
                   ' that patient.
                   Forms.NewAppointment.txtpatientid.Text = id
                   ClickLink(Forms.NewAppointment.LinkLabel1)
                   Dim p = Forms.newpatiententry
                   Assert.True(IsOpen(p))
                   Assert.Equal("JOIN EDIT ME", p.txtname.Text)
                   Assert.Equal("97001", p.txtpid.Text)
                   p.txtname.Text = "JOIN EDITED"
                   p.txtaddress.Text = "New Road"
                   p.btnsave.PerformClick()
                   Forms.NewAppointment.Close()
               End Sub)
        ' The pid and mobile are unchanged while the name and address changed, so the edit updated
        ' the existing row.
        Dim r = Db.Query("select pid,name,adress,mobile from tblpatient where id=" & id).Rows(0)
        Assert.Equal({"97001", "JOIN EDITED", "New Road", "9200000000"}, {r(0).ToString, r(1).ToString, r(2).ToString, r(3).ToString})
    End Sub

    <Fact>
    Public Sub TheIpdHubShowsTheAdmissionAndOpensEachScreenForIt()
        Ready()
        Db.Query("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,f1) values (getdate(),'97002','JOIN IPD HUB','9300000000','Male',60,'Ward Road','')")
        Dim pat = ScalarText("select id from tblpatient where name='JOIN IPD HUB'")
        Dim doc = ScalarText("select docid from tbldoctor where docname='Dr Join Ref'")
        ' Create DB's first doctor, ward, bed and TPA.
        Db.Query("insert into tblIPD_Header values (1,getdate(),'IPDJ/1'," & pat & ",getdate(),'No',0,0,0,0,'1900-01-01','1'," & doc & ",'','','1','1','1','','','',getdate(),'No')")
        ' The SN 'IPDJ/1' is the handle used to find the generated IPD_ID that every screen below
        ' must show.
        Dim ipd = ScalarText("select IPD_ID from tblIPD_Header where SN='IPDJ/1'")
        Ui.Run(Sub()
                   Dim h = Forms.ipdupdate
                   ' PP_Filldetails loads the admission into the hub before PP_Show displays it.
                   ' The assertion then reads the text boxes it filled.
                   h.PP_Filldetails(ipd)
                   Forms.MDIParent1.PP_Show(h)
                   Assert.Equal({"IPDJ/1", "JOIN IPD HUB", "General", "Bed 1", "Doctor One", "Self Pay", "1"},
                                {h.txtsn.Text, h.txtname.Text, h.txtward.Text, h.txtbed.Text, h.txtdoctor.Text, h.txttpa.Text, h.txttpaid.Text})
                   ' Each hub button opens one IPD screen. Its txtid holding the admission id
                   ' shows the id was passed along.
                   h.btncharges.PerformClick()
                   Assert.True(IsOpen(Forms.ipd_charges))
                   Assert.Equal(ipd, Forms.ipd_charges.txtid.Text)
                   h.btnreceipt.PerformClick()
                   Assert.True(IsOpen(Forms.ipd_receipt))
                   Assert.Equal(ipd, Forms.ipd_receipt.txtid.Text)
                   h.btnrefund.PerformClick()
                   Assert.True(IsOpen(Forms.ipd_refund))
                   Assert.Equal(ipd, Forms.ipd_refund.txtid.Text)
                   h.btnpres.PerformClick()
                   Assert.True(IsOpen(Forms.ipd_pres_entry))
                   Assert.Equal(ipd, Forms.ipd_pres_entry.txtid.Text)
                   h.btndischargeticket.PerformClick()
                   Assert.True(IsOpen(Forms.dischargeticket))
                   ' The two discharge screens show the admission id in the first cell of their
                   ' grid rather than in a text box.
                   Assert.Equal(ipd, Forms.dischargeticket.DataGridView1.Rows(0).Cells(0).Value.ToString)
                   h.btndischargesummary.PerformClick()
                   Assert.True(IsOpen(Forms.dischargesummary_new))
                   Assert.Equal(ipd, Forms.dischargesummary_new.DataGridView1.Rows(0).Cells(0).Value.ToString)
                   h.btnedit.PerformClick()
                   Assert.True(IsOpen(Forms.addnewipd))
                   Assert.Equal(ipd, Forms.addnewipd.txtid.Text)
                   Assert.Equal("JOIN IPD HUB", Forms.addnewipd.txtname.Text)
                   ' Opened again for the same admission, a screen shows it once.
                   h.btndischargeticket.PerformClick()
                   ' The grid's blank new row is excluded, so a count of 1 means opening the
                   ' screen again did not add a second row for the admission.
                   Assert.Equal(1, Forms.dischargeticket.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                   For Each f As Form In {Forms.ipd_charges, Forms.ipd_receipt, Forms.ipd_refund, Forms.ipd_pres_entry, Forms.dischargeticket, Forms.dischargesummary_new, Forms.addnewipd, h}
                       f.Close()
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub DoctorSuggestionAndAccountMastersAddAndEdit()
        Ready()
        ' Doctor
        Ui.Run(Sub()
                   Forms.MDIParent1.mnudocmaster.PerformClick()
                   Dim d = Forms.docmaster
                   ' The first save, with every field empty, must be rejected with NoSave before
                   ' the filled-in save succeeds. Both messages are asserted after the block, in
                   ' that order.
                   d.btnsave.PerformClick()
                   d.txtname.Text = "Dr Join Master"
                   d.txtaddress.Text = "Lane 1"
                   d.txtcontact.Text = "911"
                   d.btnsave.PerformClick()
               End Sub)
        Assert.Equal({NoSave, "Data Saved Successfully"}, Ui.Messages)
        ' The doctor is looked up by all three saved values, so the edit below targets this exact
        ' row.
        Dim docid = ScalarText("select docid from tbldoctor where docname='Dr Join Master' and docaddress='Lane 1' and doccontact='911'")
        Ui.Run(Sub()
                   Dim d = Forms.docmaster
                   ' Clicking the row loads it into the form. Saving then changes the contact on
                   ' the same docid rather than adding a doctor, as the check after the block
                   ' shows.
                   ClickCell(d.dgv, "docid", docid)
                   Assert.Equal("Dr Join Master", d.txtname.Text)
                   d.txtcontact.Text = "912"
                   d.btnsave.PerformClick()
                   d.Close()
               End Sub)
        Assert.Equal("912", ScalarText("select doccontact from tbldoctor where docid=" & docid))
        ' Suggestion
        Ui.Run(Sub()
                   Forms.MDIParent1.mnupresc_sugg.PerformClick()
                   Dim s = Forms.frmpresc_sugg_master
                   s.cmbstype.Text = "Advice"
                   s.txtsuggestion.Text = "JOIN REST TWO DAYS"
                   s.btnsave.PerformClick()
               End Sub)
        ' The row is found by both its text and its type, so the edit targets this suggestion.
        Dim sid = ScalarText("select sid from tblpresc_suggest where suggestion='JOIN REST TWO DAYS' and stype='Advice'")
        Ui.Run(Sub()
                   Dim s = Forms.frmpresc_sugg_master
                   ClickCell(s.dgv, "sid", sid)
                   Assert.Equal("JOIN REST TWO DAYS", s.txtsuggestion.Text)
                   s.txtsuggestion.Text = "JOIN REST THREE DAYS"
                   s.btnsave.PerformClick()
                   s.Close()
               End Sub)
        Assert.Equal("JOIN REST THREE DAYS", ScalarText("select suggestion from tblpresc_suggest where sid=" & sid))
        ' Account
        Ui.Run(Sub()
                   Forms.MDIParent1.mnuaccountmaster.PerformClick()
                   Dim a = Forms.frmaccountmaster
                   a.txtname.Text = "JOIN ACC"
                   a.txtmobile.Text = "9400000000"
                   a.txtaddress.Text = "Main St"
                   a.btnsave.PerformClick()
               End Sub)
        ' The account is found by name, mobile and address. After the edit below, the same accid
        ' must hold the new address.
        Dim accid = ScalarText("select accid from tblaccount where accname='JOIN ACC' and accmobile='9400000000' and accadress='Main St'")
        Ui.Run(Sub()
                   Dim a = Forms.frmaccountmaster
                   ClickCell(a.dgv, "accid", accid)
                   Assert.Equal("JOIN ACC", a.txtname.Text)
                   a.txtaddress.Text = "Side St"
                   a.btnsave.PerformClick()
                   a.Close()
               End Sub)
        Assert.Equal("Side St", ScalarText("select accadress from tblaccount where accid=" & accid))
    End Sub

    <Fact>
    Public Sub ANewUserLogsInAndAnEditKeepsThePassword()
        Ready()
        Ui.Run(Sub()
                   Forms.MDIParent1.mnuuser.PerformClick()
                   Dim u = Forms.User_Entry
                   u.txtuserid.Text = "joinuser"
                   u.txtpassword.Text = "j0in pass"
                   u.cmbrole.Text = "user"
                   u.chk_opd.Checked = True
                   u.chkedit.Checked = True
                   u.btnsave.PerformClick()
               End Sub)
        Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
        Dim r = Db.Query("select id,pass,User_role,access,[level],docid from tbluser where userid='joinuser'").Rows(0)
        ' Checking chk_opd stores the access "opd", chkedit stores the level "EDIT", and with no
        ' doctor chosen docid is 0.
        Assert.Equal({"user", "opd", "EDIT", "0"}, {r("User_role").ToString, r("access").ToString, r("level").ToString, r("docid").ToString})
        ' Finally restores the admin login even when an assertion fails. The Label2 check after
        ' the block confirms that.
        Try
            Db.LogIn("joinuser", "j0in pass")
            Ui.Run(Sub()
                       Assert.Equal("joinuser", Forms.MDIParent1.Label2.Text)
                       Assert.True(Forms.MDIParent1.menu_opd.Visible)
                       ' With the role "user", the user menu stays hidden while the granted OPD
                       ' menu is shown.
                       Assert.False(Forms.MDIParent1.menu_user.Visible)
                   End Sub)
            Db.LogIn("joinuser", "wrong")
            ' A wrong password gives exactly this one message.
            Assert.Equal({"Sorry, The Username or Password was incorrect."}, Ui.Messages)
        Finally
            Db.LoginAsAdmin()
        End Try
        Ui.Run(Sub() Assert.Equal("admin", Forms.MDIParent1.Label2.Text))
        ' Edit: more access, the password left empty keeps the stored one.
        Ui.Run(Sub()
                   Forms.MDIParent1.mnuuser.PerformClick()
                   Dim u = Forms.User_Entry
                   ClickCell(u.dgv, "userid", "joinuser")
                   ' Clicking the user's row loads the stored access back into the check boxes.
                   Assert.True(u.chk_opd.Checked)
                   u.chk_ipd_full.Checked = True
                   u.btnsave.PerformClick()
                   u.Close()
               End Sub)
        Dim e = Db.Query("select pass,access from tbluser where userid='joinuser'").Rows(0)
        ' The password box is left empty on the edit, yet pass keeps the value read before the
        ' edit.
        Assert.Equal(r("pass").ToString, e("pass").ToString)
        ' Access is a comma-separated list: adding ipd_full gives "opd,ipd_full".
        Assert.Equal("opd,ipd_full", e("access").ToString)
    End Sub

    <Fact>
    Public Sub BackupNowWritesABackupFile()
        Ready()
        ' The process id in the folder name keeps concurrent runs apart. The folder is empty when
        ' created, so exactly one file is expected afterwards.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "joins-backup-" & Process.GetCurrentProcess().Id)
        IO.Directory.CreateDirectory(folder)
        ' The setting is saved here and restored in Finally, together with deleting the folder, so
        ' later tests keep the previous backup path.
        Dim before = billing1.My.MySettings.Default.backuppath
        Try
            Ui.Run(Sub()
                       billing1.My.MySettings.Default.backuppath = folder
                       Forms.MDIParent1.mnubackupnow.PerformClick()
                   End Sub)
            Dim files = IO.Directory.GetFiles(folder)
            Assert.Single(files)
            ' The message names the full path of the file that was written.
            Assert.Equal({"Backup Done : " & files(0)}, Ui.Messages)
            Assert.True(New IO.FileInfo(files(0)).Length > 0)
        Finally
            billing1.My.MySettings.Default.backuppath = before
            IO.Directory.Delete(folder, True)
        End Try
    End Sub
End Class
