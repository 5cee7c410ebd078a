' Builds four inpatient billing reports on one form and shows the chosen one in the crv viewer.
' Load fills the filter combos. Each button handler then calls one PP_filldetails_ routine, which
' parses its date pickers into month/day/year strings and appends an "and ..." clause with a
' matching SqlParameter for every checked filter. It then fills a DataTable through the shared
' connection con and binds it to one of the four report fields. The doctor, TPA, user and referrer
' checkboxes and combos are shared by all four routines, while each routine reads its own date
' pickers and date checkbox.
Imports System.Data.SqlClient
Public Class ipdmisreport
    ''' <summary>
    ''' The report objects are created once with the form and reused; each run only swaps their data
    ''' through SetDataSource.
    ''' </summary>
    Dim receipt As New ipd1misreport_detailed
    Dim receipt1 As New ipd2misreport_detailed
    Dim receipt2 As New ipdrecptreport
    Dim refundid As New ipdrefundreport
    
    Private Sub ipdmisreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        Me.Left = 0
        Me.Top = 0
       
        ' All four report routines read the user, doctor, TPA and referrer combos filled here
        ' through SelectedValue. A checked filter therefore needs a selected item, because a
        ' missing selection leaves SelectedValue as Nothing and the ToString call throws.
        PP_FillCombo(cmbuser, "select userid, id from tbluser", "userid", "id")
        PP_FillCombo(cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")
        PP_FillCombo(cmbtpa, "SELECT tpaid,tpaname FROM tbltpacompany", "tpaname", "tpaid")
        PP_FillCombo(cmbcategory, "SELECT pcid,pcname FROM tblparticular_category order by pcname asc", "pcname", "pcid")
        PP_FillCombo(txttest, "SELECT id,name FROM tblparticular order by name asc", "name", "id")
        PP_FillCombo(cmbrefby, "select docid, docname from tbldoctor", "docname", "docid")
       
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PP_filldetails_ipd1()
    End Sub
    Sub PP_filldetails_ipd1()
        Dim dtp1date, dtp2date As Date
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim prms As New List(Of SqlParameter)
        Dim strsql, admqrystr, docqrystr, tpaqrystr, refbyqrystr, userqrystr, disqrystr, dttostr, dtfromstr As String
        ' Dates go to the server as month/day/year strings with no zero padding, so month 3, day 5
        ' becomes "3/5/" followed by the year. They are sent as string parameters and converted by
        ' SQL Server when compared with a date.
        dtp1date = CDate(dtp1.Text)
        dtfromstr = dtp1date.Month & "/" & dtp1date.Day & "/" & dtp1date.Year
        ' ("1") - 1 converts the string to a number and gives 0, so the end date is unchanged. The
        ' range still covers the whole end day because the query compares CONVERT(date, ...)
        ' values, which drop the time of day, using BETWEEN.
        dtp2date = (CDate(dtp2.Text)).AddDays(("1") - 1)
        dttostr = dtp2date.Month & "/" & dtp2date.Day & "/" & dtp2date.Year

        admqrystr = ""
        docqrystr = ""
        tpaqrystr = ""
        refbyqrystr = ""
        userqrystr = ""
        disqrystr = ""
        ' Each fragment starts with "and " and ends with a space, so any combination can follow
        ' the fixed WHERE joins. Its parameters are added only together with the fragment, which
        ' keeps placeholders and parameters in step.
        If cbadmdate.Checked = True Then
            admqrystr = "and CONVERT(date,a.admit,111) between @admfrom and @admto "
            prms.Add(New SqlParameter("@admfrom", dtfromstr))
            prms.Add(New SqlParameter("@admto", dttostr))
        End If

        If cbdoctor.Checked = True Then
            docqrystr = "and c.hdid=@docid "
            prms.Add(New SqlParameter("@docid", cmbdoctor.SelectedValue.ToString()))
        End If

        If cbtpa.Checked = True Then
            tpaqrystr = "and a.incco=@tpaid "
            prms.Add(New SqlParameter("@tpaid", cmbtpa.SelectedValue.ToString()))
        End If

        If cbuser.Checked = True Then
            userqrystr = "and a.user_id=@userid "
            prms.Add(New SqlParameter("@userid", cmbuser.SelectedValue.ToString()))
        End If

        If cbrefby.Checked = True Then
            refbyqrystr = "and a.refby=@refby "
            prms.Add(New SqlParameter("@refby", cmbrefby.SelectedValue.ToString()))
        End If

        ' Returns at most 100 admissions, lowest IPD_ID first. The comma joins are inner joins, so
        ' an admission lacking its user, referring doctor, ward, bed or TPA row is dropped. Bill
        ' total (qty*rate to two decimals), amount paid over all receipts whose RefID is this
        ' admission, refund total, and discharge number and date come from correlated subqueries.
        ' The discharge subqueries need at most one tblipddischarge row per admission, else SQL
        ' raises an error, and yield NULL when none exists.
        strsql = "select top 100 a.IPD_ID,a.patient_id,a.SN,a.admit,b.pid,b.name,b.gender,b.age,b.mobile, b.adress,b.title,b.dmy,c.hdname,c.degree,c.department,d.wname,e.bname,g.tpaname,h.docname,i.userid,(SELECT f.disno FROM tblipddischarge f where f.ipd_id=a.IPD_id)disno,(SELECT f.entrydate FROM tblipddischarge f where f.ipd_id=a.IPD_id)disdate,a.IPD_ID,(SELECT Convert(Numeric(38, 2), sum(qty*rate)) FROM tblIpdBillingDetails where ipd_id=a.IPD_ID)amt,(select sum(f.amount) from tblreceipt_header e, tblreceipt_PaymentMode f where e.rh_id=f.rh_id and e.RefID=a.IPD_ID)paid, a.disamt,(SELECT sum(refundamt) as refundamt  FROM tblipdrefund where IPD_ID=a.IPD_ID) Refund from tblIPD_Header a, tblpatient b, tblhospital_doctors c,tblward d, tblbed e, tbltpacompany g,tbldoctor h,tbluser i where a.user_id=i.id and h.docid=a.refby and a.patient_id=b.id and a.kp=c.hdid and a.ward=d.wid and a.bed=e.bedid and g.tpaid=a.incco " & admqrystr & docqrystr & tpaqrystr & refbyqrystr & userqrystr & " order by a.IPD_ID"
        da.SelectCommand = New SqlCommand(strsql, con)
        da.SelectCommand.Parameters.AddRange(prms.ToArray())
        ' Fill opens con if it is closed and restores its earlier state afterwards; a SQL error
        ' propagates out to the button click.
        da.Fill(dt)
        ' With no rows the viewer is cleared.
        If dt.Rows.Count <> 0 Then
            receipt.SetDataSource(dt)
            crv.ReportSource = receipt
            crv.Show()
            
        Else
            crv.ReportSource = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Uses the same filters as the admission report plus a discharge-date range from dtp3/dtp4.
    ''' The added join to tblipddischarge keeps only admissions that have a discharge row.
    ''' </summary>
    Sub PP_filldetails_ipd_dis_wise()
        Dim dtp1date, dtp2date, dtgotdate, dtgot2date As Date
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim prms As New List(Of SqlParameter)
        Dim strsql, admqrystr, docqrystr, tpaqrystr, refbyqrystr, userqrystr, disqrystr, disdateqrystr, dttostr, distostr, dtfromstr, disfromstr As String
        dtp1date = CDate(dtp1.Text)
        dtfromstr = dtp1date.Month & "/" & dtp1date.Day & "/" & dtp1date.Year
        dtp2date = (CDate(dtp2.Text)).AddDays(("1") - 1)
        dttostr = dtp2date.Month & "/" & dtp2date.Day & "/" & dtp2date.Year

        dtgotdate = CDate(dtp3.Text)
        disfromstr = dtgotdate.Month & "/" & dtgotdate.Day & "/" & dtgotdate.Year
        dtgot2date = (CDate(dtp4.Text)).AddDays(("1") - 1)
        distostr = dtgot2date.Month & "/" & dtgot2date.Day & "/" & dtgot2date.Year

        admqrystr = ""
        docqrystr = ""
        tpaqrystr = ""
        refbyqrystr = ""
        userqrystr = ""
        disdateqrystr = ""
        If cbadmdate.Checked = True Then
            admqrystr = "and CONVERT(date,a.admit,111) between @admfrom and @admto "
            prms.Add(New SqlParameter("@admfrom", dtfromstr))
            prms.Add(New SqlParameter("@admto", dttostr))
        End If
        ' The discharge range applies only when cbdisdate is checked, but dtp3 and dtp4 are parsed
        ' with CDate above in every case, so their text must always be a valid date.
        If cbdisdate.Checked = True Then
            disdateqrystr = "and CONVERT(date,f.entrydate,111) between @disfrom and @disto "
            prms.Add(New SqlParameter("@disfrom", disfromstr))
            prms.Add(New SqlParameter("@disto", distostr))
        End If

        If cbdoctor.Checked = True Then
            docqrystr = "and c.hdid=@docid "
            prms.Add(New SqlParameter("@docid", cmbdoctor.SelectedValue.ToString()))
        End If

        If cbtpa.Checked = True Then
            tpaqrystr = "and a.incco=@tpaid "
            prms.Add(New SqlParameter("@tpaid", cmbtpa.SelectedValue.ToString()))
        End If

        If cbuser.Checked = True Then
            userqrystr = "and a.user_id=@userid "
            prms.Add(New SqlParameter("@userid", cmbuser.SelectedValue.ToString()))
        End If

        If cbrefby.Checked = True Then
            refbyqrystr = "and a.refby=@refby "
            prms.Add(New SqlParameter("@refby", cmbrefby.SelectedValue.ToString()))
        End If

        ' Like the admission query, this is capped at 100 rows ordered by IPD_ID. The outer alias
        ' f is the joined discharge row that the date fragment tests, while each subquery declares
        ' its own f.
        strsql = "select top 100 a.IPD_ID,a.patient_id,a.SN,a.admit,f.disno,f.entrydate,b.pid,b.name,b.gender,b.age,b.mobile, b.adress,b.title,b.dmy,c.hdname,c.degree,c.department,d.wname,e.bname,g.tpaname,h.docname,i.userid,(SELECT f.disno FROM tblipddischarge f where f.ipd_id=a.IPD_id)disno,(SELECT f.entrydate FROM tblipddischarge f where f.ipd_id=a.IPD_id)disdate,a.IPD_ID,(SELECT Convert(Numeric(38, 2), sum(qty*rate)) FROM tblIpdBillingDetails where ipd_id=a.IPD_ID)amt,(select sum(f.amount) from tblreceipt_header e, tblreceipt_PaymentMode f where e.rh_id=f.rh_id and e.RefID=a.IPD_ID)paid, a.disamt,(SELECT sum(refundamt) as refundamt  FROM tblipdrefund where IPD_ID=a.IPD_ID) Refund from tblIPD_Header a,tblipddischarge f,tblpatient b, tblhospital_doctors c,tblward d, tblbed e, tbltpacompany g,tbldoctor h,tbluser i where a.user_id=i.id and h.docid=a.refby and a.patient_id=b.id and a.kp=c.hdid and a.ward=d.wid and a.bed=e.bedid and g.tpaid=a.incco and a.IPD_ID=f.IPD_ID " & admqrystr & docqrystr & tpaqrystr & refbyqrystr & userqrystr & disdateqrystr & " order by a.IPD_ID"
        da.SelectCommand = New SqlCommand(strsql, con)
        da.SelectCommand.Parameters.AddRange(prms.ToArray())
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            receipt1.SetDataSource(dt)
            crv.ReportSource = receipt1
            crv.Show()

        Else
            crv.ReportSource = Nothing
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PP_filldetails_ipd_dis_wise()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PP_filldetails_ipd_rec_wise()
    End Sub
    
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        PP_filldetails_ipd_ref_wise()
    End Sub
    ''' <summary>
    ''' Produces one row per payment-mode line of each receipt tied to an admission, ordered by
    ''' receipt header id, with no row cap. The date range comes from DateTimePicker1/2 under
    ''' CheckBox1 and tests the receipt entry date. The doctor, TPA and referrer filters test the
    ''' admission header c, and the user filter tests the receipt's own user.
    ''' </summary>
    Sub PP_filldetails_ipd_rec_wise()
        Dim dtp1date, dtp2date As Date
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim prms As New List(Of SqlParameter)
        Dim strsql, admqrystr, docqrystr, tpaqrystr, refbyqrystr, userqrystr, disqrystr, dttostr, dtfromstr As String
        dtp1date = CDate(DateTimePicker1.Text)
        dtfromstr = dtp1date.Month & "/" & dtp1date.Day & "/" & dtp1date.Year
        dtp2date = (CDate(DateTimePicker2.Text)).AddDays(("1") - 1)
        dttostr = dtp2date.Month & "/" & dtp2date.Day & "/" & dtp2date.Year


        admqrystr = ""
        docqrystr = ""
        tpaqrystr = ""
        refbyqrystr = ""
        userqrystr = ""
        disqrystr = ""
        If CheckBox1.Checked = True Then
            admqrystr = "and CONVERT(date,b.entrydate,111) between @payfrom and @payto "
            prms.Add(New SqlParameter("@payfrom", dtfromstr))
            prms.Add(New SqlParameter("@payto", dttostr))
        End If
        
        If cbdoctor.Checked = True Then
            docqrystr = "and c.kp=@docid "
            prms.Add(New SqlParameter("@docid", cmbdoctor.SelectedValue.ToString()))
        End If

        If cbtpa.Checked = True Then
            tpaqrystr = "and c.incco=@tpaid "
            prms.Add(New SqlParameter("@tpaid", cmbtpa.SelectedValue.ToString()))
        End If

        If cbuser.Checked = True Then
            userqrystr = "and b.user_id=@userid "
            prms.Add(New SqlParameter("@userid", cmbuser.SelectedValue.ToString()))
        End If

        If cbrefby.Checked = True Then
            refbyqrystr = "and c.refby=@refby "
            prms.Add(New SqlParameter("@refby", cmbrefby.SelectedValue.ToString()))
        End If

        ' Every tblreceipt_PaymentMode row becomes its own report line, so a receipt paid in two
        ' modes shows twice with the same rh_id and each line carries only its own Amount.
        strsql = "select b.rh_id,a.rpm_id,d.pid,d.name,age,gender,c.SN,c.admit,b.Rec_SN,b.entrydate,a.Amount,a.Mode,a.remarks,e.userid from tblreceipt_PaymentMode a,tblreceipt_header b, tblIPD_Header c,tblpatient d,tbluser e where b.user_id=e.id and a.rh_id=b.rh_id and b.RefID=c.IPD_ID and c.patient_id=d.id  " & admqrystr & docqrystr & tpaqrystr & refbyqrystr & userqrystr & disqrystr & " order by b.rh_id asc"
        da.SelectCommand = New SqlCommand(strsql, con)
        da.SelectCommand.Parameters.AddRange(prms.ToArray())
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            receipt2.SetDataSource(dt)
            crv.ReportSource = receipt2
            crv.Show()
        Else
            crv.ReportSource = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Lists refunds with their patient and admission, ordered by refundid. The refund-date range
    ''' reads DateTimePicker1/2 but is switched on by cbadmdate. dtp3 and dtp4 are parsed too, so
    ''' they must also hold valid dates.
    ''' </summary>
    Sub PP_filldetails_ipd_ref_wise()
        Dim dtp1date, dtp2date, dtgotdate, dtrfto As Date
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim prms As New List(Of SqlParameter)
        Dim strsql, admqrystr, docqrystr, tpaqrystr, refbyqrystr, userqrystr, disqrystr, dttostr, rftostr, dtfromstr, rffromstr As String
        dtp1date = CDate(DateTimePicker1.Text)
        dtfromstr = dtp1date.Month & "/" & dtp1date.Day & "/" & dtp1date.Year
        dtp2date = (CDate(DateTimePicker2.Text)).AddDays(("1") - 1)
        dttostr = dtp2date.Month & "/" & dtp2date.Day & "/" & dtp2date.Year

        dtgotdate = CDate(dtp3.Text)
        rffromstr = dtgotdate.Month & "/" & dtgotdate.Day & "/" & dtgotdate.Year
        dtrfto = (CDate(dtp4.Text)).AddDays(("1") - 1)
        rftostr = dtrfto.Month & "/" & dtrfto.Day & "/" & dtrfto.Year

        admqrystr = ""
        docqrystr = ""
        tpaqrystr = ""
        refbyqrystr = ""
        userqrystr = ""
        disqrystr = ""
        If cbadmdate.Checked = True Then
            admqrystr = "and CONVERT(date,a.refundedate,111) between @rffrom and @rfto "
            prms.Add(New SqlParameter("@rffrom", dtfromstr))
            prms.Add(New SqlParameter("@rfto", dttostr))
        End If

        If cbdoctor.Checked = True Then
            docqrystr = "and c.kp=@docid "
            prms.Add(New SqlParameter("@docid", cmbdoctor.SelectedValue.ToString()))
        End If

        If cbtpa.Checked = True Then
            tpaqrystr = "and c.incco=@tpaid "
            prms.Add(New SqlParameter("@tpaid", cmbtpa.SelectedValue.ToString()))
        End If

        If cbuser.Checked = True Then
            ' The user filter here matches the user stored on the refund row, not the one on the
            ' admission.
            userqrystr = "and a.userid=@userid "
            prms.Add(New SqlParameter("@userid", cmbuser.SelectedValue.ToString()))
        End If

        If cbrefby.Checked = True Then
            refbyqrystr = "and c.refby=@refby "
            prms.Add(New SqlParameter("@refby", cmbrefby.SelectedValue.ToString()))
        End If

        ' Only admissions with refunds appear; an admission refunded several times gives one row
        ' per refund.
        strsql = "select d.pid,d.name,age,gender,c.SN,c.admit,e.userid, [refundedate],[refundno],[refundamt],[refundmode] from tblipdrefund a,tblIPD_Header c,tblpatient d,tbluser e where a.userid=e.id and a.IPD_ID=c.IPD_ID and c.patient_id=d.id " & admqrystr & docqrystr & tpaqrystr & refbyqrystr & userqrystr & disqrystr & " order by a.refundid asc"
        da.SelectCommand = New SqlCommand(strsql, con)
        da.SelectCommand.Parameters.AddRange(prms.ToArray())
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            refundid.SetDataSource(dt)
            crv.ReportSource = refundid
            crv.Show()
        Else
            crv.ReportSource = Nothing
        End If
    End Sub


    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
