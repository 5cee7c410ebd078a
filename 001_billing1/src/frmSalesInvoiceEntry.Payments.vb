' Runs patient lookup and payment receipts for one invoice on the sales invoice entry form. Typing
' in TextBox2 queries tblpatient into lstproduct, and picking a row with Enter or a double-click
' copies its fields into the patient textboxes and hides the list. Fill_dgvbilling lists the
' receipts for the invoice header id in txtid in dgvt and writes their sum into
' txtpaidamount_main. Button1 either inserts a new receipt or updates the one loaded from the
' grid, depending on whether txttid is empty. Grid clicks load or delete a receipt only when the
' permission check passes, and all queries share the form's connection con.
Imports System.Data.SqlClient

Partial Public Class frmSalesInvoiceEntry
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' The list is cleared on every keystroke. When a search returns no rows it is left empty,
        ' and its visibility is not changed.
        lstproduct.Items.Clear()
        Dim where As String
        Dim dtP As New DataTable, sql As String
        ' "--Select--" is treated like an empty box. The test uses the untrimmed text, so typing
        ' only spaces takes the first branch. The trimmed search is then empty, LIKE '%%' matches
        ' every row, and the first 20 patients are listed by ID.
        If TextBox2.Text <> "" And TextBox2.Text <> "--Select--" Then
            ' The three columns are joined into one string before matching, so a search can match
            ' across a field boundary. A mobile ending in "12" followed by a name starting "AB"
            ' matches "12AB". A NULL in any of the three is treated as empty text, so that row can
            ' still match.
            where = "where ISNULL(mobile, '') + ISNULL(name, '') + ISNULL(pid, '')  LIKE '%' + @search + '%'"
            sql = "Select top 20 id,pid,name,age,mobile from tblpatient  " & where & "  order by ID"
            daH.SelectCommand = New SqlClient.SqlCommand(sql, con)
            daH.SelectCommand.Parameters.AddWithValue("@search", TextBox2.Text.Trim)
            daH.Fill(dtP)
            If dtP.Rows.Count > 0 Then
                With (lstproduct)
                    For i As Integer = 0 To dtP.Rows.Count - 1
                        ' The id goes in the item text with image index 0. pid, name, age and
                        ' mobile go in sub-items 1 to 4, in that order, because the Enter and
                        ' double-click handlers read them back by those indexes. Values are
                        ' uppercased, so the textboxes filled from the list also receive uppercase
                        ' text.
                        .Items.Add(dtP.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtP.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtP.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtP.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtP.Rows(i).Item("mobile").ToString))
                    Next
                End With
                lstproduct.Visible = True
            End If
        Else

            ' where is never assigned on this branch, so it concatenates as empty text. The query
            ' then has no filter and lists the first 20 patients ordered by name instead of by ID.
            sql = "Select top 20 id,pid,name,age,mobile from tblpatient   " & where & "  order by name"
            daH.SelectCommand = New SqlClient.SqlCommand(sql, con)
            daH.Fill(dtP)
            If dtP.Rows.Count > 0 Then
                With (lstproduct)
                    For i As Integer = 0 To dtP.Rows.Count - 1
                        .Items.Add(dtP.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtP.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtP.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtP.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtP.Rows(i).Item("mobile").ToString))
                    Next
                End With
                lstproduct.Visible = True
            End If
        End If
    End Sub

    Private Sub lstproduct_KeyDown_2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then

            With (lstproduct)

                ' Count is used as a Boolean, so any non-zero count means an item is selected.
                ' Only the first selected item is copied.
                If .SelectedItems.Count Then

                    With (.SelectedItems(0))
                        ' Setting txtpatientid raises its TextChanged event, which runs
                        ' pp_filladds before the remaining boxes are filled.
                        txtpatientid.Text = .Text
                        txtpid.Text = .SubItems(1).Text
                        txtname.Text = .SubItems(2).Text
                        txtage.Text = .SubItems(3).Text
                        txtmobile.Text = .SubItems(4).Text
                    End With
                    lstproduct.Visible = False
                End If
            End With
        End If
    End Sub

    Private Sub lstproduct_MouseDoubleClick_2(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstproduct.MouseDoubleClick

        With (lstproduct)
            If .SelectedItems.Count Then

                With (.SelectedItems(0))
                    txtpatientid.Text = .Text
                    txtpid.Text = .SubItems(1).Text
                    txtname.Text = .SubItems(2).Text
                    txtage.Text = .SubItems(3).Text
                    txtmobile.Text = .SubItems(4).Text
                End With
                lstproduct.Visible = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' The list hides as soon as focus leaves it, whether or not a patient was picked.
    ''' </summary>
    Private Sub lstproduct_Leave_2(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub

    Private Sub txtpatientid_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        ' Clearing the id box does not call pp_filladds; only non-empty text does.
        If txtpatientid.Text <> "" Then
            Call pp_filladds()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The source field is set before Show, so the new-patient form already has it when it
        ' appears.
        newpatiententry.txtsource.Text = "TESTBILLING"
        newpatiententry.Show()
    End Sub

    Private Sub lststudent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lststudent.Leave
        lststudent.Visible = False
    End Sub

    Private Sub txtproduct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtproduct.Leave
        ' If focus moves from the text box into the list, the list stays visible so it can still
        ' be clicked.
        If lststudent.Focused = True Then Exit Sub
        lststudent.Visible = False
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' txttid is filled only when a receipt is loaded from the grid (dgvt_CellClick, column 0).
        ' An empty txttid therefore means a new receipt.
        If txttid.Text = "" Then
            pp_tsave()
        Else
            pp_tupdate()
        End If

    End Sub

    Private Sub pp_tsave()
        Dim da As New SqlDataAdapter, sql As String
        Try
            ' CDate parses the typed date with the current culture and then formats it in a fixed
            ' year-month-day pattern for SQL. Text that cannot be parsed throws before any
            ' statement runs and falls into the Catch.
            Dim edate As String = CDate(txttdate.Text).ToString("yyyy-MM-dd HH:mm:ss")
            sql = "insert into tblOPDInvoicereceipt values (@headerid,@tdate,@tamount,@tremark,@tuserid,@tmode)"
            da.InsertCommand = New SqlClient.SqlCommand(sql, con)
            da.InsertCommand.Parameters.AddWithValue("@headerid", txtid.Text)
            da.InsertCommand.Parameters.AddWithValue("@tdate", edate)
            da.InsertCommand.Parameters.AddWithValue("@tamount", txttamount.Text)
            da.InsertCommand.Parameters.AddWithValue("@tremark", txttremark.Text)
            da.InsertCommand.Parameters.AddWithValue("@tuserid", MDIParent1.Label1.Text)
            da.InsertCommand.Parameters.AddWithValue("@tmode", txttmode.Text)
            da.InsertCommand.ExecuteNonQuery()
            ' The grid refresh must run before the header update. It recomputes txtpaidamount_main
            ' to include the receipt just inserted, and that value is then written as paidamount.
            Call Fill_dgvbilling()


            ' The header's balance and due are written as '0' on every save, whatever the totals
            ' are.
            sql = "update tblOPDInvoiceHeader set disper=@disper,othercharges=@othercharges,paidamount=@paidamount,subtotal=@subtotal,discount=@discount,total=@total,balance='0',Status=@status,due='0',updatedate=@updatedate where id=@id"
            daH.UpdateCommand = New SqlClient.SqlCommand(sql, con)
            daH.UpdateCommand.Parameters.AddWithValue("@disper", txtdiscountper.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@othercharges", txtothercharges.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@paidamount", txtpaidamount_main.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@subtotal", txtsubtotal.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@discount", txtdiscountamount.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@total", txtgtotal.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@status", cmbstatus.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@updatedate", edate)
            daH.UpdateCommand.Parameters.AddWithValue("@id", txtid.Text)
            daH.UpdateCommand.ExecuteNonQuery()

            ' The log entry is keyed by a fixed prefix plus the invoice number, for example
            ' TEST_REC_ followed by the text in txtinvno.
            PP_log("TEST_REC_" & txtinvno.Text & "")
            MsgBox("Data Saved Successfully")
            txttid.Clear()
            txtname.Clear()

            ' Assigning Date.Now to Text formats it with the current culture, so the next CDate
            ' call can parse it back.
            txttdate.Text = Date.Now
            txttamount.Clear()
            txttremark.Clear()
            txttmode.ResetText()

        Catch ex As Exception
            MsgBox("Data Not Saved..," & ErrorToString & "", MsgBoxStyle.Critical)
        End Try


    End Sub

    ''' <summary>
    ''' Only the receipt row changes here. The header's paidamount is not rewritten, although the
    ''' closing grid refill updates the paid total shown on screen.
    ''' </summary>
    Private Sub pp_tupdate()
        Dim da As New SqlDataAdapter, sql As String
        Try
            Dim edate As String = CDate(txttdate.Text).ToString("yyyy-MM-dd HH:mm:ss")
            sql = "update tblOPDInvoicereceipt set tdate=@tdate,tamount=@tamount,tremark=@tremark,tmode=@tmode where tid=@tid"
            da.UpdateCommand = New SqlClient.SqlCommand(sql, con)
            da.UpdateCommand.Parameters.AddWithValue("@tdate", edate)
            da.UpdateCommand.Parameters.AddWithValue("@tamount", txttamount.Text)
            da.UpdateCommand.Parameters.AddWithValue("@tremark", txttremark.Text)
            da.UpdateCommand.Parameters.AddWithValue("@tmode", txttmode.Text)
            da.UpdateCommand.Parameters.AddWithValue("@tid", txttid.Text)
            da.UpdateCommand.ExecuteNonQuery()

            PP_log("TEST_REC_EDIT_" & txtinvno.Text & "")
            MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
            txttid.Clear()

            txttdate.Text = Date.Now
            txttamount.Clear()
            txttmode.ResetText()
            txttremark.Clear()

            Fill_dgvbilling()
        Catch ex As Exception
            MsgBox("Data Not Saved..," & ErrorToString & "", MsgBoxStyle.Critical)
        End Try

    End Sub

    Public Sub Fill_dgvbilling()
        ' The grid is filled row by row with Rows.Add, so any data source is detached and old rows
        ' are removed first.
        dgvt.DataSource = Nothing
        dgvt.RowCount = 0
        Dim dt As New DataTable, da As New SqlDataAdapter, sql As String
        ' Each receipt is joined to tbluser through tuserid so that the grid shows b.userid. A
        ' receipt whose tuserid has no match in tbluser is therefore left out.
        sql = "select a.tid,a.tdate,a.tamount,a.tmode,a.tremark,b.userid from tblOPDInvoicereceipt a,tbluser b where a.tuserid=b.id and a.headerid=@headerid"
        da.SelectCommand = New SqlClient.SqlCommand(sql, con)
        da.SelectCommand.Parameters.AddWithValue("@headerid", txtid.Text)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            For Each drow As DataRow In dt.Rows

                With dgvt

                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("tid").Value = drow("tid")
                    .Rows(.Rows.Count - 1).Cells("tdate").Value = drow("tdate")
                    .Rows(.Rows.Count - 1).Cells("tamount").Value = drow("tamount")
                    .Rows(.Rows.Count - 1).Cells("tmode").Value = drow("tmode")
                    .Rows(.Rows.Count - 1).Cells("tremark").Value = drow("tremark")
                    .Rows(.Rows.Count - 1).Cells("tuserid").Value = drow("userid")
                End With
            Next
            ' Val reads each amount as a number, so receipts of 100 and 250.5 give 350.5. The sum
            ' is only written when at least one receipt exists.
            Dim totalamount As Decimal
            For Each row As DataGridViewRow In dgvt.Rows
                totalamount = Val(totalamount) + Val((row.Cells("tamount").Value))
            Next
            txtpaidamount_main.Text = totalamount
            Call PP_DGVAutoResize_Global(dgvt)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Panel2.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PP_SaveHeader_And_Details()
        ' MsgBox returns a MsgBoxResult that is stored as text and compared with vbYes through
        ' VB's implicit conversion.
        Dim msg As String = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)
        If msg = vbYes Then
            Print.PP_filldetails_Invoice(txtid.Text)
            Print.Show()
        End If
    End Sub

    Private Sub dgvt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvt.CellClick
        ' A click on the header row has RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            ' VB's Or evaluates both sides. Editing is allowed when the row's column 7 equals
            ' MDIParent1.Label2.Text or when MDIParent1.Label4.Text contains "admin". Columns 2 to
            ' 6 then fill the receipt boxes, including txttid, which switches Button1 to update
            ' mode.
            If dgvt.Rows(e.RowIndex).Cells(7).Value = MDIParent1.Label2.Text Or MDIParent1.Label4.Text.Contains("admin") Then
                txttid.Text = dgvt.Rows(e.RowIndex).Cells(2).Value
                txttdate.Text = dgvt.Rows(e.RowIndex).Cells(3).Value
                txttamount.Text = dgvt.Rows(e.RowIndex).Cells(4).Value
                txttmode.Text = dgvt.Rows(e.RowIndex).Cells(5).Value
                txttremark.Text = dgvt.Rows(e.RowIndex).Cells(6).Value
            Else
                MsgBox("Permission Not Available.", MsgBoxStyle.Critical)
            End If
        ElseIf e.ColumnIndex = 1 Then

            ' The delete button in column 1 uses the same permission test as editing and needs a
            ' Yes before the receipt in column 2 is removed.
            If dgvt.Rows(e.RowIndex).Cells(7).Value = MDIParent1.Label2.Text Or MDIParent1.Label4.Text.Contains("admin") Then
                Dim msg As String = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
                If msg = vbYes Then
                    PP_Delete(dgvt.Rows(e.RowIndex).Cells(2).Value)
                End If
            Else
                MsgBox("Permission Not Available.", MsgBoxStyle.Critical)

            End If
        End If
    End Sub

    ''' <summary>
    ''' id is the tid value taken from column 2 of the clicked grid row.
    ''' </summary>
    Private Sub PP_Delete(ByVal id As String)
        Dim da As New SqlClient.SqlDataAdapter
        Try
            Dim sql As String = "delete from tblOPDInvoicereceipt where tid=@tid"

            da.DeleteCommand = New SqlClient.SqlCommand(sql, con)
            da.DeleteCommand.Parameters.AddWithValue("@tid", id)

            da.DeleteCommand.ExecuteNonQuery()
            ' The log entry is keyed by the receipt id rather than the invoice number.
            PP_log("TEST_REC_DELETE_" & id & "")
            MsgBox("Data Deleted Successfully")
            ' Refilling the grid recomputes the paid total shown on screen from the receipts that
            ' remain, or 0 when none remains.
            txtpaidamount_main.Text = 0
            Call Fill_dgvbilling()
        Catch ex As Exception
            MsgBox("Data Not Deleted !")
        End Try
    End Sub
End Class
