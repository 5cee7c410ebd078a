' Shows one printable record at a time in the crv Crystal Reports viewer, loading its rows from
' SQL Server by an id passed in by the caller. Each PP_ method runs a parameterized query on the
' shared connection con and fills a DataTable. Only when rows come back does it bind them to one
' of the report fields, adjust sections, paper size or header parameters, and make that report the
' viewer's source. When no rows come back, the viewer keeps whatever it was already showing. The
' report fields live as long as the form and are released together in FormClosing, while a report
' built elsewhere is held in outsideReport and swapped through PP_ReleaseOutsideReport.
Imports CrystalDecisions.Shared

Public Class Print

    ''' <summary>
    ''' Each report below is created once with the form and reused by every call of its method, so
    ''' each fill replaces its data source, but settings changed on it (suppressed sections, picture
    ''' height, paper size) carry over to later calls on the same form.
    ''' </summary>
    Dim receipt As New opdreceipt_new
    Dim pre_full As New prescr_new
    Dim pre_p1 As New prescr_part1
    Dim pre_p2 As New prescr_part2
    Dim pre_medi As New prescr_medi
    Dim otinvo As New OTInvoice
    Dim discharge As New discharge
    Dim inv As New Invoicenew
    Dim plabel As New patientlable
    Dim ipdrec As New ipdreceipt
    Dim ipdrecmasterprint As New ipdrecmasterprint
    Dim ipdrefrec As New cashbookvoucher
    Dim ipdrefund As New ipdrecrefundsubreport
    Dim ipdreg As New ipdregisterform
    Dim ipdbond As New ipdriskbond
    Dim ipdbond2 As New ipdriskbond2
    Dim dissum As New dischargesummary
    Dim blankpre As New prescr_blank
    Dim vou As New rptv
    Dim daywise As New daywisestockreport
    Dim prowise As New prowisestockreport
    ''' <summary>
    ''' Folder of the running executable; the methods that set a logopath parameter expect the image
    ''' as logo.jpg in this folder.
    ''' </summary>
    Dim appPath As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' The last report another form made for this viewer (the discharge summaries of
    ''' dischargesummary_new and dischargeticket). It is closed when the next one takes its place.
    ''' The reports above are not touched: they are reused until the form closes.
    ''' </summary>
    Shared outsideReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    ''' <summary>
    ''' Closes and disposes the report held so far before keeping the new one, so at most one
    ''' outside report is held at a time; passing Nothing releases the current one and holds none.
    ''' </summary>
    Public Shared Sub PP_ReleaseOutsideReport(ByVal repo As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If outsideReport IsNot Nothing Then
            outsideReport.Close()
            outsideReport.Dispose()
        End If
        outsideReport = repo
    End Sub


    ''' <summary>
    ''' Nothing is prepared on load; the viewer stays empty until one of the PP_ methods below is
    ''' called.
    ''' </summary>
    Private Sub Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Joins patient, IPD header, discharge header and discharge medicine rows for one IPD_ID,
    ''' giving one row per medicine line. A discharge with no medicine rows returns nothing, so the
    ''' summary is not shown.
    ''' </summary>
    Public Sub PP_filldetails_Dischargesum(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter

        Dim str As String = "select a.pid,a.name,a.mobile,a.gender,a.age,a.adress,a.father,a.dob,a.occupation,a.marital,a.religion,b.IPD_ID,b.SN,b.patient_id,b.admit,b.discharge,b.dischargedate,c.disid,c.user_id,c.entrydate,c.txt1,c.txt2,c.txt3,c.txt4,c.txt5,c.txt6,c.txt7,c.txt8,c.txt9,c.txt10,c.distype,d.id,d.med,d.com,d.dose,d.unit,d.mor,d.aft,d.eve,d.freq,d.intake,d.duration,d.f1,d.f2,d.f3,d.headerid from tblpatient a,tblIPD_Header b,tblipddischarge c,tblipddischargemed d where a.id=b.patient_id and b.IPD_ID=c.ipd_id and c.disid=d.headerid and b.IPD_ID=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        ' Nothing becomes an empty string, because a parameter added with a Nothing value is sent
        ' without a value and the command fails for a missing parameter. The same guard is
        ' repeated in every method below.
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)

        If dt.Rows.Count <> 0 Then
            dissum.SetDataSource(dt)
            crv.ReportSource = dissum
            crv.Show()
            ' The hospital name and address are read from the text of the MDIParent1 Hospital and
            ' Address controls at the moment of printing, not from the query.
            dissum.SetParameterValue("lab", MDIParent1.Hospital.Text)
            dissum.SetParameterValue("address", MDIParent1.Address.Text)
            dissum.SetParameterValue("logopath", appPath & "\logo.jpg")
        End If
    End Sub
    ''' <summary>
    ''' Joins prescription header, medicine lines, patient and doctor, one row per medicine line.
    ''' tblhospital has no join condition, so its columns are added to every row, once per row in
    ''' that table.
    ''' </summary>
    Public Sub PP_filldetails_Prescription_FullDetails(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter

        Dim str As String = "select * from tblprescription_new a, tblpremed b,tblpatient c,tblhospital d, tblhospital_doctors e where a.preid=b.headerid and a.patientid=c.id and a.doctorid=e.hdid and a.preid=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then

            pre_full.SetDataSource(dt)
            ' The picture's height, in Crystal report units (twips), comes from the bp_top user
            ' setting. The same setting sizes the top picture in the registration, risk bond and
            ' blank prescription reports.
            pre_full.ReportDefinition.ReportObjects.Item("Picture1").Height = My.Settings.bp_top
            crv.ReportSource = pre_full
            crv.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' Runs the same query as PP_filldetails_Prescription_part1; the two differ only in which
    ''' report template lays out the rows.
    ''' </summary>
    Public Sub PP_filldetails_Prescription_part2(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter

        Dim str As String = "select a.preid,a.patientid,a.predate,a.txt1,a.txt2,a.txt3,a.txt4,a.txt5,a.txt6,a.txt7,a.txt8,a.rdate,b.pid,b.name,b.mobile,b.gender,b.age,b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,b.title,b.dmy,b.aadhar,c.id,c.med,c.com,c.dose,c.unit,c.mor,c.aft,c.eve,c.freq,c.intake,c.duration,c.f1,c.f2,c.f3,c.headerid,d.hdid,d.hdname from tblprescription_new a,tblpatient b,tblpremed c,tblhospital_doctors d where a.patientid=b.id and a.preid=c.headerid and a.doctorid=d.hdid and a.preid=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            pre_p2.SetDataSource(dt)
            crv.ReportSource = pre_p2
            crv.Show()
        End If

    End Sub
    Public Sub PP_filldetails_Prescription_part1(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter

        Dim str As String = "select a.preid,a.patientid,a.predate,a.txt1,a.txt2,a.txt3,a.txt4,a.txt5,a.txt6,a.txt7,a.txt8,a.rdate,b.pid,b.name,b.mobile,b.gender,b.age,b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,b.title,b.dmy,b.aadhar,c.id,c.med,c.com,c.dose,c.unit,c.mor,c.aft,c.eve,c.freq,c.intake,c.duration,c.f1,c.f2,c.f3,c.headerid,d.hdid,d.hdname from tblprescription_new a,tblpatient b,tblpremed c,tblhospital_doctors d where a.patientid=b.id and a.preid=c.headerid and a.doctorid=d.hdid and a.preid=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            pre_p1.SetDataSource(dt)
            crv.ReportSource = pre_p1
            crv.Show()
        End If

    End Sub
    ''' <summary>
    ''' One row per payment mode of the receipt, joined to its patient, so a receipt with two
    ''' payment modes gives two rows.
    ''' </summary>
    Public Sub PP_filldetails_ipd_receipt(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter

        Dim str As String = "  select * from tblpatient a,tblreceipt_header b,tblreceipt_PaymentMode c where a.id=b.patient_id and b.rh_id=c.rh_id and b.rh_id=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)

        If dt.Rows.Count <> 0 Then
            ipdrec.SetDataSource(dt)
            crv.ReportSource = ipdrec
            ' Paper size is set on the report object, so printing from the viewer uses A4 whatever
            ' the printer default is.
            ipdrec.PrintOptions.PaperSize = PaperSize.PaperA4
            crv.Show()
            ipdrec.SetParameterValue("lab", MDIParent1.Hospital.Text)
            ipdrec.SetParameterValue("address", MDIParent1.Address.Text)
            ipdrec.SetParameterValue("logopath", appPath & "\logo.jpg")
        End If

    End Sub
    ''' <summary>
    ''' Loads one admission with its patient, referring doctor, ward, bed, entry user, consultant,
    ''' insurance company and hospital, at most ten rows. Every join is an inner one, so an
    ''' admission missing any of these links, such as a ward or an insurance company, returns
    ''' nothing and is not shown.
    ''' </summary>
    Public Sub PP_filldetails_ipd_registration(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "select top 10 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,a.doa,a.mrd,a.incco,a.incsno,a.area,a.letterno,a.letterdate,a.mlc,b.title,b.dmy,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,b.aadhar,c.docname,c.docaddress,c.doccontact,d.wname,e.bname,f.userid,g.hdname,g.department,g.degree,g.docregno,i.tpaname,h.hospitalname,h.hospitaladress,h.phoneno,h.regno,h.apppath,h.pretype from tblIPD_Header a,tblpatient b,tbldoctor c,tblward d,tblbed e,tbluser f,tblhospital_doctors g,tblhospital h,tbltpacompany i where a.patient_id=b.id and a.kp=g.hdid and a.refby=c.docid and a.ward=d.wid and a.bed=e.bedid and a.user_id=f.id and a.incco=i.tpaid and a.IPD_ID=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ipdreg.SetDataSource(dt)
            ' pretype from tblhospital picks the header: 2 hides Section1, 1 or 0 hides
            ' ReportHeaderSection2, and any other number hides neither. The text is converted to a
            ' number for the comparison, so a NULL pretype (an empty string) throws. Both tests
            ' use Or, so both comparisons always run.
            If dt.Rows(0)("pretype").ToString = 2 Then
                ipdreg.ReportDefinition.Sections.Item("Section1").SectionFormat.EnableSuppress = True
            End If
            If dt.Rows(0)("pretype").ToString = 1 Or dt.Rows(0)("pretype").ToString = 0 Then
                ipdreg.ReportDefinition.Sections.Item("ReportHeaderSection2").SectionFormat.EnableSuppress = True
            End If

            ' Set after suppression so the picture height applies whichever header stays visible;
            ' no paper size is set here for the risk bond reports that follow.
            ipdreg.ReportDefinition.ReportObjects.Item("Picture2").Height = My.Settings.bp_top
            ipdreg.PrintOptions.PaperSize = PaperSize.PaperA4
            crv.ReportSource = ipdreg
            crv.Show()

        End If


    End Sub
    ''' <summary>
    ''' Same joins and header choice as the registration form, adding the first risk bond heading
    ''' and content from tblhospital; no paper size is forced.
    ''' </summary>
    Public Sub PP_filldetails_ipd_riskbond(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "select top 10 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,a.doa,a.mrd,a.incco,a.incsno,a.area,a.letterno,a.letterdate,a.mlc,b.title,b.dmy,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,b.aadhar,c.docname,c.docaddress,c.doccontact,d.wname,e.bname,f.userid,g.hdname,g.department,i.tpaname,g.degree,h.hospitalname,h.hospitaladress,h.phoneno,h.regno,h.apppath,h.pretype,h.rb1heading,h.rb1content from tblIPD_Header a,tblpatient b,tbldoctor c,tblward d,tblbed e,tbluser f,tblhospital_doctors g,tblhospital h,tbltpacompany i where a.patient_id=b.id and a.kp=g.hdid and a.refby=c.docid and a.ward=d.wid and a.bed=e.bedid and a.user_id=f.id and a.incco=i.tpaid and a.IPD_ID=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ipdbond.SetDataSource(dt)
            If dt.Rows(0)("pretype").ToString = 2 Then
                ipdbond.ReportDefinition.Sections.Item("Section1").SectionFormat.EnableSuppress = True
            End If
            If dt.Rows(0)("pretype").ToString = 1 Or dt.Rows(0)("pretype").ToString = 0 Then
                ipdbond.ReportDefinition.Sections.Item("ReportHeaderSection2").SectionFormat.EnableSuppress = True
            End If
            ipdbond.ReportDefinition.ReportObjects.Item("Picture2").Height = My.Settings.bp_top
            crv.ReportSource = ipdbond
            crv.Show()
        End If


    End Sub
    ''' <summary>
    ''' Identical to PP_filldetails_ipd_riskbond except that it reads the second heading and content
    ''' columns and fills the second bond report.
    ''' </summary>
    Public Sub PP_filldetails_ipd_riskbond2(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "select top 10 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,a.doa,a.mrd,a.incco,a.incsno,a.area,a.letterno,a.letterdate,a.mlc,b.title,b.dmy,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,b.aadhar,c.docname,c.docaddress,c.doccontact,d.wname,e.bname,f.userid,g.hdname,g.department,i.tpaname,g.degree,h.hospitalname,h.hospitaladress,h.phoneno,h.regno,h.apppath,h.pretype,h.rb2heading,h.rb2content from tblIPD_Header a,tblpatient b,tbldoctor c,tblward d,tblbed e,tbluser f,tblhospital_doctors g,tblhospital h,tbltpacompany i where a.patient_id=b.id and a.kp=g.hdid and a.refby=c.docid and a.ward=d.wid and a.bed=e.bedid and a.user_id=f.id and a.incco=i.tpaid and a.IPD_ID=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ipdbond2.SetDataSource(dt)
            If dt.Rows(0)("pretype").ToString = 2 Then
                ipdbond2.ReportDefinition.Sections.Item("Section1").SectionFormat.EnableSuppress = True
            End If
            If dt.Rows(0)("pretype").ToString = 1 Or dt.Rows(0)("pretype").ToString = 0 Then
                ipdbond2.ReportDefinition.Sections.Item("ReportHeaderSection2").SectionFormat.EnableSuppress = True
            End If
            ipdbond2.ReportDefinition.ReportObjects.Item("Picture2").Height = My.Settings.bp_top
            crv.ReportSource = ipdbond2
            crv.Show()

        End If


    End Sub
    ''' <summary>
    ''' From the join conditions, the appointment's notes column holds the doctor's hdid and f1
    ''' holds the insurance company's tpaid. tblhospital is not joined, so its columns appear on
    ''' every row.
    ''' </summary>
    Public Sub PP_filldetails_opd_receipt(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "select a.*,b.*,c.userid,d.hdname as 'doctor',d.docregno,d.department,d.degree,e.tpaname,f.hospitalname,f.hospitaladress,f.phoneno,f.regno,f.apppath from tblappointment a,tblpatient b, tbluser c, tblhospital_doctors d,tbltpacompany e,tblhospital f where a.patient_id=b.id and a.userid=c.id and a.notes=d.hdid and a.f1=e.tpaid and a.id=@id"

        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            receipt.SetDataSource(dt)
            crv.ReportSource = receipt
            receipt.PrintOptions.PaperSize = PaperSize.PaperA4
            crv.Show()

        End If

    End Sub
    ''' <summary>
    ''' Loads one cash book entry with its account name and mobile and the entering user's id,
    ''' printed on A5 with the hospital header parameters.
    ''' </summary>
    Public Sub PP_filldetails_voucher(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "  select a.*,b.accname,b.accmobile,c.userid from tblcbheader a,tblaccount b,tbluser c where a.accid=b.accid and a.entry_user=c.id and a.cbid=@id"

        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            vou.SetDataSource(dt)
            crv.ReportSource = vou
            vou.PrintOptions.PaperSize = PaperSize.PaperA5
            crv.Show()
            vou.SetParameterValue("lab", MDIParent1.Hospital.Text)
            vou.SetParameterValue("address", MDIParent1.Address.Text)
            vou.SetParameterValue("logopath", appPath & "\logo.jpg")

        End If

    End Sub
    ''' <summary>
    ''' Uses explicit inner joins from billing detail lines up to header and patient, one row per
    ''' detail line. The Expr aliases keep the repeated id and edate columns apart.
    ''' </summary>
    Public Sub PP_filldetails_OTBILLING(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "SELECT tblpatient.id, tblpatient.edate, tblpatient.pid, tblpatient.name, tblpatient.mobile, tblpatient.gender, tblpatient.age, tblpatient.adress, tblbillingheader.id AS Expr1, tblbillingheader.invno, tblbillingheader.edate AS Expr2, tblbillingheader.patientid, tblbillingheader.total, tblbillingheader.discount, tblbillingheader.payment,tblbillingheader.remarks, tblbillingdetails.id AS Expr3, tblbillingdetails.headerid, tblbillingdetails.grp, tblbillingdetails.particular, tblbillingdetails.amount FROM tblbillingdetails INNER JOIN tblbillingheader ON tblbillingdetails.headerid = tblbillingheader.id INNER JOIN tblpatient ON tblbillingheader.patientid = tblpatient.id where tblbillingdetails.headerid=@id"

        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            otinvo.SetDataSource(dt)
            crv.ReportSource = otinvo
            crv.Show()

        End If

    End Sub

    ''' <summary>
    ''' One row per discharge record joined to its patient; both tables' id columns are selected.
    ''' </summary>
    Public Sub PP_filldetails_discharge(ByVal id As String)
        Dim dt As New DataTable()
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String
        str = "select a.id,a.pid,a.name,a.mobile,a.gender,a.age,a.adress,b.id,b.edate,b.patientid,b.adate,b.atype,b.sdate,b.diagnosis_re,b.diagnosis_le,b.iol_re,b.iol_le,b.procedure_re,b.procedure_le,b.refno,b.ddate from tblpatient a,tbldischarge b where a.id=b.patientid and b.id=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))

        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            discharge.SetDataSource(dt)
            crv.ReportSource = discharge
            crv.Show()

        End If

    End Sub
    ''' <summary>
    ''' Releases only the five report objects listed here before closing. Me.Close then raises
    ''' FormClosing, which closes and disposes every report field. The prescription entry and print
    ''' option forms are closed along with this one.
    ''' </summary>
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click

        receipt.Close()
        receipt.Dispose()
        pre_full.Close()
        pre_full.Dispose()
        pre_medi.Close()
        pre_medi.Dispose()
        otinvo.Close()
        otinvo.Dispose()
        discharge.Close()
        discharge.Dispose()

        GC.Collect()
        Me.Close()
        frmPrintOption.Close()
        PrescriptionEntry.Close()
    End Sub

    Public Sub PP_filldetails_Invoice(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As SqlClient.SqlDataAdapter
        Dim cmd As New SqlClient.SqlCommand
        Dim ds As New DataSet
        da = New SqlClient.SqlDataAdapter
        cmd = New SqlClient.SqlCommand

        cmd.Connection = con
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select * from tblOPDInvoiceHeader a, tblOPDInvoiceDetails b, tblhospital c,tblhospital_doctors d,tblpatient e,tbltpacompany f where a.id=b.headerid and a.clientid=e.id and a.f1=d.hdid and a.f3=f.tpaid and a.id=@id; SELECT * FROM tblOPDInvoicereceipt where headerid=@id"
        cmd.Parameters.AddWithValue("@id", If(id, ""))

        da = New SqlClient.SqlDataAdapter(cmd)


        da.Fill(ds)

        ' Each result set is bound to its own table inside the report by name, so the report's
        ' table names must match DataTable2 and tblOPDInvoicereceipt. There is no row count test
        ' here, so an unknown id still shows the invoice report with no rows.
        inv.Database.Tables("DataTable2").SetDataSource(ds.Tables(0))
        inv.Database.Tables("tblOPDInvoicereceipt").SetDataSource(ds.Tables(1))
        crv.ReportSource = inv
        crv.Show()

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Prints whatever report the viewer currently holds, including an outside report.
        crv.PrintReport()
    End Sub

    ''' <summary>
    ''' TextBox1 is read as an appointment id; an empty box shows a message instead of querying.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text <> "" Then
            PP_filldetails_opd_label(TextBox1.Text)
        Else
            MsgBox("No patient data found..", MsgBoxStyle.Critical)


        End If
    End Sub
    ''' <summary>
    ''' Joins the appointment with its patient, one row per appointment, for the patient label.
    ''' </summary>
    Public Sub PP_filldetails_opd_label(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "select * from tblappointment a, tblpatient b where a.patient_id=b.id and a.id=@id"

        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)

        If dt.Rows.Count <> 0 Then
            plabel.SetDataSource(dt)
            crv.ReportSource = plabel
            crv.Show()

        End If

    End Sub

    ''' <summary>
    ''' Only ever makes Button2 visible; clearing the text does not hide it again.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text <> "" Then
            Button2.Visible = True

        End If
    End Sub
    Public Sub PP_filldetails_ipd_refund(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "select c.patient_id,c.IPD_ID,a.refundno,a.refundid,a.userid,d.pid as UPID,d.name as [Patient name],d.Mobile,c.SN as [IPD NO],c.admit as [Admit Date],a.refundedate as [Rec Date],a.refundamt,a.refundmode from tblipdrefund a,tblIPD_Header c,tblpatient d where  a.IPD_ID=c.IPD_ID and c.patient_id=d.id and a.refundid=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ipdrefrec.SetDataSource(dt)
            crv.ReportSource = ipdrefrec
            ipdrefrec.PrintOptions.PaperSize = PaperSize.PaperA5
            crv.Show()
            ipdrefrec.SetParameterValue("lab", MDIParent1.Hospital.Text)
            ipdrefrec.SetParameterValue("address", MDIParent1.Address.Text)
            ipdrefrec.SetParameterValue("logopath", appPath & "\logo.jpg")
        End If

    End Sub
    ''' <summary>
    ''' Loads the appointment with patient, entry user, doctor (hdid taken from notes) and hospital
    ''' for a prescription sheet. tblhospital is unjoined and selected both as e.* and by name, so
    ''' hospital columns repeat.
    ''' </summary>
    Public Sub PP_filldetails_blank_prescription_lh(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "select a.edate, a.pid, a.name,a.father, a.mobile, a.gender, a.age,a.adress,a.dmy,a.title,b.id, b.patient_id, b.adate,b.atime,b.notes,b.clinical_notes,b.bstatus,b.pstatus, b.amount, b.mode, b.d_status,b.bp,b.diabetes,b.arthritis,b.invno,b.paymentfor,b.thyroid,c.userid,d.hdname as [doctor],d.department,d.degree,d.docregno,b.dailyno,e.*,e.apppath,e.hospitalname,e.hospitaladress,e.phoneno from tblpatient a, tblappointment b,tbluser c,tblhospital_doctors d,tblhospital e where d.hdid=b.notes and a.id=b.patient_id and b.userid=c.id and b.id=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            blankpre.SetDataSource(dt)
            ' Sized by the same bp_top setting as the full prescription, then forced to A4;
            ' Refresh rather than Show redraws the viewer.
            blankpre.ReportDefinition.ReportObjects.Item("Picture1").Height = My.Settings.bp_top
            crv.ReportSource = blankpre
            blankpre.PrintOptions.PaperSize = PaperSize.PaperA4
            crv.Refresh()
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Unlike Button2, there is no empty check here, so an empty box runs the query with an
        ' empty id.
        PP_filldetails_blank_prescription_lh(TextBox1.Text)
    End Sub

    Private Sub cmbletterheadtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Public Sub pp_daywisestockreport(ByVal id As String)
        Dim b As Date
        ' The text is converted to a Date with the current culture, so it must be a date string in
        ' that culture's format; other text throws an InvalidCastException.
        b = id
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        ' Stock is the running balance of itmin minus itmout from all rows strictly before the
        ' day, so it is the opening stock for that day. It is NULL for an item with no earlier
        ' rows. IN and out are the totals of all transaction rows on that exact edate. Every item in
        ' tblinventory_items gets a row, so the result is empty only when there are no items.
        Dim str1 As String = "SELECT itmid,itmname,(SELECT sum([itmin]-[itmout]) FROM tblinventory_trans a where a.proid=b.itmid and a.edate < @d) as 'Stock',(SELECT sum([itmin]) FROM tblinventory_trans a where a.proid=b.itmid and a.edate = @d) as 'IN',(SELECT sum([itmout]) FROM tblinventory_trans a where a.proid=b.itmid and a.edate = @d) as 'out','' as 'Remarks' FROM tblinventory_items b order by itmname asc"
        da.SelectCommand = New SqlClient.SqlCommand(str1, con)
        ' b.Date drops any time of day, so the day is compared from midnight.
        da.SelectCommand.Parameters.AddWithValue("@d", b.Date)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ' Worked example: an item with earlier rows of in 50 and out 20 shows Stock 30; rows
            ' on the day with in 5 and out 2 give IN 5 and out 2. An item with no rows on the day
            ' shows IN and out as NULL.
            daywise.SetDataSource(dt)
            crv.ReportSource = daywise
            ' The original date text, not a hospital name, fills the lab parameter, so the report
            ' header shows the chosen day.
            daywise.SetParameterValue("lab", id)
            crv.Show()

        End If
    End Sub
    ''' <summary>
    ''' Lists every transaction row for one item id with its name, with no ORDER BY, so the row
    ''' order is whatever the server returns.
    ''' </summary>
    Public Sub pp_prowisestockreport(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim str As String = "select itmid,itmname,edate,itmin,itmout,remark from tblinventory_trans a, tblinventory_items b where a.proid=b.itmid and a.proid=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            prowise.SetDataSource(dt)
            crv.ReportSource = prowise
            crv.Show()

        End If
    End Sub
    ''' <summary>
    ''' Inner joins from appointment through prescription and patient to medicine lines give one row
    ''' per medicine, so a prescription with no medicine lines is not shown. The Expr aliases keep
    ''' the repeated id, patient_id and edate columns apart.
    ''' </summary>
    Public Sub PP_filldetails_Prescription_medicine(ByVal id As String)
        Dim dt As DataTable
        dt = New DataTable
        Dim da As New SqlClient.SqlDataAdapter

        Dim str As String = "SELECT tblappointment.id, tblappointment.patient_id, tblappointment.adate, tblappointment.atime, tblappointment.notes, tblappointment.clinical_notes, tblappointment.bstatus, tblappointment.Pstatus, tblappointment.amount, tblappointment.mode, tblappointment.d_status, tblappointment.bp, tblappointment.diabetes, tblappointment.arthritis, tblmedicine.id AS Expr1, tblmedicine.headerid, tblmedicine.medicine, tblmedicine.dosage, tblmedicine.frequency, tblmedicine.intake, tblmedicine.duration, tblpatient.id AS Expr2, tblpatient.edate, tblpatient.pid, tblpatient.name, tblpatient.mobile, tblpatient.gender, tblpatient.age, tblpatient.adress, tblprescription.id AS Expr3, tblprescription.patient_id AS Expr4, tblprescription.appointment_id, tblprescription.edate AS Expr5, tblprescription.complaints,tblprescription.history, tblprescription.vision_re, tblprescription.vision_le, tblprescription.iop_re, tblprescription.iop_le, tblprescription.al_re, tblprescription.al_le, tblprescription.k1_re, tblprescription.K1_le, tblprescription.k2_re, tblprescription.K2_le, tblprescription.iol_re, tblprescription.iol_le, tblprescription.ref_sph_re, tblprescription.ref_sph_le, tblprescription.ref_cyl_re, tblprescription.ref_cyl_le, tblprescription.ref_axis_re, tblprescription.ref_axis_le, tblprescription.ref_vn_re, tblprescription.ref_vn_le,tblprescription.ant_re, tblprescription.ant_le, tblprescription.fandus_re, tblprescription.fandus_le, tblprescription.diagnosis, tblprescription.investigation, tblprescription.advice, tblprescription.sph_re, tblprescription.sph_le, tblprescription.sph_na, tblprescription.cyl_re, tblprescription.cyl_le, tblprescription.cyl_na, tblprescription.axis_re, tblprescription.axis_le, tblprescription.axis_na, tblprescription.vn_re, tblprescription.vn_le, tblprescription.vn_na,tblprescription.diagnosis_le FROM tblappointment INNER JOIN tblprescription ON tblappointment.id = tblprescription.appointment_id INNER JOIN tblpatient ON tblprescription.patient_id = tblpatient.id INNER JOIN tblmedicine ON tblprescription.id = tblmedicine.headerid where tblprescription.id=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            pre_medi.SetDataSource(dt)
            crv.ReportSource = pre_medi
            crv.Show()

        End If

    End Sub

    Private Sub Print_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The viewer is disposed before the reports it may be showing; each report is then closed
        ' before it is disposed. The shared outsideReport is not released here and stays held
        ' until the next PP_ReleaseOutsideReport call.
        crv.Dispose()
        receipt.Close()
        pre_full.Close()
        pre_p1.Close()
        pre_p2.Close()
        pre_medi.Close()
        otinvo.Close()
        discharge.Close()
        inv.Close()
        plabel.Close()
        ipdrec.Close()
        ipdrecmasterprint.Close()
        ipdrefrec.Close()
        ipdrefund.Close()
        ipdreg.Close()
        ipdbond.Close()
        ipdbond2.Close()
        dissum.Close()
        blankpre.Close()
        vou.Close()
        daywise.Close()
        prowise.Close()

        receipt.Dispose()
        pre_full.Dispose()
        pre_p1.Dispose()
        pre_p2.Dispose()
        pre_medi.Dispose()
        otinvo.Dispose()
        discharge.Dispose()
        inv.Dispose()
        plabel.Dispose()
        ipdrec.Dispose()
        ipdrecmasterprint.Dispose()
        ipdrefrec.Dispose()
        ipdrefund.Dispose()
        ipdreg.Dispose()
        ipdbond.Dispose()
        ipdbond2.Dispose()
        dissum.Dispose()
        blankpre.Dispose()
        vou.Dispose()
        daywise.Dispose()
        prowise.Dispose()

    End Sub
End Class
