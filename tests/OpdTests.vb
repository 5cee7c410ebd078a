' Drives the OPD booking screen and the appointment list through the MDI menu, then checks both
' the form state and the rows written to the database. Each test calls Db.Ready, inserts its own
' doctors, TPA company, rates and patients under a unique tag through Arrange and Patient, does
' all form work inside Ui.Run lambdas, and reads the tables back afterwards. Book and Search open
' the forms from the menu and fill the common fields. Appointment and AddUser insert rows with SQL
' so that the list's search, rights, cancel and delete paths have known input. The forms are the
' project's default instances, so a grid tick or a changed label stays on a form from one Ui.Run
' block to the next until it is changed back.
Imports billing1

''' <summary>
''' OPD jobs: NewAppointment and AppointmentMaster, opened from MDIParent1's OPD menu, on doctors,
''' TPA companies, rates and patients inserted here.
''' </summary>
Public Class OpdTests

    ''' <summary>The ids of one set of input rows: two doctors, a TPA company with rates for the first, a referring doctor.</summary>
    Private Class Input
        ''' <summary>
        ''' Arrange gives Doc a TPA rate row and gives Doc2 none, so Doc exercises the TPA-rate path
        ''' and Doc2 the doctor's-own-fee path.
        ''' </summary>
        Public Doc, Doc2, Tpa, Ref As Integer
    End Class

    ''' <summary>
    ''' Converts the query's scalar result to an integer; used for ids read back by name or by
    ''' max(id).
    ''' </summary>
    Private Shared Function Id(sql As String) As Integer
        Return CInt(Db.Scalar(sql))
    End Function

    ''' <summary>Doctor "tag Dr1" (fees reg 100, opd 200, emerg 300) with TPA "tag TPA" rates (reg 40, opd 150, emerg 250),
    ''' doctor "tag Dr2" (reg 110, opd 210, emerg 310) with no TPA rate, and referring doctor "tag Ref".</summary>
    Private Shared Function Arrange(tag As String) As Input
        ' Every name and registration number carries the tag, so the rows of one test can be
        ' picked out by name, and two tests never insert the same registration number.
        Dim r As New Input
        r.Doc = Db.Insert("insert into tblhospital_doctors (hdname,department,degree,docregno,reg,opd,emerg) values ('" & tag & " Dr1','General','MBBS','R-" & tag & "',100,200,300)")
        r.Doc2 = Db.Insert("insert into tblhospital_doctors (hdname,department,degree,docregno,reg,opd,emerg) values ('" & tag & " Dr2','Ortho','MS','R2-" & tag & "',110,210,310)")
        r.Tpa = Db.Insert("insert into tbltpacompany (tpaname) values ('" & tag & " TPA')")
        r.Ref = Db.Insert("insert into tbldoctor (docname,docaddress,doccontact) values ('" & tag & " Ref','','')")
        ' Only the pair (Doc, Tpa) gets a rate row, so a patient in this category who sees Doc2
        ' falls back to Doc2's own fees: for example, New gives 210.00 instead of 150.00.
        Db.Query("insert into tbltparate_opd (hdid,tpaid,reg,opd,emerg) values (" & r.Doc & "," & r.Tpa & ",40,150,250)")
        Return r
    End Function

    ''' <summary>A registered patient (as newpatiententry stores one), with the TPA company as its category.</summary>
    Private Shared Function Patient(name As String, tpa As Integer) As Integer
        ' The TPA id is stored as text in f1, the column that the summary calls the patient's
        ' category.
        Return Db.Insert("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,father,dob,occupation,marital,religion,title,dmy,aadhar,f1,f2,f3) values (getdate(),'9','" & name & "','9800000000','Male',30,'Main Road','','1900-01-01','','','','','Y','','" & tpa & "','','')")
    End Function

    ''' <summary>NewAppointment from the OPD menu, filled for the patient, doctor, category and referring doctor given.</summary>
    Private Shared Function Book(patientId As Integer, doc As Integer, tpa As Integer, ref As Integer, Optional billing As Boolean = True) As billing1.NewAppointment
        ' The form is opened by clicking the menu item, so n is the default instance that
        ' f.NewAppointment returns, which is the same object the tests later close.
        Dim f = billing1.My.MyProject.Forms
        f.MDIParent1.mnunewappointment.PerformClick()
        Dim n = f.NewAppointment
        n.txtpatientid.Text = patientId.ToString
        ' The doctor, category and referring doctor are chosen by id through SelectedValue, using
        ' the ids that Arrange and Patient returned.
        n.cmbdoctor.SelectedValue = doc
        n.cmbtpa.SelectedValue = tpa
        n.cmbrefby.SelectedValue = ref
        ' billing defaults to True. With False, the tests expect the visit to save as Pending with
        ' amount 0 and without the print question.
        n.chkbilling.Checked = billing
        Return n
    End Function

    ''' <summary>An appointment row as NewAppointment writes one (input for the list's jobs).</summary>
    Private Shared Function Appointment(pat As Integer, r As Input, day As Date, amount As Integer, regCharges As Integer, mode As String, user As Integer, Optional doc As Integer = 0) As Integer
        ' The columns follow what the booking screen writes (as the first test asserts): notes
        ' holds the doctor id (Doc unless doc is given), d_status the registration charges, f1 the
        ' TPA id and f2 the referring doctor. invno is "X<patient>/<amount>", and dailyno is
        ' always 1 here.
        Db.Query("insert into tblappointment (patient_id,adate,atime,notes,clinical_notes,bstatus,pstatus,amount,mode,d_status,bp,diabetes,arthritis,invno,paymentfor,thyroid,userid,dailyno,f1,f2) values (" &
                 pat & ",'" & day.ToString("yyyy-MM-dd") & "','10:00','" & If(doc = 0, r.Doc, doc) & "','','Paid','New'," & amount & ",'" & mode & "'," & regCharges & ",'','','','X" & pat & "/" & amount & "','Consultation',''," & user & ",1," & r.Tpa & "," & r.Ref & ")")
        ' max(id) is read right after the insert, so it returns this row only if no other
        ' appointment is inserted in between.
        Return Id("select max(id) from tblappointment")
    End Function

    Private Shared Function UserId(name As String) As Integer
        ' Looks up the numeric id of a login name; used for the seeded "admin" user and for the
        ' users that AddUser inserts.
        Return Id("select id from tbluser where userid='" & name & "'")
    End Function

    ''' <summary>A program user as the user master stores one (password through User_Entry.pswd_en).</summary>
    Private Shared Function AddUser(name As String, role As String, access As String, level As String, Optional doc As Integer = 0) As Integer
        Dim pass As String = Nothing
        ' The stored password is pswd_en applied to "pw-" plus the name, which is the same plain
        ' text later passed to Db.LogIn for these users.
        Ui.Run(Sub() pass = billing1.My.MyProject.Forms.User_Entry.pswd_en("pw-" & name))
        ' docid stays 0 unless a doctor id is passed, as it is for the doctor login in the rights
        ' test.
        Db.Query("insert into tbluser (userid,pass,User_role,access,[level],docid) values ('" & name & "','" & pass & "','" & role & "','" & access & "','" & level & "'," & doc & ")")
        Return UserId(name)
    End Function

    ''' <summary>AppointmentMaster from the OPD menu, searched from the given day to today for the doctor.</summary>
    Private Shared Function Search(from As Date, doc As Integer) As billing1.AppointmentMaster
        Dim f = billing1.My.MyProject.Forms
        f.MDIParent1.mnuappointmentmaster.PerformClick()
        Dim m = f.AppointmentMaster
        ' The range runs from the given day to today. CheckBox4 is ticked together with the doctor
        ' choice; the doctor's own login later opens the list with this same box ticked and its
        ' doctor selected.
        m.dtp1.Value = from
        m.dtp2.Value = Today
        m.CheckBox4.Checked = True
        m.cmbdoctor.SelectedValue = doc
        m.btnSearch.PerformClick()
        Return m
    End Function

    Private Shared Function Totals(m As billing1.AppointmentMaster) As String()
        ' The order is total, cash, card, online, other. The Online amount appears in lblcheque,
        ' as the search test's assertions show.
        Return {m.lbltotal.Text, m.lblcash.Text, m.lblcard.Text, m.lblcheque.Text, m.lblother.Text}
    End Function

    <Fact>
    Public Sub NewAppointmentBooksANewPatientWithConsultationBillingAndPrintsTheReceipt()
        Db.Ready()
        Dim r = Arrange("OPDBOOK")
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms
                   f.MDIParent1.mnunewappointment.PerformClick()
                   Dim n = f.NewAppointment
                   'Add New: register the patient, who is handed back to this screen.
                   n.Button2.PerformClick()
                   Dim p = f.newpatiententry
                   Assert.Equal("OPD", p.txtsource.Text)
                   p.txtname.Text = "OPDBOOK PATIENT"
                   p.txtmobile.Text = "9811100001"
                   p.cmbgender.Text = "Female"
                   p.txtage.Text = "34"
                   p.cmbtpa.SelectedValue = r.Tpa
                   p.btnsave.PerformClick()
                   Assert.Equal("OPDBOOK PATIENT", n.txtname.Text)
                   Assert.Equal("9811100001", n.txtmobile.Text)
                   n.cmbdoctor.SelectedValue = r.Doc
                   n.cmbrefby.SelectedValue = r.Ref
                   Assert.Equal(r.Tpa, n.cmbtpa.SelectedValue)
                   n.chkbilling.Checked = True
                   Assert.Equal("Paid", n.txtbillingstatus.Text)
                   Assert.Equal("Consultation", n.txtpaymentfor.Text)
                   n.cmbstatus.Text = "New"
                   ' Leaving the status box recalculates the fee. New takes the opd column of
                   ' Doc's TPA rate, which gives 150.00.
                   Focus(n.cmbstatus, leave:=True)
                   Assert.Equal("150.00", n.txtamt.Text)
                   n.cmbbp.Text = "120/80"
                   n.txtcnotes.Text = "fever"
                   ' The answer is set to Yes before saving. The print question is the only
                   ' message expected, and the receipt report is checked afterwards.
                   Ui.Answer = DialogResult.Yes
                   n.btnsave.PerformClick()
                   Assert.Equal({"Do you want print receipt ?"}, Ui.Messages.ToArray)
                   'The form is cleared for the next patient; the receipt is shown.
                   Assert.Equal("", n.txtid.Text)
                   Assert.Contains("opdreceipt_new", Page(f.Print.crv))
                   Assert.Contains("OPDBOOK PATIENT", Page(f.Print.crv))
                   f.Print.Button1.PerformClick()
                   f.Print.btnclose.PerformClick()
                   n.Close()
               End Sub)
        ' The row is found by joining on the patient's name, because the patient id was created by
        ' the form.
        Dim a = Db.Query("select a.*, b.name from tblappointment a, tblpatient b where a.patient_id=b.id and b.name='OPDBOOK PATIENT'")
        Assert.Equal(1, a.Rows.Count)
        Dim row = a.Rows(0)
        Assert.Equal(Today, CDate(row("adate")))
        ' The doctor id comes back in notes, not in a dedicated doctor column.
        Assert.Equal(r.Doc.ToString, row("notes").ToString)
        Assert.Equal("Paid", row("bstatus"))
        Assert.Equal("New", row("pstatus"))
        Assert.Equal(150D, CDec(row("amount")))
        'A patient new to the list pays the registration charges of the settings.
        Assert.Equal(CDec(billing1.My.MySettings.Default.regcharges), CDec(row("d_status")))
        Assert.Equal("Cash", row("mode"))
        Assert.Equal("120/80", row("bp"))
        Assert.Equal("fever", row("clinical_notes"))
        Assert.Equal("Consultation", row("paymentfor"))
        ' Doc is created by this test, so this visit is its first of the day.
        Assert.Equal(1, CInt(row("dailyno")))
        Assert.Equal(r.Tpa, CInt(row("f1")))
        Assert.Equal(r.Ref, CInt(row("f2")))
        ' invno is "O", the two-digit year, "/", and a number. The log event for the entry is
        ' built from that invno.
        Assert.Matches("^O" & Now.ToString("yy") & "/\d+$", row("invno").ToString)
        Assert.Equal(1, Db.Query("select * from tbluserlog where levent='OPD_ENTRY_" & row("invno").ToString & "'").Rows.Count)
    End Sub

    <Fact>
    Public Sub NewAppointmentRefusesAMissingPatientAndADateAfterTheLicence()
        Db.Ready()
        Dim r = Arrange("OPDRULE")
        Dim pat = Patient("OPDRULE PATIENT", r.Tpa)
        ' The assertions expect the licence validity to be exactly one year ahead: the day after
        ' it is refused and the day itself is accepted.
        Dim validity As Date = Today.AddYears(1)
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms
                   'Required patient: the code's message, the box painted, nothing saved.
                   f.MDIParent1.mnunewappointment.PerformClick()
                   Dim n = f.NewAppointment
                   ' Saving an empty form, with no patient set, is expected to give the message
                   ' and the pink patient box, and to write no row.
                   n.btnsave.PerformClick()
                   Assert.Equal({"Chould Not Save ,Pls Check The Colored Values."}, Ui.Messages.ToArray)
                   Assert.Equal(Drawing.Color.LightPink, n.txtpatientid.BackColor)
                   'A date after the licence's validity is refused before anything else.
                   Ui.Messages.Clear()
                   n = Book(pat, r.Doc, r.Tpa, r.Ref, billing:=False)
                   ' Dates typed into txtadate use the dd/MM/yyyy format.
                   n.txtadate.Text = validity.AddDays(1).ToString("dd/MM/yyyy")
                   n.btnsave.PerformClick()
                   Assert.Equal({"Update Available, Please contact Admin"}, Ui.Messages.ToArray)
                   ' The refusal leaves the form filled, so the next save reuses it with only the
                   ' date changed.
                   Assert.Equal(pat.ToString, n.txtpatientid.Text)
                   'The validity day itself is still allowed.
                   Ui.Messages.Clear()
                   n.txtadate.Text = validity.ToString("dd/MM/yyyy")
                   ' Billing is off, so a successful save raises no print question and the message
                   ' list stays empty.
                   n.btnsave.PerformClick()
                   Assert.Empty(Ui.Messages)
                   n.Close()
               End Sub)
        Dim a = Db.Query("select adate, bstatus, invno, amount from tblappointment where patient_id=" & pat)
        ' Only one row exists because the empty save and the refused save wrote nothing. The
        ' unbilled visit is stored as Pending with amount 0.
        Assert.Equal(1, a.Rows.Count)
        Assert.Equal(validity, CDate(a.Rows(0)("adate")))
        Assert.Equal("Pending", a.Rows(0)("bstatus"))
        Assert.Equal(0D, CDec(a.Rows(0)("amount")))
    End Sub

    <Fact>
    Public Sub DailyTokenCountsPerDayAndDoctorAndReceiptNumbersFollowTheYear()
        Db.Ready()
        Dim r = Arrange("OPDTOKEN")
        Dim pat = Patient("OPDTOKEN PATIENT", r.Tpa)
        Dim yesterday As String = Today.AddDays(-1).ToString("dd/MM/yyyy")
        ' Each call books through Book and expects one message (the print question) when billed
        ' and none when not.
        Dim save = Sub(doc As Integer, day As String, billing As Boolean)
                       Ui.Run(Sub()
                                  Dim n = Book(pat, doc, r.Tpa, r.Ref, billing)
                                  If day IsNot Nothing Then n.txtadate.Text = day
                                  n.btnsave.PerformClick()
                                  Assert.Equal(If(billing, 1, 0), Ui.Messages.Count)
                              End Sub)
                   End Sub
        ' Expected tokens trace as follows: Doc today 1, Doc today unbilled 2, Doc2 today 1, Doc
        ' yesterday 1, Doc today 3. So dailyno counts per doctor and per date, and unbilled visits
        ' take a number too.
        save(r.Doc, Nothing, True)
        save(r.Doc, Nothing, False)
        save(r.Doc2, Nothing, True)
        save(r.Doc, yesterday, True)
        save(r.Doc, Nothing, True)
        Ui.Run(Sub() billing1.My.MyProject.Forms.NewAppointment.Close())
        Dim a = Db.Query("select notes, adate, dailyno, invno, bstatus from tblappointment where patient_id=" & pat & " order by id")
        Assert.Equal(5, a.Rows.Count)
        Dim tokens = a.Rows.Cast(Of DataRow).Select(Function(x) CInt(x("dailyno"))).ToArray
        Assert.Equal({1, 2, 1, 1, 3}, tokens)
        Assert.Equal(Today.AddDays(-1), CDate(a.Rows(3)("adate")))
        'Each visit, billed or not, takes the next OPD number of the year (O<yy>/n) when saved.
        Dim inv = a.Rows.Cast(Of DataRow).Select(Function(x) x("invno").ToString).ToArray
        Assert.Equal("Pending", a.Rows(1)("bstatus"))
        Dim prefix = "O" & Now.ToString("yy") & "/"
        ' The numbers are compared as a run of five consecutive values starting from the first
        ' one. This holds whatever number the year's sequence has reached, provided nothing else
        ' saves a visit in between.
        Dim first = CInt(inv(0).Substring(prefix.Length))
        Assert.Equal(Enumerable.Range(first, 5).Select(Function(k) prefix & k).ToArray, inv)
    End Sub

    <Fact>
    Public Sub ConsultationFeeComesFromTheTpaRateElseTheDoctorByVisitStatus()
        Db.Ready()
        Dim r = Arrange("OPDFEE")
        Dim pat = Patient("OPDFEE PATIENT", r.Tpa)
        Ui.Run(Sub()
                   Dim n = Book(pat, r.Doc, r.Tpa, r.Ref)
                   ' Sets the status, leaves the box so the fee is recalculated, and reads txtamt.
                   Dim fee = Function(status As String) As String
                                 n.cmbstatus.Text = status
                                 Focus(n.cmbstatus, leave:=True)
                                 Return n.txtamt.Text
                             End Function
                   ' With Doc's TPA rate row, New takes opd 150, Old takes reg 40 and Emergency
                   ' takes emerg 250. FREE gives "0" without decimals.
                   Assert.Equal({"150.00", "40.00", "250.00", "0"}, {fee("New"), fee("Old"), fee("Emergency"), fee("FREE")})
                   n.cmbdoctor.SelectedValue = r.Doc2
                   ' Doc2 has no rate for this TPA, so its own fees apply: New 210, Old 110,
                   ' Emergency 310.
                   Focus(n.cmbdoctor, leave:=True)
                   Assert.Equal({"210.00", "110.00", "310.00"}, {fee("New"), fee("Old"), fee("Emergency")})
                   Assert.Equal("Cash", n.cmbpayment.Text)
                   'Unticking billing leaves the visit pending with nothing to pay.
                   n.chkbilling.Checked = False
                   ' Unticking billing also resets the challan to 0 and blanks the payment mode.
                   Assert.Equal({"Pending", "0", "0", ""}, {n.txtbillingstatus.Text, n.txtchallan.Text, n.txtamt.Text, n.cmbpayment.Text})
                   n.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AppointmentMasterSearchesByDateDoctorAndPatientWithModeTotals()
        Db.Ready()
        Dim r = Arrange("OPDSRCH")
        Dim one = Patient("OPDSRCH ONE", r.Tpa)
        Dim two = Patient("OPDSRCH TWO", r.Tpa)
        Dim admin = UserId("admin")
        ' For Doc from yesterday the rows are 200+50 Cash, 300 Card, 150 Online and 100 UPI. The
        ' 500 row three days back shows only once the range widens, and the 999 row belongs to
        ' Doc2.
        Appointment(one, r, Today, 200, 50, "Cash", admin)
        Appointment(one, r, Today, 300, 0, "Card", admin)
        Appointment(two, r, Today, 150, 0, "Online", admin)
        Appointment(two, r, Today.AddDays(-1), 100, 0, "UPI", admin)
        Appointment(one, r, Today.AddDays(-3), 500, 0, "Cash", admin)
        Appointment(one, r, Today, 999, 0, "Cash", admin, doc:=r.Doc2)
        Ui.Run(Sub()
                   'Total, cash, card, online, other (amount + registration charges).
                   Dim m = Search(Today.AddDays(-1), r.Doc)
                   Assert.Equal(4, m.dgv.Rows.Count)
                   ' Total is 800 = 250 + 300 + 150 + 100. Cash is 250 = 200 amount + 50
                   ' registration charges. UPI counts under other.
                   Assert.Equal({"800", "250", "300", "150", "100"}, Totals(m))
                   m.dtp1.Value = Today.AddDays(-3)
                   m.btnSearch.PerformClick()
                   Assert.Equal(5, m.dgv.Rows.Count)
                   'Text search: UPID / name / mobile, picked from the list.
                   m.txtname.Text = "OPDSRCH TWO"
                   Assert.True(m.lstproduct.Visible)
                   Assert.Equal(1, m.lstproduct.Items.Count)
                   m.lstproduct.Items(0).Selected = True
                   Press(m.lstproduct, Keys.Enter)
                   Assert.Equal(two.ToString, m.txtpatientid.Text)
                   m.CheckBox3.Checked = True
                   m.btnSearch.PerformClick()
                   Assert.Equal(2, m.dgv.Rows.Count)
                   Assert.Equal({"250", "0", "0", "150", "100"}, Totals(m))
                   'Another doctor; then an empty range: the list is hidden and the totals are nought.
                   m.dtp1.Value = Today
                   m.CheckBox3.Checked = False
                   m.cmbdoctor.SelectedValue = r.Doc2
                   m.btnSearch.PerformClick()
                   Assert.Equal(1, m.dgv.Rows.Count)
                   m.dtp2.Value = Today.AddDays(-1)
                   m.btnSearch.PerformClick()
                   Assert.False(m.dgv.Visible)
                   Assert.Equal({"0", "0", "0", "0", "0"}, Totals(m))
                   m.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub UpdateOpensTheAppointmentInNewAppointmentToEditAndReprint()
        Db.Ready()
        Dim r = Arrange("OPDEDIT")
        Dim pat = Patient("OPDEDIT PATIENT", r.Tpa)
        Ui.Run(Sub()
                   Dim n = Book(pat, r.Doc, r.Tpa, r.Ref)
                   ' The visit is booked as Old, so the stored fee is Doc's TPA reg rate of 40.00,
                   ' which the update screen shows back.
                   n.cmbstatus.Text = "Old"
                   Focus(n.cmbstatus, leave:=True)
                   n.btnsave.PerformClick()
                   n.Close()
               End Sub)
        Dim apptId = Id("select id from tblappointment where patient_id=" & pat)
        Dim invno = Db.ScalarText("select invno from tblappointment where id=" & apptId)
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms
                   Dim m = Search(Today, r.Doc)
                   ' Clicking column 0 on the appointment's row opens it in NewAppointment, with
                   ' btnsave reading Update and the saved values loaded.
                   ClickCell(m.dgv, 0, RowOf(m.dgv, 5, apptId))
                   Dim n = f.NewAppointment
                   Assert.True(n.Visible)
                   Assert.Equal({apptId.ToString, "Update", "OPDEDIT PATIENT", "OPDEDIT Dr1", "OPDEDIT Ref", invno, "Paid", "40.00"},
                                {n.txtid.Text, n.btnsave.Text, n.txtname.Text, n.cmbdoctor.Text, n.cmbrefby.Text, n.txtchallan.Text, n.txtbillingstatus.Text, n.txtamt.Text})
                   Assert.Equal({r.Doc, r.Ref, r.Tpa}, {n.cmbdoctor.SelectedValue, n.cmbrefby.SelectedValue, n.cmbtpa.SelectedValue})
                   ' Switching to Doc2 with status Emergency gives 310.00, Doc2's own fee. The
                   ' assertions below show that invno and dailyno keep their booked values.
                   n.cmbdoctor.SelectedValue = r.Doc2
                   n.cmbstatus.Text = "Emergency"
                   Focus(n.cmbstatus, leave:=True)
                   n.cmbpayment.Text = "Card"
                   n.txtcnotes.Text = "review"
                   Ui.Answer = DialogResult.Yes
                   n.btnsave.PerformClick()
                   Assert.Equal({"Do you want print receipt ?"}, Ui.Messages.ToArray)
                   Assert.Contains("OPDEDIT PATIENT", Page(f.Print.crv))
                   Assert.Contains("OPDEDIT Dr2", Page(f.Print.crv))
                   f.Print.btnclose.PerformClick()
                   n.Close()
                   m.Close()
               End Sub)
        Dim a = Db.Query("select * from tblappointment where id=" & apptId).Rows(0)
        Assert.Equal({r.Doc2.ToString, "Emergency", "310.00", "Card", "review", invno, "1"},
                     {a("notes").ToString, a("pstatus").ToString, CDec(a("amount")).ToString("0.00"), a("mode").ToString, a("clinical_notes").ToString, a("invno").ToString, a("dailyno").ToString})
        ' The edit is logged under OPD_EDIT_ plus the unchanged invno.
        Assert.Equal(1, Db.Query("select * from tbluserlog where levent='OPD_EDIT_" & invno & "'").Rows.Count)
    End Sub

    <Fact>
    Public Sub EditAndCancelNeedTheEditLevelAndTheBookingUserOrAdminRole()
        Db.Ready()
        Dim r = Arrange("OPDRIGHT")
        Dim pat = Patient("OPDRIGHT PATIENT", r.Tpa)
        ' The clerk has level EDIT and no doctor. The doctor login has no level and docid set to
        ' Doc.
        Dim clerk = AddUser("opdclerk", "reception", "opd", "EDIT")
        AddUser("opddoctor", "doctor", "opd", "", r.Doc)
        ' Both bookings are for Doc today, one made by admin and one by the clerk, so the booking
        ' user decides what the clerk may edit or cancel.
        Dim byAdmin = Appointment(pat, r, Today, 200, 0, "Cash", UserId("admin"))
        Dim byClerk = Appointment(pat, r, Today, 300, 0, "Cash", clerk)
        Try
            'A doctor's login without the EDIT level: the list opens on that doctor's visits of the day, without edit columns.
            Db.LogIn("opddoctor", "pw-opddoctor")
            Ui.Run(Sub()
                       billing1.My.MyProject.Forms.MDIParent1.mnuappointmentmaster.PerformClick()
                       Dim m = billing1.My.MyProject.Forms.AppointmentMaster
                       ' CheckBox2 is unticked for the doctor login, so both of the day's bookings
                       ' for Doc are listed.
                       Assert.Equal({True, False}, {m.CheckBox4.Checked, m.CheckBox2.Checked})
                       Assert.Equal(r.Doc, m.cmbdoctor.SelectedValue)
                       Assert.Equal(2, m.dgv.Rows.Count)
                       Assert.Equal({False, False, False, False}, {m.dgv.Columns(0).Visible, m.dgv.Columns(1).Visible, m.dgv.Columns(2).Visible, m.Button1.Visible})
                       m.Close()
                   End Sub)
            Db.LogIn("opdclerk", "pw-opdclerk")
            Ui.Run(Sub()
                       Dim m = Search(Today, r.Doc)
                       ' With EDIT, columns 0 (edit) and 1 (cancel) show, while column 2 and
                       ' Button1 stay hidden for the reception role.
                       Assert.Equal({True, True, False, False}, {m.dgv.Columns(0).Visible, m.dgv.Columns(1).Visible, m.dgv.Columns(2).Visible, m.Button1.Visible})
                       'The clerk's list opens on the clerk's own bookings.
                       Assert.Equal(1, m.dgv.Rows.Count)
                       ' Unticking CheckBox2 lifts the own-bookings limit, so the admin's booking
                       ' is listed too.
                       m.CheckBox2.Checked = False
                       m.btnSearch.PerformClick()
                       Assert.Equal(2, m.dgv.Rows.Count)
                       ' Both edit and cancel on the admin's booking give the permission message.
                       ' On the clerk's own booking, cancel asks first and edit opens it.
                       ClickCell(m.dgv, 0, RowOf(m.dgv, 5, byAdmin))
                       ClickCell(m.dgv, 1, RowOf(m.dgv, 5, byAdmin))
                       Assert.Equal({"Permission Not Available.", "Permission Not Available."}, Ui.Messages.ToArray)
                       Ui.Messages.Clear()
                       ClickCell(m.dgv, 1, RowOf(m.dgv, 5, byClerk))
                       Assert.Equal({"Do You Want To Cancel ?"}, Ui.Messages.ToArray)
                       ClickCell(m.dgv, 0, RowOf(m.dgv, 5, byClerk))
                       Assert.Equal(byClerk.ToString, billing1.My.MyProject.Forms.NewAppointment.txtid.Text)
                       billing1.My.MyProject.Forms.NewAppointment.Close()
                       m.Close()
                   End Sub)
            ' The cancel question shown earlier left the row Paid.
            Assert.Equal("Paid", Db.Query("select bstatus from tblappointment where id=" & byClerk).Rows(0)(0))
        Finally
            ' LoginAsAdmin is in Finally, so the rest of the test runs after it even when an
            ' assertion above fails.
            Db.LoginAsAdmin()
        End Try
        'The admin role may cancel anyone's booking: amounts go to nought, the row stays.
        Ui.Run(Sub()
                   Dim m = Search(Today, r.Doc)
                   m.CheckBox2.Checked = False
                   m.btnSearch.PerformClick()
                   ' 500 = 200 (admin's booking) + 300 (clerk's booking). After the cancel the
                   ' total is 200, and both rows are still listed.
                   Assert.Equal("500", m.lbltotal.Text)
                   Ui.Answer = DialogResult.Yes
                   ClickCell(m.dgv, 1, RowOf(m.dgv, 5, byClerk))
                   Assert.Equal({"Do You Want To Cancel ?", "Data Canceled Successfully"}, Ui.Messages.ToArray)
                   Assert.Equal(2, m.dgv.Rows.Count)
                   Assert.Equal("200", m.lbltotal.Text)
                   m.Close()
               End Sub)
        Dim a = Db.Query("select bstatus, amount, d_status, invno from tblappointment where id=" & byClerk).Rows(0)
        ' Cancelling zeroes amount and d_status, sets Canceled, and logs OPD_CANCEL_ plus the
        ' invno.
        Assert.Equal({"Canceled", "0", "0"}, {a("bstatus").ToString, CDec(a("amount")).ToString("0"), CDec(a("d_status")).ToString("0")})
        Assert.Equal(1, Db.Query("select * from tbluserlog where levent='OPD_CANCEL_" & a("invno").ToString & "'").Rows.Count)
    End Sub

    <Fact>
    Public Sub DeleteSelectedDataRemovesOneOrSeveralTickedAppointments()
        Db.Ready()
        Dim r = Arrange("OPDDEL")
        Dim pat = Patient("OPDDEL PATIENT", r.Tpa)
        Dim admin = UserId("admin")
        Dim ids = {Appointment(pat, r, Today, 100, 0, "Cash", admin), Appointment(pat, r, Today, 200, 0, "Cash", admin),
                   Appointment(pat, r, Today, 300, 0, "Cash", admin), Appointment(pat, r, Today, 400, 0, "Cash", admin)}
        ' Reads the ids of this patient's appointments in id order.
        Dim remaining = Function() Db.Query("select id from tblappointment where patient_id=" & pat & " order by id").Rows.Cast(Of DataRow).Select(Function(x) CInt(x(0))).ToArray
        Ui.Run(Sub()
                   Dim m = Search(Today, r.Doc)
                   Assert.True(m.Button1.Visible)
                   ' The history cell is the tick that Button1 acts on.
                   m.dgv.Rows(RowOf(m.dgv, 5, ids(0))).Cells("history").Value = True
                   ' The answer is not set to Yes here, and the check that follows shows nothing
                   ' was deleted.
                   m.Button1.PerformClick()
                   Assert.Equal({"Do You Want To Delete Data Permanently ?"}, Ui.Messages.ToArray)
               End Sub)
        Assert.Equal(ids, remaining())
        Ui.Run(Sub()
                   Dim m = billing1.My.MyProject.Forms.AppointmentMaster
                   Ui.Answer = DialogResult.Yes
                   ' The tick on ids(0) is still on the same AppointmentMaster instance, so
                   ' pressing Button1 again with Yes deletes that row.
                   m.Button1.PerformClick()
                   Assert.Equal({"Do You Want To Delete Data Permanently ?", "Data Deleted Successfully"}, Ui.Messages.ToArray)
                   ' Searching again reloads the grid before the next rows are ticked.
                   m.btnSearch.PerformClick()
               End Sub)
        Assert.Equal({ids(1), ids(2), ids(3)}, remaining())
        Ui.Run(Sub()
                   Dim m = billing1.My.MyProject.Forms.AppointmentMaster
                   ' Two ticked rows are deleted in one press, which leaves only ids(2).
                   m.dgv.Rows(RowOf(m.dgv, 5, ids(1))).Cells("history").Value = True
                   m.dgv.Rows(RowOf(m.dgv, 5, ids(3))).Cells("history").Value = True
                   Ui.Answer = DialogResult.Yes
                   m.Button1.PerformClick()
                   m.Close()
               End Sub)
        Assert.Equal({ids(2)}, remaining())
    End Sub

    <Fact>
    Public Sub PrintsTheBlankPrescriptionLetterheadAndThePatientLabel()
        Db.Ready()
        Dim r = Arrange("OPDPRN")
        Dim pat = Patient("OPDPRN PATIENT", r.Tpa)
        Dim apptId = Appointment(pat, r, Today, 100, 0, "Cash", UserId("admin"))
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms
                   ' lblaccess_main is saved here and restored in Finally, because the test
                   ' overwrites it on the shared frmBG instance.
                   Dim modules = f.frmBG.lblaccess_main.Text
                   'The licence's modules (get_firm) include prescription: the list shows its Prescription column.
                   f.frmBG.lblaccess_main.Text = "opd,prescription,"
                   Try
                       Dim m = Search(Today, r.Doc)
                       ' With "prescription" in the modules, column 3 is shown, and clicking it
                       ' opens Print on prescr_blank.
                       Assert.True(m.dgv.Columns(3).Visible)
                       ClickCell(m.dgv, 3, RowOf(m.dgv, 5, apptId))
                       Dim p = f.Print
                       Assert.True(p.Visible)
                       Assert.StartsWith("prescr_blank", Page(p.crv))
                       Assert.Contains("OPDPRN PATIENT", Page(p.crv))
                       Assert.Contains("OPDPRN Dr1", Page(p.crv))
                       ' Button2 switches the report to patientlable, and Button3 switches it back
                       ' to prescr_blank.
                       p.Button2.PerformClick()
                       Assert.StartsWith("patientlable", Page(p.crv))
                       Assert.Contains("OPDPRN PATIENT", Page(p.crv))
                       p.Button3.PerformClick()
                       Assert.StartsWith("prescr_blank", Page(p.crv))
                       p.Button1.PerformClick()
                       p.btnclose.PerformClick()
                       m.Close()
                   Finally
                       f.frmBG.lblaccess_main.Text = modules
                   End Try
               End Sub)
    End Sub
End Class
