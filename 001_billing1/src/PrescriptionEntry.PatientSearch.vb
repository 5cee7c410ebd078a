' Provides a type-ahead patient lookup for the prescription form. Typing in the name box queries
' up to 20 patients into a list view. Choosing a row with Enter or a double-click copies its id,
' pid and name back into the text boxes and hides the list. Setting the id box passes that id to
' PP_Filldetails_Direct.
Imports System.Data.SqlClient
Partial Public Class PrescriptionEntry
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtpid As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Rebuilds the dropdown on every keystroke. The list is cleared first so no stale rows remain;
    ''' if the query returns nothing, the list stays empty and its visibility is left unchanged.
    ''' </summary>
    Private Sub txtname_TextChanged(sender As Object, e As EventArgs) Handles txtname.TextChanged
        lstpatient.Items.Clear()
        Dim dt As New DataTable
        Dim cmdstr As String
        Dim i, j As Integer
        Dim lstitems As ListView
        Dim Row As DataRow
        Dim where As String
        If txtname.Text <> "" And txtname.Text <> "--Select--" Then
            ' The three columns are joined before matching, so a search can match across their
            ' boundary. A NULL in any of them is treated as empty text so that row can still match.
            where = "where ISNULL(mobile, '') + ISNULL(name, '') + ISNULL(pid, '')  LIKE @search"
            cmdstr = "Select top 20 id,pid,name,age,mobile from tblpatient  " & where & "  order by ID"
            daH.SelectCommand = New SqlCommand(cmdstr, GlobalValues.con)
            ' The search text is trimmed and wrapped in wildcards, so typing "98" matches any
            ' patient whose mobile, name or pid contains "98" anywhere.
            daH.SelectCommand.Parameters.AddWithValue("@search", "%" & txtname.Text.Trim & "%")
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                lstitems = lstpatient
                For i = 0 To dt.Rows.Count - 1
                    ' The item text holds the id column, and the four subitems follow in the order
                    ' pid, name, age, mobile. The selection handlers read subitems 1 and 2 by
                    ' these positions.
                    lstitems.Items.Add(dt.Rows(i).Item("id"), 0)
                    lstitems.Items(lstitems.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("pid").ToString()))
                    lstitems.Items(lstitems.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("name").ToString()))
                    lstitems.Items(lstitems.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("age").ToString()))
                    lstitems.Items(lstitems.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("mobile").ToString()))
                Next
                lstitems = Nothing
                lstpatient.Visible = True
            Else
            End If
        Else
            ' When the box is empty or shows "--Select--", where was never assigned, so it adds
            ' nothing and the query lists the first 20 patients by name with no filter.
            cmdstr = "Select top 20 id,pid,name,age,mobile from tblpatient   " & where & "  order by name"
            daH.SelectCommand = New SqlCommand(cmdstr, GlobalValues.con)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                lstitems = lstpatient
                For i = 0 To dt.Rows.Count - 1
                    lstitems.Items.Add(dt.Rows(i).Item("id"), 0)
                    lstitems.Items(lstitems.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("pid").ToString()))
                    lstitems.Items(lstitems.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("name").ToString()))
                    lstitems.Items(lstitems.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("age").ToString()))
                    lstitems.Items(lstitems.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("mobile").ToString()))
                Next
                lstitems = Nothing
                lstpatient.Visible = True
            Else
            End If
        End If
    End Sub

    Private Sub ListView1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles lstpatient.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A nonzero count converts to True, so this checks that some row is selected.
            If lstpatient.SelectedItems.Count Then
                Dim Item As ListViewItem = lstpatient.SelectedItems.Item(0)
                ' Setting this box fires txtpatientid_TextChanged, which hands the chosen id to
                ' PP_Filldetails_Direct.
                txtpatientid.Text = Item.Text
                txtpid.Text = Item.SubItems(1).Text
                txtname.Text = Item.SubItems(2).Text
                Item = Nothing
                ' Hiding must come after setting txtname, because that assignment re-runs the
                ' search, which can show the list again.
                lstpatient.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moving focus away dismisses the list without choosing a patient.
    ''' </summary>
    Private Sub lstpatient_Leave(sender As System.Object, e As System.EventArgs) Handles lstpatient.Leave
        lstpatient.Visible = False
    End Sub

    Private Sub lstpatient_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lstpatient.MouseDoubleClick
        ' Does the same copy-back as pressing Enter, for mouse selection.
        If lstpatient.SelectedItems.Count Then
            Dim Item As ListViewItem = lstpatient.SelectedItems.Item(0)
            txtpatientid.Text = Item.Text
            txtpid.Text = Item.SubItems(1).Text
            txtname.Text = Item.SubItems(2).Text
            Item = Nothing
            lstpatient.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change to the id box, including each keystroke if the id is typed directly.
    ''' </summary>
    Private Sub txtpatientid_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtpatientid.TextChanged
        PP_Filldetails_Direct(txtpatientid.Text)
    End Sub
End Class
