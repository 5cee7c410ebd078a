' Drives the application's MIS reports, stock reports and settings screen end to end. Each test
' first inserts its own rows with SQL text, naming every master after a tag so that its rows can
' be told apart. It then opens a screen through MDIParent1's menu, sets the date pickers and
' filter boxes, clicks a button and parses the viewer's text page into rows for assertions. The
' insert helpers return ids as text, and later inserts and filter combos reuse them, so a master
' must exist before any row that points at it. The settings tests take a snapshot of tblhospital
' and the user settings, then restore both in a Finally block.
Imports System.IO
Imports billing1

''' <summary>
''' MIS reports, stock reports and settings: cashbookreport, opdmisreport, ipdmisreport, testmisreport,
''' Print's day-wise and product-wise stock reports and database_setup, opened from MDIParent1's menus, on OPD, test,
''' IPD, refund and voucher rows inserted here.
''' </summary>
Public Class MisTests

    ''' <summary>The ids of one set of input rows.</summary>
    Private Class Input
        ''' <summary>
        ''' Each field holds an id as text so it can be concatenated into later SQL. Clerk's userid
        ''' is the tag followed by clerk, e.g. MisCbclerk for tag MisCb, which is the text the
        ''' reports' user columns later show.
        ''' </summary>
        Public Adm, Clerk, DocA, DocB, RefA, RefB, TpaA, TpaB, PatA, PatB, Ward, Bed As String
    End Class

    Private Shared Function Sql(d As Date) As String
        ' The custom pattern writes a four-digit year and two-digit month and day joined by
        ' literal dashes, so it does not follow the machine's short date pattern; every insert
        ' here uses it for date columns.
        Return d.ToString("yyyy-MM-dd")
    End Function

    ''' <summary>Masters for one test: a second user, two hospital doctors, two referring doctors, two TPA companies,
    ''' two patients, a ward and a bed, all named after the tag.</summary>
    Private Shared Function Arrange(tag As String) As Input
        Dim r As New Input
        ' Adm is not inserted but read from the existing admin user, so rows made with it show
        ' "admin" in the reports' user columns.
        r.Adm = Db.ScalarText("select id from tbluser where userid='admin'")
        ' A second user is inserted so that the user filters have two values to tell apart.
        r.Clerk = NewId("insert into tbluser (userid,pass,User_role,access,[level]) values ('" & tag & "clerk','','User','','')")
        ' The two hospital doctors differ in department and degree as well as in name; the reports
        ' show the hdname carrying the tag, e.g. "MisOp DrA".
        r.DocA = NewId("insert into tblhospital_doctors (hdname,department,degree,docregno) values ('" & tag & " DrA','General','MBBS','RA')")
        r.DocB = NewId("insert into tblhospital_doctors (hdname,department,degree,docregno) values ('" & tag & " DrB','Ortho','MS','RB')")
        r.RefA = NewId("insert into tbldoctor (docname,docaddress,doccontact) values ('" & tag & " RefA','','')")
        r.RefB = NewId("insert into tbldoctor (docname,docaddress,doccontact) values ('" & tag & " RefB','','')")
        r.TpaA = NewId("insert into tbltpacompany (tpaname) values ('" & tag & " TpaA')")
        r.TpaB = NewId("insert into tbltpacompany (tpaname) values ('" & tag & " TpaB')")
        ' Both patients reuse the fixed pids 881 and 882 in every test, and only the tagged name
        ' distinguishes them; that name is what the reports' name columns show, e.g. "MisIp PatA".
        r.PatA = NewId("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,title,dmy) values ('2033-01-01','881','" & tag & " PatA','9811100001','Male',41,'1 Mis Road','Mr','Y')")
        r.PatB = NewId("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,title,dmy) values ('2033-01-01','882','" & tag & " PatB','9811100002','Female',35,'2 Mis Road','Mrs','Y')")
        r.Ward = NewId("insert into tblward (wname) values ('" & tag & "W')")
        ' The bed insert puts r.Ward unquoted into wid, so the ward must be inserted first; every
        ' admission made by Admit takes this ward and bed.
        r.Bed = NewId("insert into tblbed (wid,bname) values (" & r.Ward & ",'" & tag & "B')")
        Return r
    End Function

    ''' <summary>An OPD appointment as NewAppointment stores it (notes = doctor, f1 = TPA, f2 = referring doctor).</summary>
    Private Shared Function Opd(r As Input, day As Date, pat As String, doc As String, tpa As String, ref As String, user As String, amount As Decimal, reg As Decimal, status As String, invno As String) As String
        ' Patient, user, TPA and referrer ids go in unquoted as numbers, and reg goes into
        ' d_status. The cash book adds reg to amount, so amount 300 with reg 50 shows as CR 350
        ' there, while the OPD MIS amount column shows 300 alone. dailyno is always 1, and mode is
        ' always Cash.
        Return NewId("insert into tblappointment (patient_id,adate,atime,notes,pstatus,amount,mode,d_status,invno,userid,dailyno,f1,f2) values (" & pat & ",'" & Sql(day) & "','10:00','" & doc & "','" & status & "'," & amount & ",'Cash'," & reg & ",'" & invno & "'," & user & ",1," & tpa & "," & ref & ")")
    End Function

    ''' <summary>An admission as addnewipd stores it.</summary>
    Private Shared Function Admit(r As Input, day As Date, pat As String, doc As String, tpa As String, ref As String, user As String, sn As String, Optional discount As Decimal = 0) As String
        ' Every admission starts undischarged, with subtotal and total 0. The optional discount
        ' goes to Disamt and shows in the IPD MIS disamt column, 100.00 for ArrangeIpd's first
        ' admission and 0.00 when omitted. kp carries the doctor, refby the referrer and incco the
        ' TPA.
        Return NewId("insert into tblIPD_Header (user_id,entrydate,SN,patient_id,admit,discharge,subtotal,disper,Disamt,total,dischargedate,kp,refby,ward,bed,incco,mlc) values (" & user & ",'" & Sql(day) & "','" & sn & "'," & pat & ",'" & Sql(day) & "','No',0,0," & discount & ",0,'1900-01-01','" & doc & "'," & ref & ",'" & r.Ward & "','" & r.Bed & "','" & tpa & "','No')")
    End Function

    ''' <summary>An IPD receipt (header and one payment line) as ipd_receipt stores it.</summary>
    Private Shared Function Receipt(ipd As String, pat As String, day As Date, user As String, recsn As String, amount As Decimal, mode As String) As String
        ' The header ties the receipt to the admission through RefID, with billing_from set to
        ' IPD; its id becomes rh_id of the single payment line.
        Dim rh = NewId("insert into tblreceipt_header (user_id,entrydate,patient_id,Rec_SN,billing_from,RefID,paymentdesc) values (" & user & ",'" & Sql(day) & "'," & pat & ",'" & recsn & "','IPD'," & ipd & ",'')")
        ' The report reads the mode and amount of this payment line, so the IPD payment report
        ' lists one row per line, and R2 shows Card because it is saved here.
        Db.Query("insert into tblreceipt_PaymentMode (rh_id,mode,amount,remarks) values (" & rh & ",'" & mode & "'," & amount & ",'" & recsn & " note')")
        Return rh
    End Function

    Private Shared Function Refund(ipd As String, day As Date, user As String, no As String, amount As Decimal) As String
        ' The refund hangs on the admission's id, and its refundno is what the refund report
        ' lists; the mode is always Cash.
        Return NewId("insert into tblipdrefund (IPD_ID,userid,refundedate,refundno,refundamt,refundmode) values (" & ipd & "," & user & ",'" & Sql(day) & "','" & no & "'," & amount & ",'Cash')")
    End Function

    ''' <summary>A test invoice as frmSalesInvoiceEntry stores it (f1 = doctor, f3 = TPA), with one receipt.</summary>
    Private Shared Function Invoice(day As Date, pat As String, doc As String, tpa As String, user As String, invno As String, total As Decimal, paid As Decimal) As String
        ' subtotal and total take total, while paidamount takes paid. The cash book's TEST row
        ' shows the paid 400 rather than the total 900, and an invoice with total 1200 and paid
        ' 500 counts as a balance entry in the test MIS. f2 is always 1.
        Dim id = NewId("insert into tblOPDInvoiceHeader (invno,clientid,edate,disper,othercharges,paidamount,paymenttype,remarks,subtotal,discount,total,balance,status,due,updatedate,userid,f1,f2,f3) values ('" & invno & "'," & pat & ",'" & Sql(day) & "',0,0," & paid & ",'Cash','" & invno & " rem'," & total & ",0," & total & ",0,'',0,'" & Sql(day) & "'," & user & "," & doc & ",1," & tpa & ")")
        ' The single receipt line carries tamount = paid, the value the test payment report lists,
        ' e.g. 500.00 for an invoice whose total is 1200.
        Db.Query("insert into tblOPDInvoicereceipt (headerid,tdate,tamount,tremark,tuserid,tmode) values (" & id & ",'" & Sql(day) & "'," & paid & ",'" & invno & " paid'," & user & ",'Cash')")
        Return id
    End Function

    ''' <summary>The viewer's page.</summary>
    ''' <summary>The rows of the page's first table, as column name to cell text (grid or row-by-row layout).</summary>
    Private Shared Function RowsOf(text As String) As List(Of Dictionary(Of String, String))
        ' Splitting on CRLF alone expects Windows line endings. The first line beginning with
        ' "Table " marks the table, and a page with no table, or nothing after it, gives an empty
        ' list.
        Dim lines = text.Split({vbCrLf}, StringSplitOptions.None)
        Dim result As New List(Of Dictionary(Of String, String))
        Dim i = Array.FindIndex(lines, Function(l) l.StartsWith("Table "))
        If i < 0 OrElse i + 1 >= lines.Length Then Return result
        ' When the line right after the table title starts with two spaces and Row, the row-by-row
        ' layout is used; any other line starts the grid layout.
        If lines(i + 1).StartsWith("  Row ") Then
            ' Rows end at the first empty line; each Row line opens a new dictionary, and the
            ' field lines after it fill that dictionary.
            For Each l In lines.Skip(i + 1).TakeWhile(Function(x) x <> "")
                If l.StartsWith("  Row ") Then
                    result.Add(New Dictionary(Of String, String))
                Else
                    Dim k = l.IndexOf(": ")
                    ' A field line is read as four characters of indent, then the name, then ": ",
                    ' then the value: "    OPDNo: MCB-V1" gives key OPDNo and value MCB-V1.
                    ' Cutting at the first ": " lets the value itself contain colons.
                    result.Last()(l.Substring(4, k - 4)) = l.Substring(k + 2)
                End If
            Next
        Else
            ' In the grid layout, the header line is followed by a rule line of dash runs, and the
            ' positions of those runs define the columns.
            Dim header = lines(i + 1), rule = lines(i + 2)
            Dim spans As New List(Of Integer())
            ' The first span starts two characters in and runs to the next space, and the
            ' following span starts two past that space, so columns are parted by two spaces. For
            ' example, the rule "  ----  ---" gives spans (2,4) and (8,3).
            Dim p = 2
            While p < rule.Length
                Dim e = rule.IndexOf(" "c, p)
                If e < 0 Then e = rule.Length
                spans.Add({p, e - p})
                p = e + 2
            End While
            ' Data lines begin right after the rule and end at the first empty line, like the
            ' row-by-row layout.
            For Each l In lines.Skip(i + 3).TakeWhile(Function(x) x <> "")
                Dim row As New Dictionary(Of String, String)
                For Each s In spans
                    ' Header and data lines are both padded to the span's end before cutting, so a
                    ' short line whose last cells are empty yields empty strings, e.g. the blank
                    ' amt of an admission with no bills; names and cells are trimmed.
                    Dim name = header.PadRight(s(0) + s(1)).Substring(s(0), s(1)).Trim()
                    row(name) = l.PadRight(s(0) + s(1)).Substring(s(0), s(1)).Trim()
                Next
                result.Add(row)
            Next
        End If
        Return result
    End Function

    ''' <summary>The rows whose column holds one of the values given (input rows of this test only).</summary>
    Private Shared Function Only(rows As List(Of Dictionary(Of String, String)), column As String, ParamArray values As String()) As List(Of Dictionary(Of String, String))
        ' Page order is kept. This is used where a report lists rows from the whole table, such as
        ' every inventory item, so that only this test's tagged rows are compared.
        Return rows.Where(Function(x) values.Contains(x(column))).ToList()
    End Function

    Private Shared Function Column(rows As List(Of Dictionary(Of String, String)), name As String) As String()
        ' Cells come back in page order, so each Assert.Equal over a column checks the report's
        ' row order as well as its content.
        Return rows.Select(Function(x) x(name)).ToArray()
    End Function

    Private Shared Function PdfFiles() As String()
        Dim folder = PrintTests.PdfFolder()
        ' A missing folder yields an empty array, so the before-and-after difference in Printed
        ' still works before the first printout exists.
        Return If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf"), New String() {})
    End Function

    ''' <summary>The text of the first new PDF holding the mark (Ghostscript reads it), waiting for cups-pdf.</summary>
    Private Shared Function Printed(before As String(), mark As String) As String
        ' The loop polls 60 times with half-second sleeps, about 30 seconds in all. Only files
        ' absent from the snapshot taken before printing are read, and a new file without the mark
        ' is read again on later passes.
        For i = 1 To 60
            For Each file In PdfFiles().Except(before)
                Dim text = PrintTests.PdfText(file)
                If text.Contains(mark) Then Return text
            Next
            Threading.Thread.Sleep(500)
        Next
        ' Timing out returns Nothing, and the callers' Assert.NotNull turns that into a failure.
        Return Nothing
    End Function

    Private Shared Function Hospital() As String
        Dim h = ""
        ' The caption is copied out through the captured h. The cash book's lab parameter must
        ' equal this caption.
        Ui.Run(Sub() h = billing1.My.MyProject.Forms.MDIParent1.Hospital.Text)
        Return h
    End Function

    ' ---------------------------------------------------------------- cash book

    ''' <summary>Runs the cash book's Collection Report for the range; returns Print's page.</summary>
    Private Shared Function CashBook(from As Date, till As Date) As String
        Dim text As String = Nothing
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms
                   ' The menu click comes first so that cashbookreport is open before its pickers
                   ' are set. Button2 runs the Collection Report, and the page is read from the
                   ' separate Print form's viewer, not from cashbookreport.
                   f.MDIParent1.mnucashbook.PerformClick()
                   f.cashbookreport.dtp1.Value = from
                   f.cashbookreport.dtp2.Value = till
                   f.cashbookreport.Button2.PerformClick()
                   text = Page(f.Print.crv)
               End Sub)
        Return text
    End Function

    Private Shared Sub Voucher(r As Input, day As Date, account As String, dr As Decimal, cr As Decimal, refno As String)
        ' Each call makes a new account under the caller's name, which the cash book then shows in
        ' its Patient Name column.
        Dim acc = NewId("insert into tblaccount (accname,accmobile,accadress,f1,f2) values ('" & account & "','9822','','',0)")
        ' The voucher is a Payment when dr is positive and a Receipt otherwise. The admin user
        ' enters it, and its refno is what the cash book shows as OPDNo.
        Db.Query("insert into tblcbheader (accid,category,dr,cr,mode,remarks,entry_datetime,entry_user,refno) values ('" & acc & "','" & If(dr > 0, "Payment", "Receipt") & "'," & dr & "," & cr & ",'Cash','" & refno & " note','" & Sql(day) & "'," & r.Adm & ",'" & refno & "')")
    End Sub

    <Fact>
    Public Sub CashBookShowsTheDaysRowsAndPrints()
        Db.Ready()
        Dim r = Arrange("MisCb")
        Dim day = New Date(2033, 5, 10)
        ' One row of every kind falls on the single day: an OPD visit, a test invoice, an IPD
        ' receipt, an IPD refund and a payment voucher.
        Opd(r, day, r.PatA, r.DocA, r.TpaA, r.RefA, r.Adm, 300, 50, "New", "MCB-OPD1")
        Invoice(day, r.PatB, r.DocA, r.TpaA, r.Adm, "MCB-T1", 900, 400)
        Dim ipd = Admit(r, day, r.PatA, r.DocA, r.TpaA, r.RefA, r.Adm, "MCB-IPD")
        Receipt(ipd, r.PatA, day, r.Adm, "MCB-R1", 1000, "Cash")
        Refund(ipd, day, r.Adm, "MCB-RF", 150)
        Voucher(r, day, "MisCb Stores", 75, 0, "MCB-V1")

        Dim text = CashBook(day, day)
        Dim shownDay = ""
        ' The expected edt and sdt are taken from the picker's own text, so the check follows the
        ' machine's date format; both equal it because the range is one day.
        Ui.Run(Sub() shownDay = billing1.My.MyProject.Forms.cashbookreport.dtp1.Text)
        Assert.StartsWith("cashbookdetails" & vbCrLf, text)
        Assert.Contains("  edt: " & shownDay & vbCrLf & "  lab: " & Hospital() & vbCrLf & "  rptname: Cash Book" & vbCrLf & "  sdt: " & shownDay & vbCrLf, text)
        ' One row of each kind, ordered by head (descending) within the day; OPD takes amount plus registration.
        Dim rows = RowsOf(text)
        Assert.Equal({"VOUCHER", "TEST", "REFUND", "OPD", "IPD"}, Column(rows, "Head"))
        Assert.Equal({"MCB-V1", "MCB-T1", "MCB-RF", "MCB-OPD1", "MCB-R1"}, Column(rows, "OPDNo"))
        Assert.Equal({"MisCb Stores", "MisCb PatB", "MisCb PatA", "MisCb PatA", "MisCb PatA"}, Column(rows, "Patient Name"))
        ' DR holds the money paid out: 75 for the voucher and 150 for the refund. CR holds the
        ' test's paid 400 rather than its total 900, the OPD's 300 plus 50 registration and the
        ' IPD receipt's 1000.
        Assert.Equal({"75.00", "0.00", "150.00", "0.00", "0.00"}, Column(rows, "DR"))
        Assert.Equal({"0.00", "400.00", "0.00", "350.00", "1000.00"}, Column(rows, "CR"))
        ' The doctor of the OPD visit and of the test invoice.
        Assert.Equal({"", "MisCb DrA", "", "MisCb DrA", ""}, Column(rows, "Doctor"))

        ' Print's Print button: the page goes to the default printer (CUPS PDF).
        Dim before = PdfFiles()
        ' The PdfFiles snapshot just above is taken before the click, so Printed searches only the
        ' printouts this click makes; MCB-OPD1 and MCB-R1 must both appear in the same PDF text.
        Ui.Run(Sub() billing1.My.MyProject.Forms.Print.Button1.PerformClick())
        Dim pdf = Printed(before, "MCB-OPD1")
        Assert.NotNull(pdf)
        Assert.Contains("cashbookdetails", pdf)
        Assert.Contains("MCB-R1", pdf)
        ' Closing lets the next menu click open a new default instance, since My.Forms creates a
        ' form again once the open one is closed and disposed.
        Ui.Run(Sub() billing1.My.MyProject.Forms.cashbookreport.Close())
    End Sub

    <Fact>
    Public Sub CashBookRangeTakesBothEndDaysOrdersByDateAndSaysWhenEmpty()
        Db.Ready()
        Dim r = Arrange("MisCr")
        Dim d1 = New Date(2033, 5, 20), d2 = New Date(2033, 5, 21)
        ' Rows go in out of date order and include one row the day before and one the day after
        ' the range. The assertions therefore show that the range takes both end days and that the
        ' report sorts by date.
        Opd(r, d1.AddDays(-1), r.PatA, r.DocA, r.TpaA, r.RefA, r.Adm, 111, 0, "New", "MCR-OUT1")
        Opd(r, d2, r.PatA, r.DocA, r.TpaA, r.RefA, r.Clerk, 200, 0, "Old", "MCR-OPD2")
        Voucher(r, d2, "MisCr Rent", 0, 60, "MCR-V2")
        Invoice(d1, r.PatB, r.DocB, r.TpaB, r.Clerk, "MCR-T1", 500, 500)
        Opd(r, d1, r.PatB, r.DocB, r.TpaB, r.RefB, r.Adm, 100, 25, "New", "MCR-OPD1")
        Dim ipd = Admit(r, d1, r.PatB, r.DocB, r.TpaB, r.RefB, r.Adm, "MCR-IPD")
        Refund(ipd, d2, r.Adm, "MCR-RF", 40)
        Receipt(ipd, r.PatB, d2.AddDays(1), r.Adm, "MCR-OUT2", 90, "Cash")

        Dim rows = RowsOf(CashBook(d1, d2))
        ' Within each day, rows follow head in descending order: TEST before OPD on the first day,
        ' then VOUCHER, REFUND and OPD on the second. OPD1's CR is 100 plus 25 registration, which
        ' is 125.
        Assert.Equal({"MCR-T1", "MCR-OPD1", "MCR-V2", "MCR-RF", "MCR-OPD2"}, Column(rows, "OPDNo"))
        Assert.Equal({"500.00", "125.00", "60.00", "0.00", "200.00"}, Column(rows, "CR"))
        Assert.Equal({"0.00", "0.00", "0.00", "40.00", "0.00"}, Column(rows, "DR"))
        ' User is the entering user's userid, so the clerk's test invoice and second-day visit
        ' show MisCrclerk.
        Assert.Equal({"MisCrclerk", "admin", "admin", "", "MisCrclerk"}, Column(rows, "User"))

        ' A range with no rows: a message, and Print keeps the last report.
        Dim shown As String = Nothing
        ' The page is captured before the empty run, so the equality shows that an empty range
        ' leaves Print's viewer holding the previous report.
        Ui.Run(Sub() shown = Page(billing1.My.MyProject.Forms.Print.crv))
        Assert.Equal(shown, CashBook(New Date(2033, 5, 25), New Date(2033, 5, 26)))
        Assert.Equal({"No Data Found."}, Ui.Messages)
        Ui.Run(Sub() billing1.My.MyProject.Forms.cashbookreport.Close())
    End Sub

    ' ---------------------------------------------------------------- OPD MIS

    ''' <summary>opdmisreport from the MIS menu with the range and the filters the setup checks; Print; the viewer's page.</summary>
    Private Shared Function OpdMis(from As Date, till As Date, setup As Action(Of billing1.opdmisreport)) As String
        Dim text As String = Nothing
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms
                   f.MDIParent1.mnuopdmis.PerformClick()
                   Dim m = f.opdmisreport
                   m.dtp1.Value = from
                   m.dtp2.Value = till
                   ' The same opdmisreport instance comes back while it stays open, so all five
                   ' filter boxes are cleared on each call. The setup then checks only the boxes a
                   ' case needs before Button3 runs the report into opdmisreport's own viewer.
                   For Each c In {m.CheckBox1, m.CheckBox2, m.CheckBox3, m.CheckBox4, m.CheckBox01}
                       c.Checked = False
                   Next
                   setup(m)
                   m.Button3.PerformClick()
                   text = Page(m.crv)
               End Sub)
        Return text
    End Function

    <Fact>
    Public Sub OpdMisShowsTheRangesVisitsAndPrints()
        Db.Ready()
        Dim r = Arrange("MisOp")
        Dim day = New Date(2033, 6, 10)
        ' There are three visits on consecutive days, and the range covers the first two, so
        ' MOP-OUT must be absent.
        Opd(r, day, r.PatA, r.DocA, r.TpaA, r.RefA, r.Adm, 300, 50, "New", "MOP-1")
        Opd(r, day.AddDays(1), r.PatB, r.DocB, r.TpaB, r.RefB, r.Clerk, 200, 0, "Old", "MOP-2")
        Opd(r, day.AddDays(2), r.PatB, r.DocB, r.TpaB, r.RefB, r.Clerk, 200, 0, "Old", "MOP-OUT")

        Dim text = OpdMis(day, day.AddDays(1), Sub(m)
                                                  End Sub)
        Assert.StartsWith("opdmisreport_detailed" & vbCrLf, text)
        Dim rows = RowsOf(text)
        Assert.Equal({"MOP-1", "MOP-2"}, Column(rows, "invno"))
        Assert.Equal({"MisOp PatA", "MisOp PatB"}, Column(rows, "name"))
        Assert.Equal({"MisOp DrA", "MisOp DrB"}, Column(rows, "hdname"))
        Assert.Equal({"MisOp RefA", "MisOp RefB"}, Column(rows, "docname"))
        Assert.Equal({"MisOp TpaA", "MisOp TpaB"}, Column(rows, "tpaname"))
        Assert.Equal({"admin", "MisOpclerk"}, Column(rows, "userid"))
        ' amount is the visit's amount alone, 300.00, without the 50 registration that the cash
        ' book adds.
        Assert.Equal({"300.00", "200.00"}, Column(rows, "amount"))

        ' The viewer's print prints the page shown to the default printer.
        Dim before = PdfFiles()
        ' Here the viewer's own PrintReport is called rather than a form button; the printout is
        ' found by MOP-2, which only this test's page holds.
        Ui.Run(Sub() billing1.My.MyProject.Forms.opdmisreport.crv.PrintReport())
        Dim pdf = Printed(before, "MOP-2")
        Assert.NotNull(pdf)
        Assert.Contains("opdmisreport_detailed", pdf)
        Ui.Run(Sub() billing1.My.MyProject.Forms.opdmisreport.Close())
    End Sub

    <Fact>
    Public Sub OpdMisFiltersByUserReferrerTpaDoctorAndStatus()
        Db.Ready()
        Dim r = Arrange("MisOf")
        Dim day = New Date(2033, 6, 20)
        ' The four same-day visits vary user, doctor, TPA, referrer and status so that each single
        ' filter keeps a different set. The clerk gives 2 and 3, RefA gives 1 and 4, TpaB gives 2
        ' and 3, DocB gives 2 and 4, and Emergency gives only 4.
        Opd(r, day, r.PatA, r.DocA, r.TpaA, r.RefA, r.Adm, 100, 0, "New", "MOF-1")
        Opd(r, day, r.PatB, r.DocB, r.TpaB, r.RefB, r.Clerk, 100, 0, "Old", "MOF-2")
        Opd(r, day, r.PatA, r.DocA, r.TpaB, r.RefB, r.Clerk, 100, 0, "New", "MOF-3")
        Opd(r, day, r.PatB, r.DocB, r.TpaA, r.RefA, r.Adm, 100, 0, "Emergency", "MOF-4")
        ' inv runs the report for the single day with the given filters and returns its invno
        ' column.
        Dim inv = Function(setup As Action(Of billing1.opdmisreport)) Column(RowsOf(OpdMis(day, day, setup)), "invno")

        Assert.Equal({"MOF-2", "MOF-3"}, inv(Sub(m)
                                                 m.CheckBox1.Checked = True
                                                 ' Arrange returns ids as text, so each one is
                                                 ' converted with CInt before it is set as the
                                                 ' combo's SelectedValue.
                                                 m.cmbuser.SelectedValue = CInt(r.Clerk)
                                             End Sub))
        Assert.Equal({"MOF-1", "MOF-4"}, inv(Sub(m)
                                                 m.CheckBox2.Checked = True
                                                 m.cmbrefby.SelectedValue = CInt(r.RefA)
                                             End Sub))
        Assert.Equal({"MOF-2", "MOF-3"}, inv(Sub(m)
                                                 m.CheckBox3.Checked = True
                                                 m.cmbtpa.SelectedValue = CInt(r.TpaB)
                                             End Sub))
        Assert.Equal({"MOF-2", "MOF-4"}, inv(Sub(m)
                                                 m.CheckBox4.Checked = True
                                                 m.cmbdoctor.SelectedValue = CInt(r.DocB)
                                             End Sub))
        Assert.Equal({"MOF-4"}, inv(Sub(m)
                                        m.CheckBox01.Checked = True
                                        m.cmbstatus.Text = "Emergency"
                                    End Sub))
        ' All five together.
        Dim all = Sub(m As billing1.opdmisreport)
                      m.CheckBox1.Checked = True : m.cmbuser.SelectedValue = CInt(r.Clerk)
                      m.CheckBox2.Checked = True : m.cmbrefby.SelectedValue = CInt(r.RefB)
                      m.CheckBox3.Checked = True : m.cmbtpa.SelectedValue = CInt(r.TpaB)
                      m.CheckBox4.Checked = True : m.cmbdoctor.SelectedValue = CInt(r.DocA)
                      m.CheckBox01.Checked = True : m.cmbstatus.Text = "New"
                  End Sub
        ' The filters combine with AND: the clerk keeps 2 and 3, RefB 2 and 3, TpaB 2 and 3, DocA
        ' 1 and 3, and New 1 and 3, so only MOF-3 remains.
        Dim text = OpdMis(day, day, all)
        Assert.Equal({"MOF-3"}, Column(RowsOf(text), "invno"))
        ' Nothing matching: the viewer is cleared.
        Assert.Equal("", OpdMis(day, day, Sub(m)
                                                all(m)
                                                ' all sets the status to New first, and this later
                                                ' assignment replaces it with a status that no visit
                                                ' has.
                                                m.cmbstatus.Text = "FREE"
                                            End Sub))
        Ui.Run(Sub() billing1.My.MyProject.Forms.opdmisreport.Close())
    End Sub

    ' ---------------------------------------------------------------- IPD MIS

    ''' <summary>Three admissions: 1 (day, A-side masters, admin; bill 2x500+1x250, discount 100, receipts 1000 and
    ''' 200 by the clerk the next day, refund 150 and discharge two days on), 2 (next day, B-side, clerk; receipt 300
    ''' and refund 50 that day by the clerk, discharge three days on), 3 (four days on, doctor A, TPA B, referrer B).</summary>
    Private Shared Sub ArrangeIpd(r As Input, tag As String, day As Date)
        Dim i1 = Admit(r, day, r.PatA, r.DocA, r.TpaA, r.RefA, r.Adm, tag & "-1", 100)
        ' The lines store amounts 500 and 250, yet the asserted bill for this admission is 1250: 2
        ' x 500 + 1 x 250, qty times rate, not the stored 500 + 250 = 750.
        Db.Query("insert into tblIpdBillingDetails (IPD_ID,user_id,entrydate,head,descrip,qty,unit,rate,amount) values (" & i1 & "," & r.Adm & ",'" & Sql(day) & "','Room','',2,'Day',500,500); insert into tblIpdBillingDetails (IPD_ID,user_id,entrydate,head,descrip,qty,unit,rate,amount) values (" & i1 & "," & r.Adm & ",'" & Sql(day) & "','Visit','',1,'No',250,250)")
        ' The two receipts of admission 1 come to 1000 + 200 = 1200, the paid value asserted for
        ' it. The second receipt is the clerk's, paid by card on the next day.
        Receipt(i1, r.PatA, day, r.Adm, tag & "-R1", 1000, "Cash")
        Receipt(i1, r.PatA, day.AddDays(1), r.Clerk, tag & "-R2", 200, "Card")
        Refund(i1, day.AddDays(2), r.Adm, tag & "-F1", 150)
        Db.Query("insert into tblipddischarge (user_id,entrydate,IPD_ID,distype,disno) values (" & r.Adm & ",'" & Sql(day.AddDays(2)) & "'," & i1 & ",'Normal','" & tag & "-D1')")
        ' Admission 2 has no billing lines, so its bill cell is blank; it has no discount, and its
        ' receipt and refund fall on its own admission day.
        Dim i2 = Admit(r, day.AddDays(1), r.PatB, r.DocB, r.TpaB, r.RefB, r.Clerk, tag & "-2")
        Receipt(i2, r.PatB, day.AddDays(1), r.Clerk, tag & "-R3", 300, "Cash")
        Refund(i2, day.AddDays(1), r.Clerk, tag & "-F2", 50)
        Db.Query("insert into tblipddischarge (user_id,entrydate,IPD_ID,distype,disno) values (" & r.Clerk & ",'" & Sql(day.AddDays(3)) & "'," & i2 & ",'Normal','" & tag & "-D2')")
        ' Admission 3 lies four days on, outside a two-day admission range. It has no receipts,
        ' refunds or discharge, and its id is not kept.
        Admit(r, day.AddDays(4), r.PatA, r.DocA, r.TpaB, r.RefB, r.Adm, tag & "-3")
    End Sub

    ''' <summary>ipdmisreport from the MIS menu, every filter box cleared, then the setup, then the button it names.</summary>
    Private Shared Function IpdMis(setup As Func(Of billing1.ipdmisreport, Button), Optional ByRef text As String = Nothing) As List(Of Dictionary(Of String, String))
        Dim shown As String = Nothing
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms
                   f.MDIParent1.mnuipdmis.PerformClick()
                   Dim m = f.ipdmisreport
                   ' Seven boxes are cleared so that one call's filters do not carry into the next
                   ' while the form stays open. Since setup returns the button to click, one
                   ' helper serves all four reports.
                   For Each c In {m.cbadmdate, m.cbdisdate, m.cbdoctor, m.cbtpa, m.cbuser, m.cbrefby, m.CheckBox1}
                       c.Checked = False
                   Next
                   setup(m).PerformClick()
                   shown = Page(m.crv)
               End Sub)
        ' The page goes back through the optional ByRef text for the callers that check its report
        ' name or parameters, and it is also parsed into rows.
        text = shown
        Return RowsOf(shown)
    End Function

    ''' <summary>
    ''' The four reports use three picker pairs: dtp1 and dtp2 for admission dates, dtp3 and dtp4
    ''' for discharge dates, and DateTimePicker1 and DateTimePicker2 for payment and refund dates.
    ''' </summary>
    Private Shared Sub Range(a As DateTimePicker, b As DateTimePicker, from As Date, till As Date)
        a.Value = from
        b.Value = till
    End Sub

    <Fact>
    Public Sub IpdMisAdmissionDischargePaymentAndRefundReports()
        Db.Ready()
        Dim r = Arrange("MisIp")
        Dim day = New Date(2033, 7, 10)
        ArrangeIpd(r, "MIP", day)
        Dim report = ""

        ' Admission Details for the admission dates: bill (qty x rate), paid, discount, refund and discharge no.
        Dim rows = IpdMis(Function(m)
                              m.cbadmdate.Checked = True
                              ' The admission range of the first two days takes admissions 1 and 2
                              ' and leaves out admission 3, made four days on.
                              Range(m.dtp1, m.dtp2, day, day.AddDays(1))
                              Return m.Button3
                          End Function, report)
        Assert.StartsWith("ipd1misreport_detailed" & vbCrLf, report)
        Assert.Equal({"MIP-1", "MIP-2"}, Column(rows, "SN"))
        Assert.Equal({"MisIp PatA", "MisIp PatB"}, Column(rows, "name"))
        Assert.Equal({"MisIp DrA", "MisIp DrB"}, Column(rows, "hdname"))
        Assert.Equal({"MisIp TpaA", "MisIp TpaB"}, Column(rows, "tpaname"))
        Assert.Equal({"MisIp RefA", "MisIp RefB"}, Column(rows, "docname"))
        Assert.Equal({"MisIpW", "MisIpW"}, Column(rows, "wname"))
        ' Admission 1's bill is 1250 from qty times rate, while admission 2 has no lines, so its
        ' cell is blank. Paid 1200 is the sum of admission 1's two receipts.
        Assert.Equal({"1250.00", ""}, Column(rows, "amt"))
        Assert.Equal({"1200.00", "300.00"}, Column(rows, "paid"))
        Assert.Equal({"100.00", "0.00"}, Column(rows, "disamt"))
        Assert.Equal({"150.00", "50.00"}, Column(rows, "Refund"))
        Assert.Equal({"MIP-D1", "MIP-D2"}, Column(rows, "disno"))

        ' Discharge Details for the discharge dates.
        rows = IpdMis(Function(m)
                          m.cbdisdate.Checked = True
                          ' Only admission 1 was discharged two days on; admission 2's discharge,
                          ' three days on, lies outside this one-day range.
                          Range(m.dtp3, m.dtp4, day.AddDays(2), day.AddDays(2))
                          Return m.Button4
                      End Function, report)
        Assert.StartsWith("ipd2misreport_detailed" & vbCrLf, report)
        Assert.Equal({"MIP-1"}, Column(rows, "SN"))
        Assert.Equal({"MIP-D1"}, Column(rows, "disno"))
        Assert.Equal({"1250.00"}, Column(rows, "amt"))

        ' Payment Receipt for the payment dates: one row per payment line.
        rows = IpdMis(Function(m)
                          m.CheckBox1.Checked = True
                          Range(m.DateTimePicker1, m.DateTimePicker2, day, day.AddDays(1))
                          Return m.Button2
                      End Function, report)
        Assert.StartsWith("ipdrecptreport" & vbCrLf, report)
        ' All three receipts fall in the two-day range, R2 and R3 both on the second day, and each
        ' payment line makes its own row.
        Assert.Equal({"MIP-R1", "MIP-R2", "MIP-R3"}, Column(rows, "Rec_SN"))
        Assert.Equal({"1000.00", "200.00", "300.00"}, Column(rows, "Amount"))
        Assert.Equal({"Cash", "Card", "Cash"}, Column(rows, "Mode"))
        Assert.Equal({"admin", "MisIpclerk", "MisIpclerk"}, Column(rows, "userid"))

        ' Refund: its dates come from the payment-date pickers, switched on by the admission-date box.
        rows = IpdMis(Function(m)
                          m.cbadmdate.Checked = True
                          ' This range takes F2, made one day on, and F1, made two days on; F1 is
                          ' still listed first.
                          Range(m.DateTimePicker1, m.DateTimePicker2, day.AddDays(1), day.AddDays(2))
                          Return m.Button5
                      End Function, report)
        Assert.StartsWith("ipdrefundreport" & vbCrLf, report)
        Assert.Equal({"MIP-F1", "MIP-F2"}, Column(rows, "refundno"))
        Assert.Equal({"150.00", "50.00"}, Column(rows, "refundamt"))
        Assert.Equal({"MIP-1", "MIP-2"}, Column(rows, "SN"))
        Ui.Run(Sub() billing1.My.MyProject.Forms.ipdmisreport.Close())
    End Sub

    <Fact>
    Public Sub IpdMisFiltersCombine()
        Db.Ready()
        Dim r = Arrange("MisIf")
        Dim day = New Date(2033, 7, 20)
        ArrangeIpd(r, "MIF", day)
        Dim admitted = Sub(m As billing1.ipdmisreport)
                           m.cbadmdate.Checked = True
                           ' admitted covers every admission, from the first day through four days
                           ' on.
                           Range(m.dtp1, m.dtp2, day, day.AddDays(4))
                       End Sub
        Dim doctor = Sub(m As billing1.ipdmisreport, id As String)
                         m.cbdoctor.Checked = True
                         m.cmbdoctor.SelectedValue = CInt(id)
                     End Sub
        Dim tpa = Sub(m As billing1.ipdmisreport, id As String)
                      m.cbtpa.Checked = True
                      m.cmbtpa.SelectedValue = CInt(id)
                  End Sub
        Dim user = Sub(m As billing1.ipdmisreport, id As String)
                       m.cbuser.Checked = True
                       m.cmbuser.SelectedValue = CInt(id)
                   End Sub
        Dim refby = Sub(m As billing1.ipdmisreport, id As String)
                        m.cbrefby.Checked = True
                        m.cmbrefby.SelectedValue = CInt(id)
                    End Sub

        ' Admission Details: each filter alone, then all four together.
        Dim sn = Function(setup As Action(Of billing1.ipdmisreport)) Column(IpdMis(Function(m)
                                                                                        admitted(m)
                                                                                        setup(m)
                                                                                        Return m.Button3
                                                                                    End Function), "SN")
        Assert.Equal({"MIF-1", "MIF-2", "MIF-3"}, sn(Sub(m)
                                                          End Sub))
        ' Doctor A admitted 1 and 3, TPA B covers 2 and 3, the clerk entered only 2, and referrer
        ' B covers 2 and 3. With all of them together and admin as the user, only 3 remains.
        Assert.Equal({"MIF-1", "MIF-3"}, sn(Sub(m) doctor(m, r.DocA)))
        Assert.Equal({"MIF-2", "MIF-3"}, sn(Sub(m) tpa(m, r.TpaB)))
        Assert.Equal({"MIF-2"}, sn(Sub(m) user(m, r.Clerk)))
        Assert.Equal({"MIF-2", "MIF-3"}, sn(Sub(m) refby(m, r.RefB)))
        Assert.Equal({"MIF-3"}, sn(Sub(m)
                                       doctor(m, r.DocA)
                                       tpa(m, r.TpaB)
                                       refby(m, r.RefB)
                                       user(m, r.Adm)
                                   End Sub))

        ' Discharge Details: admission and discharge dates with doctor and TPA.
        Assert.Equal({"MIF-2"}, Column(IpdMis(Function(m)
                                                  admitted(m)
                                                  m.cbdisdate.Checked = True
                                                  ' The discharge range of days two to three holds
                                                  ' both discharges, and doctor B with TPA B narrows
                                                  ' it to admission 2.
                                                  Range(m.dtp3, m.dtp4, day.AddDays(2), day.AddDays(3))
                                                  doctor(m, r.DocB)
                                                  tpa(m, r.TpaB)
                                                  Return m.Button4
                                              End Function), "SN"))

        ' Payment Receipt: the admission's doctor with the receipt's user; the admission's TPA with its referrer.
        Dim paid = Sub(m As billing1.ipdmisreport)
                       m.CheckBox1.Checked = True
                       Range(m.DateTimePicker1, m.DateTimePicker2, day, day.AddDays(1))
                   End Sub
        Assert.Equal({"MIF-R2"}, Column(IpdMis(Function(m)
                                                   paid(m)
                                                   ' Doctor A picks admission 1's receipts, R1 and R2.
                                                   ' The clerk as user keeps only R2, the receipt the
                                                   ' clerk entered, even though admin entered the
                                                   ' admission itself.
                                                   doctor(m, r.DocA)
                                                   user(m, r.Clerk)
                                                   Return m.Button2
                                               End Function), "Rec_SN"))
        Assert.Equal({"MIF-R3"}, Column(IpdMis(Function(m)
                                                   paid(m)
                                                   ' TPA B and referrer B pick admissions 2 and 3, but
                                                   ' only 2 has a receipt in range, R3.
                                                   tpa(m, r.TpaB)
                                                   refby(m, r.RefB)
                                                   Return m.Button2
                                               End Function), "Rec_SN"))

        ' Refund: the refund's user with the admission's doctor, TPA and referrer.
        Assert.Equal({"MIF-F2"}, Column(IpdMis(Function(m)
                                                   m.cbadmdate.Checked = True
                                                   Range(m.DateTimePicker1, m.DateTimePicker2, day, day.AddDays(2))
                                                   ' Admin made F1 and the clerk made F2, so the clerk
                                                   ' alone already leaves F2; doctor B, TPA B and
                                                   ' referrer B all agree with admission 2.
                                                   user(m, r.Clerk)
                                                   doctor(m, r.DocB)
                                                   tpa(m, r.TpaB)
                                                   refby(m, r.RefB)
                                                   Return m.Button5
                                               End Function), "refundno"))
        Ui.Run(Sub() billing1.My.MyProject.Forms.ipdmisreport.Close())
    End Sub

    ' ---------------------------------------------------------------- test MIS

    ''' <summary>Categories "tag Haem" (CBC) and "tag Bio" (LFT); invoice 1 (day, patient A, doctor A, TPA A, admin: CBC 400
    ''' and LFT 800, total 1200, paid 500) and invoice 2 (next day, patient B, doctor B, TPA B, clerk: CBC 300, paid in full).</summary>
    Private Shared Function ArrangeTests(r As Input, tag As String, day As Date) As String()
        Dim haem = NewId("insert into tblparticular_category (pcname) values ('" & tag & " Haem')")
        Dim bio = NewId("insert into tblparticular_category (pcname) values ('" & tag & " Bio')")
        ' Test Billing (frmSalesInvoiceEntry.PP_add) saves a line's category id as its productid.
        Dim line = Sub(inv As String, category As String, name As String, amount As Decimal) Db.Query("insert into tblOPDInvoiceDetails (headerid,productid,productname,description,unit,qty,price,amount) values (" & inv & "," & category & ",'" & tag & " " & name & "','','Test',1," & amount & "," & amount & ")")
        ' Invoice 1's lines, 400 + 800, make its total 1200 against 500 paid, which leaves a
        ' balance; invoice 2 is paid in full, 300 of 300.
        Dim i1 = Invoice(day, r.PatA, r.DocA, r.TpaA, r.Adm, tag & "-1", 1200, 500)
        line(i1, haem, "CBC", 400)
        line(i1, bio, "LFT", 800)
        Dim i2 = Invoice(day.AddDays(1), r.PatB, r.DocB, r.TpaB, r.Clerk, tag & "-2", 300, 300)
        line(i2, haem, "CBC", 300)
        ' The ids are returned as {haem, bio}, so callers use index 0 for Haem and index 1 for
        ' Bio.
        Return {haem, bio}
    End Function

    ''' <summary>testmisreport from the MIS menu for the range, filters cleared, then the setup, which names the button.</summary>
    Private Shared Function TestMis(from As Date, till As Date, setup As Func(Of billing1.testmisreport, Button), Optional ByRef text As String = Nothing) As List(Of Dictionary(Of String, String))
        Dim shown As String = Nothing
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms
                   f.MDIParent1.mnutestmis.PerformClick()
                   Dim m = f.testmisreport
                   m.dtp1.Value = from
                   m.dtp2.Value = till
                   ' All six filter boxes are cleared on every call because the open form keeps
                   ' earlier state. The range is set before the setup, so a setup may read the
                   ' pickers' text.
                   For Each c In {m.cbdoctor, m.cbtpa, m.cbstatus, m.cbuser, m.cbcat, m.cbtest}
                       c.Checked = False
                   Next
                   setup(m).PerformClick()
                   shown = Page(m.crv)
               End Sub)
        text = shown
        Return RowsOf(shown)
    End Function

    <Fact>
    Public Sub TestMisReceiptsLinesByCategoryAndPayments()
        Db.Ready()
        Dim r = Arrange("MisTm")
        Dim day = New Date(2033, 8, 10)
        ArrangeTests(r, "MTM", day)
        Dim text = ""

        ' Print Details: invoices of the range with their receipt and their tests in one column.
        Dim rows = TestMis(day, day.AddDays(1), Function(m) m.Button3, text)
        Assert.StartsWith("testmisreport_detailed" & vbCrLf, text)
        Assert.Equal({"MTM-1", "MTM-2"}, Column(rows, "invno"))
        Assert.Equal({"MisTm PatA", "MisTm PatB"}, Column(rows, "name"))
        ' An invoice's tests are joined with "; " behind a leading space, giving " MTM CBC; MTM
        ' LFT"; tamount is the paid 500, not the total.
        Assert.Equal({" MTM CBC; MTM LFT", " MTM CBC"}, Column(rows, "productname"))
        Assert.Equal({"1200.00", "300.00"}, Column(rows, "total"))
        Assert.Equal({"500.00", "300.00"}, Column(rows, "tamount"))
        Assert.Equal({"MisTm DrA", "MisTm DrB"}, Column(rows, "hdname"))
        Assert.Equal({"MisTm TpaA", "MisTm TpaB"}, Column(rows, "tpaname"))

        ' Print: one row per test line, with its category.
        rows = TestMis(day, day.AddDays(1), Function(m) m.Button1, text)
        Assert.StartsWith("testmisreport_cat_pro" & vbCrLf, text)
        ' There is one row per invoice line: three lines across two invoices, with CBC once on
        ' each.
        Assert.Equal({"MTM CBC", "MTM LFT", "MTM CBC"}, Column(rows, "productname"))
        Assert.Equal({"MTM Haem", "MTM Bio", "MTM Haem"}, Column(rows, "pcname"))
        Assert.Equal({"400.00", "800.00", "300.00"}, Column(rows, "amount"))

        ' Payment Receipt: the receipts of the range, newest first, with the range as parameters.
        Dim shownFrom = "", shownTill = ""
        rows = TestMis(day, day.AddDays(1), Function(m)
                                                ' The pickers' text is read inside the setup, after
                                                ' TestMis has set the range, so it is the exact text
                                                ' that recptreport's edt and sdt must match.
                                                shownFrom = m.dtp1.Text
                                                shownTill = m.dtp2.Text
                                                Return m.Button2
                                            End Function, text)
        Assert.StartsWith("recptreport" & vbCrLf, text)
        Assert.Contains("  edt: " & shownTill & vbCrLf & "  sdt: " & shownFrom & vbCrLf, text)
        ' Newest first puts invoice 2, dated the next day, before invoice 1. tamount is the
        ' receipt's amount, 500 for invoice 1 rather than its 1200 total.
        Assert.Equal({"MTM-2", "MTM-1"}, Column(rows, "invno"))
        Assert.Equal({"300.00", "500.00"}, Column(rows, "tamount"))
        Assert.Equal({"MisTmclerk", "admin"}, Column(rows, "Userid"))
        Ui.Run(Sub() billing1.My.MyProject.Forms.testmisreport.Close())
    End Sub

    <Fact>
    Public Sub TestMisFiltersBalanceCategoryTestUserDoctorTpa()
        Db.Ready()
        Dim r = Arrange("MisTf")
        Dim day = New Date(2033, 8, 20)
        Dim cats = ArrangeTests(r, "MTF", day)
        Dim till = day.AddDays(1)
        ' pick checks a filter box and selects an id, converted with CInt from Arrange's text ids.
        Dim pick = Sub(box As CheckBox, list As ComboBox, id As String)
                       box.Checked = True
                       list.SelectedValue = CInt(id)
                   End Sub

        ' Print Details: balance entries (total <> paid), user, doctor, TPA.
        Dim details = Function(setup As Action(Of billing1.testmisreport)) Column(TestMis(day, till, Function(m)
                                                                                                         setup(m)
                                                                                                         Return m.Button3
                                                                                                     End Function), "invno")
        ' Only invoice 1 has a balance, 1200 billed against 500 paid.
        Assert.Equal({"MTF-1"}, details(Sub(m) m.cbstatus.Checked = True))
        Assert.Equal({"MTF-2"}, details(Sub(m) pick(m.cbuser, m.cmbuser, r.Clerk)))
        Assert.Equal({"MTF-1"}, details(Sub(m)
                                            pick(m.cbdoctor, m.cmbdoctor, r.DocA)
                                            pick(m.cbtpa, m.cmbtpa, r.TpaA)
                                            pick(m.cbuser, m.cmbuser, r.Adm)
                                            m.cbstatus.Checked = True
                                        End Sub))

        ' Print: category and test name, alone and with the other filters.
        Dim lines = Function(setup As Action(Of billing1.testmisreport)) TestMis(day, till, Function(m)
                                                                                                setup(m)
                                                                                                Return m.Button1
                                                                                            End Function).Select(Function(x) x("invno") & " " & x("productname")).ToArray()
        ' cats(1) is the Bio category, which holds only invoice 1's LFT line.
        Assert.Equal({"MTF-1 MTF LFT"}, lines(Sub(m) pick(m.cbcat, m.cmbcategory, cats(1))))
        Assert.Equal({"MTF-1 MTF CBC", "MTF-2 MTF CBC"}, lines(Sub(m)
                                                                    ' The test-name box is given the full line name "MTF
                                                                    ' CBC", which both invoices carry.
                                                                    m.cbtest.Checked = True
                                                                    m.txttest.Text = "MTF CBC"
                                                                End Sub))
        Assert.Equal({"MTF-2 MTF CBC"}, lines(Sub(m)
                                                  ' Haem alone would give both CBC lines, but doctor
                                                  ' B, TPA B and the clerk keep only invoice 2's.
                                                  pick(m.cbcat, m.cmbcategory, cats(0))
                                                  pick(m.cbdoctor, m.cmbdoctor, r.DocB)
                                                  pick(m.cbtpa, m.cmbtpa, r.TpaB)
                                                  pick(m.cbuser, m.cmbuser, r.Clerk)
                                              End Sub))

        ' Payment Receipt: the invoice's doctor and TPA, the receipt's user; a range with no receipts says so
        ' and clears the viewer.
        Dim receipts = TestMis(day, till, Function(m)
                                              pick(m.cbdoctor, m.cmbdoctor, r.DocA)
                                              pick(m.cbtpa, m.cmbtpa, r.TpaA)
                                              pick(m.cbuser, m.cmbuser, r.Adm)
                                              Return m.Button2
                                          End Function)
        Assert.Equal({"MTF-1"}, Column(receipts, "invno"))
        Dim after = ""
        ' No receipt exists five and six days on. Unlike the cash book, which kept its last page,
        ' this report leaves its viewer empty after the message.
        TestMis(day.AddDays(5), day.AddDays(6), Function(m) m.Button2, after)
        Assert.Equal({"No Data Found."}, Ui.Messages)
        Assert.Equal("", after)
        Ui.Run(Sub() billing1.My.MyProject.Forms.testmisreport.Close())
    End Sub

    ' ---------------------------------------------------------------- stock reports

    <Fact>
    Public Sub StockReportsDayWiseAndProductWise()
        Db.Ready()
        Dim day = New Date(2033, 9, 5)
        ' There are three items, and the third never moves, so the day-wise report must still list
        ' it with empty cells.
        Dim gauze = NewId("insert into tblinventory_items (itmname) values ('MisSt Gauze')")
        Dim cotton = NewId("insert into tblinventory_items (itmname) values ('MisSt Cotton')")
        NewId("insert into tblinventory_items (itmname) values ('MisSt Tape')")
        Dim move = Sub(item As String, d As Date, qin As Integer, qout As Integer, remark As String) Db.Query("insert into tblinventory_trans (proid,edate,itmin,itmout,remark) values (" & item & ",'" & Sql(d) & "'," & qin & "," & qout & ",'" & remark & "')")
        ' For Gauze before the day: +10, then +5 and -3, giving stock 12. On the day it has -2,
        ' and the day after +4, which the day-wise report must leave out. Cotton moves only on the
        ' day, with 7 in.
        move(gauze, day.AddDays(-4), 10, 0, "MisSt bought")
        move(gauze, day.AddDays(-2), 5, 3, "MisSt used")
        move(gauze, day, 0, 2, "MisSt ward")
        move(gauze, day.AddDays(1), 4, 0, "MisSt later")
        move(cotton, day, 7, 0, "MisSt first")

        ' Day-wise (as a stock screen would call it with the day's text): every item, its stock before the day and
        ' its in and out on the day; "lab" carries the day's text.
        Dim text As String = Nothing
        ' ToShortDateString follows the machine's culture, giving the text a stock screen would
        ' pass, and that text must come back unchanged as the lab parameter.
        Dim dayText = day.ToShortDateString()
        Ui.Run(Sub()
                   Dim p = billing1.My.MyProject.Forms.Print
                   p.pp_daywisestockreport(dayText)
                   p.Show()
                   text = Page(p.crv)
               End Sub)
        Assert.StartsWith("daywisestockreport" & vbCrLf, text)
        Assert.Contains("  lab: " & dayText & vbCrLf, text)
        ' The report lists every inventory item in the database, so Only keeps this test's three,
        ' which appear in name order.
        Dim rows = Only(RowsOf(text), "itmname", "MisSt Cotton", "MisSt Gauze", "MisSt Tape")
        Assert.Equal({"MisSt Cotton", "MisSt Gauze", "MisSt Tape"}, Column(rows, "itmname"))
        ' Stock is blank rather than 0 for Cotton, which had no earlier movement, and every cell
        ' is blank for Tape, which never moved. Gauze's IN is 0 because nothing came in on the
        ' day.
        Assert.Equal({"", "12", ""}, Column(rows, "Stock"))
        Assert.Equal({"7", "0", ""}, Column(rows, "IN"))
        Assert.Equal({"0", "2", ""}, Column(rows, "out"))

        ' Product-wise: every movement of the one product.
        Ui.Run(Sub()
                   Dim p = billing1.My.MyProject.Forms.Print
                   p.pp_prowisestockreport(gauze)
                   text = Page(p.crv)
               End Sub)
        Assert.StartsWith("prowisestockreport" & vbCrLf, text)
        ' Rows are sorted here by edate before comparing, so the check does not rest on the
        ' report's own order. The movement after the day is included.
        rows = RowsOf(text).OrderBy(Function(x) CDate(x("edate"))).ToList()
        Assert.Equal({"MisSt bought", "MisSt used", "MisSt ward", "MisSt later"}, Column(rows, "remark"))
        Assert.Equal({"10", "5", "0", "4"}, Column(rows, "itmin"))
        Assert.Equal({"0", "3", "2", "0"}, Column(rows, "itmout"))
        Assert.Equal({"MisSt Gauze"}, Column(rows, "itmname").Distinct())
    End Sub

    ' ---------------------------------------------------------------- settings

    ''' <summary>tblhospital's letterpad and risk-bond values, to put back after a test changes them.</summary>
    Private Shared Function HospitalSettings() As DataRow
        ' Only the first row is read. Its seven columns come in the order the later ItemArray
        ' comparison expects: pretype, the two margins, then the two risk-bond headings and
        ' contents.
        Return Db.Query("select pretype,pretop,prebottom,rb1heading,rb1content,rb2heading,rb2content from tblhospital").Rows(0)
    End Function

    Private Shared Sub PutBack(h As DataRow)
        ' q writes DBNull as SQL null and anything else as a quoted string with each apostrophe
        ' doubled, so saved text containing quotes goes back unchanged. The update has no where
        ' clause, so it sets every row.
        Dim q = Function(v As Object) If(IsDBNull(v), "null", "'" & v.ToString().Replace("'", "''") & "'")
        Db.Query("update tblhospital set pretype=" & q(h("pretype")) & ",pretop=" & q(h("pretop")) & ",prebottom=" & q(h("prebottom")) & ",rb1heading=" & q(h("rb1heading")) & ",rb1content=" & q(h("rb1content")) & ",rb2heading=" & q(h("rb2heading")) & ",rb2content=" & q(h("rb2content")))
    End Sub

    Private Shared Function SettingsNow() As String()
        Dim s = billing1.My.MySettings.Default
        ' The five values come in a fixed order that PutBack(String()) and the asserted arrays
        ' rely on: printer, autobackup, backuppath, bckupinterval and bp_top.
        Return {s.printer, s.autobackup, s.backuppath, s.bckupinterval, s.bp_top}
    End Function

    Private Shared Sub PutBack(v As String())
        Dim s = billing1.My.MySettings.Default
        ' Values are assigned back by position, so the array must come from SettingsNow.
        s.printer = v(0) : s.autobackup = v(1) : s.backuppath = v(2) : s.bckupinterval = v(3) : s.bp_top = v(4)
    End Sub

    ''' <summary>Settings from the Setting menu, as loaded.</summary>
    Private Shared Function OpenSettings() As billing1.database_setup
        Dim f = billing1.My.MyProject.Forms
        ' The menu click opens database_setup, and its default instance is returned with whatever
        ' its load filled in.
        f.MDIParent1.mnudatabasesetup.PerformClick()
        Return f.database_setup
    End Function

    <Fact>
    Public Sub SettingsListPrintersSaveToSettingsAndHospitalAndBackUpNow()
        Db.Ready()
        Dim hospitalBefore = HospitalSettings()
        Dim settingsBefore = SettingsNow()
        ' The folder is named per process id under the temp path, and the Finally block deletes it
        ' with its contents.
        Dim folder = Path.Combine(Path.GetTempPath(), "mis-backup-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(folder)
        Try
            ' The printer list must not be empty, since the screen's printer list is compared with
            ' it and its last name is chosen.
            Dim printers = System.Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String)().ToArray()
            Assert.NotEmpty(printers)
            Ui.Run(Sub()
                       Dim s = OpenSettings()
                       ' This machine's printers, and what tblhospital holds.
                       Assert.Equal(printers, s.cmbprinter.Items.Cast(Of String)().ToArray())
                       Assert.Equal(hospitalBefore("pretop").ToString(), s.txttop.Text)
                       Assert.Equal(hospitalBefore("prebottom").ToString(), s.txtbottom.Text)
                       ' pretype is stored as the index of the letterpad-type combo; index 2 is
                       ' shown as UserDefined when the screen is reopened.
                       Assert.Equal(CInt(hospitalBefore("pretype")), s.cmblptype.SelectedIndex)
                       Assert.Equal(hospitalBefore("rb1heading").ToString(), s.txtrb1heading.Text)
                       Assert.Equal(hospitalBefore("rb2content").ToString(), s.txtrb2content.Text)

                       s.cmbprinter.Text = printers.Last()
                       s.cbbackup.Checked = True
                       s.txtdatapath.Text = folder
                       s.cmbbackupinterval.Text = "6 Hours"
                       s.cmblptype.SelectedIndex = 2
                       s.txttop.Text = "150"
                       s.txtbottom.Text = "90"
                       s.txtrb1heading.Text = "MisSet consent"
                       s.txtrb1content.Text = "MisSet I agree to the operation."
                       s.txtrb2heading.Text = "MisSet high risk"
                       s.txtrb2content.Text = "MisSet I know the risks."
                       ' btnDebug writes both the user settings and tblhospital, and on success it
                       ' shows the restart message.
                       s.btnDebug.PerformClick()
                       s.Close()
                   End Sub)
            Assert.Equal({"Data Updated... Please Restart the software."}, Ui.Messages)
            ' The checked backup box is saved as "1", and txttop's 150 lands in bp_top as well as
            ' in pretop.
            Assert.Equal({printers.Last(), "1", folder, "6 Hours", "150"}, SettingsNow())
            Dim h = HospitalSettings()
            ' ItemArray follows the select's column order, so the converted values line up as
            ' pretype 2, margins 150 and 90, then the four risk-bond texts.
            Assert.Equal({"2", "150", "90", "MisSet consent", "MisSet I agree to the operation.", "MisSet high risk", "MisSet I know the risks."}, h.ItemArray.Select(Function(x) x.ToString()).ToArray())

            ' Opened again, the screen shows what was saved; "Check" backs the database up into the folder now.
            Ui.Run(Sub()
                       Dim s = OpenSettings()
                       Assert.Equal(printers.Last(), s.cmbprinter.Text)
                       Assert.True(s.cbbackup.Checked)
                       Assert.Equal(folder, s.txtdatapath.Text)
                       Assert.Equal("6 Hours", s.cmbbackupinterval.Text)
                       Assert.Equal("UserDefined", s.cmblptype.Text)
                       Assert.Equal("150", s.txttop.Text)
                       Assert.Equal("MisSet I know the risks.", s.txtrb2content.Text)
                       ClickLink(s.LinkLabel1) 'the "Check" link beside the backup folder
                       s.Close()
                   End Sub)
            ' Single requires exactly one hospital_*.bak in the new folder, and the message must
            ' name that file's full path.
            Dim backups = Directory.GetFiles(folder, "hospital_*.bak")
            Assert.Equal({"Backup Done : " & backups.Single()}, Ui.Messages)
            Assert.True(New FileInfo(backups.Single()).Length > 0)
        Finally
            PutBack(hospitalBefore)
            ' Because both stores are restored in Finally, this runs even when an assertion fails,
            ' so later tests see the original letterpad, risk-bond and backup values.
            PutBack(settingsBefore)
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub SettingsKeepTheSettingsWhenTheTableUpdateFailsAndBackupToAMissingFolderSaysNotDone()
        Db.Ready()
        Dim hospitalBefore = HospitalSettings()
        Dim settingsBefore = SettingsNow()
        Try
            ' A top margin that is no number: the settings are saved first, the table update fails and says so.
            Ui.Run(Sub()
                       Dim s = OpenSettings()
                       ' The unchecked box and the missing folder are still saved, as "0" and the
                       ' path, while rb1heading's new text never reaches tblhospital, as the
                       ' unchanged ItemArray shows.
                       s.cbbackup.Checked = False
                       s.txtdatapath.Text = "/nonexistent/mis-backup"
                       s.txttop.Text = "MisSet tall"
                       s.txtrb1heading.Text = "MisSet not saved"
                       s.btnDebug.PerformClick()
                   End Sub)
            Assert.Single(Ui.Messages)
            Assert.StartsWith("Data Not Saved", Ui.Messages(0))
            Dim saved = billing1.My.MySettings.Default
            Assert.Equal({"0", "/nonexistent/mis-backup", "MisSet tall"}, {saved.autobackup, saved.backuppath, saved.bp_top})
            Assert.Equal(hospitalBefore.ItemArray, HospitalSettings().ItemArray)

            ' "Check" with a folder that does not exist.
            Ui.Run(Sub()
                       ' The form was left open by the save above, so its instance is used again
                       ' without the menu, and the missing folder saved there makes the link
                       ' report Backup Not Done.
                       Dim s = billing1.My.MyProject.Forms.database_setup
                       ClickLink(s.LinkLabel1) 'the "Check" link beside the backup folder
                       s.Close()
                   End Sub)
            Assert.Single(Ui.Messages)
            Assert.StartsWith("Backup Not Done", Ui.Messages(0))
        Finally
            ' No folder was created in this test, so only the two stores are put back.
            PutBack(hospitalBefore)
            PutBack(settingsBefore)
        End Try
    End Sub
End Class
