' Maintains the rate and code that each TPA company is charged for each test. Load fills three
' lookup combos and the grid. The grid lists the rates for the TPA chosen in cmbtpa, while new or
' edited rows take their TPA from cmbtpaadd. txtheaderid is the shared mode flag: it is empty for
' a new entry, and it holds the selected ttparid once a grid row's edit cell is clicked. The add
' button checks it to choose between insert and update. Each successful save, update or delete
' clears the inputs and reloads the grid.
Imports System.Data
Imports System.Data.SqlClient
Public Class frmtparatetest
    Dim daH As New SqlDataAdapter

    ''' <summary>
    ''' Grid columns 0 and 1 are the edit and delete action cells. They are made visible here only
    ''' when the level text contains EDIT or DELETE; otherwise they keep whatever visibility the
    ''' designer gave them.
    ''' </summary>
    Private Sub frmtparatetest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If MDIParent1.lbllevel.Text.Contains("EDIT") Then
            dgv1.Columns(0).Visible = True
        End If
        If MDIParent1.lbllevel.Text.Contains("DELETE") Then
            dgv1.Columns(1).Visible = True
        End If
        MdiParent = MDIParent1
        FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Dock = DockStyle.Fill

        GlobalValues.PP_FillCombo(cmbtest, "SELECT id,name from tblparticular", "name", "id")
        GlobalValues.PP_FillCombo(cmbtpa, "SELECT tpaid,tpaname FROM tbltpacompany", "tpaname", "tpaid")
        GlobalValues.PP_FillCombo(cmbtpaadd, "SELECT tpaid,tpaname FROM tbltpacompany", "tpaname", "tpaid")
        Fill_dgvbilling()
    End Sub

    ''' <summary>
    ''' An empty txtheaderid means no grid row was picked for editing, so the entry is inserted as a
    ''' new record.
    ''' </summary>
    Private Sub btnadd_billing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd_billing.Click
        If txtheaderid.Text = "" Then
            pp_save()
        Else
            pp_update()
        End If
    End Sub
    ''' <summary>
    ''' The insert gives no column list, so the four values are matched to the table's columns by
    ''' position. Every command here runs on the shared connection, which must already be open;
    ''' otherwise ExecuteNonQuery throws and the catch reports the failure.
    ''' </summary>
    Private Sub pp_save()
        Dim da As New SqlDataAdapter
        Dim inse As String
        Try
            inse = "insert into tbltparate_test values (@tpaid,@testid,@trate,@tcode)"
            da.InsertCommand = New SqlCommand(inse, GlobalValues.con)
            ' SelectedValue is Nothing when no item is chosen, so ToString throws and the catch
            ' shows "Data Not Saved".
            da.InsertCommand.Parameters.AddWithValue("@tpaid", cmbtpaadd.SelectedValue.ToString())
            da.InsertCommand.Parameters.AddWithValue("@testid", cmbtest.SelectedValue.ToString())
            da.InsertCommand.Parameters.AddWithValue("@trate", txtrate.Text)
            da.InsertCommand.Parameters.AddWithValue("@tcode", txtcode.Text)
            da.InsertCommand.ExecuteNonQuery()
            GlobalValues.PP_log("tparate_test_ENTRY")
            MsgBox("Data Saved Successfully")
            txtheaderid.Clear()
            cmbtest.ResetText()
            txtrate.Clear()
            txtcode.Clear()
            cmbtpaadd.ResetText()
            cmbtpa.Focus()
            Fill_dgvbilling()
        Catch ex As Exception
            MsgBox("Data Not Saved..," & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites the record whose key was loaded into txtheaderid by an edit click. Clearing that
    ''' box afterwards returns the form to insert mode.
    ''' </summary>
    Private Sub pp_update()
        Dim da As New SqlDataAdapter
        Dim strup As String
        Try
            strup = "update tbltparate_test set tpaid=@tpaid,testid=@testid,trate=@trate,tcode=@tcode where ttparid=@ttparid"

            da.UpdateCommand = New SqlCommand(strup, GlobalValues.con)
            da.UpdateCommand.Parameters.AddWithValue("@tpaid", cmbtpaadd.SelectedValue.ToString())
            da.UpdateCommand.Parameters.AddWithValue("@testid", cmbtest.SelectedValue.ToString())
            da.UpdateCommand.Parameters.AddWithValue("@trate", txtrate.Text)
            da.UpdateCommand.Parameters.AddWithValue("@tcode", txtcode.Text)
            da.UpdateCommand.Parameters.AddWithValue("@ttparid", txtheaderid.Text)
            da.UpdateCommand.ExecuteNonQuery()
            GlobalValues.PP_log("tparate_test_EDIT_" & txtheaderid.Text & "")
            MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
            txtheaderid.Clear()
            cmbtest.ResetText()
            txtrate.Clear()
            txtcode.Clear()
            cmbtpaadd.ResetText()
            cmbtpa.Focus()
            Fill_dgvbilling()

        Catch ex As Exception
            MsgBox("Data Not Saved..," & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Rows are added by hand rather than bound. Resetting DataSource and RowCount first keeps a
    ''' reload from appending to the old rows.
    ''' </summary>
    Sub Fill_dgvbilling()
        dgv1.DataSource = Nothing
        dgv1.RowCount = 0
        Dim dt = New DataTable()
        Dim da As New SqlDataAdapter
        Dim str As String
        str = "select a.ttparid,b.tpaname,c.name,a.trate,a.tcode from tbltparate_test a,tbltpacompany b,tblparticular c where a.tpaid=b.tpaid and a.testid=c.id and b.tpaid=@tpaid order by c.name asc"
        da.SelectCommand = New SqlCommand(str, GlobalValues.con)
        ' With no TPA selected the method stops here, leaving the grid empty.
        If cmbtpa.SelectedValue Is Nothing Then
            Exit Sub
        End If
        da.SelectCommand.Parameters.AddWithValue("@tpaid", cmbtpa.SelectedValue.ToString())
        da.Fill(dt)
        ' For each matching rate row, the join supplies the TPA name and the test name, ordered by
        ' test name. The row is written into the named grid columns.
        If Not dt.Rows.Count = 0 Then
            For Each row As DataRow In dt.Rows
                With dgv1
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("id").Value = row("ttparid")
                    .Rows(.Rows.Count - 1).Cells("name1").Value = row("tpaname")
                    .Rows(.Rows.Count - 1).Cells("doctor").Value = row("name")
                    .Rows(.Rows.Count - 1).Cells("opd").Value = row("trate")
                    .Rows(.Rows.Count - 1).Cells("reg").Value = row("tcode")
                End With
            Next
        End If
    End Sub

    Private Sub dgv1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv1.CellClick
        ' A header click gives RowIndex -1, which has no data row to read.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        If e.ColumnIndex = 0 Then
            ' Cells 2 to 6 follow the two action columns and hold the id, TPA name, test name,
            ' rate and code. The combos are set by display text, so they select the item whose
            ' name matches.
            txtheaderid.Text = dgv1.Rows(e.RowIndex).Cells(2).Value
            cmbtpaadd.Text = dgv1.Rows(e.RowIndex).Cells(3).Value
            cmbtest.Text = dgv1.Rows(e.RowIndex).Cells(4).Value
            txtrate.Text = dgv1.Rows(e.RowIndex).Cells(5).Value
            txtcode.Text = dgv1.Rows(e.RowIndex).Cells(6).Value
        ElseIf e.ColumnIndex = 1 Then
            Dim x As String
            x = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
            If x = vbYes Then
                Dim da As New SqlDataAdapter
                Dim strdel As String
                Try
                    strdel = "delete from tbltparate_test where ttparid=@ttparid"
                    da.DeleteCommand = New SqlCommand(strdel, GlobalValues.con)
                    da.DeleteCommand.Parameters.AddWithValue("@ttparid", dgv1.Rows(e.RowIndex).Cells(2).Value)
                    da.DeleteCommand.ExecuteNonQuery()
                    GlobalValues.PP_log("tbltparate_test_DELETE_" & dgv1.Rows(e.RowIndex).Cells(2).Value & "")
                    ' If the deleted record was the one being edited, the key is dropped so the
                    ' next save inserts instead of updating a missing row.
                    If txtheaderid.Text = CStr(dgv1.Rows(e.RowIndex).Cells(2).Value) Then txtheaderid.Clear()
                    MsgBox("Data Deleted Successfully")
                    Fill_dgvbilling()
                Catch ex As Exception
                    MsgBox("Data Not Deleted !")
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to insert mode without saving, then reloads the grid.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtheaderid.Clear()
        cmbtest.ResetText()
        txtrate.Clear()
        txtcode.Clear()
        cmbtpaadd.ResetText()
        Fill_dgvbilling()
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads the grid for the TPA now selected in cmbtpa, since changing that combo alone does
    ''' not refresh the list here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Fill_dgvbilling()
    End Sub
End Class
