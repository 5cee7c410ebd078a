' Runs patient and doctor lookups on the invoice entry form and keeps the invoice totals current.
' Typing in the name or doctor box runs a LIKE query through the shared adapter daH on con and
' fills a dropdown list view. Down arrow moves focus into that list, and Enter or a double-click
' copies the chosen row back into the text boxes. Setting txtpatientid loads the full patient
' record through pp_filladds. Every query replaces daH.SelectCommand just before calling Fill,
' because the adapter is shared.
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class frmSalesInvoiceEntry
    Inherits System.Windows.Forms.Form

    Private Sub txtmobile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Accepts digits, backspace (character code 8) and a single decimal separator. A '.' or
        ' ',' is allowed only while the text holds neither one, so "12" accepts "." to become
        ' "12.", and a later "," is then rejected.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub
    Private Sub txtage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Uses the same filter as the mobile box: digits, backspace and at most one '.' or ','.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The list is cleared on every change, so it always shows only the latest query's results.
        lstproduct.Items.Clear()
        Dim wc As String = Nothing
        Dim dt As New DataTable
        ' For blank text or the "--Select--" placeholder, wc stays Nothing. The other branch then
        ' queries with no where clause and lists the first 20 patients by name.
        If txtname.Text <> "" And txtname.Text <> "--Select--" Then
            wc = "where name LIKE @name"

            Dim cmdstring = "Select top 20 id,pid,name,age,mobile from tblpatient  " & wc & "  order by name"
            daH.SelectCommand = New SqlCommand(cmdstring, con)
            ' The trimmed text is wrapped in wildcards, so "ram" becomes "%ram%" and matches any
            ' name that contains it.
            daH.SelectCommand.Parameters.AddWithValue("@name", "%" & txtname.Text.Trim & "%")
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1

                        ' The id becomes the item text (index 0), followed by pid, name, age and
                        ' mobile as subitems 1 to 4. The selection handlers read these by index,
                        ' so the column order must stay the same.
                        .Items.Add(dt.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("mobile").ToString))
                    Next
                End With

                lstproduct.Visible = True
            End If

            ' After an edit, the detail fields are unlocked and cleared, so the typed name is
            ' treated as a new patient until a list row is picked.
            txtmobile.ReadOnly = False
            txtgender.Enabled = True
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
        Else
            Dim cmdstring = "Select  top 20 id,pid,name,age,mobile  from tblpatient  " & wc & "  order by name"
            daH.SelectCommand = New SqlCommand(cmdstring, con)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1

                        .Items.Add(dt.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("mobile").ToString))
                    Next
                End With

                lstproduct.Visible = True
            End If

            txtmobile.ReadOnly = False
            txtgender.Enabled = True
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Selecting the first item while focusing the list lets Enter pick a patient right away.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items.Item(0).Selected = True
        End If
    End Sub
    Private Sub lstproduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' If Enter is pressed with nothing selected, the handler exits instead of reading
            ' SelectedItems(0).
            If lstproduct.SelectedItems.Count = 0 Then
                Exit Sub
            End If
            With lstproduct.SelectedItems(0)
                txtpatientid.Text = .Text
                txtpid.Text = .SubItems(1).Text
                txtname.Text = .SubItems(2).Text
                txtage.Text = .SubItems(3).Text
                txtmobile.Text = .SubItems(4).Text
            End With
            lstproduct.Visible = False
            ' Once a patient is picked, gender, mobile and address are locked. Age is left
            ' editable.
            txtgender.Enabled = False
            txtmobile.ReadOnly = True
            txtaddress.ReadOnly = True
        End If
    End Sub

    Private Sub lstproduct_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If lstproduct.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        ' Copies the same fields as the Enter path, but only hides the list. It does not lock the
        ' detail fields.
        With lstproduct.SelectedItems(0)
            txtpatientid.Text = .Text
            txtpid.Text = .SubItems(1).Text
            txtname.Text = .SubItems(2).Text
            txtage.Text = .SubItems(3).Text
            txtmobile.Text = .SubItems(4).Text
        End With
        lstproduct.Visible = False
    End Sub

    Private Sub lstproduct_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        lstproduct.Visible = False
    End Sub


    Private Sub txtpatientid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' An empty id skips the lookup, so the fields are not reloaded.
        If txtpatientid.Text <> "" Then
            Call pp_filladds()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Loads one patient by id, with the id passed as text from txtpatientid. Only row 0 is used.
    ''' If nothing matches, the fields keep their current values.
    ''' </summary>
    Private Sub pp_filladds()
        Dim daaa As New DataTable
        Dim str As String = "select top 20 id,pid,name,age,mobile,adress,gender,age from tblpatient where id = @id"
        daH.SelectCommand = New SqlCommand(str, con)
        daH.SelectCommand.Parameters.AddWithValue("@id", txtpatientid.Text)
        daH.Fill(daaa)
        If daaa.Rows.Count <> 0 Then
            txtpid.Text = daaa.Rows(0).Item("pid").ToString
            txtname.Text = daaa.Rows(0).Item("name").ToString
            txtmobile.Text = daaa.Rows(0).Item("mobile").ToString
            txtaddress.Text = daaa.Rows(0).Item("adress").ToString
            txtgender.Text = daaa.Rows(0).Item("gender").ToString
            txtage.Text = daaa.Rows(0).Item("age").ToString
            ' After a successful load, focus moves to the doctor box, which is the next field to
            ' fill.
            txtdoctor.Focus()
        End If
    End Sub
    Private Sub dgv_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellClick
        ' Column 0 works as a remove button. RowIndex -1 is the header row, and clicking it is
        ' ignored.
        If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
            dgv.Rows.Remove(dgv.Rows(e.RowIndex))
            PP_DGVAutoResize_Global(dgv)
            Dim tot As Decimal
            ' Rebuilds the subtotal by summing every remaining row's amount with Val, which counts
            ' empty or non-numeric cells as 0. For example, rows of 120 and 80.5 give 200.5.
            For Each row As DataGridViewRow In dgv.Rows
                tot = Val(tot) + Val(row.Cells("amount").Value)
            Next
            txtsubtotal.Text = tot
        End If
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The source field is set before the new patient form is shown, so the value is already
        ' present when that form appears.
        newpatiententry.txtsource.Text = "TESTBILLING"
        newpatiententry.Show()

    End Sub
    Private Sub TextBox1_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdoctor.TextChanged
        lstdoctor.Items.Clear()
        Dim wc As String = Nothing
        Dim dt As New DataTable
        ' Mirrors the patient search. A blank or "--Select--" value lists every doctor. Otherwise
        ' the "%text%" pattern lists doctors whose name contains the typed text.
        If txtdoctor.Text <> "" And txtdoctor.Text <> "--Select--" Then
            wc = "where hdname LIKE @hdname"
            Dim cmdstring = "select hdid,hdname from tblhospital_doctors  " & wc & "  order by hdname asc"
            daH.SelectCommand = New SqlCommand(cmdstring, con)
            daH.SelectCommand.Parameters.AddWithValue("@hdname", "%" & txtdoctor.Text.Trim & "%")
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstdoctor
                    For i = 0 To dt.Rows.Count - 1
                        ' The hdid goes in the item text and the uppercased hdname in subitem 1.
                        ' Both selection handlers read these two positions.
                        .Items.Add(dt.Rows(i).Item("hdid"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("hdname")))
                    Next
                End With
                lstdoctor.Visible = True
            End If
        Else
            Dim cmdstring = "select hdid,hdname from tblhospital_doctors " & wc & "  order by hdname asc"
            daH.SelectCommand = New SqlCommand(cmdstring, con)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstdoctor
                    For i = 0 To dt.Rows.Count - 1
                        .Items.Add(dt.Rows(i).Item("hdid"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("hdname")))
                    Next
                End With
                lstdoctor.Visible = True
            End If
        End If
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctor.KeyDown
        ' Down arrow hands focus to the doctor list with its first row selected, ready for Enter.
        If e.KeyCode = Keys.Down And lstdoctor.Items.Count > 0 Then
            lstdoctor.Focus()
            lstdoctor.Items.Item(0).Selected = True
        End If
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdoctor.Leave
        ' The list stays visible while it holds focus, so moving into it with Down arrow does not
        ' hide it.
        If lstdoctor.Focused = True Then Exit Sub
        lstdoctor.Visible = False
    End Sub
    Private Sub lstdoctor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstdoctor.Leave
        lstdoctor.Visible = False
    End Sub
    Private Sub lstdoctor_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstdoctor.MouseDoubleClick
        ' The id comes from the selected item and the name from the focused item. After a
        ' double-click, these are normally the same row.
        txtdocid.Text = lstdoctor.SelectedItems(0).SubItems(0).Text
        txtdoctor.Text = lstdoctor.FocusedItem.SubItems(1).Text
        txtdoctor.Focus()
    End Sub
    Private Sub lstdoctor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstdoctor.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lstdoctor.SelectedItems.Count = 0 Then
                Exit Sub
            End If
            ' Copies the doctor id and name, then returns focus to the doctor box.
            txtdocid.Text = lstdoctor.SelectedItems(0).SubItems(0).Text
            txtdoctor.Text = lstdoctor.SelectedItems(0).SubItems(1).Text
            txtdoctor.Focus()
        End If
    End Sub
    Private Sub txtdiscountamount_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdiscountamount.TextChanged
        ' Grand total = subtotal − discount + other charges, each read with Val so an empty box
        ' counts as 0. For example, 500 − 50 + 20 gives 470.
        txtgtotal.Text = Val(txtsubtotal.Text) - Val(txtdiscountamount.Text) + Val(txtothercharges.Text)
    End Sub
    Private Sub txtgtotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtgtotal.TextChanged
    End Sub
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        ' TextBox2 drives the same patient list as the name box. Down arrow moves into it and
        ' selects the first row.
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items.Item(0).Selected = True
        End If
    End Sub

    Private Sub TextBox2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Leave
        ' As with the doctor box, the patient list is hidden on leave unless it holds focus.
        If lstproduct.Focused = True Then Exit Sub
        lstproduct.Visible = False
    End Sub
End Class
