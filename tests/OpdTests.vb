Imports billing1

''' <summary>
''' OPD jobs (issue 8): NewAppointment and AppointmentMaster, opened from MDIParent1's OPD menu, on doctors,
''' TPA companies, rates and patients inserted here.
''' </summary>
Public Class OpdTests

    ''' <summary>The ids of one set of input rows: two doctors, a TPA company with rates for the first, a referring doctor.</summary>
    Private Class Input
        Public Doc, Doc2, Tpa, Ref As Integer
    End Class

    Private Shared Function Id(sql As String) As Integer
        Return CInt(Db.Query(sql).Rows(0)(0))
    End Function

    ''' <summary>Doctor "tag Dr1" (fees reg 100, opd 200, emerg 300) with TPA "tag TPA" rates (reg 40, opd 150, emerg 250),
    ''' doctor "tag Dr2" (reg 110, opd 210, emerg 310) with no TPA rate, and referring doctor "tag Ref".</summary>
    Private Shared Function Arrange(tag As String) As Input
        Dim r As New Input
        Db.Query("insert into tblhospital_doctors (hdname,department,degree,docregno,reg,opd,emerg) values ('" & tag & " Dr1','General','MBBS','R-" & tag & "',100,200,300)")
        Db.Query("insert into tblhospital_doctors (hdname,department,degree,docregno,reg,opd,emerg) values ('" & tag & " Dr2','Ortho','MS','R2-" & tag & "',110,210,310)")
        Db.Query("insert into tbltpacompany (tpaname) values ('" & tag & " TPA')")
        Db.Query("insert into tbldoctor (docname,docaddress,doccontact) values ('" & tag & " Ref','','')")
        r.Doc = Id("select hdid from tblhospital_doctors where hdname='" & tag & " Dr1'")
        r.Doc2 = Id("select hdid from tblhospital_doctors where hdname='" & tag & " Dr2'")
        r.Tpa = Id("select tpaid from tbltpacompany where tpaname='" & tag & " TPA'")
        r.Ref = Id("select docid from tbldoctor where docname='" & tag & " Ref'")
        Db.Query("insert into tbltparate_opd (hdid,tpaid,reg,opd,emerg) values (" & r.Doc & "," & r.Tpa & ",40,150,250)")
        Return r
    End Function

    ''' <summary>A registered patient (as newpatiententry stores one), with the TPA company as its category.</summary>
    Private Shared Function Patient(name As String, tpa As Integer) As Integer
        Db.Query("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,father,dob,occupation,marital,religion,title,dmy,aadhar,f1,f2,f3) values (getdate(),'9','" & name & "','9800000000','Male',30,'Main Road','','1900-01-01','','','','','Y','','" & tpa & "','','')")
        Return Id("select id from tblpatient where name='" & name & "'")
    End Function

    ''' <summary>The form's controls, as the user leaves one box for the next (its Leave handler re-prices).</summary>
    Private Shared Sub Leave(c As Control)
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Page(p As billing1.Print) As String
        Return p.crv.Controls("txtpage").Text
    End Function

    ''' <summary>NewAppointment from the OPD menu, filled for the patient, doctor, category and referring doctor given.</summary>
    Private Shared Function Book(patientId As Integer, doc As Integer, tpa As Integer, ref As Integer, Optional billing As Boolean = True) As billing1.NewAppointment
        Dim f = billing1.My.MyProject.Forms
        f.MDIParent1.mnunewappointment.PerformClick()
        Dim n = f.NewAppointment
        n.txtpatientid.Text = patientId.ToString
        n.cmbdoctor.SelectedValue = doc
        n.cmbtpa.SelectedValue = tpa
        n.cmbrefby.SelectedValue = ref
        n.chkbilling.Checked = billing
        Return n
    End Function

    <Fact>
    Public Sub NewAppointmentBooksANewPatientWithConsultationBillingAndPrintsTheReceipt()
        Db.Ready()
        Dim r = Arrange("OPDBOOK")
        Dim before = Db.Query("select count(*) from tblappointment").Rows(0)(0)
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
                   Leave(n.cmbstatus)
                   Assert.Equal("150.00", n.txtamt.Text)
                   n.cmbbp.Text = "120/80"
                   n.txtcnotes.Text = "fever"
                   Ui.Answer = DialogResult.Yes
                   n.btnsave.PerformClick()
                   Assert.Equal({"Do you want print receipt ?"}, Ui.Messages.ToArray)
                   'The form is cleared for the next patient; the receipt is shown.
                   Assert.Equal("", n.txtid.Text)
                   Assert.Contains("opdreceipt_new", Page(f.Print))
                   Assert.Contains("OPDBOOK PATIENT", Page(f.Print))
                   f.Print.Button1.PerformClick()
                   f.Print.btnclose.PerformClick()
                   n.Close()
               End Sub)
        Dim a = Db.Query("select a.*, b.name from tblappointment a, tblpatient b where a.patient_id=b.id and b.name='OPDBOOK PATIENT'")
        Assert.Equal(1, a.Rows.Count)
        Dim row = a.Rows(0)
        Assert.Equal(Today, CDate(row("adate")))
        Assert.Equal(r.Doc.ToString, row("notes").ToString)
        Assert.Equal("Paid", row("bstatus"))
        Assert.Equal("New", row("pstatus"))
        Assert.Equal(150D, CDec(row("amount")))
        Assert.Equal("Cash", row("mode"))
        Assert.Equal("120/80", row("bp"))
        Assert.Equal("fever", row("clinical_notes"))
        Assert.Equal("Consultation", row("paymentfor"))
        Assert.Equal(1, CInt(row("dailyno")))
        Assert.Equal(r.Tpa, CInt(row("f1")))
        Assert.Equal(r.Ref, CInt(row("f2")))
        Assert.Matches("^O" & Now.ToString("yy") & "/\d+$", row("invno").ToString)
        Assert.Equal(1, Db.Query("select * from tbluserlog where levent='OPD_ENTRY_" & row("invno").ToString & "'").Rows.Count)
    End Sub

    <Fact>
    Public Sub NewAppointmentRefusesAMissingPatientAndADateAfterTheLicence()
        Db.Ready()
        Dim r = Arrange("OPDRULE")
        Dim pat = Patient("OPDRULE PATIENT", r.Tpa)
        Dim validity As Date = Today.AddYears(1)
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms
                   'Required patient: the code's message, the box painted, nothing saved.
                   f.MDIParent1.mnunewappointment.PerformClick()
                   Dim n = f.NewAppointment
                   n.btnsave.PerformClick()
                   Assert.Equal({"Chould Not Save ,Pls Check The Colored Values."}, Ui.Messages.ToArray)
                   Assert.Equal(Drawing.Color.LightPink, n.txtpatientid.BackColor)
                   'A date after the licence's validity is refused before anything else.
                   Ui.Messages.Clear()
                   n = Book(pat, r.Doc, r.Tpa, r.Ref, billing:=False)
                   n.txtadate.Text = validity.AddDays(1).ToString("dd/MM/yyyy")
                   n.btnsave.PerformClick()
                   Assert.Equal({"Update Available, Please contact Admin"}, Ui.Messages.ToArray)
                   Assert.Equal(pat.ToString, n.txtpatientid.Text)
                   'The validity day itself is still allowed.
                   Ui.Messages.Clear()
                   n.txtadate.Text = validity.ToString("dd/MM/yyyy")
                   n.btnsave.PerformClick()
                   Assert.Empty(Ui.Messages)
                   n.Close()
               End Sub)
        Dim a = Db.Query("select adate, bstatus, invno, amount from tblappointment where patient_id=" & pat)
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
        Dim save = Sub(doc As Integer, day As String, billing As Boolean)
                       Ui.Run(Sub()
                                  Dim n = Book(pat, doc, r.Tpa, r.Ref, billing)
                                  If day IsNot Nothing Then n.txtadate.Text = day
                                  n.btnsave.PerformClick()
                                  Assert.Equal(If(billing, 1, 0), Ui.Messages.Count)
                              End Sub)
                   End Sub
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
                   Dim fee = Function(status As String) As String
                                 n.cmbstatus.Text = status
                                 Leave(n.cmbstatus)
                                 Return n.txtamt.Text
                             End Function
                   Assert.Equal({"150.00", "40.00", "250.00", "0"}, {fee("New"), fee("Old"), fee("Emergency"), fee("FREE")})
                   n.cmbdoctor.SelectedValue = r.Doc2
                   Leave(n.cmbdoctor)
                   Assert.Equal({"210.00", "110.00", "310.00"}, {fee("New"), fee("Old"), fee("Emergency")})
                   Assert.Equal("Cash", n.cmbpayment.Text)
                   'Unticking billing leaves the visit pending with nothing to pay.
                   n.chkbilling.Checked = False
                   Assert.Equal({"Pending", "0", "0", ""}, {n.txtbillingstatus.Text, n.txtchallan.Text, n.txtamt.Text, n.cmbpayment.Text})
                   n.Close()
               End Sub)
    End Sub
End Class
