Imports System.Data.SqlClient
''' <summary>
''' Voucher entry form for cash-book headers in tblcbheader, tied to accounts in tblaccount, that
''' can create a new voucher or edit one loaded through PP_Filldetails.
''' </summary>
Public Class frmvoucher

    ''' <summary>
    ''' Shows the form as a fixed-border MDI child, resets every input to the new-voucher state and
    ''' loads the account-name suggestions.
    ''' </summary>
    Private Sub frmvoucher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        MdiParent = MDIParent1
        PP_Clearall()
        PP_Textboxsuggest_new()
    End Sub
    ''' <summary>
    ''' Reads every row of tblaccount and feeds its accname values into txtname's SuggestAppend
    ''' autocomplete, so typing offers existing account names.
    ''' </summary>
    Public Sub PP_Textboxsuggest_new()
        Dim cmd As New SqlCommand("Select accname,accmobile from tblaccount", con)
        Dim da As New SqlDataAdapter(cmd)
        Dim ds As New DataSet
        da.Fill(ds)
        Dim strname As New AutoCompleteStringCollection

        For i = 0 To ds.Tables(0).Rows.Count - 1
            strname.Add(ds.Tables(0).Rows(i).Item("accname").ToString)
        Next
        txtname.AutoCompleteSource = AutoCompleteSource.CustomSource
        txtname.AutoCompleteCustomSource = strname
        txtname.AutoCompleteMode = AutoCompleteMode.SuggestAppend
    End Sub
    ''' <summary>
    ''' Adapter shared by PP_InvNo and pp_filladds; each of them replaces SelectCommand before
    ''' calling Fill, so neither depends on what the other left in it.
    ''' </summary>
    Dim daH As New SqlDataAdapter
    '------------------------------------------------------------------------------------------------------
    Private Sub PP_InvNo()

        ' A reference number is generated only for a voucher without a cbid; an updated voucher
        ' keeps the refno it was saved with.
        If txtid.Text = "" Then
            Dim dt As New DataTable
            Dim dateString As DateTime = DateTime.Now
            Dim s As String
            ' Takes the refno of the highest cbid whose refno contains "V" plus the two-digit year
            ' read as an integer, so a year ending in 25 searches for "V25/".
            s = "select top 1 cbid,refno from tblcbheader where refno like '%V" & Convert.ToInt32(Now.ToString("yy")) & "/%' order by cbid desc"
            daH.SelectCommand = New SqlCommand(s, con)
            daH.Fill(dt)
            Dim inc As String
            If dt.Rows.Count <> 0 Then
                inc = dt.Rows(0)(1).ToString

                ' Splits on "/" so that result(0) is the prefix and result(1) the counter, which
                ' must be numeric for CDbl to succeed. For example, "V25/41" becomes "V25/42".
                Dim result = inc.Split(New String() {"/"}, StringSplitOptions.None)
                txtchallan.Text = result(0) + "/" + CStr(CDbl(result(1)) + 1)
            Else
                ' When no voucher exists for the year, the counter is seeded at 0, so the first
                ' number becomes "V25/1".
                inc = "V" & Convert.ToInt32(Now.ToString("yy")) & "/0"

                Dim result = inc.Split(New String() {"/"}, StringSplitOptions.None)
                txtchallan.Text = result(0) + "/" + CStr(CDbl(result(1)) + 1)
            End If
        End If
    End Sub
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Close()
    End Sub

    ''' <summary>
    ''' An empty amount is stored as "0". A blank txtid means a new voucher, so a reference number
    ''' is made before PP_Save; otherwise the loaded voucher is updated.
    ''' </summary>
    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        If txtamt.Text = "" Then
            txtamt.Text = "0"
        End If
        If txtid.Text = "" Then
            Call PP_InvNo()
            PP_Save()
        Else
            PP_Update()
        End If
    End Sub
    '================================
    Private Sub PP_Save()
        If PP_Validation() = False Then
            Exit Sub
        End If
        Dim tr As SqlTransaction
        ' Both inserts run inside this transaction on the shared connection, which must already be
        ' open for BeginTransaction to succeed.
        tr = con.BeginTransaction
        Dim da As New SqlDataAdapter, id As String, strSQL As String
        Dim dr As Object
        Try
            ' Seconds are dropped when the date is stored.
            Dim d As Date = DateTimePicker1.Value
            Dim creditat As String = d.ToString("yyyy-MM-dd HH:mm")
            ' A blank txtpatientid means txtname_Leave found no account with that name, so a new
            ' account row is created first.
            If txtpatientid.Text = "" Then
                ' The insert is positional, so the values must follow the column order of
                ' tblaccount; the last two columns receive empty strings.
                strSQL = "insert into tblaccount values (@accname,@accmobile,@accadress,'','')"
                ' Appending select scope_identity() returns the new identity from the same batch,
                ' and ExecuteScalar reads it as the accid for the header.
                strSQL = strSQL & " select scope_identity()"
                da.InsertCommand = New SqlCommand(strSQL, con, tr)
                da.InsertCommand.Parameters.AddWithValue("@accname", txtname.Text)
                da.InsertCommand.Parameters.AddWithValue("@accmobile", txtmobile.Text)
                da.InsertCommand.Parameters.AddWithValue("@accadress", txtaddress.Text)
                dr = da.InsertCommand.ExecuteScalar
                id = dr.ToString
                ' A Receipt puts the amount in the fourth column and leaves the third at 0; any
                ' other category does the reverse. PP_Update names these columns dr and cr.
                If txtpaymentfor.Text = "Receipt" Then
                    strSQL = "insert into tblcbheader values(@accid,@category,0,@amount,@mode,@remarks,@entry_datetime,@entry_user,@refno)"
                Else
                    strSQL = "insert into tblcbheader values(@accid,@category,@amount,0,@mode,@remarks,@entry_datetime,@entry_user,@refno)"
                End If
                strSQL = strSQL & " select scope_identity()"
                da.InsertCommand = New SqlCommand(strSQL, con, tr)
                PP_AddHeaderParams(da.InsertCommand, id, creditat)
                dr = da.InsertCommand.ExecuteScalar
                id = dr.ToString
                ' The new cbid is kept in txtid so the print step can load the voucher.
                txtid.Text = id
            Else
                If txtpaymentfor.Text = "Receipt" Then
                    strSQL = "insert into tblcbheader values(@accid,@category,0,@amount,@mode,@remarks,@entry_datetime,@entry_user,@refno)"
                Else
                    strSQL = "insert into tblcbheader values(@accid,@category,@amount,0,@mode,@remarks,@entry_datetime,@entry_user,@refno)"
                End If
                strSQL = strSQL & " select scope_identity()"
                da.InsertCommand = New SqlCommand(strSQL, con, tr)
                PP_AddHeaderParams(da.InsertCommand, txtpatientid.Text, creditat)
                dr = da.InsertCommand.ExecuteScalar
                id = dr.ToString
                txtid.Text = id
            End If
            ' Commit comes only after both inserts, so on failure the rollback also removes a
            ' newly created account instead of leaving it without a voucher.
            tr.Commit()
        Catch ex As Exception
            tr.Rollback()
            MsgBox("Data Not Saved..," + Err.Description + "", MsgBoxStyle.Critical)
            ' Leaving here skips printing and PP_Clearall, so the user's input stays on screen
            ' after a failed save.
            Exit Sub
        End Try
        '============================================
        Try
            Dim msg As String
            msg = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)

            If msg = vbYes Then
                ' The print form receives the new cbid and fills its voucher details before it is
                ' shown.
                Print.TextBox1.Text = txtid.Text
                Print.PP_filldetails_voucher(txtid.Text)
                Print.Show()
            End If
        Catch ex As Exception
            MsgBox("Printer Error," + Err.Description + "", MsgBoxStyle.Critical)
        End Try
        '==================================
        PP_Clearall()
    End Sub
    ''' <summary>
    ''' Adds the header parameters shared by every insert statement. The amount is passed as text,
    ''' and entry_user comes from MDIParent1.Label1.
    ''' </summary>
    Private Sub PP_AddHeaderParams(ByVal cmd As SqlCommand, ByVal accid As String, ByVal creditat As String)
        cmd.Parameters.AddWithValue("@accid", accid)
        cmd.Parameters.AddWithValue("@category", txtpaymentfor.Text)
        cmd.Parameters.AddWithValue("@amount", txtamt.Text)
        cmd.Parameters.AddWithValue("@mode", cmbpayment.Text)
        cmd.Parameters.AddWithValue("@remarks", txtcnotes.Text)
        cmd.Parameters.AddWithValue("@entry_datetime", creditat)
        cmd.Parameters.AddWithValue("@entry_user", MDIParent1.Label1.Text)
        cmd.Parameters.AddWithValue("@refno", txtchallan.Text)
    End Sub
    ''' <summary>
    ''' Edits the loaded voucher with a single statement and no transaction. accid comes from
    ''' txtpatientid, while refno and entry_user keep their stored values. The form is not cleared
    ''' afterwards, so the voucher stays loaded.
    ''' </summary>
    Private Sub PP_Update()
        If PP_Validation() = False Then
            Exit Sub
        End If

        Dim da As New SqlDataAdapter, strSQL As String

        Try
            Dim d As Date = DateTimePicker1.Value
            Dim creditat As String = d.ToString("yyyy-MM-dd HH:mm")
            If txtpaymentfor.Text = "Receipt" Then
                ' The same Receipt rule as in PP_Save decides whether the amount goes to cr or dr;
                ' the other column is set to 0.
                strSQL = "update tblcbheader set accid=@accid,category=@category,dr=0,cr=@amount,mode=@mode,remarks=@remarks,entry_datetime=@entry_datetime where cbid=@cbid"
            Else
                strSQL = "update tblcbheader set accid=@accid,category=@category,dr=@amount,cr=0,mode=@mode,remarks=@remarks,entry_datetime=@entry_datetime where cbid=@cbid"
            End If
            da.UpdateCommand = New SqlCommand(strSQL, con)
            da.UpdateCommand.Parameters.AddWithValue("@accid", txtpatientid.Text)
            da.UpdateCommand.Parameters.AddWithValue("@category", txtpaymentfor.Text)
            da.UpdateCommand.Parameters.AddWithValue("@amount", txtamt.Text)
            da.UpdateCommand.Parameters.AddWithValue("@mode", cmbpayment.Text)
            da.UpdateCommand.Parameters.AddWithValue("@remarks", txtcnotes.Text)
            da.UpdateCommand.Parameters.AddWithValue("@entry_datetime", creditat)
            da.UpdateCommand.Parameters.AddWithValue("@cbid", txtid.Text)
            da.UpdateCommand.ExecuteNonQuery()
            MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Data Not Saved..," + Err.Description + "", MsgBoxStyle.Critical)
            Exit Sub
        End Try
        '============================================
        Try
            Dim msg As String
            msg = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)

            If msg = vbYes Then
                Print.TextBox1.Text = txtid.Text
                Print.PP_filldetails_voucher(txtid.Text)
                Print.Show()
            End If
        Catch ex As Exception
            MsgBox("Printer Error," + Err.Description + "", MsgBoxStyle.Critical)
        End Try
        '==================================
    End Sub
    ''' <summary>
    ''' Only txtname is checked, using rule "NB". On failure the function exits before any
    ''' assignment, so it returns the Boolean default False.
    ''' </summary>
    Private Function PP_Validation() As Boolean


        If PP_ctrlvalid(txtname, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Exit Function
        Else
            PP_Validation = True
        End If

    End Function
    '================================================================
    Private Function PP_ctrlvalid(ByVal ctrl As Control, ByVal valtype As String) As Boolean
        PP_ctrlvalid = GF_Validate_Values(ctrl.Text, valtype)
        If PP_ctrlvalid = False Then
            With ctrl
                .BackColor = Color.LightPink
                .Focus()
            End With
        Else
            ctrl.BackColor = Color.White
        End If
    End Function
    '================================================================
    Private Sub PP_Clearall()
        txtid.Clear()
        txtpatientid.Clear()
        txtname.Clear()
        txtmobile.Clear()
        txtaddress.Clear()


        Dim dateString As DateTime = DateTime.Now
        Dim s As String = dateString.ToString("dd-MM-yyyy")
        txtnotes.Clear()
        txtcnotes.Clear()
        txtchallan.Text = "0"
        txtpaymentfor.Text = ""
        txtpaymentfor.Enabled = True
        txtamt.Text = "0"
        ' This needs cmbpayment to contain at least one item; otherwise setting index 0 throws.
        cmbpayment.SelectedIndex = 0
        txtmobile.ReadOnly = True
        txtaddress.ReadOnly = True
        btnsave.Text = "Save"
    End Sub
    ''' <summary>
    ''' Loads one voucher by cbid with inner joins to its account and to the tbluser row matching
    ''' entry_user. If no joined row is found, the fields are left as they were, yet the button
    ''' still switches to Update.
    ''' </summary>
    Public Sub PP_Filldetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim strsql As String
        strsql = "SELECT * FROM tblcbheader a,tblaccount b,tbluser c where a.accid=b.accid and a.entry_user=c.id and a.cbid=@cbid"
        da.SelectCommand = New SqlCommand(strsql, con)
        da.SelectCommand.Parameters.AddWithValue("@cbid", id)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtid.Text = dt.Rows(0)("cbid").ToString
            ' Setting the account id raises TextChanged, which runs pp_filladds and reloads the
            ' same account fields read from this row.
            txtpatientid.Text = dt.Rows(0)("accid").ToString
            txtname.Text = dt.Rows(0)("accname").ToString
            txtmobile.Text = dt.Rows(0)("accmobile").ToString
            txtaddress.Text = dt.Rows(0)("accadress").ToString
            DateTimePicker1.Value = dt.Rows(0)("entry_datetime")
            txtcnotes.Text = dt.Rows(0)("remarks").ToString
            txtpaymentfor.Text = dt.Rows(0)("category").ToString
            ' One of dr and cr is always written as 0 by PP_Save and PP_Update, so their sum gives
            ' the amount. For example, dr 0 and cr 500 show as 500.
            txtamt.Text = Val(dt.Rows(0)("dr").ToString) + Val(dt.Rows(0)("cr").ToString)
            cmbpayment.Text = dt.Rows(0)("mode").ToString
            txtchallan.Text = dt.Rows(0)("refno").ToString
            ' The category is locked so an edit cannot switch the voucher between the Receipt and
            ' non-Receipt columns.
            txtpaymentfor.Enabled = False
        End If
        btnsave.Text = "Update"
    End Sub
    '=============================================================================================================================
    Private Sub txtamt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtamt.KeyPress
        ' Accepts digits, backspace, and a single "." or "," only while the text holds neither
        ' separator. For example, typing "," into "12." is rejected.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or (e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1))
    End Sub
    Private Sub txtpatientid_TextChanged(sender As Object, e As EventArgs) Handles txtpatientid.TextChanged
        If txtpatientid.Text <> "" Then
            pp_filladds()
        End If
    End Sub
    ''' <summary>
    ''' Fills the name, mobile and address from the account whose accid is in txtpatientid; only the
    ''' first returned row is used.
    ''' </summary>
    Private Sub pp_filladds()
        Dim dt As New DataTable
        Dim s As String
        s = "select top 5 accid,accname,accmobile,accadress from tblaccount where accid = @accid"
        daH.SelectCommand = New SqlCommand(s, con)
        daH.SelectCommand.Parameters.AddWithValue("@accid", txtpatientid.Text)
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtname.Text = dt.Rows(0)("accname").ToString()
            txtmobile.Text = dt.Rows(0)("accmobile").ToString()
            txtaddress.Text = dt.Rows(0)("accadress").ToString()
        End If
    End Sub

    Private Sub txtregcharges_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Applies the same digits-and-one-separator rule as txtamt_KeyPress.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or (e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1))
    End Sub

    Private Sub btnnew_Click(sender As Object, e As EventArgs) Handles btnnew.Click
        PP_Clearall()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        frmaccountmaster.Show()
    End Sub

    ''' <summary>
    ''' Matches the typed name exactly against tblaccount and uses the first row when several
    ''' accounts share the name.
    ''' </summary>
    Private Sub txtname_Leave(sender As Object, e As EventArgs) Handles txtname.Leave
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim strsql As String
        strsql = "select * from tblaccount where accname=@accname"
        da.SelectCommand = New SqlCommand(strsql, con)
        da.SelectCommand.Parameters.AddWithValue("@accname", txtname.Text)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ' A match links the voucher to that account, locks mobile and address, and marks
            ' Button1 green "Old".
            txtpatientid.Text = dt.Rows(0)("accid").ToString
            txtname.Text = dt.Rows(0)("accname").ToString
            txtmobile.Text = dt.Rows(0)("accmobile").ToString
            txtaddress.Text = dt.Rows(0)("accadress").ToString
            txtmobile.ReadOnly = True
            txtaddress.ReadOnly = True
            Button1.BackColor = Color.Green
            Button1.Text = "Old"
        Else
            ' With no match the account id is cleared, which sends PP_Save down the new-account
            ' branch, and mobile and address are unlocked for entry.
            txtpatientid.Clear()
            txtmobile.ReadOnly = False
            txtaddress.ReadOnly = False
            txtmobile.Clear()
            txtaddress.Clear()
            Button1.BackColor = Color.Red
            Button1.Text = "New"
        End If


    End Sub

    ''' <summary>
    ''' Button1 serves as the Old/New indicator that txtname_Leave sets; clicking it performs no
    ''' action.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
End Class
