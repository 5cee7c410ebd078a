' A form inside the main MDI window that produces an outpatient appointment report and shows it in
' a report viewer. On load it fills four filter combo boxes for user, hospital doctor, TPA company
' and referring doctor. Button3 builds a parameterised query from the date pickers and whichever
' filter check boxes are ticked. It then binds the resulting table to one reusable report
' instance.
Imports System.Data.SqlClient
Public Class opdmisreport
    ''' <summary>
    ''' Created once with the form and reused, so each run only replaces its data source.
    ''' </summary>
    Dim receipt As New opdmisreport_detailed

    Private Sub opdmisreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        Me.Left = 0
        Me.Top = 0
        ' Each combo shows the name column and keeps the id column as SelectedValue, which the
        ' filters later pass to the query.
        GlobalValues.PP_FillCombo(Me.cmbuser, "select userid, id from tbluser", "userid", "id")
        GlobalValues.PP_FillCombo(Me.cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")
        GlobalValues.PP_FillCombo(Me.cmbtpa, "SELECT tpaid,tpaname FROM tbltpacompany", "tpaname", "tpaid")
        GlobalValues.PP_FillCombo(Me.cmbrefby, "select docid, docname from tbldoctor", "docname", "docid")


    End Sub


    Sub PP_filldetails_opd_receipt()

        Dim mydatatable As New DataTable
        Dim sqlstring As String
        Dim mywhereclause As String

        Dim myDataAdapter As New SqlDataAdapter

        Dim fromdate As Date
        Dim todate As Date
        Dim frmdt, todt, dno, dateto, datefrom As String
        fromdate = CDate(dtp1.Text)
        ' Dates go to SQL as month/day/year strings without leading zeros, so month 3, day 5
        ' becomes "3/5/" followed by the year.
        datefrom = fromdate.Month.ToString + "/" + fromdate.Day.ToString + "/" + fromdate.Year.ToString
        ' AddDays(1 - 1) adds zero days, so todate is the picked day. Because BETWEEN compares
        ' date-only values, that whole end day is included.
        todate = CDate(dtp2.Text).AddDays(CDbl("1") - 1)
        dateto = todate.Month.ToString + "/" + todate.Day.ToString + "/" + todate.Year.ToString

        dno = ""
        frmdt = ""
        todt = ""
        Dim ref, tpa, doc, stu As String
        ref = ""
        tpa = ""
        doc = ""
        stu = ""
        ' Each ticked box adds an AND fragment here and its matching parameter further down, so
        ' the two blocks must stay in step.
        If CheckBox4.Checked = True Then
            doc = "and d.hdid=@hdid "
        End If
        If CheckBox3.Checked = True Then
            tpa = "and f.tpaid=@tpaid "
        End If

        If CheckBox2.Checked = True Then
            ref = "and e.docid=@docid "
        End If

        If CheckBox1.Checked = True Then
            dno = "and c.id=@userid "
        End If
        If CheckBox01.Checked = True Then
            stu = "and b.pstatus=@pstatus "
        End If

        ' Appointments join TPA through f1, referring doctor through f2 and hospital doctor
        ' through notes, so rows without a match in every table are left out.
        mywhereclause = "select a.pid, a.name,a.gender, a.age,b.id, b.patient_id, b.adate,b.atime,b.bstatus,b.pstatus, b.amount, b.mode, b.d_status,b.invno,b.paymentfor,c.userid,d.hdname,e.docname,f.tpaname from tblpatient a, tblappointment b,tbluser c,tblhospital_doctors d,tbldoctor e,tbltpacompany f where b.f1=f.tpaid and e.docid=b.f2 and d.hdid=b.notes and a.id=b.patient_id and b.userid=c.id  and CONVERT(date,b.adate,111) between @datefrom and @dateto " & dno & ref & tpa & doc & stu & " order by b.id asc"


        sqlstring = mywhereclause

        myDataAdapter.SelectCommand = New SqlCommand(sqlstring, con)
        myDataAdapter.SelectCommand.Parameters.AddWithValue("@datefrom", datefrom)
        myDataAdapter.SelectCommand.Parameters.AddWithValue("@dateto", dateto)
        If CheckBox4.Checked = True Then
            ' A ticked box needs a selection in its combo, since SelectedValue is converted
            ' straight to text.
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@hdid", cmbdoctor.SelectedValue.ToString)
        End If
        If CheckBox3.Checked = True Then
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@tpaid", cmbtpa.SelectedValue.ToString)
        End If
        If CheckBox2.Checked = True Then
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@docid", cmbrefby.SelectedValue.ToString)
        End If
        If CheckBox1.Checked = True Then
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@userid", cmbuser.SelectedValue.ToString)
        End If
        If CheckBox01.Checked = True Then
            ' Status is filtered by the combo's visible text, not a value.
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@pstatus", cmbstatus.Text)
        End If
        myDataAdapter.Fill(mydatatable)
        ' With no rows the viewer is cleared.
        If mydatatable.Rows.Count <> 0 Then

            receipt.SetDataSource(mydatatable)
            crv.ReportSource = receipt
            crv.Show()
        Else
            crv.ReportSource = Nothing
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call PP_filldetails_opd_receipt()

    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
