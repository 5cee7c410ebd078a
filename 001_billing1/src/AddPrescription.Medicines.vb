' Runs the medicine-entry part of the prescription form. Typing in the medicine box queries
' tblmeddb for up to 30 matches and shows them in a drop-down list view. Picking a match fills the
' medicine, composition and frequency boxes, and the id written to txtmid loads the rest of that
' medicine's default dosing. The add button stores a medicine that was never picked from the list
' as a new tblmeddb row, then copies the entry fields into a grid row and resets them. A stored
' prescription can be reloaded by its id, and the two print buttons save first and open the print
' form only if saving did not throw.
Imports System.Data.SqlClient
Partial Public Class AddPrescription
    Inherits System.Windows.Forms.Form

    'Medicine Table
    Private Sub txtmedicine_Enter(sender As Object, e As System.EventArgs) Handles txtmedicine.Enter
        lstproduct.Visible = True
    End Sub

    'to move to items in listview
    Private Sub txtmedicine_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtmedicine.KeyDown
        ' Down only moves into the list when it has rows, and it preselects the first one, so a
        ' following Enter in the list has a selection to read.
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub
    Private Sub txtmedicine_Leave(sender As Object, e As System.EventArgs) Handles txtmedicine.Leave
        ' Keeps the list shown when focus has already gone to it, so stepping into the list with
        ' Down does not hide it.
        If lstproduct.Focused Then Return
        lstproduct.Visible = False
    End Sub
    Private Sub txtmedicine_TextChanged(sender As Object, e As System.EventArgs) Handles txtmedicine.TextChanged
        Dim sr As String
        ' The list is rebuilt from scratch on every keystroke, so no earlier matches survive a
        ' change of text.
        lstproduct.Items.Clear()
        Dim dt As New DataTable
        Dim str As String
        ' The check uses the untrimmed text but the parameter is trimmed. Typing only spaces
        ' passes this test and searches with "%%", which matches any row whose med + com is not
        ' null.
        If txtmedicine.Text <> "" And txtmedicine.Text <> "--Select--" Then
            ' The pattern is matched against med and com joined together. For example, med
            ' "calpol" and com "paracetamol" give "calpolparacetamol", which contains "para" and
            ' so is found by typing "para".
            sr = "where med + com LIKE @search"
            str = "Select top 30 id,med,com,freq from tblmeddb  " & sr & "  order by med"
            daH.SelectCommand = New SqlCommand(str, GlobalValues.con)
            daH.SelectCommand.Parameters.AddWithValue("@search", "%" & txtmedicine.Text.Trim & "%")
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1
                        ' Each item's own text is the id and sub-items 1 to 3 hold med, com and
                        ' freq in upper case. The selection handlers read these exact positions.
                        lstproduct.Items.Add(dt.Rows(i).Item("id"), 0)
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("med")))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("com")))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("freq")))
                    Next
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        Else
            ' On this branch sr was never assigned, so it adds nothing to the SQL. The query has
            ' no filter and lists the first 30 medicines by name, for example after the box is
            ' cleared.
            str = "Select top 30 id,med,com,freq from tblmeddb  " & sr & "  order by med"
            daH.SelectCommand = New SqlCommand(str, GlobalValues.con)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1
                        lstproduct.Items.Add(dt.Rows(i).Item("id"), 0)
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("med")))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("com")))
                        lstproduct.Items(lstproduct.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("freq")))
                    Next
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        End If
    End Sub
    'select patient from listview
    Private Sub lstpatient_KeyDown(sender As Object, e As KeyEventArgs) Handles lstpatient.KeyDown
        ' The selected item's text goes to txtpatientid, sub-item 1 to txtupid and sub-item 2 to
        ' txtpatient. Any list loaded into lstpatient must keep that column order.
        If e.KeyCode = Keys.Enter Then
            If lstpatient.SelectedItems.Count <> 0 Then
                With lstpatient.SelectedItems.Item(0)
                    txtpatientid.Text = .Text
                    txtupid.Text = .SubItems(1).Text
                    txtpatient.Text = .SubItems(2).Text
                End With
                lstpatient.Visible = False
            End If
        End If
    End Sub
    Private Sub lstpatient_Leave(sender As Object, e As System.EventArgs) Handles lstpatient.Leave
        lstpatient.Visible = False
    End Sub
    Private Sub lstpatient_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lstpatient.MouseDoubleClick
        If lstpatient.SelectedItems.Count <> 0 Then
            With lstpatient.SelectedItems.Item(0)
                txtpatientid.Text = .Text
                txtupid.Text = .SubItems(1).Text
                txtpatient.Text = .SubItems(2).Text
            End With
            lstpatient.Visible = False
        End If
    End Sub
    'select product from listview
    Private Sub lstproduct_KeyDown_1(sender As Object, e As KeyEventArgs) Handles lstproduct.KeyDown
        ' txtmid is set first, and its TextChanged handler loads the stored defaults for that id.
        ' The name, composition and frequency from the list are then written over those fields.
        ' Setting txtmedicine re-runs the search and shows the list again, which is why it is
        ' hidden once more at the end.
        If e.KeyCode = Keys.Enter Then
            If lstproduct.SelectedItems.Count <> 0 Then
                With lstproduct.SelectedItems.Item(0)
                    txtmid.Text = .Text
                    txtmedicine.Text = .SubItems(1).Text
                    txtcomposition.Text = .SubItems(2).Text
                    cmbfreq.Text = .SubItems(3).Text
                End With
                lstproduct.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Unlike the text box, the list hides itself whenever it loses focus, since a choice is only
    ''' made by Enter or double-click.
    ''' </summary>
    Private Sub lstproduct_Leave_1(sender As Object, e As System.EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub
    Private Sub lstproduct_MouseDoubleClick_1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lstproduct.MouseDoubleClick
        ' Does the same as the Enter key handler, so both ways of choosing fill the fields in the
        ' same order.
        If lstproduct.SelectedItems.Count <> 0 Then
            With lstproduct.SelectedItems.Item(0)
                txtmid.Text = .Text
                txtmedicine.Text = .SubItems(1).Text
                txtcomposition.Text = .SubItems(2).Text
                cmbfreq.Text = .SubItems(3).Text
            End With
            lstproduct.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fires for every change to txtmid, including when PP_add clears it. Only a matching row
    ''' changes the dosing fields.
    ''' </summary>
    Private Sub txtmid_TextChanged(sender As Object, e As System.EventArgs) Handles txtmid.TextChanged
        Dim dt As New DataTable
        Dim str As String = "select * from tblmeddb where id = @id"
        daH.SelectCommand = New SqlCommand(str, GlobalValues.con)
        daH.SelectCommand.Parameters.AddWithValue("@id", txtmid.Text)
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ' The stored mor, eve and aft values become check states through conversion, so "0"
            ' leaves a box unchecked and "1" checks it.
            cbmor.CheckState = dt.Rows(0).Item("mor").ToString
            cbeve.CheckState = dt.Rows(0).Item("eve").ToString
            cbaft.CheckState = dt.Rows(0).Item("aft").ToString
            cmbfreq.Text = dt.Rows(0).Item("freq").ToString
            txtdosage.Text = dt.Rows(0).Item("dose").ToString
            txtunit.Text = dt.Rows(0).Item("unit").ToString
            cmbintake.Text = dt.Rows(0).Item("intake").ToString
            txtduration.Text = dt.Rows(0).Item("duration").ToString
        End If
    End Sub
    Private Sub btnadd_Click(sender As System.Object, e As System.EventArgs) Handles btnadd.Click
        ' An empty medicine name stops here, so neither the insert nor the grid row happens.
        If txtmedicine.Text = "" Then
            MsgBox("Not Product Found..")
            Exit Sub
        End If
        'save if new
        If txtmid.Text = "" Then
            Try
                Dim dt As New DataTable
                Dim da As New SqlDataAdapter
                Dim str As String
                str = "insert into tblmeddb ([med],[com],[dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration])"
                str = str & " values(@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration)"
                daH.InsertCommand = New SqlCommand(str, GlobalValues.con)
                daH.InsertCommand.Parameters.AddWithValue("@med", txtmedicine.Text)
                daH.InsertCommand.Parameters.AddWithValue("@com", txtcomposition.Text)
                daH.InsertCommand.Parameters.AddWithValue("@dose", txtdosage.Text)
                daH.InsertCommand.Parameters.AddWithValue("@unit", txtunit.Text)
                ' Each check state is stored as its integer text, "0" or "1" for unchecked or
                ' checked. txtmid_TextChanged converts that text back when the medicine is picked
                ' later.
                daH.InsertCommand.Parameters.AddWithValue("@mor", CStr(CInt(cbmor.CheckState)))
                daH.InsertCommand.Parameters.AddWithValue("@aft", CStr(CInt(cbaft.CheckState)))
                daH.InsertCommand.Parameters.AddWithValue("@eve", CStr(CInt(cbeve.CheckState)))
                daH.InsertCommand.Parameters.AddWithValue("@freq", cmbfreq.Text)
                daH.InsertCommand.Parameters.AddWithValue("@intake", cmbintake.Text)
                daH.InsertCommand.Parameters.AddWithValue("@duration", txtduration.Text)
                daH.InsertCommand.ExecuteNonQuery()
            Catch ex As Exception
                ' A failed insert only shows a message. The medicine is still added to the grid by
                ' the call below.
                MsgBox("Error")
            End Try
        End If
        PP_add()
    End Sub
    Private Sub PP_add()
        With dgv
            ' Each write goes to the row at Rows.Count - 1, which is taken to be the row just
            ' added. All ten cells come from the current entry fields.
            .Rows.Add()
            .Rows.Item(.Rows.Count - 1).Cells("medicine").Value = txtmedicine.Text
            .Rows.Item(.Rows.Count - 1).Cells("compo").Value = txtcomposition.Text
            .Rows.Item(.Rows.Count - 1).Cells("dosage").Value = txtdosage.Text
            .Rows.Item(.Rows.Count - 1).Cells("unit").Value = txtunit.Text
            .Rows.Item(.Rows.Count - 1).Cells("mor").Value = cbmor.CheckState
            .Rows.Item(.Rows.Count - 1).Cells("aft").Value = cbaft.CheckState
            .Rows.Item(.Rows.Count - 1).Cells("eve").Value = cbeve.CheckState
            .Rows.Item(.Rows.Count - 1).Cells("frequency").Value = cmbfreq.Text
            .Rows.Item(.Rows.Count - 1).Cells("intake").Value = cmbintake.Text
            .Rows.Item(.Rows.Count - 1).Cells("duration").Value = txtduration.Text
        End With
        GlobalValues.PP_DGVAutoResize_Global(dgv)
        'remove blank
        Dim BLANKCELL As Boolean = True
        ' A row counts as blank when every cell is Nothing or an empty string. Such rows are
        ' removed unless they are the grid's new-row placeholder.
        For Each r As DataGridViewRow In dgv.Rows
            'check null cell
            BLANKCELL = True
            For i As Integer = 0 To r.Cells.Count - 1
                If r.Cells(i).Value Is Nothing OrElse Not r.Cells(i).Value <> "" Then
                Else
                    BLANKCELL = False
                    Exit For
                End If
            Next
            If BLANKCELL = True Then
                If Not r.IsNewRow Then
                    dgv.Rows.Remove(r)
                End If
            End If
        Next
        ' Clearing txtmedicine re-runs the search with no filter, which shows the first 30
        ' medicines again. Clearing txtmid re-runs the id lookup.
        txtmedicine.Clear()
        txtmid.Clear()
        txtdosage.ResetText()
        cmbfreq.ResetText()
        cmbintake.ResetText()
        txtduration.ResetText()
        txtcomposition.Clear()
        txtunit.ResetText()
        cbmor.Checked = False
        cbaft.Checked = False
        cbeve.Checked = False
        txtmedicine.Focus()
    End Sub

    ''' <summary>
    ''' The four tables are joined with plain WHERE conditions, so each result row is one medicine
    ''' of the prescription. A prescription with no medicine rows, no patient or no doctor returns
    ''' nothing and leaves the form unchanged. A Nothing id is sent as an empty string.
    ''' </summary>
    Sub PP_Filldetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim str As String = "select a.preid,a.patientid,a.predate,a.txt1,a.txt2,a.txt3,a.txt4,a.txt5,a.txt6,a.txt7,a.txt8,a.rdate,b.pid,b.name,b.mobile,b.gender,b.age,b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,b.title,b.dmy,b.aadhar,c.id,c.med,c.com,c.dose,c.unit,c.mor,c.aft,c.eve,c.freq,c.intake,c.duration,c.f1,c.f2,c.f3,c.headerid,d.hdid,d.hdname from tblprescription_new a,tblpatient b,tblpremed c,tblhospital_doctors d where a.patientid=b.id and a.preid=c.headerid and a.doctorid=d.hdid and a.preid=@preid"
        da.SelectCommand = New SqlCommand(str, GlobalValues.con)
        da.SelectCommand.Parameters.AddWithValue("@preid", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ' Header and patient fields come from the first row only, because the join repeats
            ' them on every medicine row.
            txtheaderid.Text = dt.Rows(0).Item("preid").ToString
            txtpatientid.Text = dt.Rows(0).Item("patientid").ToString
            txtupid.Text = dt.Rows(0).Item("pid").ToString
            txtpatient.Text = dt.Rows(0).Item("name").ToString
            txtage.Text = dt.Rows(0).Item("age").ToString
            txtgender.Text = dt.Rows(0).Item("gender").ToString
            txtaddress.Text = dt.Rows(0).Item("adress").ToString
            txtmobile.Text = dt.Rows(0).Item("mobile").ToString
            dtp1.Text = dt.Rows(0).Item("rdate").ToString
            txt1.Text = dt.Rows(0).Item("txt1").ToString
            txt2.Text = dt.Rows(0).Item("txt2").ToString
            txt3.Text = dt.Rows(0).Item("txt3").ToString
            txt4.Text = dt.Rows(0).Item("txt4").ToString
            txt5.Text = dt.Rows(0).Item("txt5").ToString
            txt6.Text = dt.Rows(0).Item("txt6").ToString
            cmbdoctor.Text = dt.Rows(0).Item("hdname").ToString
            dtp1.Text = dt.Rows(0).Item("rdate").ToString
            lstpatient.Visible = False
            ' The grid is emptied before refilling, so loading twice does not double the
            ' medicines.
            dgv.RowCount = 0
            For Each r As DataRow In dt.Rows
                With dgv
                    .Rows.Add()
                    .Rows.Item(.Rows.Count - 1).Cells("medicine").Value = r("med")
                    .Rows.Item(.Rows.Count - 1).Cells("compo").Value = r("com")
                    .Rows.Item(.Rows.Count - 1).Cells("dosage").Value = r("dose")
                    .Rows.Item(.Rows.Count - 1).Cells("unit").Value = r("unit")
                    Dim b, f, m As Integer
                    ' Any stored value other than 1 becomes 0, so each grid flag is exactly 0 or
                    ' 1.
                    If r("mor") = 1 Then m = 1 Else m = 0
                    If r("aft") = 1 Then b = 1 Else b = 0
                    If r("eve") = 1 Then f = 1 Else f = 0
                    .Rows.Item(.Rows.Count - 1).Cells("mor").Value = m
                    .Rows.Item(.Rows.Count - 1).Cells("aft").Value = b
                    .Rows.Item(.Rows.Count - 1).Cells("eve").Value = f
                    .Rows.Item(.Rows.Count - 1).Cells("frequency").Value = r("freq")
                    .Rows.Item(.Rows.Count - 1).Cells("intake").Value = r("intake")
                    .Rows.Item(.Rows.Count - 1).Cells("duration").Value = r("duration")
                    ' The hidden did cell keeps the tblpremed row id for each medicine, unlike
                    ' rows added by PP_add, which leave it empty.
                    .Rows.Item(.Rows.Count - 1).Cells("did").Value = r("id")
                End With
            Next
            GlobalValues.PP_DGVAutoResize_Global(dgv)
            ' The button caption switches to Update to show that a stored prescription is loaded.
            ' PP_ClearAll sets it back to Save.
            btnsave.Text = "Update (Ctrl + S)"
        End If
    End Sub

    Private Sub PP_ClearAll()
        txtheaderid.Clear()
        txtpatientid.Clear()
        txtupid.Clear()
        txtpatient.Clear()
        txtage.Clear()
        txtgender.Clear()
        txtaddress.Clear()
        txtmobile.Clear()
        ' The current date and time (Value: Mono parses an assigned Text exactly in the picker's format).
        dtp1.Value = DateTime.Now
        ' Resets every header field, empties the grid and restores the Save caption, so the form
        ' is ready for a new prescription starting at txtname.
        txt1.Clear()
        txt2.Clear()
        txt3.Clear()
        txt4.Clear()
        txt5.Clear()
        txt6.Clear()
        cmbdoctor.ResetText()
        lstpatient.Visible = False
        dgv.RowCount = 0
        btnsave.Text = "Save (Ctrl + S)"
        ' Detaching any data source before setting RowCount again keeps the grid unbound, so rows
        ' can be added by hand again.
        dgv.DataSource = Nothing
        dgv.RowCount = 0
        dgv.Refresh()
        txtname.Focus()
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    'Button Print
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' A save that throws ends the click silently, so no print form opens for an unsaved
            ' prescription.
            PP_SaveHeader_And_Details()
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            ' The print form is given the header id now in txtheaderid. Only errors from filling
            ' or showing it are reported as a printer error.
            My.Forms.Print.PP_filldetails_Prescription_part1(txtheaderid.Text)
            My.Forms.Print.Show()
        Catch ex As Exception
            MsgBox("Printer Error.")
        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            PP_SaveHeader_And_Details()
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            ' Same as the other print button, except that it fills the print form through its part
            ' 2 method instead of part 1.
            My.Forms.Print.PP_filldetails_Prescription_part2(txtheaderid.Text)
            My.Forms.Print.Show()
        Catch ex As Exception
            MsgBox("Printer Error.")
        End Try
    End Sub
End Class
