Imports System.Data.SqlClient

''' <summary>
''' Registers a new patient in tblpatient or edits one loaded through PP_Filldetails. After a save
''' the patient is handed to the screen named in txtsource (OPD, IPD or TESTBILLING) through that
''' screen's txtpatientid, whose TextChanged handler loads the patient, and this form closes.
''' </summary>
Public Class newpatiententry
    Dim daH As New SqlDataAdapter

    ' Its callers open it with a plain Show: it joins MDIParent1 before its window exists, since
    ' Mono keeps painting a closed MDI child that got its parent only after being shown.
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MDIParent1
    End Sub

    Private Sub newpatiententry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        PP_FillTpa()
        ' A new registration shows the next patient number; an edit keeps the loaded one.
        If txtid.Text = "" Then
            PP_PatientID()
            cmbdmy.Text = "Y"
            txtdob.Checked = False
        End If
        txtname.Focus()
    End Sub

    Private Sub PP_FillTpa()
        If cmbtpa.DataSource Is Nothing Then
            GlobalValues.PP_FillCombo(cmbtpa, "SELECT tpaid,tpaname FROM tbltpacompany", "tpaname", "tpaid")
        End If
    End Sub

    ''' <summary>
    ''' Next pid: the highest numeric pid plus one, the numbering addnewipd uses.
    ''' </summary>
    Private Sub PP_PatientID()
        Dim dt As New DataTable
        daH.SelectCommand = New SqlCommand("select top 1 pid from tblpatient order by CONVERT(INT, pid) desc", con)
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtpid.Text = Val(dt.Rows(0).Item(0).ToString) + 1
        Else
            txtpid.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Loads one tblpatient row (by id) for editing; Save then updates it.
    ''' </summary>
    Public Sub PP_Filldetails(ByVal id As String)
        PP_FillTpa()
        Dim dt As New DataTable
        Dim sql As String = "select id,pid,title,name,father,gender,age,dmy,dob,mobile,adress,occupation,marital,religion,aadhar,f1 from tblpatient where id=@id"
        daH.SelectCommand = New SqlCommand(sql, con)
        daH.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then
            Dim r As DataRow = dt.Rows(0)
            txtid.Text = r("id").ToString
            txtpid.Text = r("pid").ToString
            cmbtitle.Text = r("title").ToString
            txtname.Text = r("name").ToString
            txtfather.Text = r("father").ToString
            cmbgender.Text = r("gender").ToString
            txtage.Text = r("age").ToString
            cmbdmy.Text = r("dmy").ToString
            ' 1900-01-01 (or nothing) means no date of birth was given.
            If IsDate(r("dob").ToString) AndAlso CDate(r("dob").ToString).Year > 1900 Then
                txtdob.Value = CDate(r("dob").ToString)
                txtdob.Checked = True
            Else
                txtdob.Checked = False
            End If
            txtmobile.Text = r("mobile").ToString
            txtaddress.Text = r("adress").ToString
            txtoccupation.Text = r("occupation").ToString
            cmbmarital.Text = r("marital").ToString
            cmbreligion.Text = r("religion").ToString
            txtaadhar.Text = r("aadhar").ToString
            cmbtpa.SelectedValue = CInt(Val(r("f1").ToString))
            btnsave.Text = "Update"
        Else
            MsgBox("No Data", MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        If PP_Validation() = False Then
            Exit Sub
        End If
        If txtid.Text = "" Then
            PP_Save()
        Else
            PP_Update()
        End If
    End Sub

    Private Function PP_Validation() As Boolean
        If PP_ctrlvalid(txtname, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function

    Private Function PP_ctrlvalid(ByVal ctrl As Control, ByVal valtype As String) As Boolean
        If GF_Validate_Values(ctrl.Text, valtype) = False Then
            ctrl.BackColor = Color.LightPink
            ctrl.Focus()
            Return False
        End If
        ctrl.BackColor = Color.White
        Return True
    End Function

    ''' <summary>
    ''' The values both the insert and the update write.
    ''' </summary>
    Private Sub PP_AddParams(ByVal cmd As SqlCommand)
        With cmd.Parameters
            .AddWithValue("@name", txtname.Text.Trim)
            .AddWithValue("@mobile", txtmobile.Text)
            .AddWithValue("@gender", cmbgender.Text)
            .AddWithValue("@age", Val(txtage.Text))
            .AddWithValue("@adress", txtaddress.Text)
            .AddWithValue("@father", txtfather.Text)
            .AddWithValue("@dob", If(txtdob.Checked, txtdob.Value.ToString("yyyy-MM-dd"), "1900-01-01"))
            .AddWithValue("@occupation", txtoccupation.Text)
            .AddWithValue("@marital", cmbmarital.Text)
            .AddWithValue("@religion", cmbreligion.Text)
            .AddWithValue("@title", cmbtitle.Text)
            .AddWithValue("@dmy", cmbdmy.Text)
            .AddWithValue("@aadhar", txtaadhar.Text)
            .AddWithValue("@f1", If(cmbtpa.SelectedValue Is Nothing, "", cmbtpa.SelectedValue.ToString))
        End With
    End Sub

    Private Sub PP_Save()
        Try
            ' The number is taken again at save time, so it follows the newest patient.
            PP_PatientID()
            Dim dl As Date = Date.Now
            Dim regdate As String = dl.Month.ToString + "/" + dl.Day.ToString + "/" + dl.Year.ToString
            Dim sql As String = "insert into tblpatient (edate,pid,name,mobile,gender,age,adress,father,dob,occupation,marital,religion,title,dmy,aadhar,f1,f2,f3) values (@edate,@pid,@name,@mobile,@gender,@age,@adress,@father,@dob,@occupation,@marital,@religion,@title,@dmy,@aadhar,@f1,'','')"
            sql = sql & " select scope_identity()"
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@edate", regdate)
            cmd.Parameters.AddWithValue("@pid", txtpid.Text)
            PP_AddParams(cmd)
            txtid.Text = cmd.ExecuteScalar().ToString
            PP_log("PATIENT_ENTRY_" & txtpid.Text)
        Catch ex As Exception
            MsgBox("Data Not Saved..," & Err.Description & "", MsgBoxStyle.Critical)
            Exit Sub
        End Try
        PP_HandBack()
    End Sub

    Private Sub PP_Update()
        Try
            Dim sql As String = "update tblpatient set name=@name,mobile=@mobile,gender=@gender,age=@age,adress=@adress,father=@father,dob=@dob,occupation=@occupation,marital=@marital,religion=@religion,title=@title,dmy=@dmy,aadhar=@aadhar,f1=@f1 where id=@id"
            Dim cmd As New SqlCommand(sql, con)
            PP_AddParams(cmd)
            cmd.Parameters.AddWithValue("@id", txtid.Text)
            cmd.ExecuteNonQuery()
            PP_log("PATIENT_EDIT_" & txtpid.Text)
        Catch ex As Exception
            MsgBox("Data Not Saved..," & Err.Description & "", MsgBoxStyle.Critical)
            Exit Sub
        End Try
        PP_HandBack()
    End Sub

    ''' <summary>
    ''' Each caller loads a patient when its txtpatientid changes (pp_filladds). The box is emptied
    ''' first so that the same id loads again after an edit. PP_Show reopens the caller if it was
    ''' closed meanwhile (its Load clears the box, hence it comes first).
    ''' </summary>
    Private Sub PP_HandBack()
        Select Case txtsource.Text
            Case "OPD"
                MDIParent1.PP_Show(NewAppointment)
                NewAppointment.txtpatientid.Text = ""
                NewAppointment.txtpatientid.Text = txtid.Text
            Case "IPD"
                MDIParent1.PP_Show(addnewipd)
                addnewipd.txtpatientid.Text = ""
                addnewipd.txtpatientid.Text = txtid.Text
            Case "TESTBILLING"
                MDIParent1.PP_Show(frmSalesInvoiceEntry)
                frmSalesInvoiceEntry.txtpatientid.Text = ""
                frmSalesInvoiceEntry.txtpatientid.Text = txtid.Text
        End Select
        Me.Close()
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub txtage_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtage.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or (e.KeyChar = "." And sender.Text.IndexOf(".") = -1))
    End Sub

    Private Sub txtmobile_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtmobile.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8)
    End Sub
End Class
