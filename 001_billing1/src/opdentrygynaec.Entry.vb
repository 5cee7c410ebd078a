' Runs a patient appointment entry form. It resets the fields for a new visit, loads a saved
' appointment with its patient and doctor for editing, filters keystrokes in the number, date and
' time boxes, and looks up patients while a name is typed. Typing in txtname queries tblpatient
' and fills the lstproduct ListView, and picking a row with Enter or a double-click copies its
' values back and marks the patient "Old". Many assignments here fire TextChanged handlers on
' other controls, so the order of assignments inside each method decides which values remain.
' Button1 shows "New" or "Old" for the patient, and btnsave shows "Save" or "Update" for the
' record.
Imports System.Data.SqlClient
Partial Public Class opdentrygynaec
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When txtname held text, clearing it fires txtname_TextChanged, which shows the list, unlocks
    ''' and clears fields, calls PP_PatientID and sets Button1 to "New". The later lines hide the
    ''' list, set "Old" and relock mobile and address, so they must stay after the Clear calls.
    ''' </summary>
    Private Sub PP_Clearall()
        PP_Textboxsuggest(txtaddress, "adress", "tblpatient")
        PP_Textboxsuggest(txtmobile, "mobile", "tblpatient")
        txtid.Clear()
        txtpatientid.Clear()
        txtpid.Clear()
        txtname.Clear()
        txtmobile.Clear()
        txtgender.Clear()
        txtage.Clear()
        txtaddress.Clear()
        rbfemale.Checked = False
        rbmale.Checked = False
        Dim dt As DateTime = DateTime.Now
        Dim now1 As String = dt.ToString("dd-MM-yyyy")
        txtadate.Text = now1
        ' "HH" is a 24-hour clock, so 14:05 shows as 14:05.
        txtatime.Text = String.Format("{0:HH:mm}", DateTime.Now)
        txtnotes.Clear()
        txtcnotes.Clear()
        cmbbp.ResetText()
        cmbdiabetes.ResetText()
        cmbarthritis.ResetText()
        cmbthyroid.ResetText()
        chkbilling.Checked = False
        GroupBox4.Visible = False
        ' When the text actually changes, "Pending" fires txtbillingstatus_TextChanged, which
        ' unchecks chkbilling, and "0" in txtamt empties cmbpayment through txtamt_TextChanged.
        txtbillingstatus.Text = "Pending"
        txtchallan.Text = "0"
        txtpaymentfor.Text = ""
        cmbstatus.Text = ""
        txtamt.Text = "0"
        cmbpayment.Text = ""
        lstproduct.Visible = False
        Button1.BackColor = Color.Green
        Button1.Text = "Old"
        txtmobile.ReadOnly = True
        txtaddress.ReadOnly = True
        ' This throws if cmbdoctor has no items.
        cmbdoctor.SelectedIndex = 0
        btnsave.Text = "Save"
        txtname.Focus()
    End Sub
    Public Sub PP_Filldetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim Q As String
        Q = "select a.edate, a.pid, a.name, a.mobile, a.gender, a.age,a.adress,b.id, b.patient_id, b.adate,b.atime, b.notes,b.clinical_notes,b.bstatus,b.pstatus, b.amount, b.mode, b.d_status,b.bp,b.diabetes,b.arthritis,b.invno,b.paymentfor,b.thyroid,c.userid from tblpatient a, tblappointment b,tbluser c where c.id=b.notes and a.id=b.patient_id and b.id=@id"
        da.SelectCommand = New SqlClient.SqlCommand(Q, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtid.Text = dt.Rows(0)("id").ToString()
            txtpid.Text = dt.Rows(0)("pid").ToString()
            ' Setting the name fires txtname_TextChanged, which clears mobile, age and address and
            ' sets the registration charges from settings. Those fields are therefore filled after
            ' this line, and txtregcharges is overwritten further down.
            txtname.Text = dt.Rows(0)("name").ToString()
            txtmobile.Text = dt.Rows(0)("mobile").ToString()
            txtage.Text = dt.Rows(0)("age").ToString()
            txtgender.Text = dt.Rows(0)("gender").ToString()
            txtaddress.Text = dt.Rows(0)("adress").ToString()
            ' The string is converted to Date using the current culture, and the conversion throws
            ' if it cannot be parsed, as with an empty adate.
            Dim d As Date = dt.Rows(0)("adate").ToString()
            Dim now1 As String = d.ToString("dd-MM-yyyy")
            txtadate.Text = now1
            txtatime.Text = String.Format("{0:hh:mm}", DateTime.Now)
            txtatime.Text = dt.Rows(0)("atime").ToString()
            cmbdoctor.Text = dt.Rows(0)("userid").ToString()
            txtnotes.Text = dt.Rows(0)("notes").ToString()
            txtcnotes.Text = dt.Rows(0)("clinical_notes").ToString()
            txtbillingstatus.Text = dt.Rows(0)("bstatus").ToString()
            txtpaymentfor.Text = dt.Rows(0)("paymentfor").ToString()
            cmbstatus.Text = dt.Rows(0)("pstatus").ToString()
            txtamt.Text = dt.Rows(0)("amount").ToString()
            ' Mode is set after amount because a non-zero amount fires txtamt_TextChanged, which
            ' selects "Cash". This line then restores the stored mode.
            cmbpayment.Text = dt.Rows(0)("mode").ToString()
            txtregcharges.Text = dt.Rows(0)("d_status").ToString()
            cmbbp.Text = dt.Rows(0)("bp").ToString()
            cmbdiabetes.Text = dt.Rows(0)("diabetes").ToString()
            cmbarthritis.Text = dt.Rows(0)("arthritis").ToString()
            cmbthyroid.Text = dt.Rows(0)("thyroid").ToString()
            txtchallan.Text = dt.Rows(0)("invno").ToString()
        End If
        btnsave.Text = "Update"
    End Sub
    ''' <summary>
    ''' Any status other than exactly "Pending", including empty text, checks chkbilling.
    ''' </summary>
    Private Sub txtbillingstatus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbillingstatus.TextChanged
        If txtbillingstatus.Text = "Pending" Then
            chkbilling.Checked = False
        Else
            chkbilling.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts digits, backspace (code 8), and one '.' or ',' only while the box holds neither of
    ''' them. For example, with "12.5" typed, a ',' is rejected. sender.Text is late-bound. The
    ''' KeyPress handlers below reuse the same test.
    ''' </summary>
    Private Sub txtmobile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmobile.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub

    Private Sub txtage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtage.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub

    Private Sub txtadate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtadate.KeyPress
        ' The same filter, which also accepts "-", the separator of the date format.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or e.KeyChar = "-" Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub

    Private Sub txtatime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtatime.KeyPress
        ' Adds ':' as the time separator. Like '-' in the date box, it may be typed any number of
        ' times.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or e.KeyChar = ":" Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub
    Private Sub txtamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtamt.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub
    Private Sub txtamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamt.TextChanged
        ' Only empty text, "0" and "0.00" count as zero. "0.0" calls PP_InvNo and selects
        ' "Cash".
        If txtamt.Text = "" Or txtamt.Text = "0" Or txtamt.Text = "0.00" Then
            cmbpayment.Text = ""
        Else
            PP_InvNo()
            cmbpayment.Text = "Cash"
        End If
    End Sub

    Private Sub txtpid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpid.TextChanged
    End Sub

    ''' <summary>
    ''' Each change searches for up to 20 patients ordered by name. Typing "ann" becomes the pattern
    ''' "%ann%". Both branches then switch the form to new-patient mode, so any edit of the name,
    ''' including picking a row, clears mobile, age and address.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        Dim str As String
        lstproduct.Items.Clear()
        Dim d As New DataTable
        ' "--Select--" is handled like an empty name.
        If txtname.Text <> "" And txtname.Text <> "--Select--" Then
            str = "where name LIKE @name"
            str = "Select top 20 id,pid,name,age,mobile from tblpatient  " & str & "  order by name"
            daH.SelectCommand = New SqlClient.SqlCommand(str, con)
            daH.SelectCommand.Parameters.AddWithValue("@name", "%" & txtname.Text.Trim & "%")
            daH.Fill(d)
            If d.Rows.Count > 0 Then
                With lstproduct
                    For i As Integer = 0 To d.Rows.Count - 1
                        ' The item text is the table id, and subitems 1 to 4 hold pid, name, age
                        ' and mobile in upper case. The selection handlers read them back by these
                        ' positions.
                        .Items.Add(d.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(d.Rows(i)("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(d.Rows(i)("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(d.Rows(i)("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(d.Rows(i)("mobile").ToString))
                    Next
                End With
                ' With no matching rows, the list stays in its previous visibility but is already
                ' empty.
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
        Else
            ' str is still Nothing here, and VB concatenates Nothing as an empty string. The query
            ' therefore has no filter and lists the first 20 patients by name.
            str = "Select top 20 id,pid,name,age,mobile from tblpatient   " & str & "  order by name"
            daH.SelectCommand = New SqlClient.SqlCommand(str, con)
            daH.Fill(d)
            If d.Rows.Count > 0 Then
                With lstproduct
                    For i As Integer = 0 To d.Rows.Count - 1
                        .Items.Add(d.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(d.Rows(i)("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(d.Rows(i)("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(d.Rows(i)("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(d.Rows(i)("mobile").ToString))
                    Next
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

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        ' Down arrow moves focus into the list and selects the first row, so Enter can pick it.
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub

    Private Sub lstproduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lstproduct.SelectedItems.Count <> 0 Then
                ' Setting txtname below fires txtname_TextChanged, which refills the list, clears
                ' mobile, age and address and sets "New". Age and mobile are therefore assigned
                ' after the name, and the hiding, "Old" and zero charge follow. Address ends empty
                ' because the list has no address column. The With block keeps the item itself, so
                ' its subitems stay readable after the handler clears the list.
                With lstproduct.SelectedItems(0)
                    txtpatientid.Text = .Text
                    txtpid.Text = .SubItems(1).Text
                    txtname.Text = .SubItems(2).Text
                    txtage.Text = .SubItems(3).Text
                    txtmobile.Text = .SubItems(4).Text
                End With
                lstproduct.Visible = False
                Button1.BackColor = Color.Green
                Button1.Text = "Old"
                ' An existing patient pays no registration charge, which replaces the settings
                ' value the name handler just wrote.
                txtregcharges.Text = "0"

                txtmobile.ReadOnly = True
                txtaddress.ReadOnly = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Does the same as pressing Enter in lstproduct_KeyDown, in the same order, so
    ''' txtname_TextChanged runs before age and mobile are set.
    ''' </summary>
    Private Sub lstproduct_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstproduct.MouseDoubleClick
        If lstproduct.SelectedItems.Count <> 0 Then
            With lstproduct.SelectedItems(0)
                txtpatientid.Text = .Text
                txtpid.Text = .SubItems(1).Text
                txtname.Text = .SubItems(2).Text
                txtage.Text = .SubItems(3).Text
                txtmobile.Text = .SubItems(4).Text
            End With
            lstproduct.Visible = False
            Button1.BackColor = Color.Green
            Button1.Text = "Old"
            txtregcharges.Text = "0"

            txtmobile.ReadOnly = True
            txtaddress.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the list when focus leaves it, for example when the user clicks elsewhere instead of
    ''' picking a row.
    ''' </summary>
    Private Sub lstproduct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub

End Class
