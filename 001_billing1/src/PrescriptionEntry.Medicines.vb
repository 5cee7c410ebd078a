' Lets the user look up medicines while writing a prescription and builds the prescribed list in
' the dgv grid. Typing in txtmedicine queries tblmeddb into the lstproduct drop-down, and Down
' arrow moves focus there. Enter or a double-click then copies the pick into the entry fields, and
' setting txtmid triggers a lookup by id that fills the dosage, timing and duration controls. A
' second grid, DataGridView1, shows the whole master table; clicking one of its rows appends that
' medicine with the current intake and duration to dgv, whose rows can then be removed or moved up
' and down. One shared adapter, daH, carries the search, the id lookup and the insert, and its
' command is replaced before each use.
Imports System.Data
Imports System.Data.SqlClient
Partial Public Class PrescriptionEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the search, the id lookup and the save; each handler assigns a fresh command
    ''' before using it, so no parameters carry over between calls.
    ''' </summary>
    Dim daH As New SqlDataAdapter
    Friend WithEvents txtmedicine As System.Windows.Forms.TextBox
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents cmbintake As System.Windows.Forms.ComboBox
    Friend WithEvents txtduration As System.Windows.Forms.TextBox
    Friend WithEvents cmbfreq As System.Windows.Forms.ComboBox
    Friend WithEvents lstproduct As System.Windows.Forms.ListView
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents gbmedicine As System.Windows.Forms.GroupBox
    Friend WithEvents txtaddmedicine As System.Windows.Forms.TextBox
    Friend WithEvents txtaddfreq As System.Windows.Forms.ComboBox
    Friend WithEvents txtaddcompo As System.Windows.Forms.TextBox
    Friend WithEvents freq As System.Windows.Forms.ColumnHeader
    Friend WithEvents cbeve As System.Windows.Forms.CheckBox

    Private Sub txtmedicine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmedicine.TextChanged
        ' The list is cleared first so each keystroke shows only the rows of the latest query.
        lstproduct.Items.Clear()
        Dim dtProduct As New DataTable
        Dim crit As String
        Dim i As Integer
        If txtmedicine.Text <> "" And txtmedicine.Text <> "--Select--" Then
            ' Name and composition are joined before matching, so a search can hit either column
            ' or span the seam: med "AB" plus com "CD" gives "ABCD", which "BC" matches. Under SQL
            ' Server's default null handling a NULL in either column makes the joined value NULL,
            ' so that row is not matched.
            crit = "where med + com LIKE '%' + @search + '%'"
            Dim strsql As String = "Select * from tblmeddb  " + crit + "  order by med"
            daH.SelectCommand = New SqlClient.SqlCommand(strsql, con)
            daH.SelectCommand.Parameters.AddWithValue("@search", txtmedicine.Text.Trim)
            daH.Fill(dtProduct)
            If dtProduct.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dtProduct.Rows.Count - 1
                        ' The item text holds the id and the three sub-items hold med, com and
                        ' freq in upper case; the pick handlers read them back as SubItems(1) to
                        ' SubItems(3), because index 0 is the item text itself.
                        .Items.Add(dtProduct.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtProduct.Rows(i)("med")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtProduct.Rows(i)("com")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtProduct.Rows(i)("freq")))
                    Next
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        Else
            ' In this branch crit is never assigned, so the query carries no where clause and
            ' lists every row of tblmeddb ordered by med.
            Dim strsql As String = "Select * from tblmeddb  " + crit + "  order by med"
            daH.SelectCommand = New SqlClient.SqlCommand(strsql, con)
            daH.Fill(dtProduct)
            If dtProduct.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dtProduct.Rows.Count - 1
                        .Items.Add(dtProduct.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtProduct.Rows(i)("med")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtProduct.Rows(i)("com")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtProduct.Rows(i)("freq")))
                    Next
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        End If

    End Sub

    Private Sub lstproduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lstproduct.SelectedItems.Count <> 0 Then
                With lstproduct.SelectedItems(0)
                    ' txtmid is set first so its TextChanged lookup fills the dosage and timing
                    ' fields; cmbfreq is then set again from the list's upper-cased freq.
                    txtmid.Text = .Text
                    ' Setting this text fires txtmedicine_TextChanged, which re-runs the search
                    ' and can show the list again, so hiding the list must come after this
                    ' assignment.
                    txtmedicine.Text = .SubItems(1).Text
                    txtcomposition.Text = .SubItems(2).Text
                    cmbfreq.Text = .SubItems(3).Text
                End With
                lstproduct.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same copy as the Enter key in lstproduct_KeyDown, for mouse users.
    ''' </summary>
    Private Sub lstproduct_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstproduct.MouseDoubleClick
        If lstproduct.SelectedItems.Count <> 0 Then
            With lstproduct.SelectedItems(0)
                txtmid.Text = .Text
                txtmedicine.Text = .SubItems(1).Text
                txtcomposition.Text = .SubItems(2).Text
                cmbfreq.Text = .SubItems(3).Text
            End With
            lstproduct.Visible = False
        End If
    End Sub

    Private Sub lstproduct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub
    ''' <summary>
    ''' Binds the full tblmeddb table to DataGridView1 and reads its columns by position, so the
    ''' table needs at least seven columns in the order the hide and width settings below expect.
    ''' </summary>
    Sub pp_Fillmedicinemaster()
        Dim da As SqlDataAdapter
        Dim dtP As New DataTable
        da = New SqlDataAdapter
        Dim strsql As String = "Select * from tblmeddb order by med"
        da.SelectCommand = New SqlClient.SqlCommand(strsql, con)
        da.Fill(dtP)
        If dtP.Rows.Count <> 0 Then
            DataGridView1.DataSource = dtP
            DataGridView1.Columns(0).Visible = False
            DataGridView1.Columns(1).Width = 100
            DataGridView1.Columns(2).Width = 100
            DataGridView1.Columns(3).Visible = False
            DataGridView1.Columns(4).Width = 100
            DataGridView1.Columns(5).Visible = False
            DataGridView1.Columns(6).Visible = False
            PP_DGVAutoResize_Global(DataGridView1)
            DataGridView1.Visible = True
        Else
            DataGridView1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A negative RowIndex means the header row was clicked, which has no medicine to copy.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        With dgv
            .Rows.Add()
            ' Cells 1, 2 and 4 are read by position from the master grid, matching the visible
            ' columns set in pp_Fillmedicinemaster; dgv must have columns named medicine, dosage,
            ' frequency, intake and duration.
            .Rows(.Rows.Count - 1).Cells("medicine").Value = DataGridView1.Rows(e.RowIndex).Cells(1).Value
            .Rows(.Rows.Count - 1).Cells("dosage").Value = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            .Rows(.Rows.Count - 1).Cells("frequency").Value = DataGridView1.Rows(e.RowIndex).Cells(4).Value
            .Rows(.Rows.Count - 1).Cells("intake").Value = cmbintake.Text
            .Rows(.Rows.Count - 1).Cells("duration").Value = txtduration.Text
        End With
        PP_DGVAutoResize_Global(dgv)
    End Sub

    Private Sub txtmedicine_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmedicine.Enter
        lstproduct.Visible = True
    End Sub

    ''' <summary>
    ''' Writes a new medicine to tblmedicinemaster, leaving dosage, intake and duration empty, then
    ''' refreshes the master grid from tblmeddb.
    ''' </summary>
    Private Sub btnmedicinesave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmedicinesave.Click
        Dim da As SqlDataAdapter
        Dim dt As New DataTable
        da = New SqlDataAdapter
        Dim sqlm As String = "insert into tblmedicinemaster (medicinename,composition,dosage,frequency,intake, duration )"

        sqlm = sqlm + " values(@medicinename,@composition,'',@frequency,'','')"
        daH.InsertCommand = New SqlClient.SqlCommand(sqlm, con)
        daH.InsertCommand.Parameters.AddWithValue("@medicinename", txtaddmedicine.Text)
        daH.InsertCommand.Parameters.AddWithValue("@composition", txtaddcompo.Text)
        daH.InsertCommand.Parameters.AddWithValue("@frequency", txtaddfreq.Text)
        ' Unlike Fill, ExecuteNonQuery does not open the connection itself, so con must already be
        ' open when Save is clicked.
        daH.InsertCommand.ExecuteNonQuery()
        txtaddmedicine.Clear()
        txtaddcompo.Clear()
        txtaddfreq.ResetText()
        MsgBox("Saved")
        pp_Fillmedicinemaster()
    End Sub

    Private Sub btnaddmedicineclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaddmedicineclose.Click
        gbmedicine.Visible = False
    End Sub

    Private Sub txtmedicine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmedicine.KeyDown
        ' Moving focus into the list and selecting its first item lets the Enter handler on
        ' lstproduct take the pick from the keyboard.
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMedicineAdd.Show()
    End Sub

    Private Sub txtas_le_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtas_le.TextChanged

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click

    End Sub

    ''' <summary>
    ''' Runs each time txtmid changes, including when a pick from lstproduct sets it; an id with no
    ''' matching row leaves every field unchanged.
    ''' </summary>
    Private Sub txtmid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmid.TextChanged
        Dim dt As New DataTable
        Dim sqlr As String = "select * from tblmeddb where id = @id"
        daH.SelectCommand = New SqlClient.SqlCommand(sqlr, con)
        daH.SelectCommand.Parameters.AddWithValue("@id", txtmid.Text)
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ' The stored mor, eve and aft values are converted to CheckState, so they must be text
            ' that converts to a CheckState value.
            cbmor.CheckState = dt.Rows(0)("mor").ToString
            cbeve.CheckState = dt.Rows(0)("eve").ToString
            cbaft.CheckState = dt.Rows(0)("aft").ToString
            cmbfreq.Text = dt.Rows(0)("freq").ToString
            txtdosage.Text = dt.Rows(0)("dose").ToString
            txtunit.Text = dt.Rows(0)("unit").ToString
            cmbintake.Text = dt.Rows(0)("intake").ToString
            txtduration.Text = dt.Rows(0)("duration").ToString
        End If
    End Sub

    Private Sub dgv_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellClick
        ' Column 0 acts as a remove control: a click on any data row in it deletes that row.
        If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
            dgv.Rows.Remove(dgv.Rows(e.RowIndex))
        End If
    End Sub

    ''' <summary>
    ''' Moves the row holding the first selected cell up by one; the empty Catch means an empty
    ''' selection or a failed move simply does nothing.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        With dgv
            Try

                ' store the current row count
                Dim intRowCount As Integer = .Rows.Count

                ' store the selected row index
                Dim intSelectedRowIndex As Integer = .SelectedCells(0).OwningRow.Index

                ' if the user selects the first row, we will not be able to move up
                ' so we exit Sub
                If intSelectedRowIndex = 0 Then Exit Sub


                ' store the selected column index 
                Dim intColumnDisplayIndex As Integer = .SelectedCells(0).OwningColumn.Index

                ' we store the row collection
                Dim rwc As DataGridViewRowCollection = .Rows
                ' we store the row to be swapped
                Dim row As DataGridViewRow = rwc(intSelectedRowIndex)

                ' we remove the row from the row collection
                rwc.Remove(row)
                ' and re-insert it one row higher
                rwc.Insert(intSelectedRowIndex - 1, row)

                ' We re-select the cell that was selected before moving the row
                .ClearSelection()
                ' After the move the row has shifted: a cell selected in row 3 is now in row 2, so
                ' the same column is selected there.
                .Rows(intSelectedRowIndex - 1).Cells(intColumnDisplayIndex).Selected = True

                ' we set the first displayed scrolling row as the 
                ' selected one otherwise the grid will always scroll
                ' to the first row
                .FirstDisplayedScrollingRowIndex = intSelectedRowIndex - 1

                ' we re-set the current cell
                .CurrentCell = .Item(intColumnDisplayIndex, intSelectedRowIndex - 1)
            Catch

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Moves the selected row down by one, with an explicit check for an empty selection instead of
    ''' a Try block.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        With dgv
            ' store the current row count
            Dim intRowCount As Integer = .Rows.Count

            ' store the selected row index
            If .SelectedCells.Count = 0 Then Exit Sub
            Dim intSelectedRowIndex As Integer = .SelectedCells(0).OwningRow.Index

            ' if the user selects the last row, we will not be able to move down
            ' so we exit Sub
            If intSelectedRowIndex = intRowCount - 1 Then Exit Sub

            ' store the selected column index
            Dim intColumnDisplayIndex As Integer = .SelectedCells(0).OwningColumn.Index

            ' we store the row collection
            Dim rwc As DataGridViewRowCollection = .Rows
            ' we store the row to be swapped
            Dim row As DataGridViewRow = rwc(intSelectedRowIndex)

            ' we remove the row from the row collection
            rwc.Remove(row)
            ' and re-insert it one row lower
            rwc.Insert(intSelectedRowIndex + 1, row)

            ' We re-select the cell that was selected before moving the row
            .ClearSelection()
            ' A cell selected in row 2 ends up in row 3 after the reinsert, so the selection
            ' follows it there.
            .Rows(intSelectedRowIndex + 1).Cells(intColumnDisplayIndex).Selected = True

            ' we set the first displayed scrolling row as the 
            ' selected one otherwise the grid will always scroll
            ' to the first row
            .FirstDisplayedScrollingRowIndex = intSelectedRowIndex + 1

            ' we re-set the current cell
            .CurrentCell = .Item(intColumnDisplayIndex, intSelectedRowIndex + 1)
        End With
    End Sub

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        ' Same keyboard hand-off as txtmedicine_KeyDown, for the patient list.
        If e.KeyCode = Keys.Down And lstpatient.Items.Count > 0 Then
            lstpatient.Focus()
            lstpatient.Items(0).Selected = True
        End If
    End Sub

End Class
