' Creates or edits a discharge row in tbldischarge for a patient chosen by name, then offers to
' print it. Loading the form or pressing New clears the fields and fetches the next reference
' number. Typing a name pulls patient id, pid, age and gender from the first matching appointment.
' Save inserts when txtheaderid is empty and updates that id otherwise. Because PP_Filldetails
' fills txtheaderid from a stored record, calling it switches the form into update mode. All
' queries use the shared con connection, and the insert uses the form-level adapter daH.
Imports System.Data.SqlClient
Public Class DischargeEntry
    ''' <summary>
    ''' Form-level adapter reused by PP_Billno for the reference-number query and by pp_save to hold
    ''' the insert command.
    ''' </summary>
    Dim daH As New SqlDataAdapter

    Private Sub DischargeEntry_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        GlobalValues.PP_Textboxsuggest(Me.txtname, "name", "tblpatient")
        GlobalValues.PP_Textboxsuggest(Me.txtdiagnosis_le, "diagnosis_le", "tbldischarge")
        GlobalValues.PP_Textboxsuggest(Me.txtdiagnosis_re, "diagnosis_re", "tbldischarge")
        GlobalValues.PP_Textboxsuggest(Me.txtprocedure_le, "procedure_le", "tbldischarge")
        GlobalValues.PP_Textboxsuggest(Me.txtprocedure_re, "procedure_re", "tbldischarge")
        ' Clearing runs last so the first entry also gets a reference number.
        PP_Clearall()
    End Sub
    ''' <summary>
    ''' Proposes the next reference number as the highest stored refno plus one, so 41 gives 42. On
    ''' an empty table MAX still returns one row holding NULL, whose text is empty. Val of that is
    ''' 0, so the result is 1.
    ''' </summary>
    Private Sub PP_Billno()
        Dim dt As New DataTable
        Dim strsql As String = "select max(refno) from tbldischarge"
        daH.SelectCommand = New SqlCommand(strsql, con)
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtchallan.Text = Val(dt.Rows(0).Item(0).ToString) + 1
        Else
            txtchallan.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change of the name text, including each keystroke and the clear in
    ''' PP_Clearall. It looks for an exact name match among patients that have an appointment. Only
    ''' the first row is used, and with no match the patient fields keep whatever they held before.
    ''' </summary>
    Private Sub txtname_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtname.TextChanged
        Dim dt As New DataTable, da As New SqlDataAdapter
        ' aid aliases the appointment id so it stays apart from the id columns that * brings in
        ' from both tables.
        Dim strsql As String = "select a.id as[aid],* from tblappointment a, tblpatient b where a.patient_id=b.id and b.name=@name"
        da.SelectCommand = New SqlCommand(strsql, con)
        da.SelectCommand.Parameters.AddWithValue("@name", txtname.Text)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtpatientid.Text = dt.Rows(0)("patient_id").ToString
            txtpid.Text = dt.Rows(0)("pid").ToString
            txtage.Text = dt.Rows(0)("age").ToString
            txtgender.Text = dt.Rows(0)("gender").ToString
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to new-entry mode: an empty txtheaderid makes the next Save an insert, and
    ''' the button caption is reset to match. Admission type defaults to Day-Care, and the entry and
    ''' admission dates default to now.
    ''' </summary>
    Private Sub PP_Clearall()
        txtheaderid.Clear()
        txtpatientid.Clear()
        txtedate.Value = System.DateTime.Now
        txtpid.Clear()
        txtname.Clear()
        txtgender.Clear()
        txtage.Clear()
        txtadate.Value = System.DateTime.Now
        cmbatype.Text = "Day-Care"
        txtdiagnosis_re.Clear()
        txtdiagnosis_le.Clear()
        txtiol_re.Clear()
        txtiol_le.Clear()
        txtprocedure_re.Clear()
        txtprocedure_le.Clear()
        ' A fresh reference number is read on each clear, so after a save the next one follows the
        ' row just inserted.
        PP_Billno()
        btnsave.Text = "Save"
    End Sub

    Private Sub btnsave_Click(sender As System.Object, e As System.EventArgs) Handles btnsave.Click
        ' txtheaderid is the only switch between insert and update. It is filled only by
        ' PP_Filldetails and emptied by PP_Clearall.
        If txtheaderid.Text = "" Then
            pp_save()
        Else
            PP_Update()
        End If
    End Sub

    ''' <summary>
    ''' Inserts a new discharge row after validation, reads back the generated id and offers to
    ''' print it before clearing the form. Any failure in date conversion or SQL ends in the generic
    ''' failure message and leaves the fields as typed.
    ''' </summary>
    Private Sub pp_save()
        If PP_Validation() = False Then
            Exit Sub
        End If
        Dim str As String, tran As SqlTransaction
        Dim da As New SqlDataAdapter
        Dim m_date, s_date, a_date, d_date As DateTime
        Dim strEntrydate, strstartdate, stradate, strdischargedate, strsql, strid, mc As String
        Dim sid As Object

        Try
            ' Each picker's text is converted to a date under the current culture and rewritten as
            ' month/day/year without zero padding, so month 3, day 5 gives "3/5/" plus the year.
            ' PP_Filldetails parses ddate back with that same pattern.
            m_date = txtedate.Text
            strEntrydate = m_date.Month.ToString + "/" + m_date.Day.ToString + "/" + m_date.Year.ToString
            a_date = txtadate.Text
            stradate = a_date.Month.ToString + "/" + a_date.Day.ToString + "/" + a_date.Year.ToString
            s_date = txtsdate.Text
            strstartdate = s_date.Month.ToString + "/" + s_date.Day.ToString + "/" + s_date.Year.ToString
            d_date = txtddate.Text
            strdischargedate = d_date.Month.ToString + "/" + d_date.Day.ToString + "/" + d_date.Year.ToString
            ' No column list is given, so the thirteen parameters must stay in the same order as
            ' the columns of tbldischarge.
            strsql = "insert into tbldischarge values (" & _
            "@edate," & _
            "@patientid," & _
            "@adate," & _
            "@atype," & _
            "@sdate," & _
            "@diagnosis_re," & _
            "@diagnosis_le," & _
            "@iol_re," & _
            "@iol_le," & _
            "@procedure_re," & _
            "@procedure_le," & _
            "@refno," & _
            "@ddate" & ")"

            str = strsql
            ' Appending SELECT SCOPE_IDENTITY() in the same batch makes ExecuteScalar return the
            ' identity value created by this insert. That value becomes the id handed to the print
            ' form.
            str = str & " select scope_identity()"
            daH.InsertCommand = New SqlCommand(str, con, tran)
            With daH.InsertCommand.Parameters
                .AddWithValue("@edate", strEntrydate)
                .AddWithValue("@patientid", txtpatientid.Text)
                .AddWithValue("@adate", stradate)
                .AddWithValue("@atype", cmbatype.Text)
                .AddWithValue("@sdate", strstartdate)
                .AddWithValue("@diagnosis_re", txtdiagnosis_re.Text)
                .AddWithValue("@diagnosis_le", txtdiagnosis_le.Text)
                .AddWithValue("@iol_re", txtiol_re.Text)
                .AddWithValue("@iol_le", txtiol_le.Text)
                .AddWithValue("@procedure_re", txtprocedure_re.Text)
                .AddWithValue("@procedure_le", txtprocedure_le.Text)
                .AddWithValue("@refno", txtchallan.Text)
                .AddWithValue("@ddate", strdischargedate)
            End With
            ' ExecuteScalar runs the command directly, so con must already be open; the adapter
            ' only holds the command.
            sid = daH.InsertCommand.ExecuteScalar
            strid = sid.ToString
            MsgBox("Data Saved Successfully")
            mc = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)
            If mc = vbYes Then
                Print.PP_filldetails_discharge(strid)
                Print.Show()
            End If
            PP_Clearall()
        Catch ex As Exception
            MsgBox("Data Not Saved Successfully")
        End Try
    End Sub

    ''' <summary>
    ''' Writes every field back to the row whose id is in txtheaderid. Unlike the insert, it leaves
    ''' the form filled and in update mode afterwards, so saving again rewrites the same row.
    ''' </summary>
    Private Sub PP_Update()
        If PP_Validation() = False Then
            Exit Sub
        End If

        Dim da As New SqlDataAdapter, str As String
        Dim m_date, s_date, a_date, d_date As DateTime
        Dim strEntrydate, strstartdate, stradate, strdischargedate As String
        Try
            m_date = txtedate.Text
            strEntrydate = m_date.Month.ToString + "/" + m_date.Day.ToString + "/" + m_date.Year.ToString
            a_date = txtadate.Text
            stradate = a_date.Month.ToString + "/" + a_date.Day.ToString + "/" + a_date.Year.ToString
            s_date = txtsdate.Text
            strstartdate = s_date.Month.ToString + "/" + s_date.Day.ToString + "/" + s_date.Year.ToString
            d_date = txtddate.Text
            strdischargedate = d_date.Month.ToString + "/" + d_date.Day.ToString + "/" + d_date.Year.ToString
            str = "update tbldischarge set" & _
            " edate=@edate," & _
            "patientid=@patientid," & _
            "adate=@adate," & _
            "atype=@atype," & _
            "sdate=@sdate," & _
            "diagnosis_re=@diagnosis_re," & _
            "diagnosis_le=@diagnosis_le," & _
            "iol_re=@iol_re," & _
            "iol_le=@iol_le," & _
            "procedure_re=@procedure_re," & _
            "procedure_le=@procedure_le," & _
            "refno=@refno," & _
            "ddate=@ddate" & _
            " where id=@id"

            da.UpdateCommand = New SqlCommand(str, con)
            With da.UpdateCommand.Parameters
                .AddWithValue("@edate", strEntrydate)
                .AddWithValue("@patientid", txtpatientid.Text)
                .AddWithValue("@adate", stradate)
                .AddWithValue("@atype", cmbatype.Text)
                .AddWithValue("@sdate", strstartdate)
                .AddWithValue("@diagnosis_re", txtdiagnosis_re.Text)
                .AddWithValue("@diagnosis_le", txtdiagnosis_le.Text)
                .AddWithValue("@iol_re", txtiol_re.Text)
                .AddWithValue("@iol_le", txtiol_le.Text)
                .AddWithValue("@procedure_re", txtprocedure_re.Text)
                .AddWithValue("@procedure_le", txtprocedure_le.Text)
                .AddWithValue("@refno", txtchallan.Text)
                .AddWithValue("@ddate", strdischargedate)
                .AddWithValue("@id", txtheaderid.Text)
            End With
            da.UpdateCommand.ExecuteNonQuery()
            MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
            Dim mc As String
            mc = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)
            If mc = vbYes Then
                Print.PP_filldetails_discharge(txtheaderid.Text)
                Print.Show()
            End If
        Catch ex As Exception
            ' Err.Description carries the exception text into the message shown to the user.
            MsgBox("Data Not Saved..," & New String(Err.Description) & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Only the name is checked. When the check fails, Exit Function leaves the Boolean result at
    ''' its default False, which stops both save and update.
    ''' </summary>
    Private Function PP_Validation() As Boolean
        If PP_ctrlvalid(txtname, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values", MsgBoxStyle.Critical)
            Exit Function
        End If
        PP_Validation = True
    End Function

    ''' <summary>
    ''' Validates the control's text with GF_Validate_Values under the given rule code, then marks
    ''' the outcome. On failure the control turns pink and takes focus; on success it turns white,
    ''' so a corrected field loses its highlight on the next attempt.
    ''' </summary>
    Private Function PP_ctrlvalid(ByVal ctrl As Control, ByVal valtype As String) As Boolean
        PP_ctrlvalid = GF_Validate_Values(ctrl.Text, valtype)
        If PP_ctrlvalid = False Then
            ctrl.BackColor = Color.LightPink
            ctrl.Focus()
        Else
            ctrl.BackColor = Color.White
        End If
    End Function

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnnew_Click(sender As System.Object, e As System.EventArgs) Handles btnnew.Click
        PP_Clearall()
    End Sub
    ''' <summary>
    ''' Loads a stored discharge and its patient by discharge id for editing. The button caption is
    ''' set to Update even when no row is found.
    ''' </summary>
    Public Sub PP_Filldetails(id As String)
        Dim dt As New DataTable, da As New SqlDataAdapter
        Dim strsql As String = "select * from tbldischarge a, tblpatient b where a.patientid=b.id and a.id=@id"
        da.SelectCommand = New SqlCommand(strsql, con)
        da.SelectCommand.Parameters.AddWithValue("@id", id)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ' Both joined tables have an id column. The DataTable keeps the first one, from
            ' tbldischarge, as id and renames the later one, so this is the discharge id.
            txtheaderid.Text = dt.Rows(0)("id").ToString
            txtedate.Value = dt.Rows(0)("edate")
            txtchallan.Text = dt.Rows(0)("refno").ToString
            txtpatientid.Text = dt.Rows(0)("patientid").ToString
            txtadate.Value = dt.Rows(0)("adate")
            cmbatype.Text = dt.Rows(0)("atype").ToString
            txtsdate.Value = dt.Rows(0)("sdate")
            txtddate.Value = Date.ParseExact(dt.Rows(0)("ddate"), "M/d/yyyy", Globalization.CultureInfo.InvariantCulture) 'text, as the save writes it
            ' Setting txtname fires the name lookup. On a match, that lookup replaces the patient
            ' fields, so patient id, pid, age and gender are assigned after this line and come
            ' from this record.
            txtname.Text = dt.Rows(0)("name").ToString
            txtpatientid.Text = dt.Rows(0)("patientid").ToString
            txtpid.Text = dt.Rows(0)("pid").ToString
            txtage.Text = dt.Rows(0)("age").ToString
            txtgender.Text = dt.Rows(0)("gender").ToString
            txtdiagnosis_re.Text = dt.Rows(0)("diagnosis_re").ToString
            txtdiagnosis_le.Text = dt.Rows(0)("diagnosis_le").ToString
            txtiol_re.Text = dt.Rows(0)("iol_re").ToString
            txtiol_le.Text = dt.Rows(0)("iol_le").ToString
            txtprocedure_re.Text = dt.Rows(0)("procedure_re").ToString
            txtprocedure_le.Text = dt.Rows(0)("procedure_le").ToString
        End If
        btnsave.Text = "Update"
    End Sub

    ''' <summary>
    ''' Only the exact text Female selects the female button. Any other value, including the empty
    ''' text after a clear, selects male.
    ''' </summary>
    Private Sub txtgender_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtgender.TextChanged
        If txtgender.Text = "Female" Then
            rbfemale.Checked = True
        Else
            rbmale.Checked = True
        End If
    End Sub
End Class
