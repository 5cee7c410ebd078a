' Builds and saves a prescription for one inpatient stay. PP_Filldetails loads the stay and
' patient into the header boxes. Typing in the medicine box searches the medicine table into a
' dropdown list, and picking a match fills the entry fields. Add appends a grid row, first
' inserting a typed-in medicine into the medicine table. Save writes a header plus one detail row
' per grid row in a single transaction on the shared GlobalValues.con, and txtheaderid decides
' between insert and update.
Imports System.Data.SqlClient
Public Class ipd_pres_entry

    ''' <summary>
    ''' Shared adapter holding commands for three jobs: its SelectCommand is replaced on every
    ''' search keystroke, its InsertCommand is set by Add, and its DeleteCommand is set by
    ''' PP_delete.
    ''' </summary>
    Private daH As New SqlDataAdapter

    ''' <summary>
    ''' Opens as a child of MDIParent1 with a fixed border, pinned to the parent's top-left corner.
    ''' </summary>
    Private Sub ipd_pres_entry_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.Left = 0
        Me.Top = 0
    End Sub
    ''' <summary>
    ''' Looks up one stay by IPD_ID joined to its patient row. A Nothing id is sent as an empty
    ''' string so the parameter always carries a value.
    ''' </summary>
    Sub PP_Filldetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim cmd As String = "select top 1 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,a.Disamt from tblIPD_Header a,tblpatient b where a.patient_id=b.id and a.IPD_ID=@id"
        da.SelectCommand = New SqlCommand(cmd, GlobalValues.con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        ' With no matching stay the header boxes keep whatever they held before.
        If dt.Rows.Count = 0 Then Exit Sub
        txtid.Text = dt.Rows(0)("IPD_ID").ToString
        txtpatientid.Text = dt.Rows(0)("patient_id").ToString
        txtname.Text = dt.Rows(0)("name").ToString
        txtpid.Text = dt.Rows(0)("pid").ToString
        txtsn.Text = dt.Rows(0)("sn").ToString
    End Sub
    Private Sub txtmedicine_Enter(sender As System.Object, e As System.EventArgs) Handles txtmedicine.Enter
        lstproduct.Visible = True
    End Sub
    ''' <summary>
    ''' Down arrow moves focus into the list and selects the first match, so a following Enter picks
    ''' it at once.
    ''' </summary>
    Private Sub txtmedicine_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtmedicine.KeyDown
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' When focus went into the list, it stays visible for the choice; any other destination hides
    ''' it.
    ''' </summary>
    Private Sub txtmedicine_Leave(sender As System.Object, e As System.EventArgs) Handles txtmedicine.Leave
        If lstproduct.Focused = True Then Exit Sub
        lstproduct.Visible = False
    End Sub

    ''' <summary>
    ''' Rebuilds the dropdown from scratch on every change of the medicine text, including changes
    ''' made in code by the selection handlers.
    ''' </summary>
    Private Sub txtmedicine_TextChanged(sender As Object, e As EventArgs) Handles txtmedicine.TextChanged
        Dim dt As DataTable, i As Integer, str As String, cmd As String
        lstproduct.Items.Clear()
        cmd = ""
        str = ""


        dt = New DataTable
        ' An empty box or the "--Select--" placeholder lists the whole table. Otherwise the
        ' trimmed text is wrapped in wildcards and matched against med and com joined together, so
        ' typing "abc" finds rows with "abc" in either the name or the composition.
        If txtmedicine.Text <> "" And txtmedicine.Text <> "--Select--" Then
            str = "where med + com LIKE @search"
            cmd = "Select * from tblmeddb  " & str & "  order by med"

            daH.SelectCommand = New SqlCommand(cmd, GlobalValues.con)
            daH.SelectCommand.Parameters.AddWithValue("@search", "%" & txtmedicine.Text.Trim & "%")
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1
                        ' Column order is relied on by the selection handlers: item text is the
                        ' medicine id, then sub-items 1, 2 and 3 are the upper-cased name,
                        ' composition and frequency.
                        .Items.Add(dt.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("med")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("com")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("freq")))
                    Next i
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        Else
            ' str is still empty here, so the query has no WHERE clause.
            cmd = "Select * from tblmeddb  " & str & "  order by med"

            daH.SelectCommand = New SqlCommand(cmd, GlobalValues.con)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1
                        .Items.Add(dt.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("med")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("com")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("freq")))
                    Next i
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter on the list copies the selected match into the entry fields, as a double-click does.
    ''' </summary>
    Private Sub lstproduct_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim litem As ListViewItem
            If lstproduct.SelectedItems.Count <> 0 Then
                litem = lstproduct.SelectedItems(0)
                txtmid.Text = litem.Text
                ' Setting this text fires the search again and re-shows the list, so the list must
                ' be hidden after this assignment, not before.
                txtmedicine.Text = litem.SubItems(1).Text
                txtcomposition.Text = litem.SubItems(2).Text
                cmbfreq.Text = litem.SubItems(3).Text
                litem = Nothing
                lstproduct.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same copy as the Enter key, for mouse users.
    ''' </summary>
    Private Sub lstproduct_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lstproduct.MouseDoubleClick
        Dim litem As ListViewItem
        If lstproduct.SelectedItems.Count <> 0 Then
            litem = lstproduct.SelectedItems(0)
            txtmid.Text = litem.Text
            txtmedicine.Text = litem.SubItems(1).Text
            txtcomposition.Text = litem.SubItems(2).Text
            cmbfreq.Text = litem.SubItems(3).Text
            litem = Nothing
            lstproduct.Visible = False
        End If
    End Sub
    Private Sub lstproduct_Leave(sender As System.Object, e As System.EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub

    ''' <summary>
    ''' An empty medicine box adds nothing. An empty txtmid means the name was typed rather than
    ''' picked from the list, so it is first stored as a new medicine and becomes searchable
    ''' afterwards.
    ''' </summary>
    Private Sub btnadd_Click(sender As System.Object, e As System.EventArgs) Handles btnadd.Click

        Dim cmd As String
        If txtmedicine.Text = "" Then
            MsgBox("Not Product Found..")
        Else
            If txtmid.Text = "" Then


                Try
                    Dim dt As New DataTable
                    Dim da As New SqlDataAdapter
                    cmd = "insert into tblmeddb ([med],[com],[dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration])"
                    cmd = cmd & " values(@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration)"
                    daH.InsertCommand = New SqlCommand(cmd, GlobalValues.con)
                    With daH.InsertCommand.Parameters
                        .AddWithValue("@med", txtmedicine.Text)
                        .AddWithValue("@com", txtcomposition.Text)
                        .AddWithValue("@dose", txtdosage.Text)
                        .AddWithValue("@unit", txtunit.Text)
                        ' CheckState is stored as its number: unchecked gives "0", checked "1" and
                        ' indeterminate "2".
                        .AddWithValue("@mor", CStr(CInt(cbmor.CheckState)))
                        .AddWithValue("@aft", CStr(CInt(cbaft.CheckState)))
                        .AddWithValue("@eve", CStr(CInt(cbeve.CheckState)))
                        .AddWithValue("@freq", cmbfreq.Text)
                        .AddWithValue("@intake", cmbintake.Text)
                        .AddWithValue("@duration", txtduration.Text)
                    End With
                    ' ExecuteNonQuery needs GlobalValues.con already open. A failed insert only
                    ' shows a message, and the grid row is still added below.
                    daH.InsertCommand.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Error")
                End Try
            End If

            PP_add()
        End If

    End Sub
    ''' <summary>
    ''' Appends the current entry as a grid row, resizes the grid, drops rows whose cells are all
    ''' Nothing or empty strings (never the new-row placeholder), then resets the inputs for the
    ''' next medicine.
    ''' </summary>
    Private Sub PP_add()
        With dgv
            .Rows.Add()
            .Rows(.Rows.Count - 1).Cells("medicine").Value = txtmedicine.Text
            .Rows(.Rows.Count - 1).Cells("compo").Value = txtcomposition.Text
            .Rows(.Rows.Count - 1).Cells("dosage").Value = txtdosage.Text
            .Rows(.Rows.Count - 1).Cells("unit").Value = txtunit.Text
            ' The three timing cells hold CheckState values; the save routine later turns them
            ' into "1" or "0".
            .Rows(.Rows.Count - 1).Cells("mor").Value = cbmor.CheckState
            .Rows(.Rows.Count - 1).Cells("aft").Value = cbaft.CheckState
            .Rows(.Rows.Count - 1).Cells("eve").Value = cbeve.CheckState
            .Rows(.Rows.Count - 1).Cells("frequency").Value = cmbfreq.Text
            .Rows(.Rows.Count - 1).Cells("intake").Value = cmbintake.Text
            .Rows(.Rows.Count - 1).Cells("duration").Value = txtduration.Text
        End With
        GlobalValues.PP_DGVAutoResize_Global(dgv)
        '-----Remove empty row from DGV
        Dim rSave As Boolean = True
        For Each Row As DataGridViewRow In dgv.Rows
            rSave = True
            For columns As Integer = 0 To Row.Cells.Count - 1
                'make the row skip if any cell not be empty '
                If Not Row.Cells(columns).Value Is Nothing AndAlso Row.Cells(columns).Value <> "" Then
                    'row not empty
                    rSave = False
                    Exit For
                End If
            Next
            If rSave = True Then
                If Not Row.IsNewRow Then dgv.Rows.Remove(Row)
            End If
        Next
        txtmedicine.Clear()
        ' Clearing txtmid matters: the next medicine counts as new unless it is again picked from
        ' the list.
        txtmid.Clear()
        txtdosage.ResetText()
        cmbfreq.ResetText()
        cmbintake.ResetText()
        txtduration.Clear()
        txtcomposition.Clear()
        txtunit.ResetText()
        cbmor.Checked = False
        cbaft.Checked = False
        cbeve.Checked = False
        txtmedicine.Focus()
    End Sub

    ''' <summary>
    ''' A click on a cell in the first column removes that grid row; header clicks give RowIndex -1
    ''' and are ignored.
    ''' </summary>
    Private Sub dgv_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            dgv.Rows.Remove(dgv.Rows(e.RowIndex))
        End If
    End Sub

    Private Sub btnsave_Click(sender As System.Object, e As System.EventArgs) Handles btnsave.Click
        PP_SaveHeader_And_Details()

    End Sub

    ''' <summary>
    ''' Refuses to save without a loaded patient. BeginTransaction needs GlobalValues.con open, and
    ''' every command below is enlisted in tran so header and details succeed or fail together.
    ''' </summary>
    Private Sub PP_SaveHeader_And_Details()
        If txtpatientid.Text = "" Then
            MsgBox("Patient Deatils Not Found..", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim tran As SqlTransaction = GlobalValues.con.BeginTransaction
        Dim da As New SqlDataAdapter

        Try
            'Open preHeader Table
            Dim headerid As String
            ' No header id yet means first save: the header is inserted without a column list, so
            ' values go in by position, and scope_identity returns the new key.
            If txtheaderid.Text = "" Then
                Dim headerdate As Date = txtdate.Text
                ' The date is rebuilt as month/day/year without padding, so day 5 of month 3
                ' becomes "3/5/" plus the year.
                Dim strheaderdate As String = headerdate.Month.ToString + "/" + headerdate.Day.ToString + "/" + headerdate.Year.ToString
                Dim str As String = "insert into tblipdpresc_header values (@prefno,@pdate,@ipdid)"
                str = str & " select scope_identity()"
                da.InsertCommand = New SqlCommand(str, GlobalValues.con, tran)
                da.InsertCommand.Parameters.AddWithValue("@prefno", txtrefno.Text)
                da.InsertCommand.Parameters.AddWithValue("@pdate", strheaderdate)
                da.InsertCommand.Parameters.AddWithValue("@ipdid", txtid.Text)
                Dim i As Object = da.InsertCommand.ExecuteScalar
                headerid = i.ToString
            Else
                ' Re-saving stamps pdate with the current time instead of txtdate, unpadded: 9:05
                ' becomes "9:5".
                Dim curtime As Date = DateTime.Now
                Dim curdatetime As String = curtime.Month.ToString + "/" + curtime.Day.ToString + "/" + curtime.Year.ToString + " " + curtime.Hour.ToString + ":" + curtime.Minute.ToString
                Dim str As String = "update tblipdpresc_header set prefno=@prefno,pdate=@pdate where iphid=@iphid"
                da.UpdateCommand = New SqlCommand(str, GlobalValues.con, tran)
                da.UpdateCommand.Parameters.AddWithValue("@prefno", txtrefno.Text)
                da.UpdateCommand.Parameters.AddWithValue("@pdate", curdatetime)
                da.UpdateCommand.Parameters.AddWithValue("@iphid", txtheaderid.Text)
                da.UpdateCommand.ExecuteNonQuery()
                headerid = txtheaderid.Text
                ' Old detail rows are deleted inside the same transaction so the grid below
                ' replaces them completely.
                PP_delete(tran)
            End If

            For Each r As DataGridViewRow In dgv.Rows
                Dim med As String = CStr(r.Cells("medicine").Value)
                Dim dosage As String = CStr(r.Cells("dosage").Value)
                Dim freq As String = CStr(r.Cells("frequency").Value)
                Dim intake As String = CStr(r.Cells("intake").Value)
                Dim duration As String = CStr(r.Cells("duration").Value)
                Dim mor As String
                ' Only CheckState.Checked (value 1) gives "1"; unchecked and indeterminate both
                ' give "0".
                If r.Cells("mor").Value = 1 Then mor = 1 Else mor = 0
                Dim aft As String
                If r.Cells("aft").Value = 1 Then aft = 1 Else aft = 0
                Dim eve As String
                If r.Cells("eve").Value = 1 Then eve = 1 Else eve = 0
                Dim unit As String = CStr(r.Cells("unit").Value)
                Dim compo As String = CStr(r.Cells("compo").Value)

                Dim cmd As String = "insert into tblipdpresc_details (headerid,[med],[com],[dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration])"
                cmd = cmd & " values(@headerid,@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration)"
                da.InsertCommand = New SqlCommand(cmd, GlobalValues.con, tran)
                With da.InsertCommand.Parameters
                    .AddWithValue("@headerid", headerid)
                    .AddWithValue("@med", med)
                    .AddWithValue("@com", compo)
                    .AddWithValue("@dose", dosage)
                    .AddWithValue("@unit", unit)
                    .AddWithValue("@mor", mor)
                    .AddWithValue("@aft", aft)
                    .AddWithValue("@eve", eve)
                    .AddWithValue("@freq", freq)
                    .AddWithValue("@intake", intake)
                    .AddWithValue("@duration", duration)
                End With
                da.InsertCommand.ExecuteNonQuery()

            Next

            ' Showing the header id after commit makes the next save take the update path instead
            ' of creating a second header.
            tran.Commit()
            txtheaderid.Text = headerid
            MsgBox("Success ! " + vbNewLine + "Changes has been saved sucessfully.", MsgBoxStyle.Information)

        Catch ex As Exception
            ' Rollback undoes the header insert or update, the detail delete and any detail
            ' inserts already made, and txtheaderid is left unchanged.
            tran.Rollback()
            MsgBox("Data Not Saved..," & (New String(Err.Description.ToCharArray)), MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes all detail rows of the header in txtheaderid within the caller's transaction, so it
    ''' is only meaningful once that box holds a saved id.
    ''' </summary>
    Private Sub PP_delete(ByVal tran As SqlTransaction)
        Dim cmd As String = "delete from tblipdpresc_details where headerid=@headerid"
        daH.DeleteCommand = New SqlCommand(cmd, GlobalValues.con, tran)
        daH.DeleteCommand.Parameters.AddWithValue("@headerid", txtheaderid.Text)
        daH.DeleteCommand.ExecuteNonQuery()
    End Sub
End Class
