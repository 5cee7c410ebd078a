' Drives the billing screens end to end through their menu items, and checks both what the forms
' show and the rows they leave in the database. Each test calls Ready first and builds its own
' rows, tagged with the time of day. It then performs form actions inside Ui.Run and reads tables
' back with Db.Query and Scalar between runs. The assertions treat Ui.Messages as holding the
' messages of the latest Ui.Run only, and Ui.Answer supplies the reply to the yes/no questions
' that clicks raise. A form left open by one Ui.Run is reached again through Forms by the next
' Ui.Run in the same test.
Imports billing1

''' <summary>
''' Test billing (frmSalesInvoiceEntry) with its payments, TPA test rates (frmtparatetest), OT billing,
''' the eye day-care discharge (DischargeEntry) and vouchers (frmvoucher, accounts from frmaccountmaster).
''' </summary>
Public Class BillingTests

    ''' <summary>
    ''' Db.Ready, then the modules a licence naming "test_billing" and "ipd_full" enables: what login.get_firm
    ''' does for such a licence, which the tests can't hold.
    ''' </summary>
    Private Shared Sub Ready()
        Db.Ready()
        Ui.Run(Sub()
                   ' The menu items and the frmBG group boxes are switched on directly, so the
                   ' screens open without any licence check; a disabled item would ignore
                   ' PerformClick in Open.
                   Forms.MDIParent1.menu_testbilling.Enabled = True
                   Forms.frmBG.GroupBox2.Enabled = True
                   Forms.MDIParent1.menu_ipd.Enabled = True
                   Forms.frmBG.GroupBox3.Enabled = True
               End Sub)
    End Sub

    ''' <summary>Opens a screen through its menu item, afresh (an instance left open by a failed test is closed first).</summary>
    Private Shared Function Open(Of T As Form)(menu As ToolStripMenuItem) As T
        ' Leftovers are closed first because Single below throws when more than one form of type T
        ' is open. It also throws when the menu click opened nothing.
        For Each old In Application.OpenForms.OfType(Of T).ToList()
            old.Close()
        Next
        menu.PerformClick()
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    ''' <summary>A TPA, a test category, a test with its rate, a doctor and a patient for test billing.</summary>
    Private Class LabRows
        ''' <summary>
        ''' Tpa gets a test rate of 180 with code TC-tag, while Other is a second TPA with no rate
        ''' row, so invoices under it fall back to the list rate of 250. Each field holds what
        ''' Insert returns for its row, and the tests compare these with the id columns of saved
        ''' rows.
        ''' </summary>
        Public Tpa, Other, Category, Test, Doctor, Patient As Integer
        Public Sub New(tag As String)
            Tpa = Insert("insert into tbltpacompany (tpaname) values ('TPA " & tag & "')")
            Other = Insert("insert into tbltpacompany (tpaname) values ('Cash " & tag & "')")
            Category = Insert("insert into tblparticular_category (pcname) values ('Haem " & tag & "')")
            Test = Insert("insert into tblparticular (name,rate,unit,category) values ('CBC " & tag & "',250,'Nos'," & Category & ")")
            Doctor = Insert("insert into tblhospital_doctors (hdname,department,degree,docregno,reg,opd,emerg) values ('Dr " & tag & "','Path','MD','R',0,0,0)")
            ' The pid is the last five characters of the tag ("L123456" gives "23456"), and the
            ' mobile is "98" & tag, which NewInvoice types into TextBox2 to find this patient.
            Patient = Insert("insert into tblpatient (edate,pid,name,mobile,gender,age,adress) values ('2024-01-02','" & Right(tag, 5) & "','Pat " & tag & "','98" & tag & "','Male',40,'Street " & tag & "')")
            Db.Query("insert into tbltparate_test (tpaid,testid,trate,tcode) values (" & Tpa & "," & Test & ",180,'TC-" & tag & "')")
        End Sub
    End Class

    ''' <summary>Opens test billing, finds the patient and the doctor, and adds qty of the test under the TPA.</summary>
    Private Shared Function NewInvoice(r As LabRows, tag As String, tpa As Integer, qty As String) As frmSalesInvoiceEntry
        Dim f = Open(Of frmSalesInvoiceEntry)(Forms.MDIParent1.mnutestbilling)
        ' The patient is found by the mobile LabRows gave it and the doctor by name; PickByEnter
        ' is handed the row id expected in each list.
        f.TextBox2.Text = "98" & tag
        PickByEnter(f.lstproduct, CStr(r.Patient))
        f.txtdoctor.Text = "Dr " & tag
        PickByEnter(f.lstdoctor, CStr(r.Doctor))
        ' The payer decides the price: r.Tpa gives 180 with its code, r.Other the list rate of
        ' 250.
        f.cmbtpa.SelectedValue = tpa
        Focus(f.txtproduct)
        f.txtproduct.Text = "CBC " & tag
        PickByEnter(f.lststudent, CStr(r.Test))
        f.txtqty.Text = qty
        f.btnadd.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub TestBillingSavesTheInvoiceTakesPaymentsAndPrints()
        Ready()
        ' The tag comes from the time of day, so runs at least a second apart get different names,
        ' mobiles and codes.
        Dim tag = "L" & Now.ToString("HHmmss")
        Dim r As New LabRows(tag)
        Dim invid As Integer
        Ui.Run(Sub()
                   Dim f = NewInvoice(r, tag, r.Tpa, "2")
                   Assert.Equal(CStr(r.Patient), f.txtpatientid.Text)
                   Assert.Equal("PAT " & UCase(tag), f.txtname.Text)
                   Assert.Equal(CStr(r.Doctor), f.txtdocid.Text)
                   ' 2 × the TPA rate of 180 gives 360; the list rate of 250 would have given 500.
                   Assert.Equal("360", f.txtsubtotal.Text)
                   f.btnsave.PerformClick()
                   Assert.Empty(Ui.Messages)
                   ' After a save with no message, the payment panel is shown, and its amount
                   ' field already holds the invoice total.
                   Assert.True(f.Panel2.Visible)
                   Assert.Equal("360", f.txttamount.Text)
                   invid = CInt(f.txtid.Text)
               End Sub)
        Dim h = Db.Query("select * from tblOPDInvoiceHeader where id=" & invid).Rows(0)
        ' The number starts with T, the two-digit year as an integer and a slash, so 2024 gives
        ' "T24/"; CInt drops a leading zero, as in "T9/" for 2009.
        Assert.StartsWith("T" & CInt(Now.ToString("yy")) & "/", CStr(h("invno")))
        Assert.Equal(r.Patient, CInt(h("clientid")))
        Assert.Equal(r.Doctor, CInt(h("f1")))
        Assert.Equal(r.Tpa, CInt(h("f3")))
        Assert.Equal(360D, CDec(h("total")))
        Dim d = Db.Query("select * from tblOPDInvoiceDetails where headerid=" & invid)
        Assert.Equal(1, d.Rows.Count)
        ' The detail row keeps the test's category id in productid and the TPA's code in
        ' description, next to the quantity and the TPA price.
        Assert.Equal(r.Category, CInt(d.Rows(0)("productid")))
        Assert.Equal("TC-" & tag, CStr(d.Rows(0)("description")))
        Assert.Equal({2D, 180D, 360D}, {CDec(d.Rows(0)("qty")), CDec(d.Rows(0)("price")), CDec(d.Rows(0)("amount"))})

        ' A payment, then its edit through the grid's Edit column.
        Ui.Run(Sub()
                   Dim f = Forms.frmSalesInvoiceEntry
                   f.txttamount.Text = "200"
                   f.txttmode.Text = "Cash"
                   f.txttremark.Text = "first " & tag
                   f.Button1.PerformClick()
                   Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
                   Assert.Equal(1, f.dgvt.Rows.Count)
                   ' Column 0 of dgvt is its Edit column: clicking it loads the payment into the
                   ' fields, so the next Button1 click updates that row instead of adding one.
                   ClickCell(f.dgvt, 0, 0)
                   f.txttamount.Text = "250"
                   f.Button1.PerformClick()
                   Assert.Equal("Data Updated Successfully", Ui.Messages.Last())
                   Assert.Equal("250", f.txtpaidamount_main.Text)
               End Sub)
        Dim t = Db.Query("select * from tblOPDInvoicereceipt where headerid=" & invid)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(250D, CDec(t.Rows(0)("tamount")))
        ' The header still holds the first payment of 200, because editing a payment leaves the
        ' header alone; only the save-and-print below brings it to 250.
        Assert.Equal(200D, CDec(Scalar("select paidamount from tblOPDInvoiceHeader where id=" & invid)))

        ' Save and print: the invoice is saved again (with the paid total) and shown in Print.
        Ui.Run(Sub()
                   ' Yes answers the print question, so the Print form is open and shows the test
                   ' line when the assertions below run.
                   Ui.Answer = DialogResult.Yes
                   Forms.frmSalesInvoiceEntry.Button4.PerformClick()
                   Assert.Equal({"Do you want print receipt ?"}, Ui.Messages)
                   Assert.True(Forms.Print.Visible)
                   Assert.Contains("CBC " & tag, Page(Forms.Print.crv))
                   Forms.Print.Close()
                   Forms.frmSalesInvoiceEntry.Close()
               End Sub)
        Assert.Equal(250D, CDec(Scalar("select paidamount from tblOPDInvoiceHeader where id=" & invid)))
        ' Saving again keeps a single detail row, so the details are not duplicated.
        Assert.Equal(1, Db.Query("select * from tblOPDInvoiceDetails where headerid=" & invid).Rows.Count)
    End Sub

    <Fact>
    Public Sub TpaTestRatesAreAddedListedEditedAndDeleted()
        Ready()
        Dim tag = "R" & Now.ToString("HHmmss")
        Dim tpa = Insert("insert into tbltpacompany (tpaname) values ('TPA " & tag & "')")
        Dim test = Insert("insert into tblparticular (name,rate,unit,category) values ('LFT " & tag & "',400,'Nos',0)")
        Ui.Run(Sub()
                   Dim f = Open(Of frmtparatetest)(Forms.MDIParent1.mnutparatetest)
                   ' cmbtpaadd and cmbtest are the entry fields, while cmbtpa with Button1 lists
                   ' one TPA's rates in dgv1.
                   f.cmbtpaadd.SelectedValue = tpa
                   f.cmbtest.SelectedValue = test
                   f.txtrate.Text = "320"
                   f.txtcode.Text = "C-" & tag
                   f.btnadd_billing.PerformClick()
                   Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
                   f.cmbtpa.SelectedValue = tpa
                   f.Button1.PerformClick()
                   Assert.Equal(1, f.dgv1.Rows.Count)
                   ' The grid's "doctor" column carries the test name.
                   Assert.Equal("LFT " & tag, f.dgv1.Rows(0).Cells("doctor").Value)
                   ' Column 0 loads the row for editing, filling the TPA and showing the rate with
                   ' two decimals. The next save then updates that same row, as the single row
                   ' read back below confirms.
                   ClickCell(f.dgv1, 0, 0)
                   Assert.Equal("TPA " & tag, f.cmbtpaadd.Text)
                   Assert.Equal("320.00", f.txtrate.Text)
                   f.txtrate.Text = "300"
                   f.btnadd_billing.PerformClick()
                   Assert.Equal("Data Updated Successfully", Ui.Messages.Last())
               End Sub)
        Dim rate = Db.Query("select * from tbltparate_test where tpaid=" & tpa)
        Assert.Equal(1, rate.Rows.Count)
        Assert.Equal({test, 300}, {CInt(rate.Rows(0)("testid")), CInt(rate.Rows(0)("trate"))})
        Assert.Equal("C-" & tag, rate.Rows(0)("tcode"))
        Ui.Run(Sub()
                   Dim f = Forms.frmtparatetest
                   Ui.Answer = DialogResult.Yes
                   ' Column 1 deletes: with Yes as the answer, both the confirmation and the
                   ' result message appear, and the grid is refilled empty.
                   ClickCell(f.dgv1, 1, 0)
                   Assert.Equal({"Do You Want To Delete Data Permanently ?", "Data Deleted Successfully"}, Ui.Messages)
                   Assert.Equal(0, f.dgv1.Rows.Count)
                   f.Close()
               End Sub)
        Assert.Equal(0, Db.Query("select * from tbltparate_test where tpaid=" & tpa).Rows.Count)
    End Sub

    ''' <summary>A patient with an appointment (OT billing and the day-care discharge find only those).</summary>
    Private Shared Function AppointedPatient(tag As String) As Integer
        ' The mobile starts with 97 and the gender is Female, which the discharge test checks
        ' through rbfemale; calling this twice with one tag makes namesakes.
        Dim id = Insert("insert into tblpatient (edate,pid,name,mobile,gender,age,adress) values ('2024-01-02','" & Right(tag, 5) & "','Pat " & tag & "','97" & tag & "','Female',52,'Road " & tag & "')")
        Db.Query("insert into tblappointment (patient_id,adate,amount,d_status) values (" & id & ",'2024-01-02',0,0)")
        Return id
    End Function

    <Fact>
    Public Sub OtBillingBillsAPackageAndPrintsTheInvoice()
        Ready()
        Dim tag = "O" & Now.ToString("HHmmss")
        Dim patient = AppointedPatient(tag)
        Dim invno As Integer
        Ui.Run(Sub()
                   Dim f = Open(Of OTBillingEntry)(Forms.MDIParent1.mnuotbilling)
                   ' txtchallan opens with the next OT invoice number, which the saved header must
                   ' carry and which goes up by one after the save.
                   invno = CInt(f.txtchallan.Text)
                   ' Typing the name is enough to fill the patient id, as only one appointed
                   ' patient has this tagged name at this point.
                   f.txtname.Text = "Pat " & tag
                   Assert.Equal(CStr(patient), f.txtpatientid.Text)
                   f.cmbitem.Text = "General Package" 'Create DB's
                   f.btnadd.PerformClick()
                   ' The General Package adds three detail lines totalling 18000; the anaesthesia
                   ' line is among them, since it shows on the printed page.
                   Assert.Equal("18000", f.txtgtotal.Text)
                   f.cmbpayment.Text = "Cash"
                   Ui.Answer = DialogResult.Yes
                   f.btnsave.PerformClick()
                   ' One click gives both the save notice and the print question; with Yes, the
                   ' Print form is left open for the check below.
                   Assert.Equal({"Data Saved", "Do you want print receipt ?"}, Ui.Messages)
                   Assert.Contains("Anaesthesia", Page(Forms.Print.crv))
                   Forms.Print.Close()
                   Assert.Equal(CStr(invno + 1), f.txtchallan.Text)
               End Sub)
        Dim h = Db.Query("select * from tblbillingheader where patientid=" & patient).Rows(0)
        Assert.Equal({invno, 18000}, {CInt(h("invno")), CInt(h("total"))})
        Assert.Equal(Today, CDate(h("edate")).Date)
        Assert.Equal(3, Db.Query("select * from tblbillingdetails where headerid=" & CInt(h("id"))).Rows.Count)

        ' The bill by id (PP_Filldetails) loads with its date and saves back over itself.
        Db.Query("update tblbillingheader set edate='2024-01-05' where id=" & CInt(h("id")))
        Ui.Run(Sub()
                   Dim f = Forms.OTBillingEntry
                   f.PP_Filldetails(CStr(h("id")))
                   Assert.Equal({CStr(invno), "18000", "2024-01-05"}, {f.txtchallan.Text, f.txtgtotal.Text, f.DateTime1.Value.ToString("yyyy-MM-dd")})
                   f.txtremarks.Text = "redone " & tag
                   ' No skips the print, yet the question is still asked, so the message list is
                   ' the same as on the first save.
                   Ui.Answer = DialogResult.No
                   f.btnsave.PerformClick()
                   Assert.Equal({"Data Saved", "Do you want print receipt ?"}, Ui.Messages)
               End Sub)
        h = Db.Query("select * from tblbillingheader where patientid=" & patient).Rows(0)
        Assert.Equal({"redone " & tag, "2024-01-05"}, {CStr(h("remarks")), CDate(h("edate")).ToString("yyyy-MM-dd")})
        ' The remarks change while the stored date and the three detail lines stay, so the second
        ' save updated the bill in place rather than adding one.
        Assert.Equal(3, Db.Query("select * from tblbillingdetails where headerid=" & CInt(h("id"))).Rows.Count)
    End Sub

    <Fact>
    Public Sub DayCareDischargeIsSavedAndPrinted()
        Ready()
        Dim tag = "D" & Now.ToString("HHmmss")
        Dim patient = AppointedPatient(tag)
        Dim refno As Integer
        Ui.Run(Sub()
                   Dim f = Open(Of DischargeEntry)(Forms.MDIParent1.mnudischargeentry)
                   refno = CInt(f.txtchallan.Text)
                   f.txtname.Text = "Pat " & tag
                   Assert.Equal(CStr(patient), f.txtpatientid.Text)
                   ' rbfemale follows the gender stored with the patient.
                   Assert.True(f.rbfemale.Checked)
                   f.txtdiagnosis_re.Text = "Cataract " & tag
                   f.txtiol_re.Text = "PCIOL 21D"
                   f.txtprocedure_re.Text = "Phaco " & tag
                   Ui.Answer = DialogResult.Yes
                   f.btnsave.PerformClick()
                   Assert.Equal({"Data Saved Successfully", "Do you want print receipt ?"}, Ui.Messages)
                   Assert.Contains("Phaco " & tag, Page(Forms.Print.crv))
                   Forms.Print.Close()
                   ' The form is cleared after a discharge is saved.
                   Assert.Equal("", f.txtname.Text)
               End Sub)
        Dim d = Db.Query("select * from tbldischarge where patientid=" & patient).Rows(0)
        ' refno is compared as text: the stored value must equal the number that txtchallan
        ' showed.
        Assert.Equal(CStr(refno), d("refno"))
        ' Day-Care is the admission type this screen writes.
        Assert.Equal({"Day-Care", "Cataract " & tag, "PCIOL 21D"}, {d("atype"), d("diagnosis_re"), d("iol_re")})
        Assert.Equal(Today, CDate(d("adate")).Date)

        ' The discharge by id (PP_Filldetails) loads with its dates and its patient, though another patient of the
        ' same name has an appointment, and saves back over itself.
        Dim namesake = AppointedPatient(tag)
        ' The discharge is moved to the namesake, with other dates. A load that looked the patient
        ' up by name would pick the first patient and fail the last assertion.
        Db.Query("update tbldischarge set adate='2024-01-03', sdate='2024-01-04', patientid=" & namesake & " where id=" & CInt(d("id")))
        Ui.Run(Sub()
                   Dim f = Forms.DischargeEntry
                   f.PP_Filldetails(CStr(d("id")))
                   Assert.Equal({"2024-01-03", "2024-01-04"}, {f.txtadate.Value.ToString("yyyy-MM-dd"), f.txtsdate.Value.ToString("yyyy-MM-dd")})
                   f.txtprocedure_re.Text = "Redo " & tag
                   Ui.Answer = DialogResult.No
                   f.btnsave.PerformClick()
                   ' An existing discharge reports an update, not a new save.
                   Assert.Equal({"Data Updated Successfully", "Do you want print receipt ?"}, Ui.Messages)
               End Sub)
        d = Db.Query("select * from tbldischarge where id=" & CInt(d("id"))).Rows(0)
        Assert.Equal({"Redo " & tag, "2024-01-03", "2024-01-04"}, {CStr(d("procedure_re")), CDate(d("adate")).ToString("yyyy-MM-dd"), CDate(d("sdate")).ToString("yyyy-MM-dd")})
        Assert.Equal(namesake, CInt(d("patientid")))
    End Sub

    <Fact>
    Public Sub VoucherAgainstAnAccountIsEnteredEditedAndPrinted()
        Ready()
        Dim tag = "V" & Now.ToString("HHmmss")
        Dim cbid As String = Nothing
        Ui.Run(Sub()
                   Dim a = Open(Of frmaccountmaster)(Forms.MDIParent1.mnuaccountmaster)
                   a.txtname.Text = "Acc " & tag
                   ' Mobiles starting with 96 keep this account apart from the tagged patients,
                   ' whose mobiles start with 98 and 97.
                   a.txtmobile.Text = "96" & tag
                   a.txtaddress.Text = "Lane " & tag
                   a.btnsave.PerformClick()
                   Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
                   a.Close()
               End Sub)
        Dim accid = CInt(Scalar("select accid from tblaccount where accname='Acc " & tag & "'"))
        Ui.Run(Sub()
                   Dim f = Open(Of frmvoucher)(Forms.MDIParent1.mnuvoucher)
                   f.txtname.Text = "Acc " & tag
                   ' Leaving the name field looks the account up: its id comes into txtpatientid,
                   ' and Button1 reads Old for a known account.
                   Focus(f.txtname, leave:=True)
                   Assert.Equal(CStr(accid), f.txtpatientid.Text)
                   Assert.Equal("Old", f.Button1.Text)
                   f.txtpaymentfor.Text = "Receipt"
                   f.txtamt.Text = "750"
                   f.cmbpayment.Text = "UPI"
                   f.txtcnotes.Text = "rent " & tag
                   Ui.Answer = DialogResult.Yes
                   f.btnsave.PerformClick()
                   ' Only the print question is shown, so a new voucher saves without a notice.
                   Assert.Equal({"Do you want print receipt ?"}, Ui.Messages)
                   Assert.Contains("rent " & tag, Page(Forms.Print.crv))
                   ' The Print form's TextBox1 carries the saved voucher's cbid, which the test
                   ' uses to find the row.
                   cbid = Forms.Print.TextBox1.Text
                   Forms.Print.Close()
               End Sub)
        Dim v = Db.Query("select * from tblcbheader where cbid=" & cbid).Rows(0)
        Assert.Equal({CStr(accid), "Receipt", "UPI"}, {v("accid"), v("category"), v("mode")})
        ' A Receipt of 750 is stored as cr 750 with dr 0; the Payment voucher in the last test
        ' gets dr instead.
        Assert.Equal({0, 750}, {CInt(v("dr")), CInt(v("cr"))})
        Assert.StartsWith("V" & CInt(Now.ToString("yy")) & "/", CStr(v("refno")))

        ' Edit: the voucher loaded by its cbid (PP_Filldetails, which no screen calls) and saved again.
        Ui.Run(Sub()
                   Dim f = Forms.frmvoucher
                   f.PP_Filldetails(cbid)
                   Assert.Equal("750", f.txtamt.Text)
                   f.txtamt.Text = "800"
                   f.btnsave.PerformClick()
                   ' Saving a loaded voucher reports an update and still asks about printing.
                   Assert.Equal({"Data Updated Successfully", "Do you want print receipt ?"}, Ui.Messages)
                   f.btnnew.PerformClick()
                   ' btnnew must leave the category field enabled again.
                   Assert.True(f.txtpaymentfor.Enabled)
                   f.Close()
               End Sub)
        Assert.Equal(800, CInt(Scalar("select cr from tblcbheader where cbid=" & cbid)))
        ' The edit keeps the voucher's reference number.
        Assert.Equal(v("refno"), Scalar("select refno from tblcbheader where cbid=" & cbid))
    End Sub

    <Fact>
    Public Sub InvoiceAndDailyNumbersFollowTheLatestInvoice()
        Ready()
        Dim tag = "N" & Now.ToString("HHmmss")
        Dim r As New LabRows(tag)
        Dim yy = CInt(Now.ToString("yy"))
        ' The newest invoice of the year numbers the next one; the day's highest daily number the next one's.
        Db.Query("insert into tblOPDInvoiceHeader (invno,clientid,edate,total,f2) values ('T" & yy & "/900'," & r.Patient & ",'" & Today.ToString("yyyy-MM-dd") & "',0,9000)")
        Dim ids As New List(Of Integer)
        Ui.Run(Sub()
                   For n = 1 To 2
                       ' Each pass opens test billing afresh, Open closing the previous instance,
                       ' so the two invoices come from separate forms.
                       Dim f = NewInvoice(r, tag, r.Tpa, "1")
                       f.btnsave.PerformClick()
                       ids.Add(CInt(f.txtid.Text))
                   Next
                   Forms.frmSalesInvoiceEntry.Close()
               End Sub)
        Dim h = Db.Query("select invno,f2 from tblOPDInvoiceHeader where id in (" & ids(0) & "," & ids(1) & ") order by id")
        Assert.Equal({"T" & yy & "/901", "T" & yy & "/902"}, {h.Rows(0)("invno"), h.Rows(1)("invno")})
        Assert.Equal({9001, 9002}, {CInt(h.Rows(0)("f2")), CInt(h.Rows(1)("f2"))})
    End Sub

    <Fact>
    Public Sub InvoiceTotalsTakeTheTpaOrListRateTheDiscountAndOtherCharges()
        Ready()
        Dim tag = "T" & Now.ToString("HHmmss")
        Dim r As New LabRows(tag)
        Dim invid As Integer
        Ui.Run(Sub()
                   ' A payer without a rate of its own pays the list rate, with no code.
                   Dim f = NewInvoice(r, tag, r.Other, "2")
                   Assert.Equal({"250.00", ""}, {f.dgv.Rows(0).Cells("price").Value, f.dgv.Rows(0).Cells("description").Value})
                   f.cmbtpa.SelectedValue = r.Tpa
                   Focus(f.txtproduct)
                   f.txtproduct.Text = "CBC " & tag
                   PickByEnter(f.lststudent, CStr(r.Test))
                   f.btnadd.PerformClick()
                   ' Switching the payer to r.Tpa before the second add gives that line the TPA
                   ' rate and code, while the first line keeps 250.
                   Assert.Equal({"180.00", "TC-" & tag}, {f.dgv.Rows(1).Cells("price").Value, f.dgv.Rows(1).Cells("description").Value})
                   ' 680 = 2 × 250 + 1 × 180: the second line goes in with a quantity of 1, the
                   ' test leaving txtqty as the first add left it.
                   Assert.Equal("680", f.txtsubtotal.Text)
                   f.chktotaldiscount.Checked = True
                   f.txtdiscountper.Text = "10"
                   f.txtothercharges.Text = "20"
                   ' With the total discount at 10%, 680 × 10% = 68, and the grand total is 680 −
                   ' 68 + 20 other charges = 632.
                   Assert.Equal({"68", "632"}, {f.txtdiscountamount.Text, f.txtgtotal.Text})
                   f.btnsave.PerformClick()
                   Assert.Empty(Ui.Messages)
                   invid = CInt(f.txtid.Text)
                   f.Close()
               End Sub)
        Dim h = Db.Query("select * from tblOPDInvoiceHeader where id=" & invid).Rows(0)
        Assert.Equal({680, 10, 68, 20, 632}, {CInt(h("subtotal")), CInt(h("disper")), CInt(h("discount")), CInt(h("othercharges")), CInt(h("total"))})
        ' The header keeps the payer that was selected last.
        Assert.Equal(r.Tpa, CInt(h("f3")))
        Assert.Equal(2, Db.Query("select * from tblOPDInvoiceDetails where headerid=" & invid).Rows.Count)
    End Sub

    <Fact>
    Public Sub InvoiceRefusesMissingInputsADuplicateNumberAndADateAfterTheLicence()
        Ready()
        Dim tag = "E" & Now.ToString("HHmmss")
        Dim r As New LabRows(tag)
        ' This count is checked at the end: only the seeded X- header and the validity-day save
        ' may add to it.
        Dim before = CInt(Scalar("select count(*) from tblOPDInvoiceHeader"))
        Ui.Run(Sub()
                   Dim f = Open(Of frmSalesInvoiceEntry)(Forms.MDIParent1.mnutestbilling)
                   f.btnadd.PerformClick()
                   f.btnsave.PerformClick()
                   ' An add with nothing picked and a save with nothing filled in each give one
                   ' refusal.
                   Assert.Equal({"Not Product Found..", "Chould Not Save ,Pls Check The Colored Values"}, Ui.Messages)
                   f.txtpatientid.Text = CStr(r.Patient)
                   f.txtdoctor.Text = "Dr " & tag
                   PickByEnter(f.lstdoctor, CStr(r.Doctor))
                   Focus(f.txtproduct)
                   f.txtproduct.Text = "CBC " & tag
                   PickByEnter(f.lststudent, CStr(r.Test))
                   ' A zero quantity is refused at add, so the save that follows finds no product
                   ' line.
                   f.txtqty.Text = "0"
                   f.btnadd.PerformClick()
                   f.btnsave.PerformClick()
               End Sub)
        ' Skip(2) passes over the two refusals of the empty form.
        Assert.Equal({"Please Check Qty...", "No Product Found..."}, Ui.Messages.Skip(2))
        Dim existing = "X-" & tag
        ' A header with this number now exists, so typing it into txtinvno must raise the
        ' duplicate question.
        Db.Query("insert into tblOPDInvoiceHeader (invno,clientid,edate,total) values ('" & existing & "'," & r.Patient & ",'2024-01-02',0)")
        Ui.Run(Sub()
                   Dim f = Forms.frmSalesInvoiceEntry
                   f.txtqty.Text = "1"
                   f.btnadd.PerformClick()
                   f.txtinvno.Text = existing
                   f.btnsave.PerformClick()
                   Assert.Equal({"Invoice Number Already Exists.. Do You Want To Add New Invoice? "}, Ui.Messages)
               End Sub)
        Ui.Run(Sub()
                   Dim f = Forms.frmSalesInvoiceEntry
                   f.txtinvno.Clear()
                   ' frmBG.lblvalidity holds the licence's last valid date; a day past it, the
                   ' save is refused and no id is given.
                   f.txtdate.Value = CDate(Forms.frmBG.lblvalidity.Text).AddDays(1)
                   f.btnsave.PerformClick()
                   Assert.Equal({"Update Available, Please contact Admin"}, Ui.Messages)
                   Assert.Equal("", f.txtid.Text)
                   ' The validity day itself is still allowed.
                   f.txtdate.Value = CDate(Forms.frmBG.lblvalidity.Text)
                   f.btnsave.PerformClick()
                   ' The same notice is shown on the validity day, yet the invoice is saved and
                   ' gets an id.
                   Assert.Equal({"Update Available, Please contact Admin"}, Ui.Messages)
                   Assert.NotEqual("", f.txtid.Text)
                   f.Close()
               End Sub)
        ' before + 2 counts the seeded X- header and the validity-day invoice; the
        ' duplicate-number save and the save past validity add nothing.
        Assert.Equal(before + 2, CInt(Scalar("select count(*) from tblOPDInvoiceHeader")))
    End Sub

    <Fact>
    Public Sub PaymentsAreEditedAndDeletedOnlyByTheirUserOrAnAdmin()
        Ready()
        Dim tag = "P" & Now.ToString("HHmmss")
        Dim r As New LabRows(tag)
        ' The clerk is a Staff user with test_billing access and EDIT,DELETE rights; its id is
        ' what Label1 is set to below.
        Dim clerk = Insert("insert into tbluser (userid,pass,User_role,access,[level],docid) values ('clerk" & tag & "','x','Staff','test_billing','EDIT,DELETE',0)")
        Dim invid As Integer
        Dim admin As String() = Nothing
        Ui.Run(Sub()
                   Dim f = NewInvoice(r, tag, r.Tpa, "1")
                   f.btnsave.PerformClick()
                   invid = CInt(f.txtid.Text)
                   f.txttamount.Text = "100"
                   ' This first payment of 100 is entered as the admin, the user the form has
                   ' before the switch.
                   f.Button1.PerformClick()
                   ' The clerk logs in while the invoice stays open: what pp_login sets for the clerk's row.
                   Dim m = Forms.MDIParent1
                   ' The admin's id, name and role are kept so the Finally block can put them back
                   ' for the tests that follow.
                   admin = {m.Label1.Text, m.Label2.Text, m.Label4.Text}
                   m.Label1.Text = CStr(clerk) : m.Label2.Text = "clerk" & tag : m.Label4.Text = "Staff"
               End Sub)
        Try
            Ui.Run(Sub()
                       Dim f = Forms.frmSalesInvoiceEntry
                       ' The clerk clicks Edit and then Delete on the admin's payment. The id
                       ' field stays empty, and each click only gives Permission Not Available,
                       ' even with Yes as the answer.
                       ClickCell(f.dgvt, 0, 0)
                       Assert.Equal("", f.txttid.Text)
                       Ui.Answer = DialogResult.Yes
                       ClickCell(f.dgvt, 1, 0)
                       Assert.Equal({"Permission Not Available.", "Permission Not Available."}, Ui.Messages)
                       f.txttamount.Text = "40"
                       f.Button1.PerformClick()
                       ' The clerk's own payment is found by the user name in cell 7, not by its
                       ' position.
                       Dim mine = f.dgvt.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(7).Value) = "clerk" & tag).Index
                       ClickCell(f.dgvt, 0, mine)
                       Assert.Equal("40.00", f.txttamount.Text)
                       ' txttid is emptied, so the delete below can only go by the clicked row.
                       f.txttid.Clear()
                       Ui.Answer = DialogResult.Yes
                       ClickCell(f.dgvt, 1, mine)
                       ' Skip(2) passes over the two permission messages; the clerk's payment is
                       ' saved and then deleted, leaving only the admin's row.
                       Assert.Equal({"Data Saved Successfully", "Do You Want To Delete Data Permanently ?", "Data Deleted Successfully"}, Ui.Messages.Skip(2))
                       Assert.Equal(1, f.dgvt.Rows.Count)
                   End Sub)
        Finally
            Ui.Run(Sub()
                       Dim m = Forms.MDIParent1
                       m.Label1.Text = admin(0) : m.Label2.Text = admin(1) : m.Label4.Text = admin(2)
                   End Sub)
        End Try
        ' An admin may edit anyone's payment.
        Ui.Run(Sub()
                   Dim f = Forms.frmSalesInvoiceEntry
                   ClickCell(f.dgvt, 0, 0)
                   ' Back as the admin, row 0 is the remaining payment of 100, and it loads.
                   Assert.Equal("100.00", f.txttamount.Text)
                   f.Close()
               End Sub)
        Dim t = Db.Query("select tamount from tblOPDInvoicereceipt where headerid=" & invid)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(100, CInt(t.Rows(0)("tamount")))
    End Sub

    <Fact>
    Public Sub VoucherNumbersFollowTheYearsLatestAndANewNameAddsItsAccount()
        Ready()
        Dim tag = "W" & Now.ToString("HHmmss")
        Dim yy = CInt(Now.ToString("yy"))
        ' The seeded voucher V yy/700 is the year's latest, so the voucher saved below must become
        ' V yy/701.
        Db.Query("insert into tblcbheader (accid,category,dr,cr,mode,remarks,entry_datetime,entry_user,refno) values ('0','Payment',1,0,'Cash','','2024-01-02',1,'V" & yy & "/700')")
        Ui.Run(Sub()
                   Dim f = Open(Of frmvoucher)(Forms.MDIParent1.mnuvoucher)
                   f.btnsave.PerformClick()
                   ' Saving an empty voucher is refused; this is the message Skip(1) passes over
                   ' later.
                   Assert.Equal({"Chould Not Save ,Pls Check The Colored Values."}, Ui.Messages)
                   f.txtname.Text = "New " & tag
                   Focus(f.txtname, leave:=True)
                   ' An unknown name gives Button1 New, no id and an editable mobile, so the
                   ' mobile typed next goes with the new account.
                   Assert.Equal({"New", "", False}, {f.Button1.Text, f.txtpatientid.Text, f.txtmobile.ReadOnly})
                   f.txtmobile.Text = "95" & tag
                   f.txtpaymentfor.Text = "Payment"
                   f.txtamt.Text = "120"
                   ' Saving under a new name adds the account, found below by its name and mobile,
                   ' and books the voucher against it.
                   f.btnsave.PerformClick()
                   Assert.Equal({"Do you want print receipt ?"}, Ui.Messages.Skip(1))
                   f.Close()
               End Sub)
        Dim accid = Scalar("select accid from tblaccount where accname='New " & tag & "' and accmobile='95" & tag & "'")
        Assert.NotNull(accid)
        Dim v = Db.Query("select * from tblcbheader where accid='" & CStr(accid) & "'")
        Assert.Equal(1, v.Rows.Count)
        Assert.Equal({"V" & yy & "/701", "Payment"}, {v.Rows(0)("refno"), v.Rows(0)("category")})
        ' A Payment of 120 is stored as dr 120 and cr 0, the reverse of the Receipt test above.
        Assert.Equal({120, 0}, {CInt(v.Rows(0)("dr")), CInt(v.Rows(0)("cr"))})
    End Sub
End Class
