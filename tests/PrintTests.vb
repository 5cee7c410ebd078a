' Drives the Print screen's report fill methods and buttons against rows each test inserts, then
' reads back what the report viewer shows. Checks go through Shown and Report. Shown runs a fill
' on the default Print form, shows it and returns the viewer's page text. Report reads the same
' form's ReportSource for paper size, picture heights and section suppression. The default form
' persists between calls, so an unknown id can be compared with the page the previous call left.
' The bp_top setting is changed around some fills and restored in Finally blocks, and the last
' test prints through CUPS PDF and reads the PDF back with Ghostscript.
Imports System.IO
Imports billing1
Imports CrystalDecisions.Shared

''' <summary>
''' The Print preview screen: every fill method shows its report (name, parameters, rows) in the viewer, an id
''' that matches nothing leaves the viewer as it was, and the print button prints to the PDF printer.
''' </summary>
Public Class PrintTests

    ''' <summary>Calls a fill method and shows Print as the program's screens do; returns the viewer's page.</summary>
    Private Shared Function Shown(fill As Action(Of billing1.Print)) As String
        ' Captured inside the Ui.Run block and returned after it, so the caller gets the page the
        ' viewer held right after Show.
        Dim text As String = Nothing
        Ui.Run(Sub()
                   ' My.Forms hands back the same default Print instance on every access until it
                   ' is disposed, so consecutive Shown calls see the state earlier ones left; the
                   ' unknown-id checks rely on this.
                   Dim p = billing1.My.MyProject.Forms.Print
                   fill(p)
                   p.Show()
                   text = Page(p.crv)
               End Sub)
        Return text
    End Function

    Private Shared Function Report() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim r As Object = Nothing
        Ui.Run(Sub() r = billing1.My.MyProject.Forms.Print.crv.ReportSource)
        ' CType yields Nothing when no source is set and throws if the viewer holds a source of
        ' another type, so callers expect a ReportDocument to have been loaded.
        Return CType(r, CrystalDecisions.CrystalReports.Engine.ReportDocument)
    End Function

    Private Shared Sub Has(page As String, ParamArray parts As String())
        ' Each part is checked on its own as a substring, so the order of the parts in the page
        ' does not matter.
        For Each part In parts
            Assert.Contains(part, page)
        Next
    End Sub

    ''' <summary>The lab/address/logopath parameter lines a report shows.</summary>
    Private Shared Function Letterhead() As String()
        Dim lab = "", address = ""
        Ui.Run(Sub()
                   lab = billing1.My.MyProject.Forms.MDIParent1.Hospital.Text
                   address = billing1.My.MyProject.Forms.MDIParent1.Address.Text
               End Sub)
        ' The lab line keeps its trailing line break so it must match a whole line; the address
        ' text is matched only as a prefix, and the logo only by its file name ending.
        Return {"  lab: " & lab & vbCrLf, "  address: " & address, "\logo.jpg"}
    End Function

    Private Shared Function Patient(name As String) As String
        ' The name is also used in the father field, so each test's rows are told apart by its
        ' unique name; the new id comes back as text for splicing into later inserts.
        Return NewId("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,father) values ('2031-03-07','890','" & name & "','9000000001','Male',40,'12 Print Lane','Sr " & name & "')")
    End Function

    Private Shared Function Doctor(name As String) As String
        Return NewId("insert into tblhospital_doctors (hdname,department,degree,docregno) values ('" & name & "','Ortho','MS','REG-PRN')")
    End Function

    Private Shared Function Admin() As String
        ' Returned as text so it can be spliced into insert statements as the user id.
        Return Db.ScalarText("select id from tbluser where userid='admin'")
    End Function

    ''' <summary>cups-pdf writes under the PDF folder of the home (from passwd) of the user the job runs as.</summary>
    Friend Shared Function PdfFolder() As String
        ' In each passwd line, field 0 is the user name and field 5 the home directory; the first
        ' matching entry decides.
        For Each line In File.ReadAllLines("/etc/passwd")
            Dim f = line.Split(":"c)
            If f(0) = Environment.UserName Then Return Path.Combine(f(5), "PDF")
        Next
        ' Reached only when no line names the current user.
        Throw New Exception("no passwd entry for " & Environment.UserName)
    End Function

    ''' <summary>The text of a PDF (Ghostscript, which cups-pdf prints with); "" while it is still being written.</summary>
    Friend Shared Function PdfText(file As String) As String
        ' txtwrite sends the extracted text to standard output ("-"), and -dNOPAUSE with -dBATCH
        ' make Ghostscript run without prompts and exit when done.
        Dim gs = Process.Start(New ProcessStartInfo("gs", "-q -dNOPAUSE -dBATCH -dSAFER -sDEVICE=txtwrite -sOutputFile=- """ & file & """") With {
                                   .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        ' Standard output is read to its end before WaitForExit, so the process cannot stall on a
        ' full output pipe while the test waits for it.
        Dim text = gs.StandardOutput.ReadToEnd()
        gs.WaitForExit()
        ' A nonzero exit, as for a PDF cups-pdf has not finished writing, yields "" so the polling
        ' loop simply tries again later.
        Return If(gs.ExitCode = 0, text, "")
    End Function

    <Fact>
    Public Sub OpdReceiptLabelAndBlankPrescription()
        Db.Ready()
        Dim pat = Patient("PrnOpd Ravi")
        Dim doc = Doctor("Dr PrnOpd Mehta")
        Dim tpa = NewId("insert into tbltpacompany (tpaname) values ('PrnOpd TPA')")
        ' The notes column carries the doctor id and f1 the TPA id; the receipt is expected to
        ' show the names behind both.
        Dim appt = NewId("insert into tblappointment (patient_id,adate,atime,notes,amount,mode,userid,dailyno,f1,f2,invno) values (" & pat & ",'2031-03-07','10:30','" & doc & "',350,'Cash'," & Admin() & ",1," & tpa & ",0,'PRN-OPD-1')")
        Dim hospital = Db.ScalarText("select hospitalname from tblhospital")

        ' NewAppointment's print: TextBox1 gets the appointment id, then the receipt.
        Dim page = Shown(Sub(p)
                             ' Set before the fill, as NewAppointment does, so the label and
                             ' prescription buttons later find the id there.
                             p.TextBox1.Text = appt
                             p.PP_filldetails_opd_receipt(appt)
                         End Sub)
        ' The page starts with the report's name on its own line, which identifies the report the
        ' fill loaded.
        Assert.StartsWith("opdreceipt_new" & vbCrLf, page)
        Has(page, "Table Table1: 1 row", "PrnOpd Ravi", "Dr PrnOpd Mehta", "PrnOpd TPA", "PRN-OPD-1", hospital)
        Assert.Equal(PaperSize.PaperA4, Report().PrintOptions.PaperSize)
        ' An id that matches nothing must leave the viewer on the receipt just shown, so the page
        ' equals the previous one.
        Assert.Equal(page, Shown(Sub(p) p.PP_filldetails_opd_receipt("999999")))

        ' Label button: the label of the appointment in TextBox1; with it empty, a message and no change.
        page = Shown(Sub(p) p.Button2.PerformClick())
        Assert.StartsWith("patientlable" & vbCrLf, page)
        Has(page, "Table Table1: 1 row", "PrnOpd Ravi", "PRN-OPD-1")
        ' With TextBox1 emptied, the label button must keep the label page and raise exactly one
        ' message.
        Assert.Equal(page, Shown(Sub(p)
                                     p.TextBox1.Text = ""
                                     p.Button2.PerformClick()
                                 End Sub))
        Assert.Equal({"No patient data found.."}, Ui.Messages)

        ' Prescription button: the blank letter-head prescription, its top space from the bp_top setting.
        Dim top = billing1.My.MySettings.Default.bp_top
        ' The previous setting is saved first and restored in Finally, so a failing fill cannot
        ' leave 720 behind for other tests.
        billing1.My.MySettings.Default.bp_top = "720"
        Try
            page = Shown(Sub(p)
                             p.TextBox1.Text = appt
                             p.Button3.PerformClick()
                         End Sub)
        Finally
            billing1.My.MySettings.Default.bp_top = top
        End Try
        Assert.StartsWith("prescr_blank" & vbCrLf, page)
        Has(page, "Table Table1: 1 row", "PrnOpd Ravi", "Dr PrnOpd Mehta", hospital)
        ' The bp_top text becomes the height of Picture1, the blank space above the prescription:
        ' 720 in, 720 out.
        Assert.Equal(720, Report().ReportDefinition.ReportObjects("Picture1").Height)

        ' Close: the screen and its reports go; the next print opens it afresh.
        Dim closed As billing1.Print = Nothing
        Ui.Run(Sub()
                   closed = billing1.My.MyProject.Forms.Print
                   ' Closing disposes the form; the next My.Forms access then builds a new
                   ' instance.
                   closed.btnclose.PerformClick()
               End Sub)
        Assert.True(closed.IsDisposed)
        ' The fresh instance must still print the label, so nothing from the closed form is needed
        ' for it.
        Assert.StartsWith("patientlable" & vbCrLf, Shown(Sub(p) p.PP_filldetails_opd_label(appt)))
    End Sub

    <Fact>
    Public Sub PrescriptionFullPartsAndMedicine()
        Db.Ready()
        Dim pat = Patient("PrnRx Sita")
        Dim doc = Doctor("Dr PrnRx Rao")
        ' The header holds the two text fields and the doctor id; the two medicine rows point back
        ' to it through headerid.
        Dim pre = NewId("insert into tblprescription_new (patientid,predate,txt1,txt2,rdate,doctorid) values (" & pat & ",'2031-03-07','PrnRx fever','PrnRx cough','2031-03-14'," & doc & ")")
        Db.Query("insert into tblpremed (headerid,med,dose,duration) values (" & pre & ",'PrnRx Paracetamol','500mg','5 days'); insert into tblpremed (headerid,med,dose,duration) values (" & pre & ",'PrnRx Cetirizine','10mg','3 days')")

        Dim top = billing1.My.MySettings.Default.bp_top
        billing1.My.MySettings.Default.bp_top = "360"
        Dim page As String
        Try
            page = Shown(Sub(p) p.PP_filldetails_Prescription_FullDetails(pre))
        Finally
            billing1.My.MySettings.Default.bp_top = top
        End Try
        Assert.StartsWith("prescr_new" & vbCrLf, page)
        Has(page, "Table Table1: 2 rows", "PrnRx Sita", "Dr PrnRx Rao", "PrnRx fever", "PrnRx Paracetamol", "PrnRx Cetirizine")
        ' 360 here against 720 in the OPD test shows the height follows the setting rather than a
        ' fixed value.
        Assert.Equal(360, Report().ReportDefinition.ReportObjects("Picture1").Height)

        ' Both part reports must show txt2 and the two medicine rows; part is read inside the
        ' lambda, which Shown runs within the same iteration.
        For Each part In {"prescr_part1", "prescr_part2"}
            page = Shown(Sub(p)
                             If part = "prescr_part1" Then p.PP_filldetails_Prescription_part1(pre) Else p.PP_filldetails_Prescription_part2(pre)
                         End Sub)
            Assert.StartsWith(part & vbCrLf, page)
            Has(page, "Table Table1: 2 rows", "PrnRx Sita", "Dr PrnRx Rao", "PrnRx cough", "PrnRx Paracetamol", "PrnRx Cetirizine")
        Next

        ' The eye prescription (tblprescription) with its tblmedicine lines.
        Dim appt = NewId("insert into tblappointment (patient_id,adate,atime,notes,amount,userid,f1) values (" & pat & ",'2031-03-07','11:00','" & doc & "',0," & Admin() & ",0)")
        Dim eye = NewId("insert into tblprescription (patient_id,appointment_id,edate,complaints,diagnosis) values (" & pat & "," & appt & ",'2031-03-07','PrnRx eye pain','PrnRx conjunctivitis')")
        Db.Query("insert into tblmedicine (headerid,medicine,dosage,frequency,intake,duration) values (" & eye & ",'PrnRx Timolol','1 drop','BD','Eye','7 days')")
        page = Shown(Sub(p) p.PP_filldetails_Prescription_medicine(eye))
        Assert.StartsWith("prescr_medi" & vbCrLf, page)
        Has(page, "Table Table1: 1 row", "PrnRx Sita", "PrnRx eye pain", "PrnRx conjunctivitis", "PrnRx Timolol")

        ' Each unknown id must leave the eye-prescription page from the previous fill unchanged.
        For Each fill As Action(Of billing1.Print) In {Sub(p As billing1.Print) p.PP_filldetails_Prescription_FullDetails("999999"),
                                                       Sub(p As billing1.Print) p.PP_filldetails_Prescription_part1("999999"),
                                                       Sub(p As billing1.Print) p.PP_filldetails_Prescription_medicine("999999")}
            Assert.Equal(page, Shown(fill))
        Next
    End Sub

    <Fact>
    Public Sub IpdRegistrationRiskBondsReceiptRefundAndDischargeSummary()
        Db.Ready()
        Dim pat = Patient("PrnIpd Kamal")
        Dim doc = Doctor("Dr PrnIpd Singh")
        Dim refby = NewId("insert into tbldoctor (docname,docaddress,doccontact) values ('Dr PrnIpd Referrer','Ref Road','9111')")
        Dim ward = NewId("insert into tblward (wname) values ('PrnW1')")
        Dim bed = NewId("insert into tblbed (wid,bname) values (" & ward & ",'PrnB7')")
        Dim tpa = NewId("insert into tbltpacompany (tpaname) values ('PrnIpd TPA')")
        Dim adm = Admin()
        ' ward, bed, kp (the doctor) and incco (the TPA) are stored as quoted text ids while refby
        ' is numeric; the pages must show the names behind all of them.
        Dim ipd = NewId("insert into tblIPD_Header (user_id,entrydate,SN,patient_id,admit,discharge,kp,refby,ward,bed,incco,mlc) values (" & adm & ",'2031-03-07','PRNIPD1'," & pat & ",'2031-03-07','No','" & doc & "'," & refby & ",'" & ward & "','" & bed & "','" & tpa & "','No')")
        Dim hosp = Db.Query("select pretype,rb1heading,rb2heading from tblhospital").Rows(0)
        ' pretype is read from the seeded hospital row, so the suppression checks below hold
        ' whatever letter-pad type the setup wrote.
        Dim pretype = CInt(hosp("pretype"))

        Dim top = billing1.My.MySettings.Default.bp_top
        billing1.My.MySettings.Default.bp_top = "1440"
        Try
            ' The three IPD reports share one body of checks; only registration is also checked
            ' for A4 paper.
            For Each r In {"ipdregisterform", "ipdriskbond", "ipdriskbond2"}
                Dim page = Shown(Sub(p)
                                     Select Case r
                                         Case "ipdregisterform" : p.PP_filldetails_ipd_registration(ipd)
                                         Case "ipdriskbond" : p.PP_filldetails_ipd_riskbond(ipd)
                                         Case Else : p.PP_filldetails_ipd_riskbond2(ipd)
                                     End Select
                                 End Sub)
                Assert.StartsWith(r & vbCrLf, page)
                Has(page, "Table Table1: 1 row", "PRNIPD1", "PrnIpd Kamal", "Dr PrnIpd Singh", "Dr PrnIpd Referrer", "PrnW1", "PrnB7", "PrnIpd TPA")
                ' Each risk bond shows its own heading from tblhospital: the first bond
                ' rb1heading, the second rb2heading.
                If r = "ipdriskbond" Then Has(page, "rb1heading: " & hosp("rb1heading").ToString())
                If r = "ipdriskbond2" Then Has(page, "rb2heading: " & hosp("rb2heading").ToString())
                Dim rep = Report()
                If r = "ipdregisterform" Then Assert.Equal(PaperSize.PaperA4, rep.PrintOptions.PaperSize)
                ' For these reports the bp_top value sizes Picture2 rather than Picture1: 1440 in,
                ' 1440 out.
                Assert.Equal(1440, rep.ReportDefinition.ReportObjects("Picture2").Height)
                ' Letter-pad type 2 hides Section1, types 0 and 1 hide ReportHeaderSection2.
                Assert.Equal(pretype = 2, rep.ReportDefinition.Sections("Section1").SectionFormat.EnableSuppress)
                ' For example pretype 1 gives false for Section1 and true for
                ' ReportHeaderSection2, pretype 2 gives the reverse, and any other value
                ' suppresses neither.
                Assert.Equal(pretype = 0 OrElse pretype = 1, rep.ReportDefinition.Sections("ReportHeaderSection2").SectionFormat.EnableSuppress)
                ' Every iteration passes the unknown id to the registration fill, which must leave
                ' whichever of the three reports was just shown.
                Assert.Equal(page, Shown(Sub(p) p.PP_filldetails_ipd_registration("999999")))
            Next
        Finally
            billing1.My.MySettings.Default.bp_top = top
        End Try

        ' IPD receipt (as ipdupdate prints the chosen receipt).
        Dim rh = NewId("insert into tblreceipt_header (user_id,entrydate,patient_id,Rec_SN,billing_from,RefID,paymentdesc) values (" & adm & ",'2031-03-08'," & pat & ",'PRNREC1','IPD'," & ipd & ",'PrnIpd advance')")
        Db.Query("insert into tblreceipt_PaymentMode (rh_id,mode,amount,remarks) values (" & rh & ",'Cash',5000,'PrnIpd cash')")
        Dim rec = Shown(Sub(p) p.PP_filldetails_ipd_receipt(rh))
        Assert.StartsWith("ipdreceipt" & vbCrLf, rec)
        ' Payment and admission data arrive as two tables, and the amount 5000 must appear in the
        ' page text.
        Has(rec, "Table DataTable2: 1 row", "Table DataTable1: no data", "PRNREC1", "PrnIpd advance", "PrnIpd cash", "5000")
        Has(rec, Letterhead())
        Assert.Equal(PaperSize.PaperA4, Report().PrintOptions.PaperSize)
        Assert.Equal(rec, Shown(Sub(p) p.PP_filldetails_ipd_receipt("999999")))

        ' IPD refund voucher (ipd_refund's Print column).
        Dim refund = NewId("insert into tblipdrefund (IPD_ID,userid,refundedate,refundno,refundamt,refundmode) values (" & ipd & "," & adm & ",'2031-03-09','PRF77',750,'Cash')")
        Dim rf = Shown(Sub(p) p.PP_filldetails_ipd_refund(refund))
        Assert.StartsWith("cashbookvoucher" & vbCrLf, rf)
        Has(rf, "Table Table1: 1 row", "PRF77", "750", "PRNIPD1", "PrnIpd Kamal")
        Has(rf, Letterhead())
        ' Unlike the IPD receipt, the refund voucher is set to A5 paper.
        Assert.Equal(PaperSize.PaperA5, Report().PrintOptions.PaperSize)
        Assert.Equal(rf, Shown(Sub(p) p.PP_filldetails_ipd_refund("999999")))

        ' Discharge summary with its medicine lines (keyed by disid).
        Dim dis = NewId("insert into tblipddischarge (user_id,entrydate,IPD_ID,txt1,distype) values (" & adm & ",'2031-03-10'," & ipd & ",'PrnIpd recovered well','Normal')")
        Db.Query("insert into tblipddischargemed (med,dose,mor,aft,eve,headerid) values ('PrnIpd Amoxicillin','250mg',1,0,1," & dis & ")")
        ' The discharge summary is filled by the admission id, not by the discharge row's own id.
        Dim ds = Shown(Sub(p) p.PP_filldetails_Dischargesum(ipd))
        Assert.StartsWith("dischargesummary" & vbCrLf, ds)
        Has(ds, "Table discharge: 1 row", "Table tblipddischargemed: no data", "PrnIpd Kamal", "PRNIPD1", "PrnIpd recovered well", "PrnIpd Amoxicillin")
        Has(ds, Letterhead())
        Assert.Equal(ds, Shown(Sub(p) p.PP_filldetails_Dischargesum("999999")))
    End Sub

    <Fact>
    Public Sub InvoiceOtBillDischargeAndVoucher()
        Db.Ready()
        Dim pat = Patient("PrnBill Asha")
        Dim doc = Doctor("Dr PrnBill Das")
        Dim tpa = NewId("insert into tbltpacompany (tpaname) values ('PrnBill TPA')")
        Dim adm = Admin()

        ' Test invoice: lines and receipts, two tables; an unknown id still shows the (empty) invoice.
        Dim inv = NewId("insert into tblOPDInvoiceHeader (invno,clientid,edate,disper,othercharges,paidamount,subtotal,discount,total,balance,userid,f1,f2,f3) values ('T31/PRN1'," & pat & ",'2031-03-07',0,0,500,1200,0,1200,700," & adm & "," & doc & ",1," & tpa & ")")
        Db.Query("insert into tblOPDInvoiceDetails (headerid,productid,productname,qty,price,amount) values (" & inv & ",1,'PrnInv CBC',1,400,400); insert into tblOPDInvoiceDetails (headerid,productid,productname,qty,price,amount) values (" & inv & ",2,'PrnInv LFT',1,800,800); insert into tblOPDInvoicereceipt (headerid,tdate,tamount,tremark,tuserid,tmode) values (" & inv & ",'2031-03-07',500,'PrnInv advance'," & adm & ",'Cash')")
        Dim page = Shown(Sub(p) p.PP_filldetails_Invoice(inv))
        Assert.StartsWith("Invoicenew" & vbCrLf, page)
        Has(page, "Table DataTable2: 2 rows", "Table tblOPDInvoicereceipt: 1 row", "T31/PRN1", "PrnBill Asha", "Dr PrnBill Das", "PrnBill TPA", "PrnInv CBC", "PrnInv LFT", "PrnInv advance")
        ' Unlike the other fills, an unknown invoice id replaces the page: the same report loads
        ' with both tables empty.
        page = Shown(Sub(p) p.PP_filldetails_Invoice("999999"))
        Assert.StartsWith("Invoicenew" & vbCrLf, page)
        Has(page, "Table DataTable2: 0 rows", "Table tblOPDInvoicereceipt: 0 rows")

        ' OT bill: its detail lines.
        Dim ot = NewId("insert into tblbillingheader (invno,edate,patientid,total,discount,payment,remarks) values (9071,'2031-03-07'," & pat & ",25000,0,'Cash','PrnOt cataract')")
        ' The two detail lines, 15000 and 10000, add up to the header total of 25000.
        Db.Query("insert into tblbillingdetails (headerid,grp,particular,amount) values (" & ot & ",'Surgery','PrnOt surgeon fee',15000); insert into tblbillingdetails (headerid,grp,particular,amount) values (" & ot & ",'Surgery','PrnOt theatre',10000)")
        page = Shown(Sub(p) p.PP_filldetails_OTBILLING(ot))
        Assert.StartsWith("OTInvoice" & vbCrLf, page)
        Has(page, "Table Table1: 2 rows", "PrnBill Asha", "PrnOt cataract", "PrnOt surgeon fee", "PrnOt theatre")
        Assert.Equal(page, Shown(Sub(p) p.PP_filldetails_OTBILLING("999999")))

        ' Discharge slip (DischargeEntry).
        Dim dis = NewId("insert into tbldischarge (edate,patientid,adate,atype,sdate,diagnosis_re,iol_re,procedure_re,refno,ddate) values ('2031-03-07'," & pat & ",'2031-03-05','Day','2031-03-06','PrnDis cataract RE','PrnDis IOL','PrnDis phaco','PRNDIS1','2031-03-07')")
        page = Shown(Sub(p) p.PP_filldetails_discharge(dis))
        Assert.StartsWith("discharge" & vbCrLf, page)
        Has(page, "Table Table1: 1 row", "PrnBill Asha", "PrnDis cataract RE", "PrnDis phaco", "PRNDIS1")
        Assert.Equal(page, Shown(Sub(p) p.PP_filldetails_discharge("999999")))

        ' Cash book voucher (frmvoucher).
        Dim acc = NewId("insert into tblaccount (accname,accmobile) values ('PrnVou Stores','9222')")
        ' accid is stored as quoted text; entry_user is the admin id, which the voucher shows as
        ' the user name admin.
        Dim cb = NewId("insert into tblcbheader (accid,category,dr,cr,mode,remarks,entry_datetime,entry_user,refno) values ('" & acc & "','Payment',0,900,'Cash','PrnVou stationery','2031-03-07'," & adm & ",'PV71')")
        page = Shown(Sub(p)
                         p.TextBox1.Text = cb
                         p.PP_filldetails_voucher(cb)
                     End Sub)
        Assert.StartsWith("rptv" & vbCrLf, page)
        Has(page, "Table Table1: 1 row", "PrnVou Stores", "PrnVou stationery", "PV71", "admin")
        Has(page, Letterhead())
        ' The voucher prints on A5, like the refund voucher.
        Assert.Equal(PaperSize.PaperA5, Report().PrintOptions.PaperSize)
        Assert.Equal(page, Shown(Sub(p) p.PP_filldetails_voucher("999999")))
    End Sub

    <Fact>
    Public Sub DayWiseAndProductWiseStockAndPrintButton()
        Db.Ready()
        Dim item = NewId("insert into tblinventory_items (itmname) values ('PrnStockGauze')")
        ' Four movements for one item: one before the report day, two on it and one after, so
        ' every part of the day-wise arithmetic is exercised.
        Db.Query("insert into tblinventory_trans (proid,edate,itmin,itmout,remark) values (" & item & ",'2031-03-01',10,0,'PrnStock opening'); insert into tblinventory_trans (proid,edate,itmin,itmout,remark) values (" & item & ",'2031-03-07',5,2,'PrnStock day'); insert into tblinventory_trans (proid,edate,itmin,itmout,remark) values (" & item & ",'2031-03-07',3,1,'PrnStock day 2'); insert into tblinventory_trans (proid,edate,itmin,itmout,remark) values (" & item & ",'2031-03-09',0,4,'PrnStock later')")

        ' Day-wise: opening stock before the day, in and out summed over the day's two rows; "lab" is the date text given.
        Dim day = New Date(2031, 3, 7).ToShortDateString()
        Dim page = Shown(Sub(p) p.pp_daywisestockreport(day))
        Assert.StartsWith("daywisestockreport" & vbCrLf, page)
        Has(page, "  lab: " & day & vbCrLf)
        ' Exactly one line must name the item; Single fails on none or several.
        Dim line = page.Split({vbCrLf}, StringSplitOptions.None).Single(Function(l) l.Contains("PrnStockGauze"))
        ' Fields are id, name, opening, in and out: opening 10 from the earlier row, in 5+3=8 and
        ' out 2+1=3 from the day's rows; the later row is left out.
        Assert.Equal({item, "PrnStockGauze", "10", "8", "3"}, line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

        ' Product-wise: every transaction of the product.
        Db.Query(String.Join("; ", Enumerable.Range(1, 90).Select(Function(i) "insert into tblinventory_trans (proid,edate,itmin,itmout,remark) values (" & item & ",'2031-03-10',1,0,'PrnStock r" & i & "')")))
        page = Shown(Sub(p) p.pp_prowisestockreport(item))
        Assert.StartsWith("prowisestockreport" & vbCrLf, page)
        Has(page, "Table Table1: 94 rows", "PrnStock opening", "PrnStock day", "PrnStock later", "PrnStock r90")

        ' Print button: the page shown goes to the default printer (CUPS PDF): a new PDF holding all of that page
        ' over more than one sheet, its long lines wrapped.
        Dim folder = PdfFolder()
        ' PDFs already present are remembered so only files this print creates are read.
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf"), New String() {})
        Ui.Run(Sub() billing1.My.MyProject.Forms.Print.Button1.PerformClick())
        Dim printed As String = Nothing
        ' Polls up to 60 times at 500 ms, about 30 seconds, while cups-pdf writes the file.
        For i = 1 To 60
            ' Each new PDF is read to text and the first naming the report is taken; unfinished
            ' files read as "" and fail the Contains test.
            If Directory.Exists(folder) Then printed = Directory.GetFiles(folder, "*.pdf").Except(before).Select(AddressOf PdfText).FirstOrDefault(Function(t) t.Contains("prowisestockreport"))
            If printed IsNot Nothing Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotNull(printed)
        Dim squeezed = Function(s As String) String.Concat(s.Where(Function(c) Not Char.IsWhiteSpace(c)))
        ' Whitespace is removed from both sides so wrapped lines and page breaks in the PDF do not
        ' count as differences.
        Assert.Equal(squeezed(page), squeezed(printed))
        ' Run after the print so the unknown product id is checked against the stock page still in
        ' the viewer.
        Assert.Equal(page, Shown(Sub(p) p.pp_prowisestockreport("999999")))
    End Sub
End Class
