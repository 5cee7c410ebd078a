' Drives the program's IPD screens end to end on the shared UI thread, checking both what the
' forms show and the rows the database keeps afterwards. Each test first calls Ready, which starts
' the database, logs the admin in and enables the IPD menu. It then builds its own Masters, whose
' tag makes every name unique, and writes rows directly wherever a screen's input is not what is
' being checked. Screen steps go through this class's Run, which wraps Ui.Run in the en-IN
' culture; database assertions run between those Run calls through Db. Forms are reached through
' their default instances, so a screen opened in one Run is still there in the next.
Imports billing1

''' <summary>
''' IPD: admissions (addnewipd, the hub ipdupdate, docmaster), the two IPD lists, charges with TPA
''' rates, receipts, refunds, medication orders, the discharge ticket and summary, ipdupdate's prints and the
''' IPD TPA rate master. The screens' date pickers show dd-MM-yyyy and the code reads them back with CDate, as
''' on the Indian machines the program is written for, so each step runs under the en-IN culture.
''' </summary>
Public Class IpdTests
    ''' <summary>
    ''' Counts the Masters built so far in this run. It suffixes each tag and offsets the refund
    ''' numbers Money writes. Tests run one at a time, because the assembly turns off parallel
    ''' tests, so nothing else changes it while a test runs.
    ''' </summary>
    Private Shared count As Integer

    ''' <summary>Ui.Run under the en-IN culture.</summary>
    Private Shared Sub Run(action As Action)
        ' The culture is switched inside the delegate so that it applies on the UI thread, where
        ' the forms' handlers run, and not on the test thread that only waits.
        Ui.Run(Sub()
                   Dim old = Threading.Thread.CurrentThread.CurrentCulture
                   ' Under en-IN the date pickers' dd-MM-yyyy text is what CDate reads back in the
                   ' screens' handlers.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-IN")
                   Try
                       action()
                   Finally
                       Threading.Thread.CurrentThread.CurrentCulture = old
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' Formats with the invariant culture, so the SQL literal is yyyy-MM-dd HH:mm:ss under any
    ''' thread culture; an admission at 10:00 ends in "10:00:00".
    ''' </summary>
    Private Shared Function Sql(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The rows of the admission's bill, receipt (one per amount, in modes), discount and refund.</summary>
    Private Shared Sub Money(id As Integer, patient As Integer, bill As Decimal(,), paid As Decimal(), discount As Decimal, refund As Decimal)
        ' Each bill row is a quantity (column 0) and a rate (column 1), and the rate is written
        ' twice in the positional insert. The lists total quantity times rate, so
        ' {{2,500},{1,300}} shows 1300.
        For i = 0 To bill.GetUpperBound(0)
            Db.Query("insert into tblIpdBillingDetails values (" & id & ",1,getdate(),'Line" & i & "','Room'," & bill(i, 0) & ",'Day'," & bill(i, 1) & "," & bill(i, 1) & ",getdate(),getdate(),'','')")
        Next
        ' A receipt header is written only when there are payments. Each amount becomes its own
        ' Cash payment line under that one header, so {400,200} gives one receipt of 600.
        If paid.Length > 0 Then
            ' The receipt number is "Z" plus the admission id; the hub print test looks for that
            ' text on the printed page.
            Dim rh = Insert("insert into tblreceipt_header values (1,getdate()," & patient & ",'Z" & id & "','IPD'," & id & ",'')")
            For Each a In paid
                Db.Query("insert into tblreceipt_PaymentMode (rh_id,mode,amount,remarks) values (" & rh & ",'Cash'," & a & ",'')")
            Next
        End If
        ' The discount goes straight onto the admission header rather than into a row of its own.
        Db.Query("update tblIPD_Header set Disamt=" & discount & " where IPD_ID=" & id)
        ' The refund number is RF, the year without a leading zero, then 500 plus count; with
        ' count 3 that is RF…/503, which keeps the refunds of different Masters apart.
        If refund <> 0 Then Db.Query("insert into tblipdrefund values (" & id & ",1,getdate(),'RF" & CInt(Now.ToString("yy")) & "/" & (500 + count) & "'," & refund & ",'Cash')")
    End Sub

    ''' <summary>The admission's hub, opened as the IPD lists open it.</summary>
    Private Shared Function Hub(id As Integer) As ipdupdate
        ' The hub is filled before it is shown, the order the IPD lists use. The default instance
        ' is returned, so the caller's clicks reach the same form.
        Forms.ipdupdate.PP_Filldetails(CStr(id))
        Forms.ipdupdate.Show()
        Return Forms.ipdupdate
    End Function

    ''' <summary>A user with the admin's stored password ("admin"), the IPD module and the given role and level.</summary>
    Private Shared Sub NewUser(name As String, role As String, level As String)
        ' Copies the admin's stored password value as it stands, so the new user logs in with
        ' "admin" whatever form the password is stored in.
        Dim pass = CStr(Scalar("select pass from tbluser where userid='admin'"))
        ' Access is always 'ipd_full'. The level text, such as "EDIT,DELETE" or "VIEW", is what
        ' the rights test varies; docid is 0.
        Db.Query("insert into tbluser (userid,pass,User_role,access,[level],docid) values ('" & name & "','" & pass & "','" & role & "','ipd_full','" & level & "',0)")
    End Sub

    ''' <summary>
    ''' Runs the steps with the letter-head space the Settings screen (database_setup) keeps in My.Settings.bp_top set
    ''' to 0, as the reports with a letter-head picture need; the setting is given back afterwards.
    ''' </summary>
    Private Shared Sub WithLetterhead(action As Action)
        ' The old value is read before the change so that Finally can put it back even when a step
        ' fails.
        Dim s = billing1.My.MySettings.Default
        Dim top = s.bp_top
        s.bp_top = "0"
        Try
            action()
        Finally
            ' Restored in Finally, so the next test sees the value this one started with.
            s.bp_top = top
        End Try
    End Sub

    ''' <summary>Db.Ready, then the IPD module a licence naming "ipd_full" enables (what login.get_firm does).</summary>
    Private Shared Sub Ready()
        ' Db.Ready logs the admin in only once per UI thread. These two controls are enabled on
        ' every call because they are what a licence naming ipd_full would switch on.
        Db.Ready()
        Ui.Run(Sub()
                   Forms.MDIParent1.menu_ipd.Enabled = True
                   Forms.frmBG.GroupBox3.Enabled = True
               End Sub)
    End Sub

    ''' <summary>The masters an admission needs (no form of the program keeps them), each named with a tag.</summary>
    Private Class Masters
        ''' <summary>
        ''' Tag is the creation time as HHmmss plus count; at 14:05:09 with count 3 it is "1405093".
        ''' Every name carries it, so a query by name matches only this object's rows.
        ''' </summary>
        Public Tag, Mobile As String
        Public Tpa, Doctor, Referrer, Ward, Bed, Category, Head, Patient As Integer
        Public Sub New()
            count += 1
            Tag = Now.ToString("HHmmss") & count
            ' Mobile is "97" plus the tag padded to eight characters, e.g. "9701405093". A tag
            ' longer than eight characters is not cut, and the number grows.
            Mobile = "97" & Tag.PadLeft(8, "0"c)
            ' Each Insert returns scope_identity. Those ids are chained below: the bed points at
            ' the ward, and the head points at the category.
            Tpa = Insert("insert into tbltpacompany (tpaname) values ('TPA " & Tag & "')")
            Doctor = Insert("insert into tblhospital_doctors (hdname,department,degree,docregno,reg,opd,emerg) values ('Dr " & Tag & "','Surgery','MS','R1',0,0,0)")
            Referrer = Insert("insert into tbldoctor (docname,docaddress,doccontact) values ('Ref " & Tag & "','Town','9000000000')")
            Ward = Insert("insert into tblward (wname) values ('W" & Tag & "')")
            Bed = Insert("insert into tblbed (wid,bname) values (" & Ward & ",'B" & Tag & "')")
            Category = Insert("insert into tblipdheadcategory (ihcname,ihcsort) values ('Room " & Tag & "',1)")
            ' The head's own rate, 1000 per Day, and its code H-tag apply whenever the admission's
            ' TPA has no IPD rate for it.
            Head = Insert("insert into tblipdhead (ihname,ihrate,ihunit,ihcid,ihcode) values ('Bed " & Tag & "',1000,'Day'," & Category & ",'H-" & Tag & "')")
            ' The patient's pid is the last five characters of the tag, and the mobile is the
            ' value the screens search by.
            Patient = Insert("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,father,dob,occupation,marital,religion,title,dmy,aadhar,f1,f2,f3) values ('2026-01-02','" & Right(Tag, 5) & "','IPD " & Tag & "','" & Mobile & "','Male',45,'Street " & Tag & "','F','1980-01-01','','','','Mr','Y','','','','')")
        End Sub

        ''' <summary>An admission written as addnewipd writes it, for the tests of the screens that follow it.</summary>
        Public Function Admit(admitted As Date) As Integer
            ' Writes a header row directly with SN "X" plus the tag, so it never takes an "IPD
            ' yy/" number; the numbering test relies on that. Several admissions of one Masters
            ' share patient, doctor, ward and TPA, so list filters return all of them.
            Return Insert("insert into tblIPD_Header values (1,getdate(),'X" & Tag & "'," & Patient & ",'" & Sql(admitted) & "','No','0','0','0','0','1900-01-01'," & Doctor & "," & Referrer & ",'','MRD'," & Ward & "," & Bed & "," & Tpa & ",'','Area','L1','2026-12-01','No')")
        End Function
    End Class

    ''' <summary>New admission from the IPD menu: the masters' patient found by mobile, doctor, referrer, MLC, ward, bed and TPA.</summary>
    Private Shared Function NewAdmission(m As Masters) As addnewipd
        ' Opens addnewipd from the menu, and btnnew clears it for a new entry. Typing the mobile
        ' fills lstproduct, and PickByEnter chooses the row whose sub-item text is the patient id.
        Forms.MDIParent1.mnunewipd.PerformClick()
        Dim f = Forms.addnewipd
        f.btnnew.PerformClick()
        f.TextBox2.Text = m.Mobile
        PickByEnter(f.lstproduct, CStr(m.Patient))
        f.cmbdoctor.SelectedValue = m.Doctor
        f.cmbrefby.SelectedValue = m.Referrer
        f.cmbmlc.Text = "No"
        f.cmbward.SelectedValue = m.Ward
        ' The ward's Leave handler is raised before the bed is set, the order a user moving from
        ' ward to bed gives.
        Focus(f.cmbward, leave:=True)
        f.cmbbed.SelectedValue = m.Bed
        f.cmbtpa.SelectedValue = m.Tpa
        Return f
    End Function

    ''' <summary>
    ''' The admission is saved once with no patient picked and again with one, then edited from the
    ''' hub; a referrer is also added through docmaster.
    ''' </summary>
    <Fact>
    Public Sub AdmissionOpensTheHubEditsAndAddsAReferringDoctor()
        Ready()
        Dim m As New Masters
        Dim id As Integer
        Run(Sub()
                Dim f = NewAdmission(m)
                Assert.Equal("IPD " & m.Tag, f.txtname.Text)
                ' A new search without a pick leaves no patient to save the admission for.
                f.TextBox2.Text = "9"
                f.btnsave.PerformClick()
                ' The save is refused with one message and no hub. Messages is reset only at the
                ' start of each Run, so the test clears it by hand before the second save.
                Assert.Equal({"Chould Not Save ,Pls Check The Colored Values."}, Ui.Messages)
                Ui.Messages.Clear()
                f.TextBox2.Text = m.Mobile
                PickByEnter(f.lstproduct, CStr(m.Patient))
                f.txtarea.Text = "Area " & m.Tag
                f.btnsave.PerformClick()
                ' A first save shows no message box; it opens the hub instead.
                Assert.Empty(Ui.Messages)
                Dim hub = Forms.ipdupdate
                Assert.True(hub.Visible)
                ' The id comes from the hub because the database assigns it.
                id = CInt(hub.txtid.Text)
                Assert.Equal("IPD " & m.Tag, hub.txtname.Text)
                Assert.Equal("W" & m.Tag, hub.txtward.Text)
                Assert.Equal(CStr(m.Tpa), hub.txttpaid.Text)
                ' The number is IPD plus the year without a leading zero, then "/"; a year ending
                ' 05 gives "IPD5/".
                Assert.StartsWith("IPD" & CInt(Now.ToString("yy")) & "/", hub.txtsn.Text)
                Assert.Equal("No", hub.txtdischarge.Text)
            End Sub)
        Dim h = Db.Query("select * from tblIPD_Header where IPD_ID=" & id).Rows(0)
        Assert.Equal(m.Patient, CInt(h("patient_id")))
        ' kp and bed are compared as text, so the check holds whatever type those columns have.
        Assert.Equal(CStr(m.Doctor), CStr(h("kp")))
        Assert.Equal(m.Referrer, CInt(h("refby")))
        Assert.Equal(CStr(m.Bed), CStr(h("bed")))
        Assert.Equal("Area " & m.Tag, CStr(h("area")))
        Assert.Equal(Today, CDate(h("admit")).Date)
        ' Exactly one user-log entry is named after the new SN.
        Assert.Equal(1, Db.Query("select * from tbluserlog where levent='IPD_ENTRY_" & CStr(h("SN")) & "'").Rows.Count)

        'Edit the admission from the hub, then add a referring doctor through the "Add" link.
        Run(Sub()
                ' btnedit reopens addnewipd on the same id in update mode, with its save button
                ' relabelled "Update".
                Forms.ipdupdate.btnedit.PerformClick()
                Dim f = Forms.addnewipd
                Assert.Equal(CStr(id), f.txtid.Text)
                Assert.Equal("Update", f.btnsave.Text)
                Assert.Equal("Ref " & m.Tag, f.cmbrefby.Text)
                Assert.Equal(m.Tpa, CInt(f.cmbtpa.SelectedValue))
                f.txtarea.Text = "Moved " & m.Tag
                f.btnsave.PerformClick()
                ' Unlike a new save, an update answers with a message box.
                Assert.Equal({"Data Updated Successfully"}, Ui.Messages)
                ' ClickLink raises LinkClicked on the label's first link, which opens docmaster
                ' for a new referrer.
                ClickLink(f.LinkLabel1)
                Dim d = Forms.docmaster
                Assert.True(d.Visible)
                d.txtname.Text = "NewRef " & m.Tag
                d.txtcontact.Text = "9111111111"
                d.btnsave.PerformClick()
                ' Closing disposes both default instances, so the next access through Forms builds
                ' fresh ones.
                d.Close()
                f.Close()
            End Sub)
        h = Db.Query("select * from tblIPD_Header where IPD_ID=" & id).Rows(0)
        Assert.Equal("Moved " & m.Tag, CStr(h("area")))
        Assert.Equal(m.Patient, CInt(h("patient_id")))
        Assert.Equal(1, Db.Query("select * from tbldoctor where docname='NewRef " & m.Tag & "'").Rows.Count)
    End Sub

    ''' <summary>
    ''' Three admissions: one with money, one without, and one dated outside the search range.
    ''' </summary>
    <Fact>
    Public Sub IpdEntriesListMoneySearchesAdmittedOpensAndDeletes()
        Ready()
        Dim m As New Masters
        Dim id = m.Admit(Today.AddDays(-3).AddHours(10))
        ' Bill 2×500+1×300 = 1300, paid 400+200 = 600, discount 100, refund 50. The list's column
        ' 20 then shows 1300−600−100+50 = 650.
        Money(id, m.Patient, {{2, 500}, {1, 300}}, {400, 200}, 100, 50)
        Dim empty = m.Admit(Today.AddDays(-2).AddHours(10))
        m.Admit(Today.AddDays(-30).AddHours(10)) 'before the From date: not listed
        Run(Sub()
                Forms.MDIParent1.mnuipdreport.PerformClick()
                Dim f = Forms.frmIPDreport
                ' Each ticked box adds its filter: admission dates from seven days back to today,
                ' the patient, the doctor and the user.
                f.cbadm.Checked = True
                f.dtp1.Value = Today.AddDays(-7)
                f.dtp2.Value = Today
                f.cbpatient.Checked = True
                f.txtname.Text = m.Mobile
                PickByEnter(f.lstproduct, CStr(m.Patient))
                f.cbdoctor.Checked = True
                f.cmbdoctor.SelectedValue = m.Doctor
                f.cbuser.Checked = True
                ' User 1 matches the 1 that Admit writes as the header's first value.
                f.cmbuser.SelectedValue = 1
                f.btnSearch.PerformClick()
                Assert.True(f.dgv.Visible)
                ' Two rows are listed. The admission 30 days back is before dtp1.
                Assert.Equal(2, f.dgv.Rows.Count)
                ' Column 5 holds the admission id. RowOf compares text, so the integer id matches
                ' the cell.
                Dim r = f.dgv.Rows(RowOf(f.dgv, 5, id))
                Assert.Equal("Admitted", r.Cells(3).Value)
                Assert.Equal({1300D, 600D, 100D, 50D, 650D}, {16, 17, 18, 19, 20}.Select(Function(c) CDec(r.Cells(c).Value)).ToArray())
                r = f.dgv.Rows(RowOf(f.dgv, 5, empty))
                ' An admission with no money shows zeros in columns 16 to 20, and its TPA name is
                ' in column 24.
                Assert.Equal({0D, 0D, 0D, 0D, 0D}, {16, 17, 18, 19, 20}.Select(Function(c) CDec(r.Cells(c).Value)).ToArray())
                Assert.Equal("TPA " & m.Tag, r.Cells(24).Value)
                ' After Button1, only rows with Admitted status are listed, and this admission is
                ' still among them.
                f.Button1.PerformClick()
                Dim a = RowOf(f.dgv, 5, id)
                Assert.True(a >= 0)
                Assert.True(f.dgv.Rows.Cast(Of DataGridViewRow).All(Function(x) CStr(x.Cells(3).Value) = "Admitted"))
                ' A click in column 0 opens the hub on that row's admission. A click in column 1
                ' deletes it, and Answer is set to Yes only for that click.
                ClickCell(f.dgv, 0, a)
                Assert.Equal(CStr(id), Forms.ipdupdate.txtid.Text)
                Ui.Answer = DialogResult.Yes
                ClickCell(f.dgv, 1, a)
                Assert.Equal({"Do You Want To Delete Data Permanently ?", "Data Deleted Successfully"}, Ui.Messages)
                f.Close()
            End Sub)
        ' Deleting the admission also removed its billing lines and its receipt headers.
        Assert.Empty(Db.Query("select * from tblIPD_Header where IPD_ID=" & id).Rows)
        Assert.Empty(Db.Query("select * from tblIpdBillingDetails where IPD_ID=" & id).Rows)
        Assert.Empty(Db.Query("select * from tblreceipt_header where RefID=" & id).Rows)
    End Sub

    ''' <summary>
    ''' Discharged admissions are searched by each filter in turn, one is opened, and one is removed
    ''' by bulk delete.
    ''' </summary>
    <Fact>
    Public Sub DischargedListSearchesByDatesDoctorUserPatientOpensAndBulkDeletes()
        Ready()
        Dim m As New Masters
        ' a was admitted 20 days ago, b 2 days ago and c 4 days ago. Only a and c get discharges.
        Dim a = m.Admit(Today.AddDays(-20).AddHours(9))
        Dim b = m.Admit(Today.AddDays(-2).AddHours(9))
        Dim c = m.Admit(Today.AddDays(-4).AddHours(9))
        Money(a, m.Patient, {{3, 100}}, {250}, 0, 0)
        For Each x In {a, c}
            ' a is discharged yesterday at noon and c three days ago. Each disno ends in 700 plus
            ' the admission id, so the numbers are distinct.
            Db.Query("insert into tblipddischarge values (1,'" & Sql(Today.AddDays(If(x = a, -1, -3)).AddHours(12)) & "'," & x & ",'','','','','','','','','','','Normal','D" & CInt(Now.ToString("yy")) & "/" & (700 + x) & "','')")
        Next
        ' The user combo is keyed by id, so the admin's id is read from tbluser.
        Dim admin = CInt(Scalar("select id from tbluser where userid='admin'"))
        Run(Sub()
                Forms.MDIParent1.mnuipddischarged.PerformClick()
                Dim f = Forms.ipdreport_discharged
                ' Lists the ids in column 5 that belong to this test's three admissions, sorted.
                ' Rows from other tests are ignored, and nothing is returned while the grid is
                ' hidden.
                Dim found = Function() f.dgv.Rows.Cast(Of DataGridViewRow).Where(Function(g) f.dgv.Visible).Select(Function(g) CInt(g.Cells(5).Value)).Where(Function(i) i = a Or i = b Or i = c).OrderBy(Function(i) i).ToArray()
                f.cbpatient.Checked = True
                f.txtname.Text = m.Mobile
                PickByEnter(f.lstproduct, CStr(m.Patient))
                f.btnSearch.PerformClick()
                ' b has no discharge, so the patient filter finds only a and c.
                Assert.Equal({a, c}, found())
                Dim r = f.dgv.Rows(RowOf(f.dgv, 5, a))
                Assert.Equal("Discharged", r.Cells(3).Value)
                ' a's money: bill 3×100 = 300, paid 250, no discount or refund, so 50 is due.
                Assert.Equal({300D, 250D, 0D, 0D, 50D}, {16, 17, 18, 19, 20}.Select(Function(i) CDec(r.Cells(i).Value)).ToArray())
                f.cbddate.Checked = True
                ' Discharge dates from two days back to today include a (yesterday) but not c
                ' (three days back).
                f.dtp3.Value = Today.AddDays(-2)
                f.dtp4.Value = Today
                f.btnSearch.PerformClick()
                Assert.Equal({a}, found())
                f.cbddate.Checked = False
                f.cbadm.Checked = True
                ' Admission dates from five to four days back include only c; a was admitted 20
                ' days back.
                f.dtp1.Value = Today.AddDays(-5)
                f.dtp2.Value = Today.AddDays(-4)
                f.btnSearch.PerformClick()
                Assert.Equal({c}, found())
                f.cbadm.Checked = False
                f.cbuser.Checked = True
                f.cmbuser.SelectedValue = admin
                f.cbdoctor.Checked = True
                f.cmbdoctor.SelectedValue = m.Doctor
                f.btnSearch.PerformClick()
                Assert.Equal({a, c}, found())
                ClickCell(f.dgv, 0, RowOf(f.dgv, 5, c))
                Assert.Equal(CStr(c), Forms.ipdupdate.txtid.Text)
                Assert.True(f.Button1.Visible)
                ' Ticks the check column "SN" on a's row; Button1 then deletes every ticked row
                ' after one confirmation.
                f.dgv.Rows(RowOf(f.dgv, 5, a)).Cells("SN").Value = True
                Ui.Answer = DialogResult.Yes
                f.Button1.PerformClick()
                Assert.Equal({"Do You Want To Delete Data Permanently ?", "Data Deleted Successfully"}, Ui.Messages)
                Assert.Equal({c}, found())
                f.Close()
            End Sub)
        Assert.Empty(Db.Query("select * from tblIPD_Header where IPD_ID=" & a).Rows)
        Assert.Empty(Db.Query("select * from tblipddischarge where IPD_ID=" & a).Rows)
        Assert.Empty(Db.Query("select * from tblIpdBillingDetails where IPD_ID=" & a).Rows)
        ' b and c are untouched by the bulk delete.
        Assert.Equal(2, Db.Query("select * from tblIPD_Header where IPD_ID in (" & b & "," & c & ")").Rows.Count)
    End Sub

    ''' <summary>Opens the charges of the admission from its hub and picks the head by name.</summary>
    Private Shared Function Charges(id As Integer, m As Masters) As ipd_charges
        ' Focus raises txtproduct's Enter handler before the text is typed, as a click into the
        ' box would. The head is then picked by its id among the listed items.
        Hub(id).btncharges.PerformClick()
        Dim f = Forms.ipd_charges
        Focus(f.txtproduct)
        f.txtproduct.Text = "Bed " & m.Tag
        PickByEnter(f.lststudent, CStr(m.Head))
        Return f
    End Function

    ''' <summary>
    ''' The charge uses the TPA's rate and is then added, re-rated and deleted.
    ''' </summary>
    <Fact>
    Public Sub ChargesAddEditAndDeleteWithTheTpaRate()
        Ready()
        Dim m As New Masters
        Dim id = m.Admit(Today.AddDays(-2).AddHours(10))
        ' Gives the admission's own TPA a rate of 800 and the code T-tag for the head, in place of
        ' the head's own 1000 and H-tag.
        Db.Query("insert into tbltparate_ipd (tpaid,itestid,irate,icode) values (" & m.Tpa & "," & m.Head & ",800,'T-" & m.Tag & "')")
        Run(Sub()
                Dim f = Charges(id, m)
                Assert.Equal(CStr(id), f.txtid.Text)
                Assert.Equal("Room " & m.Tag, f.txtcategory.Text)
                Assert.Equal(800, Val(f.txtrate.Text))
                Assert.Equal("T-" & m.Tag, f.txtipdcode.Text)
                ' In at 10:00 two days back and out at 16:00 yesterday is 30 hours, or 1.25 days.
                ' That rounds up to the next half day, giving 1.5.
                f.txtindate.Value = Today.AddDays(-2).AddHours(10)
                f.txtoutdate.Value = Today.AddDays(-1).AddHours(16)
                Assert.Equal("1.5", f.txtqty.Text)
                f.txtdescription.Text = "Night " & m.Tag
                f.btnadd_billing.PerformClick()
                Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
                Assert.Equal(1, f.dgvbilling.Rows.Count)
                ' 1.5 × 800 = 1200 in the line, and Label5 shows the same total.
                Assert.Equal(1200, Val(f.dgvbilling.Rows(0).Cells("billingAmt").Value))
                Assert.Equal("1200", f.Label5.Text)
            End Sub)
        Dim line = Db.Query("select * from tblIpdBillingDetails where IPD_ID=" & id).Rows(0)
        ' The head is stored upper-cased ("BED " plus the tag) while the picker shows "Bed". The
        ' category goes to descrip, the description to headnote and the TPA code to ipdihcode.
        Assert.Equal({"BED " & m.Tag, "Room " & m.Tag, "Night " & m.Tag, "T-" & m.Tag}, {"head", "descrip", "headnote", "ipdihcode"}.Select(Function(c) CStr(line(c))).ToArray())
        Assert.Equal({1.5D, 800D, 1200D}, {"qty", "rate", "amount"}.Select(Function(c) CDec(line(c))).ToArray())
        Assert.Equal(Today.AddDays(-1).AddHours(16), CDate(line("outtime")))
        Run(Sub()
                Dim f = Forms.ipd_charges
                ' A click in column 0 loads the line for editing, with txtchargesid set to its
                ' bd_id. The same add button then updates that line instead of inserting a new
                ' one.
                ClickCell(f.dgvbilling, 0, 0)
                Assert.Equal(CStr(line("bd_id")), f.txtchargesid.Text)
                Assert.Equal(1.5, Val(f.txtqty.Text))
                f.txtrate.Text = "900"
                f.btnadd_billing.PerformClick()
                Assert.Equal({"Data Updated Successfully"}, Ui.Messages)
                ' The quantity is kept: 1.5 × 900 = 1350.
                Assert.Equal(1350, Val(f.dgvbilling.Rows(0).Cells("billingAmt").Value))
            End Sub)
        line = Db.Query("select * from tblIpdBillingDetails where IPD_ID=" & id).Rows(0)
        Assert.Equal({1.5D, 900D, 1350D}, {"qty", "rate", "amount"}.Select(Function(c) CDec(line(c))).ToArray())
        Run(Sub()
                Dim f = Forms.ipd_charges
                Ui.Answer = DialogResult.Yes
                ' A click in column 1 deletes the line. With no lines left the total shows "0.00",
                ' a different format from "1200".
                ClickCell(f.dgvbilling, 1, 0)
                Assert.Equal({"Do You Want To Delete Data Permanently ?", "Data Deleted Successfully"}, Ui.Messages)
                Assert.Equal(0, f.dgvbilling.Rows.Count)
                Assert.Equal("0.00", f.Label5.Text)
                f.Close()
            End Sub)
        Assert.Empty(Db.Query("select * from tblIpdBillingDetails where IPD_ID=" & id).Rows)
    End Sub

    ''' <summary>
    ''' A receipt is taken, printed, edited and printed again.
    ''' </summary>
    <Fact>
    Public Sub ReceiptTakesEditsAndPrintsThroughIpdreceipt()
        Ready()
        Dim m As New Masters
        Dim id = m.Admit(Today.AddDays(-2).AddHours(10))
        Dim rh As Integer
        Run(Sub()
                Hub(id).btnreceipt.PerformClick()
                Dim f = Forms.ipd_receipt
                Assert.Equal("IPD " & m.Tag, f.txtname.Text)
                ' Two payment lines, 500 cash and 300 card, become one receipt. The first cell is
                ' left empty.
                f.dgvpayment.Rows.Add(Nothing, "500", "Cash", "desk")
                f.dgvpayment.Rows.Add(Nothing, "300", "Card", "visa")
                f.txtpaymentdesc.Text = "Advance " & m.Tag
                ' The save shows no message box. It opens Print with the ipdreceipt report, whose
                ' page text Page reads.
                f.btnsaverec.PerformClick()
                Assert.Empty(Ui.Messages)
                Assert.True(Forms.Print.Visible)
                Assert.IsType(Of ipdreceipt)(Forms.Print.crv.ReportSource)
                Assert.Contains("IPD " & m.Tag, Page(Forms.Print.crv))
                Assert.Equal(1, f.dgvreceipt.Rows.Count)
                ' One receipt row totals 500 + 300 = 800.
                Assert.Equal(800, Val(f.dgvreceipt.Rows(0).Cells("rhamt").Value))
                Assert.Equal("800", f.Label5.Text)
                rh = CInt(f.dgvreceipt.Rows(0).Cells("rhid").Value)
                ' txtrhid is empty after the save, so the next save makes a new receipt.
                Assert.Equal("", f.txtrhid.Text)
                Forms.Print.Close()
                Forms.ipdupdate.btnprintreceipt.PerformClick() 'the hub's list was filled before this receipt
                Assert.Empty(Ui.Messages)
                Assert.Contains("Advance " & m.Tag, Page(Forms.Print.crv))
            End Sub)
        Dim h = Db.Query("select * from tblreceipt_header where rh_id=" & rh).Rows(0)
        Assert.Equal({"IPD", CStr(id), CStr(m.Patient), "Advance " & m.Tag}, {"billing_from", "RefID", "patient_id", "paymentdesc"}.Select(Function(c) CStr(h(c))).ToArray())
        ' The receipt number is R plus the year without a leading zero, then "/", and the user log
        ' is keyed by that number.
        Assert.StartsWith("R" & CInt(Now.ToString("yy")) & "/", CStr(h("Rec_SN")))
        Assert.Equal(1, Db.Query("select * from tbluserlog where levent='IPD_REC_" & CStr(h("Rec_SN")) & "'").Rows.Count)
        Run(Sub()
                Dim f = Forms.ipd_receipt
                ' A click in column 0 loads the receipt. The payment grid has its two lines plus
                ' the grid's empty new-row line, hence the −1.
                ClickCell(f.dgvreceipt, 0, 0)
                Assert.Equal(CStr(rh), f.txtrhid.Text)
                Assert.Equal(CStr(h("Rec_SN")), f.txtRec_SN.Text)
                Assert.Equal(2, f.dgvpayment.Rows.Count - 1)
                ' Changing the first line from 500 to 650 makes the receipt 650 + 300 = 950. It
                ' still has two payment rows and keeps its number and description.
                f.dgvpayment.Rows(0).Cells("paymentamt").Value = "650"
                f.btnsaverec.PerformClick()
                Assert.Empty(Ui.Messages)
                Assert.Equal(950, Val(f.dgvreceipt.Rows(0).Cells("rhamt").Value))
                Assert.Equal("Advance " & m.Tag, CStr(Scalar("select paymentdesc from tblreceipt_header where rh_id=" & rh)))
                Forms.Print.Close()
                ' A click in column 2 prints the receipt, and its number appears on the page.
                ClickCell(f.dgvreceipt, 2, 0)
                Assert.True(Forms.Print.Visible)
                Assert.Contains(CStr(h("Rec_SN")), Page(Forms.Print.crv))
                f.Close()
            End Sub)
        Assert.Equal(CStr(h("Rec_SN")), CStr(Scalar("select Rec_SN from tblreceipt_header where rh_id=" & rh)))
        Assert.Equal(950D, CDec(Scalar("select sum(amount) from tblreceipt_PaymentMode where rh_id=" & rh)))
        Assert.Equal(2, Db.Query("select * from tblreceipt_PaymentMode where rh_id=" & rh).Rows.Count)
    End Sub

    ''' <summary>
    ''' A refund is saved with Button11, loaded and saved again as an update, then printed.
    ''' </summary>
    <Fact>
    Public Sub RefundRecordsEditsAndPrintsTheVoucher()
        Ready()
        Dim m As New Masters
        Dim id = m.Admit(Today.AddDays(-2).AddHours(10))
        Dim no As String = Nothing
        Run(Sub()
                Hub(id).btnrefund.PerformClick()
                Dim f = Forms.ipd_refund
                f.txtrefundamt.Text = "120"
                f.txtrefundmode.Text = "Cash"
                f.Button11.PerformClick()
                Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
                Assert.Equal(1, f.dgvrefund.Rows.Count)
                Assert.Equal("120", f.Label5.Text)
                no = CStr(f.dgvrefund.Rows(0).Cells("refundno").Value)
                ' The refund number starts with RF; its sequence is checked in the numbering test.
                Assert.StartsWith("RF", no)
                ' A click in column 0 loads the refund. Messages accumulate within one Run, so the
                ' update's message is read with Last.
                ClickCell(f.dgvrefund, 0, 0)
                Assert.Equal(no, f.txtrefundno.Text)
                f.txtrefundamt.Text = "150"
                f.Button11.PerformClick()
                Assert.Equal("Data Updated Successfully", Ui.Messages.Last())
                Assert.Equal("150", f.Label5.Text)
                ' A click in column 1 prints a cashbookvoucher report that carries the refund
                ' number.
                ClickCell(f.dgvrefund, 1, 0)
                Assert.True(Forms.Print.Visible)
                Assert.IsType(Of cashbookvoucher)(Forms.Print.crv.ReportSource)
                Assert.Contains(no, Page(Forms.Print.crv))
                f.Close()
            End Sub)
        Dim r = Db.Query("select * from tblipdrefund where IPD_ID=" & id).Rows(0)
        Assert.Equal(no, CStr(r("refundno")))
        Assert.Equal(150D, CDec(r("refundamt")))
        Assert.Equal(Today, CDate(r("refundedate")).Date)
        ' Editing logs IPD_REFEDIT_ plus the refund number.
        Assert.Equal(1, Db.Query("select * from tbluserlog where levent='IPD_REFEDIT_" & no & "'").Rows.Count)
    End Sub

    ''' <summary>
    ''' Two medicine lines, one typed and one picked, are saved; removing one and saving again
    ''' replaces the lines.
    ''' </summary>
    <Fact>
    Public Sub MedicationOrdersSaveAndReplaceTheirLines()
        Ready()
        Dim m As New Masters
        Dim id = m.Admit(Today.AddDays(-2).AddHours(10))
        ' A medicine already in tblmeddb, with its own dose, timing and duration, for the picker
        ' to find.
        Dim known = Insert("insert into tblmeddb (med,com,dose,unit,mor,aft,eve,freq,intake,duration) values ('Known " & m.Tag & "','Amox','1','Cap','1','0','1','O-----X-----X','After Meal','5 days')")
        Dim header As Integer
        Run(Sub()
                Hub(id).btnpres.PerformClick()
                Dim f = Forms.ipd_pres_entry
                Assert.Equal("IPD " & m.Tag, f.txtname.Text)
                f.txtrefno.Text = "RX" & m.Tag
                ' A medicine not yet in tblmeddb, typed with dose 2, morning and evening ticked,
                ' for 3 days.
                f.txtmedicine.Text = "New " & m.Tag
                f.txtcomposition.Text = "Para"
                f.txtdosage.Text = "2"
                f.cbmor.Checked = True
                f.cbeve.Checked = True
                f.txtduration.Text = "3 days"
                f.btnadd.PerformClick()
                f.txtmedicine.Text = "Known " & m.Tag
                ' Picking the known medicine by its id fills the line from its stored values.
                PickByEnter(f.lstproduct, CStr(known))
                f.btnadd.PerformClick()
                Assert.Equal(2, f.dgv.Rows.Count)
                f.btnsave.PerformClick()
                Assert.Equal({"Success ! " & vbNewLine & "Changes has been saved sucessfully."}, Ui.Messages)
                header = CInt(f.txtheaderid.Text)
            End Sub)
        Dim h = Db.Query("select * from tblipdpresc_header where iphid=" & header).Rows(0)
        Assert.Equal({"RX" & m.Tag, CStr(id)}, {CStr(h("prefno")), CStr(h("ipdid"))})
        Dim lines = Db.Query("select * from tblipdpresc_details where headerid=" & header & " order by id")
        ' The picked medicine is stored upper-cased, while the typed one stays as typed.
        Assert.Equal({"New " & m.Tag, "KNOWN " & m.Tag}, lines.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("med"))).ToArray())
        ' The ticked boxes become 1 and the unticked afternoon box becomes 0.
        Assert.Equal({"2", "1", "0", "1", "3 days"}, {"dose", "mor", "aft", "eve", "duration"}.Select(Function(c) CStr(lines.Rows(0)(c))).ToArray())
        ' Saving adds the typed medicine to tblmeddb once and does not add the known one again.
        Assert.Equal(1, Db.Query("select * from tblmeddb where med='New " & m.Tag & "'").Rows.Count)
        Assert.Equal(1, Db.Query("select * from tblmeddb where med like 'Known " & m.Tag & "'").Rows.Count)
        'Removing a line and saving again replaces the order's lines.
        Run(Sub()
                Dim f = Forms.ipd_pres_entry
                ' A click in column 0 removes the first line. The second save keeps the header id,
                ' and the admission still has one prescription header.
                ClickCell(f.dgv, 0, 0)
                f.btnsave.PerformClick()
                Assert.Equal(CStr(header), f.txtheaderid.Text)
                f.Close()
            End Sub)
        lines = Db.Query("select * from tblipdpresc_details where headerid=" & header)
        Assert.Equal({"KNOWN " & m.Tag}, lines.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("med"))).ToArray())
        Assert.Equal(1, Db.Query("select * from tblipdpresc_header where ipdid=" & id).Rows.Count)
    End Sub

    ''' <summary>The number the next discharge gets after the newest one (D yy/1 for the first).</summary>
    Private Shared Function NextDischargeNo(Optional onlyThisYear As Boolean = False) As String
        ' The prefix is D plus the year without a leading zero.
        Dim yy = "D" & CInt(Now.ToString("yy"))
        ' Takes the newest discharge by disid. With onlyThisYear, only numbers containing this
        ' year's prefix and "/" count.
        Dim last = Scalar("select top 1 disno from tblipddischarge " & If(onlyThisYear, "where disno like '%" & yy & "/%' ", "") & "order by disid desc")
        ' No discharge yet gives number 1 with this year's prefix.
        If last Is Nothing Then Return yy & "/1"
        ' The prefix is kept from the last number and only the part after "/" grows; "D5/12" gives
        ' "D5/13". A number without "/" and digits after it makes CInt fail.
        Dim p = CStr(last).Split("/"c)
        Return p(0) & "/" & (CInt(p(1)) + 1)
    End Function

    ''' <summary>
    ''' The ticket saves a discharge with one medicine, and saving again updates that same row.
    ''' </summary>
    <Fact>
    Public Sub DischargeTicketWritesTheDischargeMarksTheAdmissionAndPrints()
        Ready()
        Dim m As New Masters
        Dim id = m.Admit(Today.AddDays(-4).AddHours(10))
        ' Read before the save, because the ticket numbers from the newest discharge.
        Dim expected = NextDischargeNo()
        Run(Sub()
                Hub(id).btndischargeticket.PerformClick()
                Dim f = Forms.dischargeticket
                ' The ticket's first grid row shows the admission id in its first cell.
                Assert.Equal(CStr(id), CStr(f.DataGridView1.Rows(0).Cells(0).Value))
                f.cmbtype.Text = "Discharged"
                f.txtdisdate.Value = Today.AddHours(11)
                f.txt1.Text = "Fever " & m.Tag
                f.txt4.Text = "Course " & m.Tag
                f.txtdoctors.Text = "Dr " & m.Tag
                ' The medicine tab is selected before its fields are filled, as a user would reach
                ' them.
                f.TabControl2.SelectedTab = f.TabPage14
                f.txtmedicine.Text = "Tmed " & m.Tag
                f.txtdosage.Text = "1"
                f.cbmor.Checked = True
                f.btnadd.PerformClick()
                Assert.Equal(1, f.dgv.Rows.Count)
                ' Button1 saves and then prints a dischargesummary report.
                f.Button1.PerformClick()
                Assert.Equal({"Success ! " & Environment.NewLine & "Changes has been saved sucessfully."}, Ui.Messages)
                Assert.True(Forms.Print.Visible)
                Assert.IsType(Of dischargesummary)(Forms.Print.crv.ReportSource)
            End Sub)
        Dim d = Db.Query("select * from tblipddischarge where IPD_ID=" & id).Rows(0)
        Assert.Equal({expected, "Fever " & m.Tag, "Course " & m.Tag, "Discharged", "Dr " & m.Tag}, {"disno", "txt1", "txt4", "distype", "doctors"}.Select(Function(c) CStr(d(c))).ToArray())
        Dim h = Db.Query("select * from tblIPD_Header where IPD_ID=" & id).Rows(0)
        ' The header's discharge column now holds the discharge number, and dischargedate holds
        ' the ticket's date.
        Assert.Equal(expected, CStr(h("discharge")))
        Assert.Equal(Today.AddHours(11), CDate(h("dischargedate")))
        ' The ticket's medicines are stored under the discharge's disid.
        Assert.Equal({"Tmed " & m.Tag}, Db.Query("select med from tblipddischargemed where headerid=" & CInt(d("disid"))).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
        'Opened again, the ticket shows the saved discharge and saving updates it.
        Run(Sub()
                ' The print window from the first save is closed before the ticket is reopened.
                Forms.Print.Close()
                Hub(id).btndischargeticket.PerformClick()
                Dim f = Forms.dischargeticket
                ' Reopened, the ticket loads the saved discharge. Saving again keeps one row, its
                ' number and its single medicine row.
                Assert.Equal(CStr(d("disid")), f.txtheaderid.Text)
                Assert.Equal("Fever " & m.Tag, f.txt1.Text)
                Assert.Equal(1, f.dgv.Rows.Count)
                f.txt1.Text = "Typhoid " & m.Tag
                f.Button1.PerformClick()
                Assert.Equal("Success ! " & Environment.NewLine & "Changes has been saved sucessfully.", Ui.Messages(0))
                f.Close()
            End Sub)
        Assert.Equal(1, Db.Query("select * from tblipddischarge where IPD_ID=" & id).Rows.Count)
        Assert.Equal("Typhoid " & m.Tag, CStr(Scalar("select txt1 from tblipddischarge where IPD_ID=" & id)))
        Assert.Equal(expected, CStr(Scalar("select disno from tblipddischarge where IPD_ID=" & id)))
        Assert.Equal(1, Db.Query("select * from tblipddischargemed where headerid=" & CInt(d("disid"))).Rows.Count)
    End Sub

    ''' <summary>
    ''' The summary fills heads and medicines, previews, then discharges with a confirmation.
    ''' </summary>
    <Fact>
    Public Sub DischargeSummaryWritesHeadsAndMedicinesDischargesAndPrints()
        Ready()
        Dim m As New Masters
        Dim id = m.Admit(Today.AddDays(-4).AddHours(10))
        ' A summary head whose template text the link copies into the description.
        Dim head = Insert("insert into tblds_head (dshead,dstemplete) values ('Diagnosis " & m.Tag & "','Template " & m.Tag & "')")
        ' Counted over this year's numbers only, the same basis the numbering test uses.
        Dim expected = NextDischargeNo(onlyThisYear:=True)
        WithLetterhead(Sub()
            Run(Sub()
                    Hub(id).btndischargesummary.PerformClick()
                    Dim f = Forms.dischargesummary_new
                    f.cmbtype.Text = "Discharged"
                    f.txtdisdate.Value = Today.AddHours(12)
                    f.cmbdoctor.SelectedValue = m.Doctor
                    ' Pressed twice with the same doctor, the names are joined with ", ".
                    f.Button3.PerformClick()
                    f.Button3.PerformClick()
                    Assert.Equal("Dr " & m.Tag & ", Dr " & m.Tag, f.txtdoctors.Text)
                    f.TabControl1.SelectedTab = f.TabPage1
                    f.cmbhead.SelectedValue = head
                    ClickLink(f.LinkLabel1)
                    Assert.Equal("Template " & m.Tag, f.txtdiscription.Text)
                    ' btnadd saves the head line straight away and says so.
                    f.btnadd.PerformClick()
                    Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
                    Assert.Equal(1, f.dgvds.Rows.Count)
                    f.TabControl1.SelectedTab = f.TabPage3
                    f.txtmedicine.Text = "Smed " & m.Tag
                    f.txtdosage.Text = "1"
                    f.cbeve.Checked = True
                    f.Button2.PerformClick()
                    Assert.Equal(1, f.dgv.Rows.Count)
                    ' Button4 previews the summary before the discharge, with the head's text and
                    ' the medicine on the page.
                    f.Button4.PerformClick()
                    Assert.IsType(Of dischargesummary)(Forms.Print.crv.ReportSource)
                    Assert.Contains("Template " & m.Tag, Page(Forms.Print.crv))
                    Assert.Contains("Smed " & m.Tag, Page(Forms.Print.crv))
                    ' Clears btnadd's earlier message, so only the discharge messages are checked.
                    Ui.Messages.Clear()
                    Ui.Answer = DialogResult.Yes
                    ' Button1 asks before discharging. With Yes it saves, and the page then
                    ' carries the new number.
                    f.Button1.PerformClick()
                    Assert.Equal({"Do You Want To Discharge Patient ?", "Success ! " & Environment.NewLine & "Changes has been saved sucessfully."}, Ui.Messages)
                    Assert.Contains(expected, Page(Forms.Print.crv))
                    Assert.Contains("Smed " & m.Tag, Page(Forms.Print.crv))
                    f.Close()
                End Sub)
        End Sub)
        Dim d = Db.Query("select * from tblipddischarge where IPD_ID=" & id).Rows(0)
        Assert.Equal({expected, "Discharged", "Dr " & m.Tag & ", Dr " & m.Tag}, {"disno", "distype", "doctors"}.Select(Function(c) CStr(d(c))).ToArray())
        ' entrydate takes the chosen discharge time, 12:00 today.
        Assert.Equal(Today.AddHours(12), CDate(d("entrydate")))
        ' The summary's heads and medicines are found by the admission id as headerid, unlike the
        ' ticket's medicines, which are found by disid.
        Dim hd = Db.Query("select * from tblipddischarge_heads where headerid=" & id).Rows(0)
        Assert.Equal({"Diagnosis " & m.Tag, "Template " & m.Tag, "1"}, {"dsnhead", "dsndisc", "sno"}.Select(Function(c) CStr(hd(c))).ToArray())
        Dim md = Db.Query("select * from tblipddischargemed where headerid=" & id).Rows(0)
        ' Only evening was ticked, so mor is 0 and eve is 1; f1 is 1.
        Assert.Equal({"Smed " & m.Tag, "0", "1", "1"}, {"med", "mor", "eve", "f1"}.Select(Function(c) CStr(md(c))).ToArray())
        ' The save logs DISSUM_EDIT_ plus the discharge's disid.
        Assert.Equal(1, Db.Query("select * from tbluserlog where levent='DISSUM_EDIT_" & CStr(d("disid")) & "'").Rows.Count)
    End Sub

    ''' <summary>
    ''' Each of the hub's prints shows the patient, and no print raises a message box.
    ''' </summary>
    <Fact>
    Public Sub HubPrintsAdmissionFormRiskBondsReceiptAndDischargeSummary()
        Ready()
        Dim m As New Masters
        Dim id = m.Admit(Today.AddDays(-4).AddHours(10))
        ' One bill line and one receipt of 100 give the receipt print something to show.
        Money(id, m.Patient, {{1, 100}}, {100}, 0, 0)
        ' The discharge is written directly with the next number, and a medicine is placed under
        ' its disid for the discharge print to show.
        Dim dis = Insert("insert into tblipddischarge values (1,getdate()," & id & ",'Dx " & m.Tag & "','','','','','','','','','','Discharged','" & NextDischargeNo() & "','')")
        Db.Query("insert into tblipddischargemed (headerid,med,com,dose,unit,mor,aft,eve,freq,intake,duration) values (" & dis & ",'Pmed " & m.Tag & "','','1','',1,0,0,'','','')")
        WithLetterhead(Sub()
            Run(Sub()
                    Dim u = Hub(id)
                    ' All three prints show the patient's name. After the loop the viewer holds
                    ' the last one, ipdriskbond2.
                    For Each b In {u.btnprintadmission, u.btnprintriskbond1, u.btnprintriskbond2}
                        b.PerformClick()
                        Assert.True(Forms.Print.Visible)
                        Assert.Contains("IPD " & m.Tag, Page(Forms.Print.crv))
                    Next
                    Assert.IsType(Of ipdriskbond2)(Forms.Print.crv.ReportSource)
                    ' Picks the first receipt in the hub's combo, which is the one Money numbered
                    ' "Z" plus the id.
                    u.cmbreceipt.SelectedIndex = 0
                    u.btnprintreceipt.PerformClick()
                    Assert.IsType(Of ipdreceipt)(Forms.Print.crv.ReportSource)
                    Assert.Contains("Z" & id, Page(Forms.Print.crv))
                    u.btnprintdischarge.PerformClick()
                    Assert.IsType(Of dischargesummary)(Forms.Print.crv.ReportSource)
                    Assert.Contains("Pmed " & m.Tag, Page(Forms.Print.crv))
                    Assert.Empty(Ui.Messages)
                End Sub)
        End Sub)
    End Sub

    ''' <summary>
    ''' An IPD TPA rate is added, listed, re-rated and deleted.
    ''' </summary>
    <Fact>
    Public Sub TpaRatesForIpdHeadsAddEditListAndDelete()
        Ready()
        Dim m As New Masters
        Run(Sub()
                Forms.MDIParent1.mnutparateipd.PerformClick()
                Dim f = Forms.frmtparateipdvb
                ' cmbtpaadd chooses the TPA for a new rate, and cmbtpa chooses whose rates Button1
                ' lists.
                f.cmbtpaadd.SelectedValue = m.Tpa
                f.cmbtest.SelectedValue = m.Head
                f.txtrate.Text = "750"
                f.txtcode.Text = "C-" & m.Tag
                f.btnadd_billing.PerformClick()
                Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
                f.cmbtpa.SelectedValue = m.Tpa
                f.Button1.PerformClick()
                ' The TPA is new, so it has only this rate.
                Assert.Equal(1, f.dgv1.Rows.Count)
                Dim row = f.dgv1.Rows(0)
                ' Cells 3, 4 and 6 hold the TPA, the head and the code; cell 5 holds the rate.
                Assert.Equal({"TPA " & m.Tag, "Bed " & m.Tag, "C-" & m.Tag}, {CStr(row.Cells(3).Value), CStr(row.Cells(4).Value), CStr(row.Cells(6).Value)})
                Assert.Equal(750, Val(row.Cells(5).Value))
                ' A click in column 0 loads the rate. The same add button then updates it, and a
                ' single row of 700 remains.
                ClickCell(f.dgv1, 0, 0)
                f.txtrate.Text = "700"
                f.btnadd_billing.PerformClick()
                Assert.Equal("Data Updated Successfully", Ui.Messages.Last())
                Assert.Equal(700, Val(f.dgv1.Rows(0).Cells(5).Value))
            End Sub)
        Dim r = Db.Query("select * from tbltparate_ipd where tpaid=" & m.Tpa).Rows
        Assert.Equal(1, r.Count)
        Assert.Equal({m.Head, 700}, {CInt(r(0)("itestid")), CInt(r(0)("irate"))})
        Run(Sub()
                Dim f = Forms.frmtparateipdvb
                Ui.Answer = DialogResult.Yes
                ' A click in column 1 deletes the rate after the Yes answer.
                ClickCell(f.dgv1, 1, 0)
                Assert.Equal({"Do You Want To Delete Data Permanently ?", "Data Deleted Successfully"}, Ui.Messages)
                Assert.Equal(0, f.dgv1.Rows.Count)
                f.Close()
            End Sub)
        Assert.Empty(Db.Query("select * from tbltparate_ipd where tpaid=" & m.Tpa).Rows)
    End Sub

    ''' <summary>A receipt of one cash amount taken from the hub; gives its number.</summary>
    Private Shared Function TakeReceipt(id As Integer, amount As String) As String
        ' The new receipt is read from the last grid row, which assumes the newest receipt is
        ' listed last.
        Hub(id).btnreceipt.PerformClick()
        Dim f = Forms.ipd_receipt
        f.dgvpayment.Rows.Add(Nothing, amount, "Cash", "")
        f.btnsaverec.PerformClick()
        Return CStr(f.dgvreceipt.Rows(f.dgvreceipt.Rows.Count - 1).Cells("rhno").Value)
    End Function

    ''' <summary>A cash refund recorded from the hub; gives its number.</summary>
    Private Shared Function GiveRefund(id As Integer, amount As String) As String
        ' The new refund is read from the last grid row in the same way.
        Hub(id).btnrefund.PerformClick()
        Dim f = Forms.ipd_refund
        f.txtrefundamt.Text = amount
        f.txtrefundmode.Text = "Cash"
        f.Button11.PerformClick()
        Return CStr(f.dgvrefund.Rows(f.dgvrefund.Rows.Count - 1).Cells("refundno").Value)
    End Function

    ''' <summary>
    ''' Numbers: admissions IPD yy/n from the newest IPD yy/ number, receipts R yy/n, refunds RF yy/n from the newest
    ''' refund, discharges D yy/n whether written by the summary or by the ticket; an edit keeps its number.
    ''' </summary>
    <Fact>
    Public Sub AdmissionReceiptRefundAndDischargeNumbersFollowOnEachOther()
        ' Admissions, receipts, refunds and discharges are each numbered consecutively by their
        ' own rule.
        Ready()
        Dim m As New Masters
        Dim yy = CInt(Now.ToString("yy"))
        Dim sn As New List(Of String), ids As New List(Of Integer)
        For i = 0 To 2
            ' Before the second new admission, an "X" numbered admission is written directly. The
            ' IPD numbers still run n, n+1, n+2.
            If i = 1 Then m.Admit(Today) 'an admission numbered otherwise (not IPD yy/) comes between
            Run(Sub()
                    NewAdmission(m).btnsave.PerformClick()
                    ids.Add(CInt(Forms.ipdupdate.txtid.Text))
                    sn.Add(Forms.ipdupdate.txtsn.Text)
                End Sub)
        Next
        Dim n = CInt(sn(0).Split("/"c)(1))
        Assert.Equal({"IPD" & yy & "/" & n, "IPD" & yy & "/" & (n + 1), "IPD" & yy & "/" & (n + 2)}, sn.ToArray())
        Dim receipts As New List(Of String), refunds As New List(Of String)
        Run(Sub()
                ' Receipts and refunds are taken in turn for each admission. Each series still
                ' runs on by one, so the two do not share a counter.
                For Each id In ids
                    receipts.Add(TakeReceipt(id, "100"))
                    refunds.Add(GiveRefund(id, "10"))
                Next
            End Sub)
        Dim r = CInt(receipts(0).Split("/"c)(1))
        Assert.Equal({"R" & yy & "/" & r, "R" & yy & "/" & (r + 1), "R" & yy & "/" & (r + 2)}, receipts.ToArray())
        Dim p = refunds(0).Split("/"c)
        ' The refund prefix is taken from the first number, and only the part after "/" is
        ' expected to grow.
        Assert.Equal({refunds(0), p(0) & "/" & (CInt(p(1)) + 1), p(0) & "/" & (CInt(p(1)) + 2)}, refunds.ToArray())
        ' Read before any discharge is saved. Summary, ticket and summary on the three admissions
        ' then give d, d+1 and d+2, one sequence for both screens.
        Dim first = NextDischargeNo(onlyThisYear:=True)
        Dim d = CInt(first.Split("/"c)(1))
        WithLetterhead(Sub()
            Run(Sub()
                    ' Yes answers the summary's "Do You Want To Discharge Patient ?" prompt.
                    Ui.Answer = DialogResult.Yes
                    Hub(ids(0)).btndischargesummary.PerformClick()
                    Forms.dischargesummary_new.Button1.PerformClick()
                    Hub(ids(1)).btndischargeticket.PerformClick()
                    Forms.dischargeticket.Button1.PerformClick()
                    Hub(ids(2)).btndischargesummary.PerformClick()
                    Forms.dischargesummary_new.Button1.PerformClick()
                    'Saved again, a discharge keeps its number.
                    Hub(ids(1)).btndischargeticket.PerformClick()
                    Forms.dischargeticket.Button1.PerformClick()
                    Forms.dischargeticket.Close()
                    ' Both screens are closed so later tests open them afresh.
                    Forms.dischargesummary_new.Close()
                End Sub)
        End Sub)
        Dim numbers = ids.Select(Function(i) CStr(Scalar("select disno from tblipddischarge where IPD_ID=" & i))).ToArray()
        Assert.Equal({first, "D" & yy & "/" & (d + 1), "D" & yy & "/" & (d + 2)}, numbers)
        ' The ticket's second save kept its number on the admission header too.
        Assert.Equal(numbers(1), CStr(Scalar("select discharge from tblIPD_Header where IPD_ID=" & ids(1))))
    End Sub

    ''' <summary>
    ''' A head's rate and code come from the TPA's IPD rate when the admission's TPA has one, else from the head;
    ''' the quantity is the stay in days rounded up to a half day; the stored amount is quantity times rate.
    ''' </summary>
    <Fact>
    Public Sub ChargeRateComesFromTheAdmissionsTpaAndQuantityFromTheStay()
        ' The charge rate comes from the TPA's rate or the head's own, and the quantity from the
        ' stay.
        Ready()
        Dim m As New Masters
        ' Another TPA with rate 600 and code O-tag. The masters' own TPA has no IPD rate, so plain
        ' falls back to the head's 1000 and H-tag.
        Dim other = Insert("insert into tbltpacompany (tpaname) values ('Other " & m.Tag & "')")
        Db.Query("insert into tbltparate_ipd (tpaid,itestid,irate,icode) values (" & other & "," & m.Head & ",600,'O-" & m.Tag & "')")
        Dim plain = m.Admit(Today.AddDays(-1))
        Dim covered = m.Admit(Today.AddDays(-1))
        ' Only the covered admission is moved to the other TPA, through its incco column.
        Db.Query("update tblIPD_Header set incco='" & other & "' where IPD_ID=" & covered)
        ' Sets the in and out times and reads the quantity the screen worked out from them.
        Dim qty = Function(f As ipd_charges, inAt As Date, outAt As Date) As String
                      f.txtindate.Value = inAt
                      f.txtoutdate.Value = outAt
                      Return f.txtqty.Text
                  End Function
        Run(Sub()
                Dim f = Charges(plain, m)
                Assert.Equal({1000.0, "H-" & m.Tag}, {Val(f.txtrate.Text), f.txtipdcode.Text})
                Dim t = Today.AddHours(10)
                ' 0 hours gives 0. 6 h is 0.25 day, which rounds to 0.5. 18 h is 0.75, which
                ' rounds to 1. One day and one minute gives 1.5, and three days gives 3. The last
                ' times stay set, so the add saves 3 × 1000 = 3000.
                Assert.Equal({"0", "0.5", "1", "1.5", "3"}, {qty(f, t, t), qty(f, t, t.AddHours(6)), qty(f, t, t.AddHours(18)), qty(f, t, t.AddDays(1).AddMinutes(1)), qty(f, t, t.AddDays(3))})
                f.btnadd_billing.PerformClick()
                f = Charges(covered, m)
                Assert.Equal({600.0, "O-" & m.Tag}, {Val(f.txtrate.Text), f.txtipdcode.Text})
                ' A quantity typed by hand is used as it is: 2.5 × 600 = 1500.
                f.txtqty.Text = "2.5"
                f.btnadd_billing.PerformClick()
                Assert.Equal("1500", f.Label5.Text)
                f.Close()
            End Sub)
        Assert.Equal({3D, 1000D, 3000D}, Db.Query("select qty,rate,amount from tblIpdBillingDetails where IPD_ID=" & plain).Rows(0).ItemArray.Select(Function(x) CDec(x)).ToArray())
        Assert.Equal({2.5D, 600D, 1500D}, Db.Query("select qty,rate,amount from tblIpdBillingDetails where IPD_ID=" & covered).Rows(0).ItemArray.Select(Function(x) CDec(x)).ToArray())
    End Sub

    ''' <summary>
    ''' Rights: a charge line is deleted and a receipt edited by the user who entered it or by an admin; the
    ''' Edit and Delete columns show with EDIT and DELETE in the level, bulk delete with bulk_delete in the access.
    ''' </summary>
    <Fact>
    Public Sub EditAndDeleteRightsFollowTheUserAndTheLevel()
        ' Who may edit or delete a line, and which columns each level shows.
        Ready()
        Dim m As New Masters
        Dim id = m.Admit(Today.AddDays(-1))
        ' nurseA and nurseB have the same role and level. The clerk's level is only VIEW.
        For Each u In {"A", "B"}
            NewUser("nurse" & u & m.Tag, "nurse", "EDIT,DELETE")
        Next
        NewUser("clerk" & m.Tag, "clerk", "VIEW")
        ' Finally logs the admin back in even when an assertion fails, since the other tests
        ' expect the admin.
        Try
            Db.LogIn("nurseA" & m.Tag, "admin")
            Run(Sub()
                    ' nurseA enters a charge with the head's defaults and a receipt of 100.
                    Charges(id, m).btnadd_billing.PerformClick()
                    TakeReceipt(id, "100")
                End Sub)
            Db.LogIn("nurseB" & m.Tag, "admin")
            Run(Sub()
                    Dim c = Charges(id, m)
                    ' nurseB's level shows the Delete column. Deleting nurseA's charge and opening
                    ' nurseA's receipt are both refused, and the receipt is not loaded.
                    Assert.True(c.dgvbilling.Columns(1).Visible)
                    ClickCell(c.dgvbilling, 1, 0)
                    Hub(id).btnreceipt.PerformClick()
                    ClickCell(Forms.ipd_receipt.dgvreceipt, 0, 0)
                    Assert.Equal({"Permission Not Available.", "Permission Not Available."}, Ui.Messages)
                    Assert.Equal("", Forms.ipd_receipt.txtrhid.Text)
                End Sub)
            Db.LogIn("nurseA" & m.Tag, "admin")
            Run(Sub()
                    Hub(id).btnreceipt.PerformClick()
                    ' nurseA may open her own receipt and delete her own charge line.
                    ClickCell(Forms.ipd_receipt.dgvreceipt, 0, 0)
                    Assert.NotEqual("", Forms.ipd_receipt.txtrhid.Text)
                    Ui.Answer = DialogResult.Yes
                    Dim c = Charges(id, m)
                    ClickCell(c.dgvbilling, 1, 0)
                    Assert.Equal({"Do You Want To Delete Data Permanently ?", "Data Deleted Successfully"}, Ui.Messages)
                End Sub)
            Assert.Empty(Db.Query("select * from tblIpdBillingDetails where IPD_ID=" & id).Rows)
            Db.LogIn("clerk" & m.Tag, "admin")
            Run(Sub()
                    Dim c = Charges(id, m)
                    ' Under VIEW, the Edit and Delete columns are hidden on charges and receipts.
                    Assert.Equal({False, False}, {c.dgvbilling.Columns(0).Visible, c.dgvbilling.Columns(1).Visible})
                    Hub(id).btnreceipt.PerformClick()
                    Assert.Equal({False, False}, {Forms.ipd_receipt.dgvreceipt.Columns(0).Visible, Forms.ipd_receipt.dgvreceipt.Columns(1).Visible})
                    ' The lists are closed and reopened so that they load under the clerk's level.
                    ' The clerk's access has no bulk_delete, so the bulk delete button is hidden
                    ' too.
                    Forms.frmIPDreport.Close()
                    Forms.MDIParent1.mnuipdreport.PerformClick()
                    Assert.False(Forms.frmIPDreport.dgv.Columns(1).Visible)
                    Forms.ipdreport_discharged.Close()
                    Forms.MDIParent1.mnuipddischarged.PerformClick()
                    Assert.Equal({False, False}, {Forms.ipdreport_discharged.dgv.Columns(1).Visible, Forms.ipdreport_discharged.Button1.Visible})
                    Forms.frmIPDreport.Close()
                    Forms.ipdreport_discharged.Close()
                    Forms.ipd_receipt.Close()
                    c.Close()
                End Sub)
        Finally
            Db.LoginAsAdmin()
        End Try
    End Sub
End Class
