' Provides the prescription form's patient lookup and its save logic. Typing in the name box
' queries matching patients into a list that shows under it. Saving writes one header row and then
' one detail row per grid line, all in one transaction on the shared connection. A new header
' returns its identity into txtheaderid, so the next save on the same form becomes an update that
' deletes and re-inserts that header's detail rows.
Imports System.Data.SqlClient
Partial Public Class AddPrescription
    Inherits System.Windows.Forms.Form

    Private Sub AddPrescription_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog

        ' Loads the doctor combo from the doctors table, passing hdname and hdid as the column
        ' names; the save later reads SelectedValue from this combo as the doctor id.
        PP_FillCombo(cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")

    End Sub

    Private Sub txtname_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown

        ' Down arrow hands keyboard focus to the result list and selects its first row, so the
        ' user can pick a patient without the mouse; nothing happens when the list is empty.
        If e.KeyCode = Keys.Down And lstpatient.Items.Count > 0 Then

            lstpatient.Focus()
            lstpatient.Items(0).Selected = True

        End If

    End Sub

    Private Sub txtname_Leave(sender As System.Object, e As System.EventArgs) Handles txtname.Leave
        ' When focus moves into the list itself, the list stays open; any other departure hides
        ' it.
        If lstpatient.Focused Then Exit Sub

        lstpatient.Visible = False

    End Sub

    Private Sub txtname_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtname.TextChanged

        Dim sql As String
        Dim cri As String


        ' Clears the list on every keystroke so results never pile up across searches.
        lstpatient.Items.Clear()

        Dim dt As New DataTable
        ' Blank text or the placeholder "--Select--" skips the filtered search and takes the other
        ' branch, which fills the list ordered by name.
        If txtname.Text <> "" And txtname.Text <> "--Select--" Then

            ' Joins mobile, name and pid into one string and matches the typed text anywhere in
            ' it, so one box searches all three fields; ISNULL keeps a null column from turning
            ' the whole joined string null and hiding the row.
            cri = "where ISNULL(mobile, '') + ISNULL(name, '') + ISNULL(pid, '')  LIKE '%' + @name + '%'"

            ' Returns at most 20 rows, in id order, to keep the dropdown short.
            sql = "Select top 20 id,pid,name,age,mobile from tblpatient  " & cri & "  order by ID"


            daH.SelectCommand = New SqlClient.SqlCommand(sql, con)
            daH.SelectCommand.Parameters.AddWithValue("@name", txtname.Text.Trim)

            daH.Fill(dt)


            If dt.Rows.Count > 0 Then
                With lstpatient
                    For i As Integer = 0 To dt.Rows.Count - 1


                        ' The item text is the patient id, and the sub-items follow in the order
                        ' pid, name, age, mobile, all upper-cased for display; code reading the
                        ' selected row must use this column order.
                        .Items.Add(dt.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("mobile").ToString))

                    Next

                End With

                lstpatient.Visible = True
            Else

            End If

        Else

            sql = "Select top 20 id,pid,name,age,mobile from tblpatient   " & cri & "  order by name"

            daH.SelectCommand = New SqlClient.SqlCommand(sql, con)
            daH.Fill(dt)

            If dt.Rows.Count > 0 Then
                With lstpatient
                    For i As Integer = 0 To dt.Rows.Count - 1


                        .Items.Add(dt.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("mobile").ToString))

                    Next

                End With

                lstpatient.Visible = True
            Else

            End If

        End If

    End Sub

    Private Sub txtpid_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub


#Region "BTN CLICK"

    Private Sub btnsave_Click(sender As System.Object, e As System.EventArgs) Handles btnsave.Click

        PP_SaveHeader_And_Details()


    End Sub

#End Region

#Region "SAVE HEADER AND DETAILS"
    Private Sub PP_SaveHeader_And_Details()
        ' A patient must be chosen before anything is written.
        If txtpatientid.Text = "" Then
            MsgBox("Patient Deatils Not Found..", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' An empty grid gets one blank row, so the loop below still writes one detail row with
        ' empty values.
        If dgv.RowCount = 0 Then
            dgv.Rows.Add(New String() {"", "", ""})

        End If

        ' BeginTransaction needs the connection to be open already; every command below joins this
        ' transaction.
        Dim tran As SqlTransaction = con.BeginTransaction
        ' Captured before the insert fills txtheaderid, so the Catch can tell whether to clear it
        ' again.
        Dim isNew As Boolean = (txtheaderid.Text = "")

        Dim da As New SqlDataAdapter
        Try
            Dim sql, rdate As String

            If txtheaderid.Text = "" Then

                rdate = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")

                ' CDate parses the picker text with the current culture; both dates are sent as
                ' yyyy-MM-dd HH:mm:ss strings.
                Dim rdate1 As String = CDate(dtp1.Text).ToString("yyyy-MM-dd HH:mm:ss")


                ' With no column list, the values must match the table's column order exactly:
                ' patient, entry time, six text fields, two empty fields, the picker date, then
                ' the doctor.
                sql = "insert into tblprescription_new values (@patientid,@rdate,@txt1,@txt2,@txt3,@txt4," & _
                    "@txt5,@txt6,'','',@rdate1,@doctorid)"

                ' Running scope_identity in the same batch makes ExecuteScalar return the new
                ' header's identity value.
                sql += " select scope_identity()"

                da.InsertCommand = New SqlClient.SqlCommand(sql, con, tran)
                With da.InsertCommand.Parameters
                    .AddWithValue("@patientid", txtpatientid.Text)
                    .AddWithValue("@rdate", rdate)
                    .AddWithValue("@txt1", txt1.Text)
                    .AddWithValue("@txt2", txt2.Text)
                    .AddWithValue("@txt3", txt3.Text)
                    .AddWithValue("@txt4", txt4.Text)
                    .AddWithValue("@txt5", txt5.Text)
                    .AddWithValue("@txt6", txt6.Text)
                    .AddWithValue("@rdate1", rdate1)
                    ' When no doctor is selected, SelectedValue is Nothing, so ToString throws;
                    ' the Catch then rolls back.
                    .AddWithValue("@doctorid", cmbdoctor.SelectedValue.ToString)
                End With

                Dim val As Object

                val = da.InsertCommand.ExecuteScalar()
                Dim id As String = val.ToString()
                ' Storing the new id here gives the detail inserts their headerid, and it makes
                ' the next save take the update branch.
                txtheaderid.Text = id
            Else         'UPDATE
                rdate = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")

                Dim rdate1 As String = CDate(dtp1.Text).ToString("yyyy-MM-dd HH:mm:ss")

                sql = "update tblprescription_new set patientid=@patientid,txt1=@txt1,txt2=@txt2,txt3=@txt3,txt4=" & _
                        "@txt4,txt5=@txt5,txt6=@txt6,txt7='',txt8='',rdate=@rdate1,doctorid=@doctorid where preid=@preid"

                da.UpdateCommand = New SqlClient.SqlCommand(sql, con, tran)
                With da.UpdateCommand.Parameters
                    .AddWithValue("@patientid", txtpatientid.Text)
                    .AddWithValue("@txt1", txt1.Text)
                    .AddWithValue("@txt2", txt2.Text)
                    .AddWithValue("@txt3", txt3.Text)
                    .AddWithValue("@txt4", txt4.Text)
                    .AddWithValue("@txt5", txt5.Text)
                    .AddWithValue("@txt6", txt6.Text)
                    .AddWithValue("@rdate1", rdate1)
                    .AddWithValue("@doctorid", cmbdoctor.SelectedValue.ToString)
                    .AddWithValue("@preid", txtheaderid.Text)
                End With
                da.UpdateCommand.ExecuteNonQuery()

                Dim id As String = txtheaderid.Text
                ' Detail rows are replaced wholesale: all existing rows for this header are
                ' deleted inside the same transaction, then re-inserted from the grid below.
                PP_delete(tran)

            End If


            Dim med, med1, batch, expiry, dose, freq, intake, duration, mor, aft, eve, nig, unit As String

            For Each r As DataGridViewRow In dgv.Rows

                ' Cell values convert implicitly to String; an empty cell gives Nothing, which the
                ' If(x, "") calls below turn into an empty string.
                med = r.Cells("medicine").Value
                dose = r.Cells("dosage").Value
                freq = r.Cells("frequency").Value
                intake = r.Cells("intake").Value
                duration = r.Cells("duration").Value
                ' A slot is stored as 1 only when its cell equals 1; empty or any other value
                ' stores 0. The same rule applies to aft and eve.
                If r.Cells("mor").Value = 1 Then
                    mor = 1
                Else
                    mor = 0
                End If

                If r.Cells("aft").Value = 1 Then
                    aft = 1
                Else
                    aft = 0
                End If

                If r.Cells("eve").Value = 1 Then
                    eve = 1
                Else
                    eve = 0
                End If

                unit = r.Cells("unit").Value
                med1 = r.Cells("compo").Value

                sql = "insert into tblpremed (headerid,[med],[com],[dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration])"
                sql += " values(@headerid,@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration)"

                ' Each row gets its own command on the same transaction, keyed to the header id in
                ' txtheaderid.
                da.InsertCommand = New SqlClient.SqlCommand(sql, con, tran)
                With da.InsertCommand.Parameters
                    .AddWithValue("@headerid", txtheaderid.Text)
                    .AddWithValue("@med", If(med, ""))
                    .AddWithValue("@com", If(med1, ""))
                    .AddWithValue("@dose", If(dose, ""))
                    .AddWithValue("@unit", If(unit, ""))
                    .AddWithValue("@mor", mor)
                    .AddWithValue("@aft", aft)
                    .AddWithValue("@eve", eve)
                    .AddWithValue("@freq", If(freq, ""))
                    .AddWithValue("@intake", If(intake, ""))
                    .AddWithValue("@duration", If(duration, ""))
                End With
                da.InsertCommand.ExecuteNonQuery()

            Next

            ' The commit comes only after every detail row, so a failure on any row also undoes
            ' the header insert or update.
            tran.Commit()
            MsgBox("Success ! " & Environment.NewLine & "Changes has been saved sucessfully.", MsgBoxStyle.Information)

        Catch ex As Exception
            tran.Rollback()
            ' The rolled-back insert leaves no header row, so the id is cleared to make the next
            ' attempt insert again rather than update a row that does not exist.
            If isNew Then txtheaderid.Text = ""
            MsgBox("Data Not Saved..," & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' The transaction must be passed in, because a command on a connection with an open
    ''' transaction must carry that transaction to run; the delete targets the header id currently
    ''' in txtheaderid.
    ''' </summary>
    Private Sub PP_delete(ByVal tran As SqlTransaction)
        Dim sql As String = "delete from tblpremed where headerid=@headerid"

        daH.DeleteCommand = New SqlClient.SqlCommand(sql, con, tran)
        daH.DeleteCommand.Parameters.AddWithValue("@headerid", txtheaderid.Text)
        daH.DeleteCommand.ExecuteNonQuery()

    End Sub

#End Region

End Class
