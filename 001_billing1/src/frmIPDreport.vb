' Lists inpatient admissions in a grid with billing totals, and lets the user open or delete an
' admission and pick a patient to filter by. The load handler fills the doctor and user combos.
' The search buttons clear the grid and call a fill method, which runs a query, binds the result
' and labels columns by fixed index. It then walks the rows to zero missing money values, compute
' the balance and set an Admitted/Discharged status cell. The patient box queries tblpatient on
' each change into a drop-down ListView whose pick fills txtpatientid, which the date search uses
' as a filter.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmIPDreport
    ''' <summary>
    ''' Used only by the patient search; each change of the search text replaces its SelectCommand
    ''' before filling a fresh table.
    ''' </summary>
    Dim daH As New SqlDataAdapter
    Private Sub frmIPDreport_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Column 1 is the delete column that dgv_CellClick acts on; it is shown only when the
        ' logged-in level text contains DELETE.
        If MDIParent1.lbllevel.Text.Contains("DELETE") Then
            dgv.Columns(1).Visible = True
        End If
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.Left = 0
        Me.Top = 0

        ' Each combo is filled from a query, naming the column to show and the id column behind
        ' it; their SelectedValue feeds the doctor and user filters of the date search.
        PP_FillCombo(cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")
        PP_FillCombo(cmbuser, "select userid, id from tbluser", "userid", "id")
    End Sub

    ''' <summary>
    ''' Filtered search: each checked box adds one AND condition, and at most 50 admissions come
    ''' back, newest first.
    ''' </summary>
    Sub pp_Filldetails_date()
        Dim tbl As New DataTable
        Dim da As New SqlDataAdapter
        Dim sql, datstr, patstr, docstr, userstr, statusstr As String

        Dim dtpf As Date
        Dim d1 As Date
        Dim d2 As Date

        Dim d, m, y As Integer
        Dim d11, d22 As String

        ' The picker text is parsed to a Date and rebuilt as month/day/year with no leading zeros,
        ' the form placed inside the SQL date literal.
        dtpf = dtp1.Text
        m = dtpf.Month
        d = dtpf.Day
        y = dtpf.Year
        d11 = m.ToString & "/" & d.ToString & "/" & y.ToString

        ' The end bound is moved two days past the picked end date, and BETWEEN includes both
        ' ends, so the range reaches that later day.
        d2 = dtp2.Text
        d2 = d2.AddDays(2)

        m = d2.Month
        d = d2.Day
        y = d2.Year

        d22 = m.ToString & "/" & d.ToString & "/" & y.ToString

        ' Each filter piece starts empty so an unchecked box adds nothing to the WHERE clause.
        datstr = ""
        patstr = ""
        docstr = ""
        userstr = ""
        statusstr = ""

        If cbadm.Checked = True Then
            ' The dates are inlined as quoted text, while the doctor, user and patient filters
            ' below go through parameters.
            datstr = "and a.admit between '" & d11 & "' and '" & d22 & "'"
        End If
        If cbdoctor.Checked = True Then
            ' Each placeholder here must be matched by the parameter added under the same checkbox
            ' further down, since SQL Server rejects a command that uses an undeclared @ name.
            docstr = "and c.hdid=@hdid "
        End If
        If cbuser.Checked = True Then
            userstr = "and a.user_id=@userid "
        End If

        If cbpatient.Checked = True Then
            patstr = "and a.patient_id=@patientid"
        End If

        ' Comma joins act as inner joins, so an admission with no matching patient, doctor, ward,
        ' bed or TPA row is left out. The subqueries give the discharge number (NULL until a
        ' discharge row exists), the billed total of qty*rate, the receipts paid against this IPD
        ' and the refunds; each is NULL when no rows match. The empty '' column reserves the slot
        ' that later holds Balance.
        sql = "select top 50 a.IPD_ID,a.patient_id,a.SN,a.admit,(SELECT disno FROM tblipddischarge where ipd_id=a.IPD_ID)dis,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,(SELECT Convert(Numeric(38, 2), sum(qty*rate)) FROM tblIpdBillingDetails where ipd_id=a.IPD_ID)amt,(select sum(f.amount) from tblreceipt_header e, tblreceipt_PaymentMode f where e.rh_id=f.rh_id and e.RefID=a.IPD_ID)paid,a.disamt,(SELECT sum(refundamt) as refundamt  FROM tblipdrefund where IPD_ID=a.IPD_ID) Refund,'',c.hdname,d.wname,e.bname,f.tpaname from tblIPD_Header a, tblpatient b, tblhospital_doctors c,tblward d, tblbed e,tbltpacompany f where a.patient_id=b.id and a.kp=c.hdid and a.ward=d.wid and a.bed=e.bedid and a.incco=f.tpaid "
        ' Every filter piece begins with "and", so it extends the fixed WHERE clause; the ORDER BY
        ' has to stay last.
        sql = sql & datstr & docstr & userstr & patstr & "  order by a.IPD_ID desc"

        da.SelectCommand = New SqlCommand(sql, con)
        ' Values are added only under the same checks that put their placeholders into the SQL.
        If cbdoctor.Checked = True Then
            da.SelectCommand.Parameters.AddWithValue("@hdid", cmbdoctor.SelectedValue.ToString)
        End If
        If cbuser.Checked = True Then
            da.SelectCommand.Parameters.AddWithValue("@userid", cmbuser.SelectedValue.ToString)
        End If
        If cbpatient.Checked = True Then
            da.SelectCommand.Parameters.AddWithValue("@patientid", txtpatientid.Text)
        End If
        da.Fill(tbl)
        ' With no rows the grid is hidden rather than rebound, so the previous binding stays
        ' unless the caller clears DataSource first, as the search buttons do.
        If tbl.Rows.Count <> 0 Then
            dgv.DataSource = tbl

            ' Query columns start at grid index 5 (IPD_ID) after the grid's own columns 0 to 4, so
            ' 7 is SN, 9 the discharge number, 16 to 19 the money columns and 20 the empty slot;
            ' changing the SELECT list shifts every index here and in dgv_CellClick.
            dgv.Columns(0).Width = 75
            dgv.Columns(1).Width = 75
            dgv.Columns(2).Width = 75
            dgv.Columns(3).Width = 150
            dgv.Columns(4).Visible = False
            dgv.Columns(5).Visible = False
            dgv.Columns(6).Visible = False
            dgv.Columns(7).Width = 120
            dgv.Columns(8).Width = 120
            dgv.Columns(9).Visible = False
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

            dgv.Columns(21).HeaderText = "Doctor"
            dgv.Columns(22).HeaderText = "Ward"
            dgv.Columns(23).HeaderText = "Bed"
            dgv.Columns(24).HeaderText = "TPA/COM."


            ' Null, missing or blank money cells become "0" before the balance, so each term is a
            ' number and the grid shows 0 instead of an empty cell.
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

                ' Balance = amount − paid − discount + refund; e.g. amount 1000, paid 600,
                ' discount 100, refund 50 gives 1000 − 600 − 100 + 50 = 350.
                r.Cells(20).Value = Val(r.Cells(16).Value) - Val(r.Cells(17).Value) - Val(r.Cells(18).Value) + Val(r.Cells(19).Value)

                ' The discharge number in column 9 decides the status in column 3: empty means no
                ' discharge record, shown as Admitted in pink, otherwise Discharged in green.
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
    ''' Same grid layout and row pass as pp_Filldetails_date, but for up to 100 admissions with no
    ''' discharge record.
    ''' </summary>
    Sub pp_Filldetails_admitted()
        Dim tbl As New DataTable
        Dim da As New SqlDataAdapter
        Dim sql, datstr, patstr, docstr, userstr, statusstr As String

        Dim dtpf As Date
        Dim d1 As Date
        Dim d2 As Date

        Dim d, m, y As Integer
        Dim d11, d22 As String

        dtpf = dtp1.Text
        m = dtpf.Month
        d = dtpf.Day
        y = dtpf.Year
        d11 = m.ToString & "/" & d.ToString & "/" & y.ToString

        d2 = dtp2.Text
        d2 = d2.AddDays(2)

        m = d2.Month
        d = d2.Day
        y = d2.Year

        d22 = m.ToString & "/" & d.ToString & "/" & y.ToString

        datstr = ""
        patstr = ""
        docstr = ""
        userstr = ""
        statusstr = ""

        If cbadm.Checked = True Then
            datstr = "and a.admit between '" & d11 & "' and '" & d22 & "'"
        End If
        If cbdoctor.Checked = True Then
            docstr = "and c.hdid='" & cmbdoctor.SelectedValue.ToString & "'"
        End If
        If cbuser.Checked = True Then
            userstr = "and a.user_id='" & cmbuser.SelectedValue.ToString & "'"
        End If

        If cbpatient.Checked = True Then
            patstr = "and a.patient_id='" & txtpatientid.Text & "'"
        End If

        ' NOT EXISTS keeps only admissions with no discharge row, so the discharge-number column
        ' is always NULL here and every row ends up marked Admitted.
        sql = "select top 100 a.IPD_ID,a.patient_id,a.SN,a.admit,(SELECT disno FROM tblipddischarge where ipd_id=a.IPD_ID)dis,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,(SELECT Convert(Numeric(38, 2), sum(qty*rate)) FROM tblIpdBillingDetails where ipd_id=a.IPD_ID)amt,(select sum(f.amount) from tblreceipt_header e, tblreceipt_PaymentMode f where e.rh_id=f.rh_id and e.RefID=a.IPD_ID)paid,a.disamt,(SELECT sum(refundamt) as refundamt  FROM tblipdrefund where IPD_ID=a.IPD_ID) Refund,'',c.hdname,d.wname,e.bname,f.tpaname from tblIPD_Header a, tblpatient b, tblhospital_doctors c,tblward d, tblbed e,tbltpacompany f where a.patient_id=b.id and a.kp=c.hdid and a.ward=d.wid and a.bed=e.bedid and a.incco=f.tpaid and NOT EXISTS (SELECT disid FROM tblipddischarge where ipd_id=a.IPD_ID) "
        sql = sql & " order by a.IPD_ID desc"

        da.SelectCommand = New SqlCommand(sql, con)
        da.Fill(tbl)
        If tbl.Rows.Count <> 0 Then
            dgv.DataSource = tbl

            dgv.Columns(0).Width = 75
            dgv.Columns(1).Width = 75
            dgv.Columns(2).Width = 75
            dgv.Columns(3).Width = 150
            dgv.Columns(4).Visible = False
            dgv.Columns(5).Visible = False
            dgv.Columns(6).Visible = False
            dgv.Columns(7).Width = 120
            dgv.Columns(8).Width = 120
            dgv.Columns(9).Visible = False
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

            dgv.Columns(21).HeaderText = "Doctor"
            dgv.Columns(22).HeaderText = "Ward"
            dgv.Columns(23).HeaderText = "Bed"
            dgv.Columns(24).HeaderText = "TPA/COM."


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
    ''' Variant that selects on the header's own discharge flag and dischargedate column instead of
    ''' the discharge table, and joins tbluser to return the creating user's id.
    ''' </summary>
    Sub pp_Filldetails_date_admit()
        Dim tbl As New DataTable
        Dim da As New SqlDataAdapter
        Dim sql, datstr, patstr, docstr, userstr As String

        Dim dtpf As Date
        Dim d1 As Date
        Dim d2 As Date

        Dim d, m, y As Integer
        Dim d11, d22 As String

        dtpf = dtp1.Text
        m = dtpf.Month
        d = dtpf.Day
        y = dtpf.Year
        d11 = m.ToString & "/" & d.ToString & "/" & y.ToString

        d2 = dtp2.Text
        d2 = d2.AddDays(2)

        m = d2.Month
        d = d2.Day
        y = d2.Year

        d22 = m.ToString & "/" & d.ToString & "/" & y.ToString

        datstr = ""
        patstr = ""
        docstr = ""
        userstr = ""

        If cbdoctor.Checked = True Then
            userstr = "and a.userid='" & cmbuser.SelectedValue.ToString & "'"
        End If
        If cbpatient.Checked = True Then
            patstr = "and a.patient_id='" & txtpatientid.Text & "'"
        End If

        ' Only headers whose discharge flag is 'No' are returned. Ward and bed come from scalar
        ' subqueries, so a missing ward or bed gives NULL instead of dropping the row. Column 9 is
        ' dischargedate and stays visible, and columns 21 to 25 keep their query names (Doctor,
        ' ward, bed, Diagnosis, userid) since headers are set only up to 20.
        sql = "select top 50 a.IPD_ID,a.patient_id,a.SN,a.admit,a.dischargedate,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,(SELECT Convert(Numeric(38, 2), sum(qty*rate)) FROM tblIpdBillingDetails where ipd_id=a.IPD_ID)amt,(select sum(f.amount) from tblreceipt_header e, tblreceipt_PaymentMode f where e.rh_id=f.rh_id and e.RefID=a.IPD_ID)paid,a.disamt,(SELECT sum(refundamt) as refundamt  FROM tblipdrefund where IPD_ID=a.IPD_ID) Refund,'',d.hdname as [Doctor], (select wname from tblward g where g.wid=a.ward)ward,(select bname from tblbed h where h.bedid=a.bed)bed,(SELECT txt1 FROM tblipddischarge where IPD_ID=a.IPD_ID) Diagnosis, c.userid from tblIPD_Header a,tblpatient b,tbluser c,tblhospital_doctors d where a.patient_id=b.id and a.kp=d.hdid and a.user_id=c.id and a.discharge='No' "
        sql = sql & "order by a.IPD_ID desc"

        da.SelectCommand = New SqlCommand(sql, con)
        da.Fill(tbl)
        If tbl.Rows.Count <> 0 Then
            dgv.DataSource = tbl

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
                ' Status here comes from comparing the dischargedate cell with fixed date text
                ' instead of a discharge record; a match is shown as Admitted.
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


    Private Sub btnSearch_Click(sender As Object, e As EventArgs)
        pp_Filldetails_date()
    End Sub

    ''' <summary>
    ''' Header clicks give RowIndex -1 and are ignored.
    ''' </summary>
    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        ' Column 0 opens the ipdupdate form loaded with the row's IPD_ID from column 5.
        If e.ColumnIndex = 0 Then
            ipdupdate.PP_Filldetails(dgv.Rows(e.RowIndex).Cells(5).Value)
            ipdupdate.Show()
        ElseIf e.ColumnIndex = 1 Then
            ' Column 1 deletes, but only after a Yes/No confirmation.
            Dim c As String = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
            If c = MsgBoxResult.Yes Then
                Dim daD As New SqlDataAdapter
                Try
                    Dim strde As String
                    ' One batch removes the header, its billing lines and its receipts for the
                    ' same IPD_ID, passed once as a parameter.
                    strde = "delete from tblIPD_Header where IPD_ID=@ipdid; delete from tblIpdBillingDetails where IPD_ID=@ipdid; delete from tblreceipt_header where RefID=@ipdid"
                    daD.DeleteCommand = New SqlCommand(strde, con)
                    daD.DeleteCommand.Parameters.AddWithValue("@ipdid", dgv.Rows(e.RowIndex).Cells(5).Value)
                    daD.DeleteCommand.ExecuteNonQuery()
                    ' The log entry carries the SN from column 7 (shown as IPD no.), read before
                    ' the grid is reloaded.
                    PP_log("IPD_DELETED_" & dgv.Rows(e.RowIndex).Cells(7).Value & "")
                    MsgBox("Data Deleted Successfully")
                    ' Reloads with the current filters so the deleted admission drops out of the
                    ' grid.
                    pp_Filldetails_date()
                Catch ex As Exception
                    ' Any exception from the batch, the log call or the reload ends here with one
                    ' generic message.
                    MsgBox("Data Not Deleted !")
                End Try
            End If

        End If
    End Sub


    Private Sub btnclose_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub

    Private Sub btnnew_Click(sender As Object, e As EventArgs)
        ' Closing first makes the default form instance get created anew, so Show opens a fresh
        ' form instead of bringing back the previous one.
        addnewipd.Close()
        addnewipd.Show()
    End Sub

    Private Sub btnSearch_Click_1(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Unbinding first matters because the fill method keeps the old binding when nothing
        ' matches.
        dgv.DataSource = Nothing
        dgv.Refresh()
        pp_Filldetails_date()
    End Sub
#Region "Patient search"

    Private Sub txtname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname.KeyDown
        ' Down arrow moves focus into the suggestion list and selects its first row, so Enter can
        ' pick it.
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub
    Private Sub txtname_Leave(sender As Object, e As EventArgs) Handles txtname.Leave
        ' Leaving the box for the list keeps the list open; leaving for any other control hides
        ' it.
        If lstproduct.Focused = True Then
            Exit Sub
        Else
            lstproduct.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Runs a lookup on every text change, including the change made when a list item is picked.
    ''' </summary>
    Private Sub txtname_TextChanged(sender As Object, e As EventArgs) Handles txtname.TextChanged
        Dim strand As String
        lstproduct.Items.Clear()
        Dim tbl As New DataTable
        ' Empty text and the "--Select--" placeholder both take the unfiltered branch below.
        If txtname.Text <> "" And txtname.Text <> "--Select--" Then
            ' The term is matched against mobile, name and pid joined with no separator, so it can
            ' also match across the join. A NULL in any of the three is treated as empty text, so
            ' that patient can still match.
            strand = "where ISNULL(mobile, '') + ISNULL(name, '') + ISNULL(pid, '')  LIKE '%' + @name + '%'"
            ' Up to 20 matches in id order; the trimmed search text goes in as the @name
            ' parameter.
            Dim str As String = "Select top 20 id,pid,name,age,mobile from tblpatient  " & strand & "  order by ID"
            daH.SelectCommand = New SqlCommand(str, con)
            daH.SelectCommand.Parameters.AddWithValue("@name", txtname.Text.Trim)
            daH.Fill(tbl)
            If tbl.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To tbl.Rows.Count - 1
                        ' Item text is the patient's internal id, which the pick handlers copy
                        ' into txtpatientid; the subitems follow as pid, name, age and mobile,
                        ' upper-cased for display.
                        lstproduct.Items.Add(tbl.Rows(i)("id"), 0)
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(tbl.Rows(i)("pid").ToString))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(tbl.Rows(i)("name").ToString))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(tbl.Rows(i)("age").ToString))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(tbl.Rows(i)("mobile").ToString))
                    Next
                End With
                lstproduct.Visible = True

            Else

            End If
        Else
            ' strand is never set on this path and VB joins Nothing as empty text, so the query
            ' has no WHERE and lists the first 20 patients by name.
            Dim str As String = "Select top 20 id,pid,name,age,mobile from tblpatient   " & strand & "  order by name"
            daH.SelectCommand = New SqlCommand(str, con)
            daH.Fill(tbl)
            If tbl.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To tbl.Rows.Count - 1
                        lstproduct.Items.Add(tbl.Rows(i)("id"), 0)
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(tbl.Rows(i)("pid").ToString))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(tbl.Rows(i)("name").ToString))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(tbl.Rows(i)("age").ToString))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(tbl.Rows(i)("mobile").ToString))
                    Next
                End With
                lstproduct.Visible = True
            Else

            End If
        End If


    End Sub

    Private Sub lstproduct_KeyDown(sender As Object, e As KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lstproduct.SelectedItems.Count <> 0 Then
                Dim lvi As ListViewItem
                lvi = lstproduct.SelectedItems(0)

                ' txtpatientid receives the internal id that the patient filter uses; txtpid and
                ' txtname only show the pid and name.
                txtpatientid.Text = lvi.Text
                txtpid.Text = lvi.SubItems(1).Text
                ' Name is set last because assigning it fires TextChanged, which clears and
                ' refills the list; the other fields are read first, and the hide below undoes the
                ' list that TextChanged just showed.
                txtname.Text = lvi.SubItems(2).Text
                lvi = Nothing
                lstproduct.Visible = False

            End If
        End If
    End Sub

    Private Sub lstproduct_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles lstproduct.MouseDoubleClick
        If lstproduct.SelectedItems.Count <> 0 Then
            Dim lvi As ListViewItem
            lvi = lstproduct.SelectedItems(0)

            ' Same pick as the Enter key, with the name assigned last for the same reason.
            txtpatientid.Text = lvi.Text
            txtpid.Text = lvi.SubItems(1).Text
            txtname.Text = lvi.SubItems(2).Text
            lvi = Nothing
            lstproduct.Visible = False

        End If
    End Sub

    Private Sub lstproduct_Leave(sender As Object, e As EventArgs) Handles lstproduct.Leave
        ' Leaving the list without picking closes the drop-down.
        lstproduct.Visible = False
    End Sub

#End Region

    Private Sub cbadmitted_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Lists admissions still open, unbinding first so an empty result does not leave the previous
    ''' rows on screen.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        dgv.DataSource = Nothing
        dgv.Refresh()
        pp_Filldetails_admitted()
    End Sub
End Class
