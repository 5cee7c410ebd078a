''' <summary>
''' Lists inpatient admissions with their bill, payment, discount, refund and balance in a grid,
''' lets users with the right access delete them one at a time or in bulk, and offers a patient
''' search to narrow the list. pp_Filldetails_date builds a query from whichever filter checkboxes
''' are ticked, binds the result to dgv, then walks every row to turn empty money cells into 0,
''' compute the balance and set the status cell. Formatting uses fixed indexes: the query's columns
''' follow the grid's own leading columns, so IPD_ID lands at index 5, SN at 7 and amount at 16. The
''' patient search list writes the chosen patient id into txtpatientid, which the patient filter
''' reads. Both delete paths call pp_Filldetails_date again afterwards, so the grid shows the rows
''' that remain.
''' </summary>
Public Class ipdreport_discharged
    ''' <summary>
    ''' Shared adapter used only by the patient search in txtname_TextChanged; the three fill
    ''' methods declare their own local daH, which hides this field inside them.
    ''' </summary>
    Private daH As New SqlClient.SqlDataAdapter
    Private Sub ipdreport_discharged_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Bulk delete needs grid column 4 and Button1, so both appear only when the access label's
        ' text contains "bulk_delete".
        If MDIParent1.lblaccess.Text.Contains("bulk_delete") Then
            dgv.Columns(4).Visible = True
            Button1.Visible = True
        End If

        ' Column 1 is the click target for single-row delete in dgv_CellClick, so it appears only
        ' when the level label's text contains "DELETE".
        If MDIParent1.lbllevel.Text.Contains("DELETE") Then
            dgv.Columns(1).Visible = True
        End If
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.Left = 0
        Me.Top = 0
        ' The combos show names but carry ids as SelectedValue, which pp_Filldetails_date passes
        ' as @hdid and @userid.
        Call PP_FillCombo(cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")
        Call PP_FillCombo(cmbuser, "select userid, id from tbluser", "userid", "id")
    End Sub
    ''' <summary>
    ''' Builds and runs the discharged-patient report; each ticked checkbox adds one "and ..."
    ''' clause to the WHERE text, and an unticked one adds an empty string, so with nothing ticked
    ''' every discharged admission up to the row limit is returned.
    ''' </summary>
    Sub pp_Filldetails_date()
        Dim dtH As New DataTable
        Dim daH As New SqlClient.SqlDataAdapter
        Dim frm As Date = dtp1.Text
        ' Dates are written as month/day/year text; for month 3, day 5 the string starts "3/5/"
        ' and ends with the year.
        Dim frm1 As String = frm.Month.ToString + "/" + frm.Day.ToString + "/" + frm.Year.ToString
        Dim tom As Date = dtp2.Text
        Dim tom1 As String = tom.Month.ToString + "/" + tom.Day.ToString + "/" + tom.Year.ToString
        Dim frm2 As Date = dtp3.Text
        Dim frm12 As String = frm2.Month.ToString + "/" + frm2.Day.ToString + "/" + frm2.Year.ToString
        Dim tom2 As Date = dtp4.Text
        Dim tom12 As String = tom2.Month.ToString + "/" + tom2.Day.ToString + "/" + tom2.Year.ToString
        Dim str, str1, str2, str3, str4 As String
        str = ""
        str1 = ""
        str2 = ""
        str3 = ""
        str4 = ""
        If cbadm.Checked = True Then
            ' convert(date, ...) drops the time part, so an admission late on the end date still
            ' falls inside the between range.
            str = "and convert(date, a.admit, 105) between '" + frm1 + "' and '" + tom1 + "'"
        End If
        If cbddate.Checked = True Then
            ' Filters on the discharge record's entry date, not on the header, because this query
            ' joins tblipddischarge as f.
            str1 = "and convert(date, f.entrydate, 105) between '" + frm12 + "' and '" + tom12 + "'"
        End If
        If cbdoctor.Checked = True Then
            ' Doctor, user and patient filters use named parameters, and the matching values are
            ' added below under the same checkbox tests, so each placeholder in the text always
            ' has its parameter.
            str2 = "and c.hdid=@hdid "
        End If
        If cbuser.Checked = True Then
            str3 = "and a.user_id=@userid "
        End If
        If cbpatient.Checked = True Then
            str4 = "and a.patient_id=@patientid "
        End If
        ' Comma joins act as inner joins, so an admission missing its doctor, ward, bed, discharge
        ' or company row does not appear; the scalar subqueries give NULL when an admission has no
        ' billing, receipt or refund rows; the blank '' column reserves the Balance slot filled in
        ' the row loop; top 100 with disid desc returns the most recent discharge records first.
        Dim qur As String = "select top 100 a.IPD_ID,a.patient_id,a.SN,a.admit,f.disno,f.entrydate,b.pid,b.name,b.gender,b.age, b.adress,(SELECT Convert(Numeric(38, 2), sum(qty*rate)) FROM tblIpdBillingDetails where ipd_id=a.IPD_ID)amt,(select sum(f.amount) from tblreceipt_header e, tblreceipt_PaymentMode f where e.rh_id=f.rh_id and e.RefID=a.IPD_ID)paid,a.disamt,(SELECT sum(refundamt) as refundamt  FROM tblipdrefund where IPD_ID=a.IPD_ID) Refund,'',c.hdname,d.wname,e.bname,g.tpaname " & _
                            "from tblIPD_Header a, tblpatient b, tblhospital_doctors c,tblward d, tblbed e, tblipddischarge f, tbltpacompany g where a.patient_id=b.id and a.kp=c.hdid and a.ward=d.wid and a.bed=e.bedid and f.IPD_ID=a.IPD_ID and g.tpaid=a.incco " + str + str1 + str2 + str3 + str4 + " order by f.disid desc"
        daH.SelectCommand = New SqlClient.SqlCommand(qur, con)
        If cbdoctor.Checked = True Then
            daH.SelectCommand.Parameters.AddWithValue("@hdid", cmbdoctor.SelectedValue.ToString)
        End If
        If cbuser.Checked = True Then
            daH.SelectCommand.Parameters.AddWithValue("@userid", cmbuser.SelectedValue.ToString)
        End If
        If cbpatient.Checked = True Then
            ' The patient filter compares against txtpatientid, which holds the internal patient
            ' id copied from the search list, not the UPID shown in txtpid.
            daH.SelectCommand.Parameters.AddWithValue("@patientid", txtpatientid.Text)
        End If
        daH.Fill(dtH)
        ' With no rows the grid is hidden instead of showing empty headers; index-based formatting
        ' below runs only when there is data to format.
        If dtH.Rows.Count <> 0 Then
            dgv.DataSource = dtH
            dgv.Columns(0).Width = 75
            dgv.Columns(1).Width = 75
            dgv.Columns(2).Width = 75
            dgv.Columns(3).Width = 150
            ' Index 5 holds IPD_ID and 6 holds patient_id; both are hidden but still read, cell 5
            ' as the key for viewing and deleting.
            dgv.Columns(5).Visible = False
            dgv.Columns(6).Visible = False
            dgv.Columns(7).Width = 120
            dgv.Columns(8).Width = 120
            dgv.Columns(9).Width = 120
            dgv.Columns(10).Width = 120
            dgv.Columns(11).Width = 120
            dgv.Columns(12).Width = 120
            dgv.Columns(13).Width = 120
            dgv.Columns(14).Width = 140
            dgv.Columns(15).Width = 120
            dgv.Columns(7).HeaderText = "IPD no."
            dgv.Columns(8).HeaderText = "Admission Date"
            dgv.Columns(9).HeaderText = "Discharge No."
            dgv.Columns(10).HeaderText = "Discharge Date"
            dgv.Columns(11).HeaderText = "UPID"
            dgv.Columns(12).HeaderText = "Name"
            dgv.Columns(13).HeaderText = "Gender"
            dgv.Columns(14).HeaderText = "Age"
            dgv.Columns(15).HeaderText = "Address"
            dgv.Columns(16).HeaderText = "Amount"
            dgv.Columns(17).HeaderText = "Paid"
            dgv.Columns(18).HeaderText = "Discount"
            dgv.Columns(19).HeaderText = "Refund"
            dgv.Columns(20).HeaderText = "Balance"
            ' Per row, missing amounts become "0" before the balance is worked out, and the status
            ' cell 3 is set from the discharge number.
            For Each r As DataGridViewRow In dgv.Rows
                ' Checks DBNull first and Nothing second so that ToString on the third test never
                ' runs against a missing value.
                If IsDBNull(r.Cells(16).Value) OrElse r.Cells(16).Value Is Nothing OrElse r.Cells(16).Value.ToString.Trim = "" Then
                    r.Cells(16).Value = "0"
                End If
                If IsDBNull(r.Cells(19).Value) OrElse r.Cells(19).Value Is Nothing OrElse r.Cells(19).Value.ToString.Trim = "" Then
                    r.Cells(19).Value = "0"
                End If
                If IsDBNull(r.Cells(17).Value) OrElse r.Cells(17).Value Is Nothing OrElse r.Cells(17).Value.ToString.Trim = "" Then
                    r.Cells(17).Value = "0"
                End If
                If IsDBNull(r.Cells(18).Value) OrElse r.Cells(18).Value Is Nothing OrElse r.Cells(18).Value.ToString.Trim = "" Then
                    r.Cells(18).Value = "0"
                End If
                ' Balance is amount minus paid minus discount plus refund; for amount 5000, paid
                ' 3000, discount 500 and refund 200 the cell gets 5000 - 3000 - 500 + 200 = 1700.
                r.Cells(20).Value = Val(r.Cells(16).Value) - Val(r.Cells(17).Value) - Val(r.Cells(18).Value) + Val(r.Cells(19).Value)
                ' Cell 9 is the discharge number here; an empty one marks the row Admitted in
                ' pink, any value marks it Discharged in green.
                If IsDBNull(r.Cells(9).Value) OrElse r.Cells(9).Value Is Nothing OrElse r.Cells(9).Value.ToString.Trim = "" Then
                    r.Cells(3).Value = "Admitted"
                    r.Cells(3).Style.BackColor = Color.LightPink
                Else
                    r.Cells(3).Value = "Discharged"
                    r.Cells(3).Style.BackColor = Color.LightGreen
                End If
            Next
            dgv.Visible = True
            PP_DGVAutoResize_Global(dgv)
        Else
            dgv.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Lists admissions that have no row in tblipddischarge, newest IPD_ID first and without a row
    ''' limit; the query text does not include the filter clauses built above.
    ''' </summary>
    Sub pp_Filldetails_admitted()
        Dim dtH As New DataTable
        Dim daH As New SqlClient.SqlDataAdapter
        Dim frm As Date = dtp1.Text
        Dim frm1 As String = frm.Month.ToString + "/" + frm.Day.ToString + "/" + frm.Year.ToString
        Dim tom As Date = CDate(dtp2.Text).AddDays(2)
        Dim tom1 As String = tom.Month.ToString + "/" + tom.Day.ToString + "/" + tom.Year.ToString
        Dim frm2 As Date = dtp3.Text
        Dim frm12 As String = frm2.Month.ToString + "/" + frm2.Day.ToString + "/" + frm2.Year.ToString
        Dim tom2 As Date = CDate(dtp4.Text).AddDays(2)
        Dim tom12 As String = tom2.Month.ToString + "/" + tom2.Day.ToString + "/" + tom2.Year.ToString
        Dim str, str1, str2, str3, str4 As String
        str = ""
        str1 = ""
        str2 = ""
        str3 = ""
        str4 = ""
        If cbadm.Checked = True Then
            str = "and a.admit between '" + frm1 + "' and '" + tom1 + "'"
        End If
        If cbddate.Checked = True Then
            str1 = "and a.dischargedate between '" + frm12 + "' and '" + tom12 + "'"
        End If
        If cbdoctor.Checked = True Then
            str2 = "and c.hdid='" + cmbdoctor.SelectedValue.ToString + "'"
        End If
        If cbuser.Checked = True Then
            str3 = "and a.user_id='" + cmbuser.SelectedValue.ToString + "'"
        End If
        If cbpatient.Checked = True Then
            str4 = "and a.patient_id='" + txtpatientid.Text + "'"
        End If
        ' The '' in fifth place stands in for the discharge column, so cell 9 is always blank and
        ' the status test below marks every row Admitted.
        Dim qur As String = "select a.IPD_ID,a.patient_id,a.SN,a.admit,'',b.pid,b.name,b.mobile,b.gender,b.age, b.adress,(SELECT Convert(Numeric(38, 2), sum(qty*rate)) FROM tblIpdBillingDetails where ipd_id=a.IPD_ID)amt,(select sum(f.amount) from tblreceipt_header e, tblreceipt_PaymentMode f where e.rh_id=f.rh_id and e.RefID=a.IPD_ID)paid,a.disamt,(SELECT sum(refundamt) as refundamt  FROM tblipdrefund where IPD_ID=a.IPD_ID) Refund,'',c.hdname,d.wname,e.bname,a.incco from tblIPD_Header a, tblpatient b, tblhospital_doctors c,tblward d, tblbed e where a.patient_id=b.id and a.kp=c.hdid and a.ward=d.wid and a.bed=e.bedid and NOT EXISTS (SELECT disid FROM tblipddischarge where ipd_id=a.IPD_ID)  order by a.IPD_ID desc"
        daH.SelectCommand = New SqlClient.SqlCommand(qur, con)
        daH.Fill(dtH)
        If dtH.Rows.Count <> 0 Then
            dgv.DataSource = dtH
            dgv.Columns(0).Width = 75
            dgv.Columns(1).Width = 75
            dgv.Columns(2).Width = 75
            dgv.Columns(3).Width = 150
            ' Column 4 is hidden in this view whatever the access rights, so bulk delete has no
            ' visible column here.
            dgv.Columns(4).Visible = False
            dgv.Columns(5).Visible = False
            dgv.Columns(6).Visible = False
            dgv.Columns(7).Width = 120
            dgv.Columns(8).Width = 120
            dgv.Columns(9).Width = 120
            dgv.Columns(10).Width = 120
            dgv.Columns(11).Width = 120
            dgv.Columns(12).Width = 120
            dgv.Columns(13).Width = 120
            dgv.Columns(14).Width = 140
            dgv.Columns(15).Width = 120
            dgv.Columns(7).HeaderText = "IPD no."
            dgv.Columns(8).HeaderText = "Admission Date"
            dgv.Columns(9).HeaderText = "Discharge"
            dgv.Columns(10).HeaderText = "UPID"
            dgv.Columns(11).HeaderText = "Name"
            dgv.Columns(12).HeaderText = "Mobile"
            dgv.Columns(13).HeaderText = "Gender"
            dgv.Columns(14).HeaderText = "Age"
            dgv.Columns(15).HeaderText = "Address"
            dgv.Columns(16).HeaderText = "Amount"
            dgv.Columns(17).HeaderText = "Paid"
            dgv.Columns(18).HeaderText = "Discount"
            dgv.Columns(19).HeaderText = "Refund"
            dgv.Columns(20).HeaderText = "Balance"
            For Each r As DataGridViewRow In dgv.Rows
                If IsDBNull(r.Cells(16).Value) OrElse r.Cells(16).Value Is Nothing OrElse r.Cells(16).Value.ToString.Trim = "" Then
                    r.Cells(16).Value = "0"
                End If
                If IsDBNull(r.Cells(19).Value) OrElse r.Cells(19).Value Is Nothing OrElse r.Cells(19).Value.ToString.Trim = "" Then
                    r.Cells(19).Value = "0"
                End If
                If IsDBNull(r.Cells(17).Value) OrElse r.Cells(17).Value Is Nothing OrElse r.Cells(17).Value.ToString.Trim = "" Then
                    r.Cells(17).Value = "0"
                End If
                If IsDBNull(r.Cells(18).Value) OrElse r.Cells(18).Value Is Nothing OrElse r.Cells(18).Value.ToString.Trim = "" Then
                    r.Cells(18).Value = "0"
                End If
                r.Cells(20).Value = Val(r.Cells(16).Value) - Val(r.Cells(17).Value) - Val(r.Cells(18).Value) + Val(r.Cells(19).Value)
                If IsDBNull(r.Cells(9).Value) OrElse r.Cells(9).Value Is Nothing OrElse r.Cells(9).Value.ToString.Trim = "" Then
                    r.Cells(3).Value = "Admitted"
                    r.Cells(3).Style.BackColor = Color.LightPink
                Else
                    r.Cells(3).Value = "Discharged"
                    r.Cells(3).Style.BackColor = Color.LightGreen
                End If
            Next
            dgv.Visible = True
            PP_DGVAutoResize_Global(dgv)
        Else
            dgv.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Lists up to 50 admissions whose header discharge flag is 'No', newest first, adding
    ''' diagnosis text from any discharge record and the user id of whoever entered the row.
    ''' </summary>
    Sub pp_Filldetails_date_admit()
        Dim dtH As New DataTable
        Dim daH As New SqlClient.SqlDataAdapter
        Dim frm As Date = dtp1.Text
        Dim frm1 As String = frm.Month.ToString + "/" + frm.Day.ToString + "/" + frm.Year.ToString
        Dim tom As Date = CDate(dtp2.Text).AddDays(2)
        Dim tom1 As String = tom.Month.ToString + "/" + tom.Day.ToString + "/" + tom.Year.ToString
        Dim str, str1, str3, str4 As String
        str = ""
        str1 = ""
        str3 = ""
        str4 = ""

        If cbdoctor.Checked = True Then
            str3 = "and a.userid='" + cmbuser.SelectedValue.ToString + "'"
        End If
        If cbpatient.Checked = True Then
            str4 = "and a.patient_id='" + txtpatientid.Text + "'"
        End If
        ' Ward and bed come from scalar subqueries instead of joins, so a missing ward or bed row
        ' leaves the cell NULL rather than dropping the admission.
        Dim qur As String = "select top 50 a.IPD_ID,a.patient_id,a.SN,a.admit,a.dischargedate,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,(SELECT Convert(Numeric(38, 2), sum(qty*rate)) FROM tblIpdBillingDetails where ipd_id=a.IPD_ID)amt,(select sum(f.amount) from tblreceipt_header e, tblreceipt_PaymentMode f where e.rh_id=f.rh_id and e.RefID=a.IPD_ID)paid,a.disamt,(SELECT sum(refundamt) as refundamt  FROM tblipdrefund where IPD_ID=a.IPD_ID) Refund,'',d.hdname as [Doctor], (select wname from tblward g where g.wid=a.ward)ward,(select bname from tblbed h where h.bedid=a.bed)bed,(SELECT txt1 FROM tblipddischarge where IPD_ID=a.IPD_ID) Diagnosis, c.userid from tblIPD_Header a,tblpatient b,tbluser c,tblhospital_doctors d where a.patient_id=b.id and a.kp=d.hdid and a.user_id=c.id and a.discharge='No' order by a.IPD_ID desc"
        daH.SelectCommand = New SqlClient.SqlCommand(qur, con)
        daH.Fill(dtH)
        If dtH.Rows.Count <> 0 Then
            dgv.DataSource = dtH
            dgv.Columns(0).Width = 75
            dgv.Columns(1).Width = 75
            dgv.Columns(2).Width = 75
            dgv.Columns(3).Width = 150
            dgv.Columns(4).Visible = False
            dgv.Columns(5).Visible = False
            dgv.Columns(6).Visible = False
            dgv.Columns(7).Width = 120
            dgv.Columns(8).Width = 120
            dgv.Columns(9).Width = 120
            dgv.Columns(10).Width = 120
            dgv.Columns(11).Width = 120
            dgv.Columns(12).Width = 120
            dgv.Columns(13).Width = 120
            dgv.Columns(14).Width = 140
            dgv.Columns(15).Width = 120
            dgv.Columns(7).HeaderText = "IPD no."
            dgv.Columns(8).HeaderText = "Admission Date"
            dgv.Columns(9).HeaderText = "Discharge"
            dgv.Columns(10).HeaderText = "UPID"
            dgv.Columns(11).HeaderText = "Name"
            dgv.Columns(12).HeaderText = "Mobile"
            dgv.Columns(13).HeaderText = "Gender"
            dgv.Columns(14).HeaderText = "Age"
            dgv.Columns(15).HeaderText = "Address"
            dgv.Columns(16).HeaderText = "Amount"
            dgv.Columns(17).HeaderText = "Paid"
            dgv.Columns(18).HeaderText = "Discount"
            dgv.Columns(19).HeaderText = "Refund"
            dgv.Columns(20).HeaderText = "Balance"
            For Each r As DataGridViewRow In dgv.Rows
                If IsDBNull(r.Cells(16).Value) OrElse r.Cells(16).Value Is Nothing OrElse r.Cells(16).Value.ToString.Trim = "" Then
                    r.Cells(16).Value = "0"
                End If
                If IsDBNull(r.Cells(19).Value) OrElse r.Cells(19).Value Is Nothing OrElse r.Cells(19).Value.ToString.Trim = "" Then
                    r.Cells(19).Value = "0"
                End If
                If IsDBNull(r.Cells(17).Value) OrElse r.Cells(17).Value Is Nothing OrElse r.Cells(17).Value.ToString.Trim = "" Then
                    r.Cells(17).Value = "0"
                End If
                If IsDBNull(r.Cells(18).Value) OrElse r.Cells(18).Value Is Nothing OrElse r.Cells(18).Value.ToString.Trim = "" Then
                    r.Cells(18).Value = "0"
                End If
                r.Cells(20).Value = Val(r.Cells(16).Value) - Val(r.Cells(17).Value) - Val(r.Cells(18).Value) + Val(r.Cells(19).Value)
                ' Cell 9 holds a.dischargedate in this query; a row is marked Admitted only when
                ' that value compares equal to this literal, and any other value shows Discharged.
                If r.Cells(9).Value = "#1/1/1900#" Then
                    r.Cells(3).Value = "Admitted"
                    r.Cells(3).Style.BackColor = Color.LightPink
                Else
                    r.Cells(3).Value = "Discharged"
                    r.Cells(3).Style.BackColor = Color.LightGreen
                End If
            Next
            dgv.Visible = True
            PP_DGVAutoResize_Global(dgv)
        Else
            dgv.Visible = False
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pp_Filldetails_date()
    End Sub

    ''' <summary>
    ''' Column 0 opens the admission for editing and column 1 deletes it; clicks on the header row
    ''' (index -1) are ignored so Rows(e.RowIndex) is never read out of range.
    ''' </summary>
    Private Sub dgv_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            ' Cell 5 carries IPD_ID, so the edit form receives the admission key, not the
            ' displayed SN.
            ipdupdate.PP_Filldetails(dgv.Rows(e.RowIndex).Cells(5).Value)
            ipdupdate.Show()
        ElseIf e.ColumnIndex = 1 Then
            Dim a As String = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
            If a = vbYes Then
                Dim da As New SqlClient.SqlDataAdapter
                Try

                    ' Header, billing lines and receipt headers are removed in one batch that
                    ' shares the single @ipdid parameter; the statements run in order, and a
                    ' failure partway leaves the earlier deletes done, since no transaction is
                    ' opened.
                    Dim q As String = "delete from tblIPD_Header where IPD_ID=@ipdid; delete from tblIpdBillingDetails where IPD_ID=@ipdid; delete from tblreceipt_header where RefID=@ipdid"
                    da.DeleteCommand = New SqlClient.SqlCommand(q, con)
                    da.DeleteCommand.Parameters.AddWithValue("@ipdid", dgv.Rows(e.RowIndex).Cells(5).Value)
                    da.DeleteCommand.ExecuteNonQuery()
                    ' The text passed to PP_log carries cell 7, the SN shown as "IPD no.", not the
                    ' internal IPD_ID.
                    Call PP_log("IPD_DELETED_" & dgv.Rows(e.RowIndex).Cells(7).Value & "")
                    MsgBox("Data Deleted Successfully")
                    ' Re-running the date report removes the deleted row from view; an exception
                    ' anywhere in the block skips this and shows the failure message instead.
                    pp_Filldetails_date()
                Catch ex As Exception
                    MsgBox("Data Not Deleted !")
                End Try
            End If
        End If
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        addnewipd.Close()
        addnewipd.Show()
    End Sub

    Private Sub btnSearch_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Unbinding before the refill lets each search bind a fresh result rather than update the
        ' previous one.
        dgv.DataSource = Nothing
        dgv.Refresh()
        pp_Filldetails_date()
    End Sub

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        ' Down arrow moves into the suggestion list and selects its first item, so Enter can pick
        ' a patient at once.
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub

    Private Sub txtname_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.Leave
        ' When focus has already gone to the list, the list stays visible so a choice can still be
        ' made.
        If lstproduct.Focused Then Exit Sub
        lstproduct.Visible = False
    End Sub

    ''' <summary>
    ''' Refills the suggestion list on every keystroke, using a LIKE search for typed text and a
    ''' plain list of the first 20 patients by name when the box is empty or shows "--Select--".
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        Dim str As String
        lstproduct.Items.Clear()
        Dim dt As New DataTable
        ' Each call clears the list first, so results never pile up across keystrokes; with no
        ' matches the list is left empty but its visibility is not changed.
        If txtname.Text <> "" And txtname.Text <> "--Select--" Then
            ' Joining mobile, name and pid lets one LIKE match any of them, and also text that
            ' spans two of them. A NULL in any of the three is treated as empty text, so that
            ' patient can still be found.
            str = "where ISNULL(mobile, '') + ISNULL(name, '') + ISNULL(pid, '')  LIKE @search"
            Dim Str1 As String = "Select top 20 id,pid,name,age,mobile from tblpatient  " & str & "  order by ID"
            daH.SelectCommand = New SqlClient.SqlCommand(Str1, con)
            ' Wrapping the trimmed text in % on both sides turns the LIKE into a contains match;
            ' for input "ram" the pattern is %ram%.
            daH.SelectCommand.Parameters.AddWithValue("@search", "%" + txtname.Text.Trim + "%")
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i As Integer = 0 To dt.Rows.Count - 1
                        ' The item text holds the internal id, which the selection handlers copy
                        ' into txtpatientid; the subitems hold pid, name, age and mobile in upper
                        ' case.
                        .Items.Add(dt.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("mobile").ToString))
                    Next
                End With
                lstproduct.Visible = True

            Else
            End If
        Else
            ' str was never assigned on this path, so concatenating it adds nothing and the query
            ' has no WHERE clause.
            Dim Str1 As String = "Select top 20 id,pid,name,age,mobile from tblpatient   " & str & "  order by name"
            daH.SelectCommand = New SqlClient.SqlCommand(Str1, con)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Items.Add(dt.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("mobile").ToString))
                    Next
                End With
                lstproduct.Visible = True
            Else
            End If
        End If
    End Sub

    Private Sub lstproduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Return Then
            If lstproduct.SelectedItems.Count = 0 Then Exit Sub
            With lstproduct.SelectedItems(0)
                ' Setting txtname.Text below raises TextChanged, which refills and shows the list
                ' again; hiding the list afterward keeps it closed once a patient is chosen.
                txtpatientid.Text = .Text
                txtpid.Text = .SubItems(1).Text
                txtname.Text = .SubItems(2).Text
            End With
            lstproduct.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Double-click does the same copy as Enter in lstproduct_KeyDown, and hides the list last for
    ''' the same reason.
    ''' </summary>
    Private Sub lstproduct_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstproduct.MouseDoubleClick
        If lstproduct.SelectedItems.Count = 0 Then Exit Sub
        With lstproduct.SelectedItems(0)
            txtpatientid.Text = .Text
            txtpid.Text = .SubItems(1).Text
            txtname.Text = .SubItems(2).Text
        End With
        lstproduct.Visible = False
    End Sub

    Private Sub lstproduct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub

    Private Sub dgv_CellValueNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValueEventArgs) Handles dgv.CellValueNeeded

    End Sub

    ''' <summary>
    ''' Collects IPD_ID from cell 5 of every row whose SN cell is not 0 into a comma list, asks for
    ''' confirmation, then passes the list to PP_Delete.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Seeding with "0" means the list is never empty, so the IN clause built later always has
        ' at least one entry.
        Dim str As String = "0"
        For i As Integer = 0 To dgv.RowCount - 1
            If Not dgv.Rows(i).Cells("SN").Value = 0 Then
                ' Each id is put in front of the running text; rows with ids 12 then 15 give
                ' "12,0" and then "15,12,0".
                str = dgv.Rows(i).Cells(5).Value & "," & str
            End If
        Next
        Dim a As String = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
        If a = vbYes Then
            PP_Delete(str)
        End If
    End Sub
    ''' <summary>
    ''' Deletes every IPD_ID in a comma-separated string from the header, billing, receipt and
    ''' discharge tables in one batch, then reloads the date report.
    ''' </summary>
    Private Sub PP_Delete(ByVal id As String)
        Dim da As New SqlClient.SqlDataAdapter
        Try
            ' For "15,12,0" this gives three parts, and each one becomes its own parameter, so no
            ' id text is written into the SQL.
            Dim ids() As String = id.Split(","c)
            Dim idParams As New List(Of String)
            For i As Integer = 0 To ids.Length - 1
                idParams.Add("@id" & i)
            Next
            ' Three ids yield "@id0,@id1,@id2", reused unchanged in all four IN clauses so each
            ' statement targets the same set.
            Dim inList As String = String.Join(",", idParams)

            ' Unlike the single-row delete, this batch also removes tblipddischarge rows; the four
            ' statements run in order without a transaction.
            Dim q As String = "delete from tblIPD_Header where IPD_ID IN (" + inList + "); delete from tblIpdBillingDetails where IPD_ID IN (" + inList + "); delete from tblreceipt_header where RefID IN (" + inList + "); delete from tblipddischarge where IPD_ID IN (" + inList + ");"
            da.DeleteCommand = New SqlClient.SqlCommand(q, con)
            For i As Integer = 0 To ids.Length - 1
                ' Parameter i gets part i, so names and values stay paired by position.
                da.DeleteCommand.Parameters.AddWithValue(idParams(i), ids(i))
            Next
            da.DeleteCommand.ExecuteNonQuery()
            Call PP_log("IPD_DELETED_" + "BULKDELETE_IPD")
            MsgBox("Data Deleted Successfully")
            ' The grid is unbound before reloading so deleted rows disappear even when the refill
            ' returns nothing and only hides the grid.
            dgv.DataSource = Nothing
            dgv.Refresh()
            pp_Filldetails_date()
        Catch ex As Exception
            MsgBox("Data Not Deleted !")
        End Try
    End Sub
End Class
