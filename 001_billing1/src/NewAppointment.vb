' Records outpatient appointments: the clerk finds or enters a patient, picks the treating doctor,
' TPA company and referrer, may mark the visit as paid, and saves a row in tblappointment. Patient
' lookup runs through two search boxes that fill lstproduct, and picking a row sets txtpatientid,
' whose change handler pulls the rest of the patient from tblpatient. Fees come from
' pp_filldocdetails when the doctor, TPA or status combo is left or billing is ticked. A nonzero
' amount makes PP_InvNo propose the next receipt number. txtid holds the appointment id and
' decides the save path: empty goes to PP_Save (insert), filled by PP_Filldetails goes to
' PP_Update.
Imports System.Data.SqlClient
Imports System.Net
Imports System.IO

Public Class NewAppointment
    ''' <summary>
    ''' Shared adapter whose SelectCommand is replaced before each query by PP_InvNo, the search
    ''' handlers, pp_filladds and pp_filldocdetails; PP_Save and PP_Update declare their own local
    ''' daH that hides this one.
    ''' </summary>
    Dim daH As New SqlClient.SqlDataAdapter


    ''' <summary>
    ''' The three combos are filled before PP_Clearall because it sets SelectedIndex 0 on cmbdoctor
    ''' and cmbrefby, which needs loaded items; each combo shows the name column and carries the id
    ''' column as SelectedValue.
    ''' </summary>
    Private Sub NewAppointment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.MdiParent = MDIParent1
        GlobalValues.PP_FillCombo(cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")
        GlobalValues.PP_FillCombo(cmbtpa, "SELECT tpaid,tpaname FROM tbltpacompany", "tpaname", "tpaid")
        GlobalValues.PP_FillCombo(cmbrefby, "select docid, docname from tbldoctor", "docname", "docid")
        Call PP_Clearall()
    End Sub

    Private Sub PP_AddParams(ByVal cmd As SqlClient.SqlCommand, ByVal ParamArray values() As Object)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), ""))
        Next
    End Sub

    ''' <summary>
    ''' Proposes the next receipt number into txtchallan, only for a new appointment (txtid empty).
    ''' It starts from the latest tblappointment row whose invno contains O plus the two-digit year
    ''' and a slash, and Convert.ToInt32 turns a year such as 05 into 5. Example: latest invno
    ''' O24/17 splits into O24 and 17, the string-plus-integer sum gives 18, and txtchallan becomes
    ''' O24/18; with no match the seed O24/0 yields O24/1.
    ''' </summary>
    Private Sub PP_InvNo()
        If txtid.Text = "" Then
            Dim dt As New DataTable
            Dim d As Date = Date.Now
            Dim sql, oldinvno As String
            ' order by id desc picks the most recently inserted matching row, not the highest
            ' number.
            sql = "select top 1 id,invno,adate from tblappointment where invno like '%O" & Convert.ToInt32(Now.ToString("yy")) & "/%' order by id desc"
            daH.SelectCommand = New SqlClient.SqlCommand(sql, con)
            daH.Fill(dt)
            If dt.Rows.Count <> 0 Then
                oldinvno = dt.Rows(0).Item(1).ToString
                Dim invarr() As String = oldinvno.Split("/")
                txtchallan.Text = invarr(0) & "/" & CDbl(invarr(1) + 1)
            Else
                Dim oldinv As String = "O" & Convert.ToInt32(Now.ToString("yy")) & "/" & 0
                Dim invarr() As String = oldinv.Split("/")
                txtchallan.Text = invarr(0) & "/" & CDbl(invarr(1) + 1)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Hides the suggestion list when focus leaves the name box, except when focus moved into the
    ''' list itself, so a row can still be picked.
    ''' </summary>
    Private Sub txtname_Leave(sender As Object, e As EventArgs) Handles txtname.Leave
        If lstproduct.Focused = True Then Exit Sub
        lstproduct.Visible = False
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ticking billing shows the payment group, fills defaults and asks pp_filldocdetails for the
    ''' fee; unticking hides the group and zeroes the billing fields. Setting txtbillingstatus here
    ''' fires txtbillingstatus_TextChanged, which sets Checked to the value it already has, so no
    ''' loop arises.
    ''' </summary>
    Private Sub chkbilling_CheckedChanged(sender As Object, e As EventArgs) Handles chkbilling.CheckedChanged
        If chkbilling.Checked = True Then
            txtbillingstatus.Text = "Paid"
            GroupBox4.Visible = True
            PP_InvNo()
            txtpaymentfor.Text = "Consultation"
            ' cmbstatus takes the patient status from lblpstatus, which a list pick sets to Old;
            ' pp_filldocdetails reads cmbstatus to choose the fee column.
            cmbstatus.Text = lblpstatus.Text
            cmbpayment.Text = "Cash"
            pp_filldocdetails()
        Else
            GroupBox4.Visible = False
            txtbillingstatus.Text = "Pending"
            txtchallan.Text = "0"
            txtpaymentfor.Text = ""
            cmbstatus.Text = lblpstatus.Text
            txtamt.Text = "0"
            txtregcharges.Text = "0"
            cmbpayment.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blank charge and amount boxes become 0 before saving, so those values are never sent as
    ''' empty strings.
    ''' </summary>
    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click

        If txtregcharges.Text = "" Then
            txtregcharges.Text = "0"
        End If
        If txtamt.Text = "" Then
            txtamt.Text = "0"
        End If


        ' ParseExact with a null provider uses the current culture, where the / in the format
        ' stands for that culture's date separator.
        Dim d As Date = Date.ParseExact(txtadate.Text, "dd/MM/yyyy", Nothing)
        Dim d1 As String = d.ToString("yyyy-MM-dd")

        ' Appointments dated after the date shown in frmBG.lblvalidity are refused; a date equal
        ' to it still saves.
        Dim latest_update_date As Date = CDate(frmBG.lblvalidity.Text)
        If DateTime.Compare(d, latest_update_date) > 0 Then
            MsgBox("Update Available, Please contact Admin")
            Exit Sub
        End If

        ' An empty txtid means a new appointment. The receipt number is recomputed right before
        ' the insert, so it reflects rows saved since the form first proposed one.
        If txtid.Text = "" Then
            Call PP_InvNo()
            Call PP_Save()
        Else
            Call PP_Update()
        End If
    End Sub
    ''' <summary>
    ''' Inserts a new appointment, also inserting the patient when txtpatientid is empty, then
    ''' offers a receipt and clears the form. A validation failure leaves the form as it is.
    ''' </summary>
    Private Sub PP_Save()
        If PP_Validation() = False Then
            Exit Sub
        End If
        Dim daH As New SqlClient.SqlDataAdapter
        Dim dtt As New DataTable
        Dim d As Date = Date.ParseExact(txtadate.Text, "dd/MM/yyyy", Nothing)
        ' sql holds the appointment date as year-month-day without padding, e.g. 2024-3-7, and is
        ' bound as @p0 for the daily counter lookup.
        Dim sql As String = d.Year.ToString + "-" + d.Month.ToString + "-" + d.Day.ToString
        ' The daily number counts per date and per doctor, because the notes column holds the
        ' doctor id (PP_Filldetails joins it to tblhospital_doctors.hdid). Example: if the highest
        ' dailyno for that day and doctor is 7, the string-plus-integer sum gives 8; with no rows
        ' it starts at 1.
        If txtid.Text = "" Then
            daH.SelectCommand = New SqlClient.SqlCommand("select top 1 dailyno from tblappointment where adate = @p0 and notes=@p1 order by dailyno desc", con)
            PP_AddParams(daH.SelectCommand, sql, cmbdoctor.SelectedValue.ToString)
            daH.Fill(dtt)
            If dtt.Rows.Count <> 0 Then
                txtdailyno.Text = dtt.Rows(0).Item(0).ToString + 1
            Else
                txtdailyno.Text = "1"
            End If
        End If
        Dim sqll As String
        Dim cid As String
        Dim tran As SqlClient.SqlTransaction
        ' Both inserts share one transaction, so a failed appointment insert also undoes the
        ' patient insert through the rollback below.
        tran = con.BeginTransaction

        Try
            If txtpatientid.Text = "" Then
                Dim dl As Date = Date.Now
                ' regdate is today's date in month/day/year order. sql is reused for the
                ' appointment date in the same order, e.g. 3/7/2024 for 7 March.
                Dim regdate As String = dl.Month.ToString + "/" + dl.Day.ToString + "/" + dl.Year.ToString
                Dim dr As Date = Date.ParseExact(txtadate.Text, "dd/MM/yyyy", Nothing)
                sql = dr.Month.ToString + "/" + dr.Day.ToString + "/" + dr.Year.ToString
                ' The patient insert gives values by position, so the seven bound values plus five
                ' empty strings must follow tblpatient's column order; the appended select
                ' scope_identity() returns the new patient id through ExecuteScalar.
                sqll = "insert into tblpatient values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,'','','','','')"
                sqll = sqll & " select scope_identity()"
                daH.InsertCommand = New SqlClient.SqlCommand(sqll, con, tran)
                PP_AddParams(daH.InsertCommand, regdate, txtpid.Text, txtname.Text, txtmobile.Text, txtgender.Text, txtage.Text, txtaddress.Text)
                Dim inv As Object = daH.InsertCommand.ExecuteScalar
                cid = inv.ToString

                ' Twenty positional values in tblappointment column order. The arguments below are
                ' patient id, date, time, doctor id, clinical notes, billing status, patient
                ' status, amount, mode, registration charges, bp, diabetes, arthritis, receipt
                ' number, payment purpose, thyroid, MDIParent1.Label1, daily number, TPA id and
                ' referrer id.
                sqll = "insert into tblappointment values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19)"
                sqll = sqll & " select scope_identity()"
                daH.InsertCommand = New SqlClient.SqlCommand(sqll, con, tran)
                PP_AddParams(daH.InsertCommand, cid, sql, txtatime.Text, cmbdoctor.SelectedValue.ToString, txtcnotes.Text, txtbillingstatus.Text, cmbstatus.Text, txtamt.Text, cmbpayment.Text, txtregcharges.Text, cmbbp.Text, cmbdiabetes.Text, cmbarthritis.Text, txtchallan.Text, txtpaymentfor.Text, cmbthyroid.Text, MDIParent1.Label1.Text, txtdailyno.Text, cmbtpa.SelectedValue.ToString, cmbrefby.SelectedValue.ToString)
                inv = daH.InsertCommand.ExecuteScalar
                cid = inv.ToString
                ' txtid now holds the new appointment id, which the print step below passes to the
                ' receipt form.
                txtid.Text = cid
            Else
                Dim dl As Date = Date.Now
                Dim regdate As String = dl.Month.ToString + "/" + dl.Day.ToString + "/" + dl.Year.ToString
                Dim dr As Date = Date.ParseExact(txtadate.Text, "dd/MM/yyyy", Nothing)
                sql = dr.Month.ToString + "/" + dr.Day.ToString + "/" + dr.Year.ToString
                sqll = "insert into tblappointment values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19)"
                sqll = sqll & " select scope_identity()"
                daH.InsertCommand = New SqlClient.SqlCommand(sqll, con, tran)
                PP_AddParams(daH.InsertCommand, txtpatientid.Text, sql, txtatime.Text, cmbdoctor.SelectedValue.ToString, txtcnotes.Text, txtbillingstatus.Text, cmbstatus.Text, txtamt.Text, cmbpayment.Text, txtregcharges.Text, cmbbp.Text, cmbdiabetes.Text, cmbarthritis.Text, txtchallan.Text, txtpaymentfor.Text, cmbthyroid.Text, MDIParent1.Label1.Text, txtdailyno.Text, cmbtpa.SelectedValue.ToString, cmbrefby.SelectedValue.ToString)
                Dim inv As Object = daH.InsertCommand.ExecuteScalar
                cid = inv.ToString
                txtid.Text = cid
            End If
            tran.Commit()
            ' The log entry is written only after the commit, so a save that fails before
            ' committing leaves no OPD_ENTRY record.
            GlobalValues.PP_log("OPD_ENTRY_" & txtchallan.Text & "")
        Catch ex As Exception
            tran.Rollback()
            MsgBox("Data Not Saved..," & New String(Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
        End Try

        Try
            ' A receipt is offered only for paid visits; the Print form is filled by appointment
            ' id before it is shown.
            If chkbilling.Checked Then
                Dim msgbtn As String
                msgbtn = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)
                If msgbtn = vbYes Then
                    Print.TextBox1.Text = txtid.Text
                    Print.PP_filldetails_opd_receipt(txtid.Text)
                    Print.Show()
                End If
            End If
        Catch ex As Exception
            MsgBox("Printer Error," & New String(Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
        End Try
        ' Clearing empties txtid, so the next save is an insert again.
        Call PP_Clearall()
    End Sub

    ''' <summary>
    ''' Rewrites the editable columns of the appointment identified by txtid in one statement,
    ''' without a transaction; the receipt number, daily number and patient link are not changed.
    ''' Registration charges go into d_status and the TPA and referrer ids into f1 and f2, the same
    ''' columns PP_Filldetails reads back into those controls.
    ''' </summary>
    Private Sub PP_Update()
        If PP_Validation() = False Then
            Exit Sub
        End If
        Dim daH As New SqlClient.SqlDataAdapter
        Try
            Dim dl As Date = Date.Now
            Dim regdate As String = dl.Month.ToString + "/" + dl.Day.ToString + "/" + dl.Year.ToString
            Dim d As Date = Date.ParseExact(txtadate.Text, "dd/MM/yyyy", Nothing)
            Dim sql As String = d.Month.ToString + "/" + d.Day.ToString + "/" + d.Year.ToString
            daH.UpdateCommand = New SqlClient.SqlCommand("update tblappointment set adate=@p0,atime =@p1,d_status=@p2,notes=@p3,clinical_notes=@p4,bstatus=@p5,pstatus=@p6,amount=@p7,mode=@p8,bp=@p9,diabetes=@p10,arthritis=@p11,thyroid=@p12,paymentfor=@p13,f1=@p14,f2=@p15 where id=@p16", con)
            PP_AddParams(daH.UpdateCommand, sql, txtatime.Text, txtregcharges.Text, cmbdoctor.SelectedValue.ToString, txtcnotes.Text, txtbillingstatus.Text, cmbstatus.Text, txtamt.Text, cmbpayment.Text, cmbbp.Text, cmbdiabetes.Text, cmbarthritis.Text, cmbthyroid.Text, txtpaymentfor.Text, cmbtpa.SelectedValue.ToString, cmbrefby.SelectedValue.ToString, txtid.Text)
            daH.UpdateCommand.ExecuteNonQuery()
            ' Unlike PP_Save, the form is not cleared afterwards, so txtid stays set and further
            ' saves keep updating this row.
            GlobalValues.PP_log("OPD_EDIT_" & txtchallan.Text & "")
        Catch ex As Exception
            MsgBox("Data Not Saved..," & New String(Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
        End Try
        Try
            If chkbilling.Checked Then
                Dim msgbtn As String
                msgbtn = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)
                If msgbtn = vbYes Then
                    Print.TextBox1.Text = txtid.Text
                    Print.PP_filldetails_opd_receipt(txtid.Text)
                    Print.Show()
                End If
            End If
        Catch ex As Exception
            MsgBox("Printer Error," & New String(Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Sends a thank-you text to the patient's mobile through an HTTP GET to a messaging API. The
    ''' number, message, clinic name from frmBG.Label1, and the instance and token from frmBG are
    ''' all built into the query string.
    ''' </summary>
    Private Sub pp_send_whatsapp()
        Dim address As String = "https://hisocial.in/api/send?number=91" & txtmobile.Text & "&type=text&message=Dear " & txtname.Text & ", " & Environment.NewLine & _
         "Thank you for choosing " & frmBG.Label1.Text & ". We wish you good health and a speedy recovery." & Environment.NewLine & _
         "Best regards, " & Environment.NewLine & frmBG.Label1.Text & "&instance_id=" & frmBG.txtwainstance.Text & "&access_token=" & frmBG.txtwatoken.Text & ""
        Dim request As HttpWebRequest = TryCast(WebRequest.Create(address), HttpWebRequest)
        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim dataStream As Stream = response.GetResponseStream()
        Dim reader As StreamReader = New StreamReader(dataStream)
        Dim responseFromServer As String = reader.ReadToEnd()
        Dim response1 As String = responseFromServer
        reader.Close()
        response.Close()
        ' Quotes are removed and the body is split on commas. A first piece of {status:error, as
        ' produced from {"status":"error",...}, is shown as an error; any other reply is shown as
        ' done.
        Dim result As String = response1.Replace("""", "")
        Dim sms() As String = result.Split(",")
        If sms(0) = "{status:error" Then
            MsgBox("ERROR" & Environment.NewLine & response1, vbInformation, "")
        Else
            MsgBox("Done" & Environment.NewLine & response1, vbInformation, "")
        End If
    End Sub
    ''' <summary>
    ''' Checks patient, doctor and referrer in that order and stops at the first failure. Exit
    ''' Function leaves the Boolean result at its default False, so the callers abort the save; only
    ''' the failing control is highlighted and focused.
    ''' </summary>
    Private Function PP_Validation() As Boolean
        If PP_ctrlvalid(txtpatientid, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Exit Function
        End If
        If PP_ctrlvalid(cmbdoctor, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Exit Function
        End If
        If PP_ctrlvalid(cmbrefby, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Exit Function
        End If
        Return True
    End Function
    ''' <summary>
    ''' Leaves the check to GF_Validate_Values with the given validation type. A failing control
    ''' turns light pink and takes focus; a passing one is set back to white, so an earlier
    ''' highlight clears once corrected.
    ''' </summary>
    Private Function PP_ctrlvalid(ByVal ctrl As Control, ByVal valtype As String) As Boolean
        If GF_Validate_Values(ctrl.Text, valtype) = False Then
            ctrl.BackColor = Color.LightPink
            ctrl.Focus()
            Return False
        Else
            ctrl.BackColor = Color.White
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns the form to a blank new-appointment state: txtid empty, today's date and the current
    ''' 24-hour time, billing off, first doctor and referrer selected, and focus on the TextBox2
    ''' search box.
    ''' </summary>
    Private Sub PP_Clearall()
        txtdailyno.Clear()
        txtid.Clear()
        txtpatientid.Clear()
        txtpid.Clear()
        txtname.Clear()
        txtmobile.Clear()
        txtgender.Clear()
        txtage.Clear()
        txtaddress.Clear()
        Dim d As Date = Date.Now
        Dim sdate As String = d.ToString("dd-MM-yyyy")
        txtadate.Text = sdate
        txtatime.Text = String.Format("{0:HH:mm}", DateTime.Now)
        txtnotes.Clear()
        txtcnotes.Clear()
        cmbbp.ResetText()
        cmbdiabetes.ResetText()
        cmbarthritis.ResetText()
        cmbthyroid.ResetText()
        ' When the box was ticked, this runs chkbilling_CheckedChanged; the lines below set the
        ' billing fields explicitly, so the reset holds either way.
        chkbilling.Checked = False
        GroupBox4.Visible = False
        txtbillingstatus.Text = "Pending"
        txtchallan.Text = "0"
        txtpaymentfor.Text = ""
        cmbstatus.Text = ""
        txtamt.Text = "0"
        cmbpayment.Text = ""
        lstproduct.Visible = False
        txtmobile.ReadOnly = True
        txtaddress.ReadOnly = True
        ' Needs the combo items loaded by NewAppointment_Load.
        cmbdoctor.SelectedIndex = 0
        cmbrefby.SelectedIndex = 0
        btnsave.Text = "Save"
        TextBox2.Focus()
    End Sub

    ''' <summary>
    ''' Loads one appointment by id into the form for editing, joining the patient, user, hospital
    ''' doctor (through notes) and referring doctor (through f2). The joins are inner, so if any
    ''' linked row is missing, no row comes back and the controls keep their values, while the
    ''' button still changes to Update.
    ''' </summary>
    Public Sub PP_Filldetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim sql As String = "select a.edate, a.pid, a.name, a.mobile, a.gender, a.age,a.adress,b.id, b.patient_id, b.adate,b.atime,b.notes,b.clinical_notes,b.bstatus,b.pstatus, b.amount, b.mode, b.d_status,b.bp,b.diabetes,b.arthritis,b.invno,b.paymentfor,b.thyroid,c.userid,d.hdname,b.f1,e.docname from tblpatient a, tblappointment b,tbluser c,tblhospital_doctors d,tbldoctor e where e.docid=b.f2 and d.hdid=b.notes and a.id=b.patient_id and b.userid=c.id and b.id=@p0"
        da.SelectCommand = New SqlClient.SqlCommand(sql, con)
        PP_AddParams(da.SelectCommand, id)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtid.Text = dt.Rows(0).Item("id").ToString
            txtpatientid.Text = dt.Rows(0).Item("patient_id").ToString
            txtpid.Text = dt.Rows(0).Item("pid").ToString
            txtname.Text = dt.Rows(0).Item("name").ToString
            txtmobile.Text = dt.Rows(0).Item("mobile").ToString
            txtage.Text = dt.Rows(0).Item("age").ToString
            txtgender.Text = dt.Rows(0).Item("gender").ToString
            txtaddress.Text = dt.Rows(0).Item("adress").ToString
            ' adate is read back from the database and shown as dd-MM-yyyy.
            Dim d As Date = CDate(dt.Rows(0).Item("adate").ToString)
            Dim sdate As String = d.ToString("dd-MM-yyyy")
            txtadate.Text = sdate
            txtatime.Text = String.Format("{0:hh:mm}", DateTime.Now)
            txtatime.Text = dt.Rows(0).Item("atime").ToString
            cmbdoctor.Text = dt.Rows(0).Item("hdname").ToString
            cmbrefby.Text = dt.Rows(0).Item("docname").ToString
            ' f1 holds the TPA id; Val and then CInt turn a blank or non-numeric value into 0.
            cmbtpa.SelectedValue = CInt(Val(dt.Rows(0).Item("f1").ToString))
            txtnotes.Text = dt.Rows(0).Item("notes").ToString
            txtcnotes.Text = dt.Rows(0).Item("clinical_notes").ToString
            ' Setting the billing status toggles chkbilling through txtbillingstatus_TextChanged.
            ' When the box becomes ticked, its handler writes default payment purpose, status,
            ' mode and fee, and the stored values assigned on the following lines then overwrite
            ' them.
            txtbillingstatus.Text = dt.Rows(0).Item("bstatus").ToString
            txtpaymentfor.Text = dt.Rows(0).Item("paymentfor").ToString
            cmbstatus.Text = dt.Rows(0).Item("pstatus").ToString
            txtamt.Text = dt.Rows(0).Item("amount").ToString
            cmbpayment.Text = dt.Rows(0).Item("mode").ToString
            txtregcharges.Text = dt.Rows(0).Item("d_status").ToString
            cmbbp.Text = dt.Rows(0).Item("bp").ToString
            cmbdiabetes.Text = dt.Rows(0).Item("diabetes").ToString
            cmbarthritis.Text = dt.Rows(0).Item("arthritis").ToString
            cmbthyroid.Text = dt.Rows(0).Item("thyroid").ToString
            txtchallan.Text = dt.Rows(0).Item("invno").ToString
            lstproduct.Visible = False
        End If
        btnsave.Text = "Update"
    End Sub

    ''' <summary>
    ''' Keeps the checkbox in step with the status text: only the exact text Pending unticks it, and
    ''' any other value, including an empty string, ticks it.
    ''' </summary>
    Private Sub txtbillingstatus_TextChanged(sender As Object, e As EventArgs) Handles txtbillingstatus.TextChanged
        If txtbillingstatus.Text = "Pending" Then
            chkbilling.Checked = False
        Else
            chkbilling.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Lets through digits, backspace (code 8) and one decimal mark: a . or , is accepted only
    ''' while the box holds neither. And binds tighter than Or, so the separator test groups on its
    ''' own; e.g. with 12.5 typed, a further , is rejected. The same filter guards age, date, time,
    ''' amount and registration charges.
    ''' </summary>
    Private Sub txtmobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtmobile.KeyPress
        e.Handled =
        Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or
        (e.KeyChar = "." Or e.KeyChar = ",") And sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)
    End Sub

    Private Sub txtage_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtage.KeyPress
        e.Handled =
        Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or
        (e.KeyChar = "." Or e.KeyChar = ",") And sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)
    End Sub

    Private Sub txtadate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtadate.KeyPress
        e.Handled =
        Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or
        (e.KeyChar = "." Or e.KeyChar = ",") And sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)
    End Sub

    Private Sub txtatime_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtatime.KeyPress
        e.Handled =
        Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or
        (e.KeyChar = "." Or e.KeyChar = ",") And sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)
    End Sub

    Private Sub txtamt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtamt.KeyPress
        e.Handled =
        Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or
        (e.KeyChar = "." Or e.KeyChar = ",") And sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)
    End Sub

    ''' <summary>
    ''' A nonzero amount proposes a receipt number and defaults the mode to Cash; PP_InvNo does
    ''' nothing once txtid is set. Only the exact texts "", 0 and 0.00 count as no payment, so 0.0
    ''' still triggers it.
    ''' </summary>
    Private Sub txtamt_TextChanged(sender As Object, e As EventArgs) Handles txtamt.TextChanged
        If txtamt.Text = "" Or txtamt.Text = "0" Or txtamt.Text = "0.00" Then
            cmbpayment.Text = ""
        Else
            PP_InvNo()
            cmbpayment.Text = "Cash"
        End If
    End Sub

    Private Sub txtpid_TextChanged(sender As Object, e As EventArgs) Handles txtpid.TextChanged

    End Sub

    ''' <summary>
    ''' Searches tblpatient by name substring and shows up to 20 matches, ordered by name, in
    ''' lstproduct. Typing a name means a new or different patient, so mobile, age and address are
    ''' unlocked and cleared, and registration charges go back to the configured default.
    ''' </summary>
    Private Sub txtname_TextChanged(sender As Object, e As EventArgs) Handles txtname.TextChanged
        lstproduct.Items.Clear()
        Dim dt As New DataTable
        Dim sqlcmd, cmdstr As String
        If txtname.Text <> "" And txtname.Text <> "--Select--" Then
            cmdstr = "where name LIKE '%' + @p0 + '%'"
            sqlcmd = "Select top 20 id,pid,name,age,mobile from tblpatient  " & cmdstr & "  order by name"
            daH.SelectCommand = New SqlClient.SqlCommand(sqlcmd, con)
            PP_AddParams(daH.SelectCommand, txtname.Text.Trim)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i As Integer = 0 To dt.Rows.Count - 1
                        ' Item text is the patient id and subitems 1 to 4 are pid, name, age and
                        ' mobile; the pick handlers read them back by these positions.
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
            txtmobile.ReadOnly = False
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
            txtregcharges.Text = My.Settings.regcharges
        Else
            sqlcmd = "Select top 20 id,pid,name,age,mobile from tblpatient   " & cmdstr & "  order by name"
            daH.SelectCommand = New SqlClient.SqlCommand(sqlcmd, con)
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
            txtmobile.ReadOnly = False
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
            txtregcharges.Text = My.Settings.regcharges
        End If
    End Sub

    ''' <summary>
    ''' Down arrow moves focus into the suggestion list with its first row selected, so Enter there
    ''' picks it.
    ''' </summary>
    Private Sub txtname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items.Item(0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Enter on a selected row picks that patient. txtpatientid is set first, which loads the full
    ''' record through pp_filladds. Setting txtname then reruns the name search, which clears age
    ''' and mobile and resets charges, so age and mobile are assigned after it and the list is
    ''' hidden again. Registration charges end at 0 because the patient is marked Old.
    ''' </summary>
    Private Sub lstproduct_KeyDown(sender As Object, e As KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lstproduct.SelectedItems.Count = 0 Then Exit Sub
            Dim li As ListViewItem = lstproduct.SelectedItems(0)
            txtpatientid.Text = li.Text
            txtpid.Text = li.SubItems.Item(1).Text
            txtname.Text = li.SubItems.Item(2).Text
            txtage.Text = li.SubItems.Item(3).Text
            txtmobile.Text = li.SubItems.Item(4).Text
            li = Nothing
            lstproduct.Visible = False
            lblpstatus.Text = "Old"
            txtregcharges.Text = "0"
            txtmobile.ReadOnly = True
            txtaddress.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Double-click picks the selected patient exactly as Enter does in lstproduct_KeyDown, with
    ''' the same order of assignments.
    ''' </summary>
    Private Sub lstproduct_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles lstproduct.MouseDoubleClick
        If lstproduct.SelectedItems.Count = 0 Then Exit Sub
        Dim li As ListViewItem = lstproduct.SelectedItems(0)
        txtpatientid.Text = li.Text
        txtpid.Text = li.SubItems.Item(1).Text
        txtname.Text = li.SubItems.Item(2).Text
        txtage.Text = li.SubItems.Item(3).Text
        txtmobile.Text = li.SubItems.Item(4).Text
        li = Nothing
        lstproduct.Visible = False
        lblpstatus.Text = "Old"
        txtregcharges.Text = "0"
        txtmobile.ReadOnly = True
        txtaddress.ReadOnly = True
    End Sub

    Private Sub lstproduct_Leave(sender As Object, e As EventArgs) Handles lstproduct.Leave
        Me.lstproduct.Visible = False
    End Sub

    ''' <summary>
    ''' Any non-empty patient id loads that patient's details; clearing the id hides the edit link.
    ''' </summary>
    Private Sub txtpatientid_TextChanged(sender As Object, e As EventArgs) Handles txtpatientid.TextChanged
        If Me.txtpatientid.Text <> "" Then
            Call pp_filladds()
        Else
            LinkLabel1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Reads one patient by id into the patient fields and the TPA combo, and shows LinkLabel1 for
    ''' editing that patient; an id with no row changes nothing.
    ''' </summary>
    Private Sub pp_filladds()
        Dim dt As New DataTable
        Dim sql As String = "select top 5 id,pid,name,age,mobile,gender,adress,f1 from tblpatient where id = @p0"
        daH.SelectCommand = New SqlClient.SqlCommand(sql, con)
        PP_AddParams(daH.SelectCommand, txtpatientid.Text)
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtpid.Text = dt.Rows(0).Item("pid").ToString
            txtname.Text = dt.Rows(0).Item("name").ToString
            txtmobile.Text = dt.Rows(0).Item("mobile").ToString
            txtaddress.Text = dt.Rows(0).Item("adress").ToString
            txtgender.Text = dt.Rows(0).Item("gender").ToString
            txtage.Text = dt.Rows(0).Item("age").ToString
            cmbtpa.SelectedValue = CInt(Val(dt.Rows(0).Item("f1").ToString))
            LinkLabel1.Visible = True
        End If
    End Sub

    Private Sub txtregcharges_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtregcharges.KeyPress
        e.Handled =
        Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or
        (e.KeyChar = "." Or e.KeyChar = ",") And sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)
    End Sub

    Private Sub btnnew_Click(sender As Object, e As EventArgs) Handles btnnew.Click
        Call PP_Clearall()
    End Sub

    ''' <summary>
    ''' Quick search across mobile, name and pid at once: the three columns, with nulls as empty,
    ''' are joined and matched as a substring, e.g. typing 9876 finds a patient whose mobile
    ''' contains it. Up to 20 rows ordered by id fill lstproduct in the same column layout; unlike
    ''' the name search, the patient fields are unlocked but not cleared.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        lstproduct.Items.Clear()
        Dim dt As New DataTable
        Dim sqlcmd, cmdstr As String
        If TextBox2.Text <> "" And TextBox2.Text <> "--Select--" Then
            cmdstr = "where ISNULL(mobile, '') + ISNULL(name, '') + ISNULL(pid, '')  LIKE '%' + @p0 + '%'"
            sqlcmd = "Select top 20 id,pid,name,age,mobile from tblpatient  " & cmdstr & " order by ID"
            daH.SelectCommand = New SqlClient.SqlCommand(sqlcmd, con)
            PP_AddParams(daH.SelectCommand, TextBox2.Text.Trim)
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
            txtmobile.ReadOnly = False
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtregcharges.Text = My.Settings.regcharges
        Else
            sqlcmd = "Select top 20 id,pid,name,age,mobile from tblpatient   " & cmdstr & "  order by name"
            daH.SelectCommand = New SqlClient.SqlCommand(sqlcmd, con)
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
            txtmobile.ReadOnly = False
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtregcharges.Text = My.Settings.regcharges
        End If
    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items.Item(0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the separate patient-entry form, tagging it with OPD as the source.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        newpatiententry.txtsource.Text = "OPD"
        newpatiententry.Show()
    End Sub

    ''' <summary>
    ''' Same rule as txtname_Leave: the list stays visible only if focus moved into it.
    ''' </summary>
    Private Sub TextBox2_Leave(sender As Object, e As EventArgs) Handles TextBox2.Leave
        If lstproduct.Focused = True Then Exit Sub
        lstproduct.Visible = False
    End Sub

    ''' <summary>
    ''' Recomputes the fee when a doctor has been chosen.
    ''' </summary>
    Private Sub cmbdoctor_Leave(sender As Object, e As EventArgs) Handles cmbdoctor.Leave
        If cmbdoctor.Text <> "" Then pp_filldocdetails()
    End Sub
    ''' <summary>
    ''' Sets txtamt from the rate table for the selected doctor and TPA, falling back to the
    ''' doctor's own rates in tblhospital_doctors when no TPA-specific row exists. cmbstatus picks
    ''' the column: New uses opd, Old uses reg, Emergency uses emerg, and anything else gives 0.
    ''' Example: status Old and a TPA row with reg 200 set txtamt to 200, which through
    ''' txtamt_TextChanged also proposes a receipt number and sets Cash.
    ''' </summary>
    Private Sub pp_filldocdetails()
        Dim dt As New DataTable
        dt = GlobalValues.GetDataTable("select reg,opd,emerg from tbltparate_opd where hdid='" & cmbdoctor.SelectedValue.ToString & "' and tpaid='" & cmbtpa.SelectedValue.ToString & "' ", dt)
        If dt.Rows.Count <> 0 Then
            If cmbstatus.Text = "New" Then
                txtamt.Text = dt.Rows(0).Item("opd").ToString
            ElseIf cmbstatus.Text = "Old" Then
                txtamt.Text = dt.Rows(0).Item("reg").ToString
            ElseIf cmbstatus.Text = "Emergency" Then
                txtamt.Text = dt.Rows(0).Item("emerg").ToString
            Else
                txtamt.Text = "0"
            End If
        Else
            Dim dtt As New DataTable
            Dim sql As String
            sql = "select reg,opd,emerg from tblhospital_doctors where hdid = @p0"
            daH.SelectCommand = New SqlClient.SqlCommand(sql, con)
            PP_AddParams(daH.SelectCommand, cmbdoctor.SelectedValue.ToString)
            daH.Fill(dtt)
            If dtt.Rows.Count <> 0 Then
                If cmbstatus.Text = "New" Then
                    txtamt.Text = dtt.Rows(0).Item("opd").ToString
                ElseIf cmbstatus.Text = "Old" Then
                    txtamt.Text = dtt.Rows(0).Item("reg").ToString
                ElseIf cmbstatus.Text = "Emergency" Then
                    txtamt.Text = dtt.Rows(0).Item("emerg").ToString
                Else
                    txtamt.Text = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the patient-entry form loaded with the current patient for editing.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        newpatiententry.Show()
        newpatiententry.PP_Filldetails(txtpatientid.Text)
    End Sub


    ''' <summary>
    ''' A TPA change can change the applicable fee.
    ''' </summary>
    Private Sub cmbtpa_Leave(sender As Object, e As EventArgs) Handles cmbtpa.Leave
        If cmbtpa.Text <> "" Then pp_filldocdetails()
    End Sub

    Private Sub cmbstatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbstatus.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Runs on every exit from the status combo, even without a change, so a typed amount can be
    ''' replaced by the table fee.
    ''' </summary>
    Private Sub cmbstatus_Leave(sender As Object, e As EventArgs) Handles cmbstatus.Leave
        pp_filldocdetails()
    End Sub
End Class
