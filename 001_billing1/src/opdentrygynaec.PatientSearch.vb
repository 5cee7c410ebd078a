' Handles patient lookup on the opdentrygynaec form. Typing in TextBox2 runs a LIKE search over
' tblpatient and fills lstproduct, and the Down key moves focus into that list. Typing an id into
' txtpatientid loads that patient's details into the text boxes. Every query reuses the shared daH
' adapter and replaces its SelectCommand before each Fill. After each search the mobile, age and
' address fields are unlocked and cleared, PP_PatientID is called and the registration charge is
' reset from settings.
Imports System.Data.SqlClient
Partial Public Class opdentrygynaec
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by both lookups in this file. Each one swaps in its own SelectCommand, so the adapter
    ''' only holds the most recent query.
    ''' </summary>
    Dim daH As SqlDataAdapter
    Friend WithEvents txtregcharges As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents rbfemale As System.Windows.Forms.RadioButton
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents rbmale As System.Windows.Forms.RadioButton
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstproduct As System.Windows.Forms.ListView
    Friend WithEvents age As System.Windows.Forms.ColumnHeader

    Private Sub txtpatientid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientid.TextChanged
        ' Empty text is skipped, so clearing the box runs no query. Any other text, even a partial
        ' id, is sent as an exact id match.
        If txtpatientid.Text <> "" Then
            pp_filladds()
        End If
    End Sub
    Private Sub pp_filladds()
        Dim dt As New DataTable
        Dim Str As String
        ' Matches on exact id, and only the first returned row is read. Column names here,
        ' including adress, must match the names read back from the row below.
        Str = "select top 5 id,pid,name,age,mobile,gender,adress from tblpatient where id = @id"
        daH.SelectCommand = New SqlCommand(Str, con)
        daH.SelectCommand.Parameters.AddWithValue("@id", txtpatientid.Text)
        daH.Fill(dt)

        ' With no matching row, the detail boxes keep whatever values they held before.
        If dt.Rows.Count <> 0 Then

            txtpid.Text = dt.Rows(0).Item("pid").ToString
            txtname.Text = dt.Rows(0).Item("name").ToString
            txtmobile.Text = dt.Rows(0).Item("mobile").ToString
            txtaddress.Text = dt.Rows(0).Item("adress").ToString
            txtgender.Text = dt.Rows(0).Item("gender").ToString
            txtage.Text = dt.Rows(0).Item("age").ToString

        End If
    End Sub
    Private Sub txtregcharges_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtregcharges.KeyPress

        ' Accepts digits, backspace and a single decimal separator, either '.' or ','. Once either
        ' one is present, both are refused. For example, with "12.5" in the box, typing "," is
        ' blocked, but in "125" it is allowed.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or _
        ((e.KeyChar = "." Or e.KeyChar = ",") And _
         (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        PP_Clearall()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim dt As New DataTable
        Dim i As Integer
        Dim str As String
        lstproduct.Items.Clear()

        ' An empty box or the "--Select--" placeholder goes to the Else branch, which lists
        ' patients without a filter.
        If TextBox2.Text <> "" And TextBox2.Text <> "--Select--" Then

            ' The three columns are joined before matching, so a term can span them. For example,
            ' mobile "98", name "ANU" and pid "P1" give "98ANUP1", which "8AN" matches. A NULL in
            ' any of these columns is treated as empty text, so that row can still match.
            str = "where ISNULL(mobile, '') + ISNULL(name, '') + ISNULL(pid, '')  LIKE @search"
            Dim strSQL As String = "Select top 20 id,pid,name,age,mobile from tblpatient  " + str + "  order by ID"
            daH.SelectCommand = New SqlCommand(strSQL, con)
            ' The trimmed term is wrapped in % so it matches anywhere in the joined text. It is
            ' sent as a parameter rather than spliced into the SQL.
            daH.SelectCommand.Parameters.AddWithValue("@search", "%" & TextBox2.Text.Trim & "%")

            daH.Fill(dt)

            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1
                        ' The id becomes the item text with image index 0. Upper-cased pid, name,
                        ' age and mobile follow as subitems 1 to 4, in that order.
                        .Items.Add(CStr(dt.Rows(i).Item("id")), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("age").ToString))

                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("mobile").ToString))
                    Next i
                End With
                lstproduct.Visible = True
            Else
            End If

            ' Whether or not any patient matched, the detail fields are unlocked and cleared and
            ' the registration charge is reset. This leaves the form ready for a new entry.
            txtmobile.ReadOnly = False
            rbmale.Enabled = True
            rbfemale.Enabled = True
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False

            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
            PP_PatientID()

            Button1.BackColor = Color.OrangeRed
            Button1.Text = "New"
            txtregcharges.Text = My.Settings.regcharges
        Else

            ' str is still Nothing here, and concatenating Nothing adds no text. The query
            ' therefore has no WHERE clause and returns the first 20 patients ordered by name
            ' instead of id.
            Dim strSQL As String = "Select top 20 id,pid,name,age,mobile from tblpatient   " + str + "  order by name"
            daH.SelectCommand = New SqlCommand(strSQL, con)
            daH.Fill(dt)

            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1
                        .Items.Add(CStr(dt.Rows(i).Item("id")), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("age").ToString))

                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("mobile").ToString))
                    Next i
                End With
                lstproduct.Visible = True
            Else
            End If

            txtmobile.ReadOnly = False
            rbmale.Enabled = True
            rbfemale.Enabled = True
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False

            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
            PP_PatientID()

            Button1.BackColor = Color.OrangeRed
            Button1.Text = "New"
            txtregcharges.Text = My.Settings.regcharges
        End If
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        ' Focus only moves when there are results, so Items(0) exists when it is selected.
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The source text is set before Show, so the new-patient form already holds "OPD" when it
        ' appears.
        newpatiententry.txtsource.Text = "OPD"
        newpatiententry.Show()

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Each click appends one row and fills Column3 to Column7 from the current text of the
        ' five combo boxes. The grid is resized afterwards so the new values fit.
        With dgv
            .Rows.Add()
            .Rows(.Rows.Count - 1).Cells("Column3").Value = cmbg.Text
            .Rows(.Rows.Count - 1).Cells("Column4").Value = cmbsex.Text
            .Rows(.Rows.Count - 1).Cells("Column5").Value = cmbage.Text
            .Rows(.Rows.Count - 1).Cells("Column6").Value = cmbdmy.Text
            .Rows(.Rows.Count - 1).Cells("Column7").Value = cmbdtype.Text
        End With
        PP_DGVAutoResize_Global(dgv)
    End Sub
End Class
