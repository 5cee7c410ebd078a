' Builds a cash book for a date range by pulling money movements from five sources: OPD
' appointments, test invoices, IPD receipts, IPD refunds and account vouchers. On load the doctor
' and test combo boxes are filled; Button2 runs the query and hands the merged rows to the shared
' report, shown in the Print form.
Imports System.Data.SqlClient
Public Class cashbookreport
    ''' <summary>
    ''' One report instance serves every run; each click replaces its data source and parameter
    ''' values.
    ''' </summary>
    Dim admcolreport As New cashbookdetails
    Private Sub cashbookreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D

        PP_FillCombo(cmbdoctor, "SELECT docid,docname FROM tbldoctor order by docname asc", "docname", "docid")
        PP_FillCombo(cmbtest, "SELECT id,name FROM tblparticular order by name asc", "name", "id")
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PP_filldetails_collection()
    End Sub
    Sub PP_filldetails_collection()
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim ssql As String
        Dim myDate As Date = dtp1.Text
        ' The date is rebuilt month first with no zero padding, so day 5 of month 3 becomes "3/5/"
        ' followed by the year, for the BETWEEN comparisons below.
        Dim sdate As String = (myDate.Month.ToString() + "/" + myDate.Day.ToString() + "/" + myDate.Year.ToString())
        Dim myDate1 As Date = CDate(dtp2.Text).AddDays("1" - 1)
        Dim edate As String = (myDate1.Month.ToString() + "/" + myDate1.Day.ToString() + "/" + myDate1.Year.ToString())
        Dim Doctor As String = ""
        Dim Test As String = ""
        Dim Modality As String = ""
        Dim Parti As String = ""
        ' Each checked box yields a fragment starting with "and" for a WHERE clause; if a box is
        ' checked with no combo selection, SelectedValue is Nothing and ToString throws.
        If CheckBox1.Checked = True Then
            Doctor = "and d.docid='" & cmbdoctor.SelectedValue.ToString & "'"
        End If
        If CheckBox4.Checked = True Then
            Test = "and b.productid='" & cmbtest.SelectedValue.ToString & "'"
        End If
        If CheckBox3.Checked = True Then
            Modality = "and b.description='" & cmbmodality.SelectedValue.ToString & "'"
        End If

        ' UNION ALL needs all five branches to return thirteen columns in the same order, and the
        ' result takes its column names from the first branch, which is why ORDER BY can use
        ' [Date] and head. Receipts go in CR, refunds in DR, and vouchers keep their own dr and
        ' cr. Within one day, head descending gives VOUCHER, TEST, REFUND, OPD, IPD. BETWEEN
        ' includes both end dates.
        ssql = "select a.id,'OPD' as Head,a.invno as [OPDNo],convert(date, a.adate, 105) as [Date],a.patient_id as [Patient ID],b.pid as [UPID],b.name as [Patient Name],b.mobile,'0' as DR,a.Amount + a.d_status as CR,a.Mode,c.userid as [User],(select g.hdname from tblhospital_doctors g where a.notes=g.hdid) Doctor from tblappointment a,tblpatient b, tbluser c where a.patient_id=b.id and a.userid=c.id and convert(date, a.adate, 105) between '" & sdate & "' and '" & edate & "' union all select b.id,'TEST',b.invno as [Invoice No.],convert(date, b.edate, 105) as [Entry Date],a.id,a.pid,a.name as [Patient Name],a.mobile as [Contact No.],'0' as DR, b.paidamount as [Paid],b.paymenttype as [Mode],d.Userid,e.hdname as [Ref Doctor] from tblpatient a,tblOPDinvoiceheader b, tbluser d, tblhospital_doctors e where a.id=b.clientid and b.userid=d.id and b.f1=e.hdid and convert(date, b.edate, 105) between '" & sdate & "' and '" & edate & "' union all select a.rpm_id,'IPD',b.Rec_SN as [Rec No.],convert(date, b.entrydate, 105) as [Rec Date],d.id,d.pid as UPID,d.name as [Patient name],d.Mobile,'0' as DR,a.Amount,a.Mode,'','' from tblreceipt_PaymentMode a,tblreceipt_header b, tblIPD_Header c,tblpatient d where a.rh_id=b.rh_id and b.RefID=c.IPD_ID and c.patient_id=d.id and convert(date, b.entrydate, 105) between '" & sdate & "' and '" & edate & "' union all select a.refundid,'REFUND',a.refundno as [Rec No.],convert(date, a.refundedate, 105) as [Rec Date],d.id,d.pid as UPID,d.name as [Patient name],d.Mobile,a.refundamt,'0' as CR,a.refundmode,'','' from tblipdrefund a, tblIPD_Header c,tblpatient d where a.IPD_ID=c.IPD_ID and c.patient_id=d.id and convert(date, a.refundedate, 105) between '" & sdate & "' and '" & edate & "' union all select a.accid,'VOUCHER',a.refno,convert(date, a.entry_datetime, 105),b.accid,'',b.accname,b.accmobile,a.dr,a.cr,a.mode,c.userid,'' from tblcbheader a,tblaccount b,tbluser c where a.accid=b.accid and a.entry_user=c.id and convert(date, a.entry_datetime, 105) between '" & sdate & "' and '" & edate & "' order by [Date],head desc"
        da.SelectCommand = New SqlCommand(ssql, con)
        da.Fill(dt)
        ' On an empty result only the message is shown and the report keeps its previous data.
        If Not dt.Rows.Count = 0 Then
            admcolreport.SetDataSource(dt)
            Print.crv.ReportSource = admcolreport
            Print.crv.Show()
            Print.Show()

            ' sdt and edt receive the raw picker text, not the reformatted SQL strings.
            admcolreport.SetParameterValue("sdt", dtp1.Text)
            admcolreport.SetParameterValue("edt", dtp2.Text)
            admcolreport.SetParameterValue("rptname", "Cash Book")
            admcolreport.SetParameterValue("lab", MDIParent1.Hospital.Text())
        Else
            MsgBox("No Data Found.")
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub
End Class
