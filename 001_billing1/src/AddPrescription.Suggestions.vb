' Fills the prescription form from the database and drives its helper grids. Patient lookups copy
' a tblpatient row into the header text boxes, and the old-prescription loader also rebuilds the
' medicine grid dgv from the patient's newest prescription. The two arrow buttons move the
' selected dgv row up or down in place, and the save button saves and then prints. Each note box
' (history, complaint, examination, diagnosis, investigation, advice) searches tblpresc_suggest
' through FillSuggestionDGV as the user types. Clicking a match appends it to the paired txt box,
' and the link labels first add the typed text to that pool. All queries use the shared connection
' con, and two reuse the shared adapter daH.
Partial Public Class AddPrescription
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the newest prescription of patient id into the whole form: header boxes, the six note
    ''' boxes, the doctor and the medicine grid. The inner joins need a patient row, a doctor row
    ''' and at least one medicine row, so a prescription with no medicines is never returned. When
    ''' nothing matches, the form is left untouched.
    ''' </summary>
    Sub PP_OldPresDetails(ByVal id As String)
        Dim dtb As New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim query As String

        ' Sorting by preid descending puts the newest prescription's rows first, so row 0 supplies
        ' every header field below.
        query = "select a.preid,a.patientid,a.predate,a.txt1,a.txt2,a.txt3,a.txt4,a.txt5,a.txt6,a.txt7,a.txt8,a.rdate,b.pid,b.name,b.mobile,b.gender,b.age,b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,b.title,b.dmy,b.aadhar,c.id,c.med,c.com,c.dose,c.unit,c.mor,c.aft,c.eve,c.freq,c.intake,c.duration,c.f1,c.f2,c.f3,c.headerid,d.hdid,d.hdname from tblprescription_new a,tblpatient b,tblpremed c,tblhospital_doctors d where a.patientid=b.id and a.preid=c.headerid and a.doctorid=d.hdid and b.id=@id order by preid desc"
        da.SelectCommand = New SqlClient.SqlCommand(query, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dtb)
        ' A non-zero row count converts to True, so this block runs only when at least one row
        ' came back.
        If dtb.Rows.Count Then
            txtpatientid.Text = dtb.Rows(0)("patientid").ToString
            txtupid.Text = dtb.Rows(0)("pid").ToString
            txtpatient.Text = dtb.Rows(0)("name").ToString
            txtage.Text = dtb.Rows(0)("age").ToString
            txtgender.Text = dtb.Rows(0)("gender").ToString
            txtaddress.Text = dtb.Rows(0)("adress").ToString
            txtmobile.Text = dtb.Rows(0)("mobile").ToString
            txt1.Text = dtb.Rows(0)("txt1").ToString
            txt2.Text = dtb.Rows(0)("txt2").ToString
            txt3.Text = dtb.Rows(0)("txt3").ToString
            txt4.Text = dtb.Rows(0)("txt4").ToString
            txt5.Text = dtb.Rows(0)("txt5").ToString
            txt6.Text = dtb.Rows(0)("txt6").ToString
            cmbdoctor.Text = dtb.Rows(0)("hdname").ToString

            lstpatient.Visible = False
            Dim mr As Integer
            Dim ev As Integer
            Dim af As Integer


            ' Clears the medicine grid before refilling it, so lines from an earlier load or edit
            ' do not stay mixed in.
            dgv.RowCount = 0
            ' Adds one grid row for each medicine of that newest prescription (the rows of older ones follow it).
            For Each dr As DataRow In dtb.Rows
                ' Skips rows of older prescriptions. For example, with rows whose preid values are
                ' 12, 12 and 9, only the two rows of prescription 12 become grid lines.
                If dr("preid").ToString <> dtb.Rows(0)("preid").ToString Then Continue For
                With dgv
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("medicine").Value = dr("med")
                    .Rows(.Rows.Count - 1).Cells("compo").Value = dr("com")
                    .Rows(.Rows.Count - 1).Cells("dosage").Value = dr("dose")
                    .Rows(.Rows.Count - 1).Cells("unit").Value = dr("unit")
                    ' The morning, afternoon and evening flags become exactly 1 or 0, so any
                    ' stored value other than 1 shows as 0 in the grid.
                    If dr("mor") = 1 Then
                        mr = 1
                    Else
                        mr = 0
                    End If
                    If dr("aft") = 1 Then
                        af = 1
                    Else
                        af = 0
                    End If
                    If dr("eve") = 1 Then
                        ev = 1
                    Else
                        ev = 0
                    End If
                    .Rows(.Rows.Count - 1).Cells("mor").Value = mr
                    .Rows(.Rows.Count - 1).Cells("aft").Value = af
                    .Rows(.Rows.Count - 1).Cells("eve").Value = ev
                    .Rows(.Rows.Count - 1).Cells("frequency").Value = dr("freq")
                    .Rows(.Rows.Count - 1).Cells("intake").Value = dr("intake")
                    .Rows(.Rows.Count - 1).Cells("duration").Value = dr("duration")
                    ' Keeps the id of the tblpremed row in the did cell, which ties the grid line
                    ' to its stored medicine row.
                    .Rows(.Rows.Count - 1).Cells("did").Value = dr("id")

                End With
            Next
            PP_DGVAutoResize_Global(dgv)
            ' Changes the save button caption to Update, which marks that an existing prescription
            ' is now on screen.
            btnsave.Text = "Update (Ctrl + S)"
        End If

    End Sub

    ''' <summary>
    ''' Copies the basic fields of one tblpatient row into the header boxes and hides the patient
    ''' pick list. It uses its own adapter rather than daH, and does nothing when the id matches no
    ''' row.
    ''' </summary>
    Public Sub PP_Filldetails_frmpatientdetails(ByVal id As String)
        Dim dtb As New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim query As String

        query = "select id, pid, name,age, gender,adress,mobile from tblpatient where id=@id"
        da.SelectCommand = New SqlClient.SqlCommand(query, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dtb)
        If dtb.Rows.Count Then
            txtpatientid.Text = dtb.Rows(0)("id").ToString
            txtupid.Text = dtb.Rows(0)("pid").ToString
            txtpatient.Text = dtb.Rows(0)("name").ToString
            txtage.Text = dtb.Rows(0)("age").ToString
            txtgender.Text = dtb.Rows(0)("gender").ToString
            txtaddress.Text = dtb.Rows(0)("adress").ToString
            txtmobile.Text = dtb.Rows(0)("mobile").ToString
            lstpatient.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A click in the first column deletes that medicine line. Clicks on the header row (RowIndex
    ''' -1) are ignored.
    ''' </summary>
    Private Sub dgv_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            Me.dgv.Rows.Remove(dgv.Rows(e.RowIndex))
        End If
    End Sub

    ''' <summary>
    ''' Moves the row of the first selected cell up by one and keeps the same column selected and
    ''' current. For example, with column 2 of row 3 selected, the row is removed and reinserted at
    ''' index 2, and cell (2, 2) becomes selected, current and scrolled into view.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        With dgv
            Dim rowcnt As Integer
            Dim slrow As Integer
            Dim slcell As Integer
            ' With nothing selected, SelectedCells(0) throws, and the empty Catch ends the handler
            ' silently, as does any other failure in the move.
            Try
                rowcnt = .Rows.Count
                slrow = .SelectedCells(0).OwningRow.Index
                ' The top row cannot move up.
                If slrow = 0 Then
                    Exit Sub
                End If
                slcell = .SelectedCells(0).OwningColumn.Index

                Dim allrows As DataGridViewRowCollection = .Rows
                Dim selrow As DataGridViewRow = allrows.Item(slrow)
                allrows.Remove(selrow)
                allrows.Insert(slrow - 1, selrow)
                .ClearSelection()
                .Rows(slrow - 1).Cells(slcell).Selected = True
                .FirstDisplayedScrollingRowIndex = slrow - 1
                .CurrentCell = .Item(slcell, slrow - 1)
            Catch
            End Try

        End With
    End Sub

    ''' <summary>
    ''' Moves the row of the first selected cell down by one and keeps the same column selected.
    ''' Unlike the up button, it checks for an empty selection and for the last row before touching
    ''' the grid.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        With dgv
            Dim rowcnt As Integer = .Rows.Count
            If .SelectedCells.Count = 0 Then
                Exit Sub
            End If
            Dim slrow As Integer = .SelectedCells(0).OwningRow.Index
            If slrow = rowcnt - 1 Then
                Exit Sub
            End If
            Dim slcell As Integer = .SelectedCells(0).OwningColumn.Index
            Dim allrows As DataGridViewRowCollection = .Rows
            Dim selrow As DataGridViewRow = allrows.Item(slrow)
            allrows.Remove(selrow)
            allrows.Insert(slrow + 1, selrow)
            .ClearSelection()
            .Rows(slrow + 1).Cells(slcell).Selected = True
            .FirstDisplayedScrollingRowIndex = slrow + 1
            .CurrentCell = .Item(slcell, slrow + 1)
        End With
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Saves the prescription and then prints it. If saving throws, the handler leaves before
    ''' printing, so a failed save never produces a printout.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try 'Ctrl + S
            PP_SaveHeader_And_Details()
        Catch ex As Exception
            Exit Sub
        End Try


        Try 'Printing Reprot
            ' Prints the prescription whose header id is in txtheaderid. Any failure here, not
            ' only a printer fault, shows the same printer message.
            Print.PP_filldetails_Prescription_FullDetails(txtheaderid.Text)
            Print.Show()
        Catch ex As Exception
            MsgBox("Printer Error.")
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txthistory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txthistory.TextChanged
        FillSuggestionDGV(dgvhistory, Me.txthistory.Text, "History")
    End Sub

    ''' <summary>
    ''' Fills a suggestion grid with up to 20 entries of category cat whose text contains id
    ''' anywhere, taken in ascending sid order. The grid is shown when there are matches and hidden
    ''' otherwise. An empty id or "--Select--" does nothing and leaves the grid as it was. Inside
    ''' this method, dgv means the parameter, not the form's medicine grid.
    ''' </summary>
    Sub FillSuggestionDGV(ByRef dgv As DataGridView, ByVal id As String, ByVal cat As String)
        Dim whereclause As String
        Dim dtb As New DataTable
        Dim query As String

        If (id <> "") And (id <> "--Select--") Then
            ' The typed text is passed as a parameter and wrapped in % on the SQL side, so it is
            ' matched as a substring. A % or _ typed by the user still acts as a LIKE wildcard.
            whereclause = "where stype=@cat and suggestion LIKE '%' + @id + '%'"
            query = "Select top 20 suggestion from tblpresc_suggest  " & whereclause & "  order by sid asc"
            daH.SelectCommand = New SqlClient.SqlCommand(query, con)
            daH.SelectCommand.Parameters.AddWithValue("@cat", If(cat, ""))
            daH.SelectCommand.Parameters.AddWithValue("@id", id)
            daH.Fill(dtb)
            If dtb.Rows.Count > 0 Then
                dgv.DataSource = dtb
                PP_DGVAutoResize_Global(dgv)
                dgv.Visible = True
            Else
                dgv.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends the clicked suggestion (the sixth cell of the row) to txt1. Entries after the first
    ''' are separated by a comma and two spaces, so clicking "a" and then "b" gives "a,  b". The
    ''' other suggestion grids follow the same pattern with their own target boxes.
    ''' </summary>
    Private Sub dgvhistory_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvhistory.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If txt1.Text = "" Then
            txt1.Text = dgvhistory.Rows(e.RowIndex).Cells(5).Value
        Else
            txt1.Text = txt1.Text & ",  " & dgvhistory.Rows(e.RowIndex).Cells(5).Value
        End If
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MDIParent1.PP_Show(frmpresc_sugg_master)
    End Sub

    Private Sub txtcomplaint_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcomplaint.TextChanged
        FillSuggestionDGV(dgvcomplaint, Me.txtcomplaint.Text, "Complaint")
    End Sub

    Private Sub dgvcomplaint_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvcomplaint.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If txt5.Text = "" Then
            txt5.Text = dgvcomplaint.Rows(e.RowIndex).Cells(5).Value
        Else
            txt5.Text = txt5.Text & ",  " & dgvcomplaint.Rows(e.RowIndex).Cells(5).Value
        End If
    End Sub

    Private Sub txtexam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtexam.TextChanged
        FillSuggestionDGV(dgvexam, Me.txtexam.Text, "Examination")
    End Sub

    Private Sub dgvexam_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvexam.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If txt2.Text = "" Then
            txt2.Text = dgvexam.Rows(e.RowIndex).Cells(5).Value
        Else
            txt2.Text = txt2.Text & ",  " & dgvexam.Rows(e.RowIndex).Cells(5).Value
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Inserts the typed text as a new suggestion of category cat and reruns the search, so the new
    ''' entry shows at once in its grid. The values are inserted by position, so they follow the
    ''' column order of tblpresc_suggest. A failed insert shows the error text and skips the
    ''' refresh.
    ''' </summary>
    Private Sub pp_save_suggestion(ByRef dgv As DataGridView, ByVal id As String, ByVal cat As String)
        Dim query As String
        Dim da As New SqlClient.SqlDataAdapter

        Try 'Adding a suggestion text into the pool
            query = "insert into tblpresc_suggest values (@id,@cat)"
            da.InsertCommand = New SqlClient.SqlCommand(query, con)
            da.InsertCommand.Parameters.AddWithValue("@id", If(id, ""))
            da.InsertCommand.Parameters.AddWithValue("@cat", If(cat, ""))
            da.InsertCommand.ExecuteNonQuery()
            FillSuggestionDGV(dgv, id, cat)
        Catch ex As Exception
            MsgBox("Data Not Saved..," & Err.Description & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtdiagnosis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiagnosis.TextChanged
        FillSuggestionDGV(dgvdiagnosis, Me.txtdiagnosis.Text, "Diagnosis")
    End Sub

    Private Sub dgvdiagnosis_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvdiagnosis.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If txt6.Text = "" Then
            txt6.Text = dgvdiagnosis.Rows(e.RowIndex).Cells(5).Value
        Else
            txt6.Text = txt6.Text & ",  " & dgvdiagnosis.Rows(e.RowIndex).Cells(5).Value
        End If
    End Sub

    Private Sub txtinvestigation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtinvestigation.TextChanged
        FillSuggestionDGV(dgvinvestigation, Me.txtinvestigation.Text, "Investigation")
    End Sub

    Private Sub dgvinvestigation_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvinvestigation.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If txt3.Text = "" Then
            txt3.Text = dgvinvestigation.Rows(e.RowIndex).Cells(5).Value
        Else
            txt3.Text = txt3.Text & ",  " & dgvinvestigation.Rows(e.RowIndex).Cells(5).Value
        End If
    End Sub

    Private Sub txtadvice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadvice.TextChanged
        FillSuggestionDGV(dgvadvice, Me.txtadvice.Text, "Advice")
    End Sub

    Private Sub dgvadvice_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvadvice.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If txt4.Text = "" Then
            txt4.Text = dgvadvice.Rows(e.RowIndex).Cells(5).Value
        Else
            txt4.Text = txt4.Text & ",  " & dgvadvice.Rows(e.RowIndex).Cells(5).Value
        End If
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub cmbdoctor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdoctor.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Opens the patient entry form and loads it with the patient currently on this form.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        newpatiententry.Show()
        newpatiententry.PP_Filldetails(txtpatientid.Text)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        pp_save_suggestion(dgvcomplaint, Me.txtcomplaint.Text, "Complaint")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        pp_save_suggestion(dgvhistory, Me.txthistory.Text, "History")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        pp_save_suggestion(dgvexam, Me.txtexam.Text, "Examination")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        pp_save_suggestion(dgvdiagnosis, Me.txtdiagnosis.Text, "Diagnosis")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        pp_save_suggestion(dgvinvestigation, Me.txtinvestigation.Text, "Investigation")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        pp_save_suggestion(dgvadvice, Me.txtadvice.Text, "Advice")
    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        PP_ClearAll()
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        ' Reloads the newest prescription of the patient whose id is in txtpatientid.
        PP_OldPresDetails(txtpatientid.Text)
    End Sub

    ''' <summary>
    ''' Every change to the patient id box reloads the patient's header fields, so typed or pasted
    ''' ids fill the form immediately.
    ''' </summary>
    Private Sub txtpatientid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        Fillpatientdetails(txtpatientid.Text)
    End Sub

    ''' <summary>
    ''' Loads one tblpatient row through daH and copies its fields into the header boxes. Unlike
    ''' PP_Filldetails_frmpatientdetails, it leaves the patient pick list visible. An id with no
    ''' match leaves every box as it is.
    ''' </summary>
    Sub Fillpatientdetails(ByVal id As String)
        Dim dtb As New DataTable
        Dim query As String


        query = "select * from tblpatient where id = @id"
        daH.SelectCommand = New SqlClient.SqlCommand(query, con)
        daH.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        daH.Fill(dtb)
        If dtb.Rows.Count Then
            txtpatientid.Text = dtb.Rows(0)("id").ToString
            txtupid.Text = dtb.Rows(0)("pid").ToString
            txtpatient.Text = dtb.Rows(0)("name").ToString
            txtage.Text = dtb.Rows(0)("age").ToString
            txtgender.Text = dtb.Rows(0)("gender").ToString
            txtaddress.Text = dtb.Rows(0)("adress").ToString
            txtmobile.Text = dtb.Rows(0)("mobile").ToString
        End If

    End Sub

End Class
