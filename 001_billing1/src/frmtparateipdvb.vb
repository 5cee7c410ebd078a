''' <summary>
''' Maintains per-TPA-company rates and codes for IPD heads in tbltparate_ipd, showing the rows for
''' the TPA chosen in cmbtpa in an unbound grid. The add button inserts when txtheaderid is empty
''' and updates otherwise. Clicking grid column 0 loads a row into the entry fields and sets that
''' id, and column 1 deletes the row. Writes take the TPA from cmbtpaadd, while the grid is filtered
''' by cmbtpa, so a saved row appears only when both combos name the same TPA. Commands run on the
''' shared connection con with ExecuteNonQuery, which needs that connection already open.
''' </summary>
Public Class frmtparateipdvb
    Dim daH As New SqlClient.SqlDataAdapter

    Private Sub frmtparateipdvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Column 0 is the edit column and column 1 the delete column acted on in dgv1_CellClick;
        ' each is shown when the level text contains the matching word.
        If MDIParent1.lbllevel.Text.Contains("EDIT") Then
            dgv1.Columns(0).Visible = True
        End If
        If MDIParent1.lbllevel.Text.Contains("DELETE") Then
            dgv1.Columns(1).Visible = True
        End If
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Dock = DockStyle.Fill
        ' Each combo displays names and returns the id as SelectedValue; cmbtpa filters the grid
        ' and cmbtpaadd supplies the TPA for writes.
        PP_FillCombo(cmbtest, "SELECT ihid,ihname from tblipdhead order by ihname asc", "ihname", "ihid")
        PP_FillCombo(cmbtpa, "SELECT tpaid,tpaname FROM tbltpacompany order by tpaname asc", "tpaname", "tpaid")
        PP_FillCombo(cmbtpaadd, "SELECT tpaid,tpaname FROM tbltpacompany order by tpaname asc", "tpaname", "tpaid")
        ' Runs after the combos are filled so cmbtpa can already have a selected value to filter
        ' by.
        Fill_dgvbilling()
    End Sub

    Private Sub btnadd_billing_Click(sender As Object, e As EventArgs) Handles btnadd_billing.Click
        ' txtheaderid is only set by an edit click in the grid, so an empty box means a new
        ' record.
        If txtheaderid.Text = "" Then
            pp_save()
        Else
            pp_update()
        End If
    End Sub
    Private Sub pp_save()
        Dim da As New SqlClient.SqlDataAdapter

        Try
            Dim Query As String
            ' No column list is given, so the four values must match the table's insertable
            ' columns in this order.
            Query = "insert into tbltparate_ipd values (@tpaid,@itestid,@irate,@icode)"
            da.InsertCommand = New SqlClient.SqlCommand(Query, con)
            ' With no item selected, SelectedValue is Nothing and ToString throws, which lands in
            ' the Catch and shows the not-saved message.
            da.InsertCommand.Parameters.AddWithValue("@tpaid", cmbtpaadd.SelectedValue.ToString)
            da.InsertCommand.Parameters.AddWithValue("@itestid", cmbtest.SelectedValue.ToString)
            da.InsertCommand.Parameters.AddWithValue("@irate", txtrate.Text)
            da.InsertCommand.Parameters.AddWithValue("@icode", txtcode.Text)
            da.InsertCommand.ExecuteNonQuery()
            PP_log("tparate_ipd_ENTRY")
            MsgBox("Data Saved Successfully")
            ' Clearing the id makes the next add an insert again.
            txtheaderid.Clear()
            cmbtest.ResetText()
            cmbtpaadd.ResetText()
            txtrate.Clear()
            txtcode.Clear()
            cmbtpa.Focus()
            ' Refills for the cmbtpa filter, not for the TPA just saved.
            Fill_dgvbilling()
        Catch ex As Exception
            MsgBox("Data Not Saved..," + (New String(Err.Description)) + "", MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub pp_update()
        Dim da As New SqlClient.SqlDataAdapter
        Try
            Dim Query As String
            ' itparid comes from txtheaderid, filled from the grid's id cell.
            Query = "update tbltparate_ipd set tpaid=@tpaid,itestid=@itestid," & _
                    "irate=@irate,icode=@icode where itparid=@itparid"

            da.UpdateCommand = New SqlClient.SqlCommand(Query, con)
            da.UpdateCommand.Parameters.AddWithValue("@tpaid", cmbtpaadd.SelectedValue.ToString)
            da.UpdateCommand.Parameters.AddWithValue("@itestid", cmbtest.SelectedValue.ToString)
            da.UpdateCommand.Parameters.AddWithValue("@irate", txtrate.Text)
            da.UpdateCommand.Parameters.AddWithValue("@icode", txtcode.Text)
            da.UpdateCommand.Parameters.AddWithValue("@itparid", txtheaderid.Text)
            da.UpdateCommand.ExecuteNonQuery()
            PP_log("tparate_ipd_EDIT_" & txtheaderid.Text & "")
            MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
            txtheaderid.Clear()
            cmbtest.ResetText()
            cmbtpaadd.ResetText()
            txtrate.Clear()
            txtcode.Clear()
            cmbtpa.Focus()
            Fill_dgvbilling()

        Catch ex As Exception
            MsgBox("Data Not Saved..," + (New String(Err.Description)) + "", MsgBoxStyle.Critical)
        End Try
    End Sub
    Sub Fill_dgvbilling()
        ' Clearing DataSource lets rows be added by hand to the unbound columns.
        dgv1.DataSource = Nothing
        dgv1.RowCount = 0
        Dim da As SqlClient.SqlDataAdapter
        Dim dt As DataTable = New DataTable
        da = New SqlClient.SqlDataAdapter
        Dim Query As String = "select a.itparid,b.tpaname,c.ihname,a.irate,a.icode from " & _
                             "tbltparate_ipd a,tbltpacompany b,tblipdhead c where a.tpaid=b.tpaid " & _
                             "and a.itestid=c.ihid and b.tpaid=@tpaid order by c.ihname asc"
        da.SelectCommand = New SqlClient.SqlCommand(Query, con)
        ' With no TPA selected, the grid stays empty.
        If cmbtpa.SelectedValue Is Nothing Then
            Exit Sub
        End If
        da.SelectCommand.Parameters.AddWithValue("@tpaid", cmbtpa.SelectedValue.ToString)
        da.Fill(dt)
        ' Each result row is copied into the named grid columns; the last row index is the row
        ' just added.
        If dt.Rows.Count <> 0 Then
            For Each r As DataRow In dt.Rows
                With dgv1
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("id").Value = r("itparid")
                    .Rows(.Rows.Count - 1).Cells("name1").Value = r("tpaname")
                    .Rows(.Rows.Count - 1).Cells("doctor").Value = r("ihname")
                    .Rows(.Rows.Count - 1).Cells("opd").Value = r("irate")
                    .Rows(.Rows.Count - 1).Cells("reg").Value = r("icode")
                End With
            Next
        End If
    End Sub

    Private Sub dgv1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv1.CellClick
        ' A header click gives RowIndex -1.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        If e.ColumnIndex = 0 Then
            ' Cells 2 to 6 hold id, TPA name, head name, rate and code, after the two action
            ' columns; the names are set as combo text.
            txtheaderid.Text = dgv1.Rows(e.RowIndex).Cells(2).Value
            cmbtpaadd.Text = dgv1.Rows(e.RowIndex).Cells(3).Value
            cmbtest.Text = dgv1.Rows(e.RowIndex).Cells(4).Value
            txtrate.Text = dgv1.Rows(e.RowIndex).Cells(5).Value
            txtcode.Text = dgv1.Rows(e.RowIndex).Cells(6).Value
        ElseIf e.ColumnIndex = 1 Then
            Dim p As String
            p = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
            If p = vbYes Then
                Dim da As New SqlClient.SqlDataAdapter
                Try
                    Dim query As String
                    query = "delete from tbltparate_ipd where itparid=@itparid"
                    da.DeleteCommand = New SqlClient.SqlCommand(query, con)
                    da.DeleteCommand.Parameters.AddWithValue("@itparid", CStr(dgv1.Rows(e.RowIndex).Cells(2).Value))
                    da.DeleteCommand.ExecuteNonQuery()
                    PP_log("tbltparate_ipd_DELETE_" & dgv1.Rows(e.RowIndex).Cells(2).Value & "")
                    ' If the deleted row was being edited, the id is cleared so the next add
                    ' inserts instead of updating a row that no longer exists.
                    If txtheaderid.Text = CStr(dgv1.Rows(e.RowIndex).Cells(2).Value) Then txtheaderid.Clear()
                    MsgBox("Data Deleted Successfully")
                    Fill_dgvbilling()
                Catch ex As Exception
                    MsgBox("Data Not Deleted !")
                End Try
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Resets the entry fields to insert mode and reloads the grid.
        txtheaderid.Clear()
        cmbtest.ResetText()
        cmbtpaadd.ResetText()
        txtrate.Clear()
        txtcode.Clear()
        Fill_dgvbilling()
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Reloads the grid for the TPA now chosen in cmbtpa.
        Fill_dgvbilling()
    End Sub
End Class
