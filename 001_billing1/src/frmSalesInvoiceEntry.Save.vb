' Drives product search and selection, per-payer price lookup and transactional saving of an
' invoice header and its detail rows for this form. Typing in txtproduct refills lststudent from
' tblparticular; picking a row writes txtproductid, whose TextChanged handler loads unit, category
' and price, then overrides price and description from tbltparate_test for the payer chosen in
' cmbtpa. Saving inserts or updates the header, replaces every detail row from dgv and commits in
' one transaction on the shared connection con. Patient rows picked from lstproduct fill the
' patient fields and lock some of them.
Imports System.Data.SqlClient

Partial Public Class frmSalesInvoiceEntry
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label

    Private Sub PP_AddParams(ByVal cmd As SqlCommand, ByVal ParamArray values() As String)
        For n As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & n, If(values(n), ""))
        Next
    End Sub

    ''' <summary>
    ''' Shows the list and fills it with the first 20 rows of tblparticular, unfiltered and in no
    ''' stated order.
    ''' </summary>
    Private Sub PP_FillItemName_Search()
        lststudent.Visible = True
        lststudent.Items.Clear()
        Dim dt As New DataTable


        Dim query As String = "select  top 20 id,name,unit,rate from tblparticular"
        dt = GetDataTable(query, dt)
        If dt.Rows.Count > 0 Then
            With lststudent
                For i = 0 To dt.Rows.Count - 1

                    ' The id becomes the item text, which is SubItems(0), so name, unit and rate
                    ' land at SubItems 1, 2 and 3; the selection handlers read the id and name
                    ' from indexes 0 and 1.
                    .Items.Add(dt.Rows(i)("id"), 0)
                    .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("name")))
                    .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("unit")))
                    .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("rate")))

                Next
            End With
        End If
    End Sub

    ''' <summary>
    ''' Down arrow moves focus into the list and selects its first row, so a following Enter in
    ''' lststudent_KeyDown has a selection to read.
    ''' </summary>
    Private Sub txtproduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproduct.KeyDown

        If e.KeyCode = Keys.Down And lststudent.Items.Count > 0 Then
            lststudent.Focus()
            lststudent.Items(0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the suggestion list on every text change, including changes made by the selection
    ''' handlers below.
    ''' </summary>
    Private Sub txtproduct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtproduct.TextChanged
        lststudent.Items.Clear()
        Dim dt As New DataTable
        Dim where As String
        Dim query As String
        ' Filtering applies only when the box holds real input rather than empty text or the
        ' placeholder. The trimmed text is wrapped in % wildcards, so "abc" matches any name
        ' containing "abc".
        If txtproduct.Text <> "" And txtproduct.Text <> "--Select--" Then
            where = "where name LIKE '%' + @p0 + '%'"
            query = "Select  top 20 id,name,rate,unit from tblparticular  " & where & "  order by name"
            ' The shared adapter daH gets a new select command on each call, replacing whatever
            ' command it held before.
            daH.SelectCommand() = New SqlCommand(query, con)
            PP_AddParams(daH.SelectCommand, txtproduct.Text.Trim)
            daH.Fill(dt)

            If dt.Rows.Count > 0 Then
                With lststudent
                    For i = 0 To dt.Rows.Count - 1
                        .Items.Add(dt.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("name")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("unit")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("rate")))
                    Next
                End With
            End If
        Else
            ' With no usable input, `where` was never assigned and concatenates as empty text, so
            ' this lists the first 20 rows by name with no filter.
            query = "Select top 20 id,name,rate,unit from tblparticular  " & where & " order by name"
            daH.SelectCommand() = New SqlCommand(query, con)
            daH.Fill(dt)

            If dt.Rows.Count > 0 Then
                With lststudent
                    For i = 0 To dt.Rows.Count - 1
                        .Items.Add(dt.Rows(i)("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("name")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("unit")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("rate")))
                    Next
                End With
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter takes the id from the selected item and the name from the focused item, then hides the
    ''' list and moves to quantity. Setting txtproductid fires txtproductid_TextChanged, which loads
    ''' that product's details.
    ''' </summary>
    Private Sub lststudent_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lststudent.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtproductid.Text = lststudent.SelectedItems(0).SubItems(0).Text
            txtproduct.Text = lststudent.FocusedItem.SubItems(1).Text
            lststudent.Visible = False
            txtqty.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Mouse double-click does the same as Enter in lststudent_KeyDown.
    ''' </summary>
    Private Sub lststudent_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lststudent.MouseDoubleClick
        txtproductid.Text = lststudent.SelectedItems(0).SubItems(0).Text
        txtproduct.Text = lststudent.FocusedItem.SubItems(1).Text
        lststudent.Visible = False
        txtqty.Focus()
    End Sub
    ''' <summary>
    ''' Fills the entry fields in two steps. Base values come from tblparticular, and quantity
    ''' resets to 1. A tbltparate_test row matching both this id and cmbtpa's selected value then
    ''' replaces the price and sets the description; because it runs second, the payer rate wins
    ''' when one exists.
    ''' </summary>
    Private Sub txtproductid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtproductid.TextChanged
        Dim dt As New DataTable
        Dim query As String = "select name,rate,unit,category from tblparticular where id='" + txtproductid.Text.Replace("'", "''") + "'"
        dt = GetDataTable(query, dt)
        If dt.Rows.Count > 0 Then

            txtcategory.Text = dt.Rows(0)("category").ToString
            cmbunit.Text = dt.Rows(0)("unit").ToString

            txtqty.Text = "1"

            txtprice.Text = dt.Rows(0)("rate").ToString
        End If

        Dim dt1 As New DataTable
        Dim query1 As String = " SELECT tcode,trate FROM tbltparate_test where testid='" + txtproductid.Text.Replace("'", "''") + "' and tpaid='" + cmbtpa.SelectedValue.ToString.Replace("'", "''") + "' "
        dt1 = GetDataTable(query1, dt1)
        If dt1.Rows.Count > 0 Then
            txtprice.Text = dt1.Rows(0)("trate").ToString
            txtdesc.Text = dt1.Rows(0)("tcode").ToString
        End If

    End Sub


    ''' <summary>
    ''' Saves the header and its details inside one transaction on con, so either all of them
    ''' persist or none do. Both dates are parsed from text and sent as yyyy-MM-dd HH:mm:ss strings.
    ''' </summary>
    Private Sub PP_SaveHeader_And_Details()
        Dim da As New SqlDataAdapter

        Dim RADATE As Date = CDate(txtdate.Text)
        Dim edate_sql As String = RADATE.ToString("yyyy-MM-dd HH:mm:ss")
        Dim tran As SqlTransaction
        tran = con.BeginTransaction
        Dim updatedate As String = CDate(txtupdatedon.Text).ToString("yyyy-MM-dd HH:mm:ss")
        Try
            Dim returnid As String
            Dim strsql As String
            ' An empty txtid means the invoice has not been saved yet, so a header is inserted;
            ' otherwise the existing one is updated.
            If txtid.Text = "" Then
                Dim dtq As New DataTable
                Dim pk As DateTime = DateTime.Now
                ' Finds the newest header by id whose invno contains "T" plus the two-digit year
                ' as an integer plus "/". Converting to an integer drops a leading zero, so a year
                ' ending in 07 gives "T7/".
                Dim query1 As String = "select top 1 id,invno,edate from tblOPDInvoiceHeader where invno like '%T" & Convert.ToInt32(Now.ToString("yy")) & "/%' order by id desc"
                da.SelectCommand() = New SqlCommand(query1, con, tran)
                da.Fill(dtq)
                If dtq.Rows.Count <> 0 Then
                    Dim str As String = dtq.Rows(0)(1).ToString
                    Dim words As String() = str.Split(New String() {"/"}, StringSplitOptions.None)
                    ' Adds one to the part after the slash, so a latest invno of "T7/17" gives
                    ' "T7/18".
                    txtinvno.Text = words(0) & "/" & CDbl(words(1)) + 1
                Else
                    ' With no invoice yet for the year, the counter starts from 0, so the first
                    ' number is "T7/1".
                    Dim str As String = "T" & Convert.ToInt32(Now.ToString("yy")) & "/" + "0"
                    Dim words As String() = str.Split(New String() {"/"}, StringSplitOptions.None)
                    txtinvno.Text = words(0) & "/" & CDbl(words(1)) + 1

                End If
                dtq.Clear()
                ' Two literal '0' values sit between the placeholders, so the 17 values passed
                ' below bind in order to @p0 through @p16 and must follow the table's column
                ' order.
                strsql = "insert into tblOPDInvoiceHeader values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,'0',@p11,'0',@p12,@p13,@p14,@p15,@p16)"
                ' scope_identity in the same batch returns the new header id, which ExecuteScalar
                ' reads as returnid.
                strsql = strsql & " select scope_identity()"
                da.InsertCommand() = New SqlCommand(strsql, con, tran)
                PP_AddParams(da.InsertCommand, txtinvno.Text, txtpatientid.Text, edate_sql, txtdiscountper.Text, txtothercharges.Text, txtpaidamount_main.Text, cmbmode.Text, txtremarks.Text, txtsubtotal.Text, txtdiscountamount.Text, txtgtotal.Text, cmbstatus.Text, updatedate, MDIParent1.Label1.Text, txtdocid.Text, txtdailyno.Text, cmbtpa.SelectedValue.ToString)

                Dim o As Object = da.InsertCommand.ExecuteScalar()
                returnid = o.ToString()
            Else
                ' The update leaves invno unchanged and resets the two zero columns. The 15 values
                ' bind to @p0 through @p14, with txtid last for the WHERE clause.
                strsql = "update tblOPDInvoiceHeader set " & _
                 "clientid=@p0" & _
                ",edate=@p1" & _
                ",disper=@p2" & _
                ",othercharges=@p3" & _
                    ",paidamount=@p4" & _
                    ",paymenttype=@p5" & _
                    ",remarks=@p6" & _
                    ",subtotal=@p7" & _
                    ",discount=@p8" & _
                    ",total=@p9" & _
                ",balance='0'" & _
                ",Status=@p10" & _
                ",due='0'" & _
                ",updatedate=@p11" & _
                ",f1=@p12" & _
    ",f3=@p13 where id=@p14"
                da.UpdateCommand() = New SqlCommand(strsql, con, tran)
                PP_AddParams(da.UpdateCommand, txtpatientid.Text, edate_sql, txtdiscountper.Text, txtothercharges.Text, txtpaidamount_main.Text, cmbmode.Text, txtremarks.Text, txtsubtotal.Text, txtdiscountamount.Text, txtgtotal.Text, cmbstatus.Text, updatedate, txtdocid.Text, cmbtpa.SelectedValue.ToString, txtid.Text)
                da.UpdateCommand.ExecuteNonQuery()
                returnid = txtid.Text
                ' Deleting the old details inside the same transaction means the grid rows below
                ' fully replace them rather than adding to them.
                PP_delete_details(tran)
            End If

            ' Each grid row becomes one detail row linked to returnid, with every cell value sent
            ' as text.
            For Each dr As DataGridViewRow In dgv.Rows
                Dim productid, productname, descr, amount, price, Qty, unit As String
                productid = CType(dr.Cells("productid").Value, String)
                productname = CType(dr.Cells("productname").Value, String)
                descr = CType(dr.Cells("description").Value, String)
                unit = CType(dr.Cells("unit").Value, String)
                Qty = CType(dr.Cells("Quantity").Value, String)
                price = CType(dr.Cells("price").Value, String)
                amount = CType(dr.Cells("amount").Value, String)
                strsql = "insert into tblOPDInvoiceDetails (headerid,productid,productname,description,unit,qty,price,amount)"
                strsql = strsql + " values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7)"
                da.InsertCommand() = New SqlCommand(strsql, con, tran)
                PP_AddParams(da.InsertCommand, returnid, productid, productname, descr, unit, Qty, price, amount)
                da.InsertCommand.ExecuteNonQuery()
            Next


            ' Commits only after the header and all detail rows succeed.
            tran.Commit()

            PP_log("TEST_" & txtinvno.Text & "")
            ' Storing the id makes a later save take the update path instead of inserting a
            ' duplicate header.
            txtid.Text = returnid
            Panel2.Visible = True
            ' Val reads the leading numeric part of each text, so a total of "500" and a paid
            ' amount of "200" show 300.
            txttamount.Text = Val(txtgtotal.Text) - Val(txtpaidamount_main.Text)
        Catch ex As Exception
            ' Any failure in the header or the detail writes undoes all of them.
            tran.Rollback()
            MsgBox("Data Not Saved..," & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the caller's transaction; a command on a connection with a pending local transaction
    ''' must be enlisted in it, or it fails.
    ''' </summary>
    Private Sub PP_delete_details(ByVal tran As SqlTransaction)
        Dim strsql As String = "delete from tblOPDInvoiceDetails where headerid=@p0"
        daH.DeleteCommand() = New SqlCommand(strsql, con, tran)
        PP_AddParams(daH.DeleteCommand, txtid.Text)
        daH.DeleteCommand.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Acts only once a patient id is filled in.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        If txtpatientid.Text <> "" Then
            newpatiententry.Show()
        End If
    End Sub

    ''' <summary>
    ''' Refills through pp_filladds only when a patient id is present.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        If txtpatientid.Text <> "" Then
            pp_filladds()
        End If
    End Sub


    Private Sub btnnew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnnew.Click
        PP_Clearall()
    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            PP_add()
        End If
    End Sub

    ''' <summary>
    ''' MsgBox returns 6 for Yes, which closes the form. Ctrl+S triggers the save button's click.
    ''' </summary>
    Private Sub frmSalesInvoiceEntry_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dim chk As String
            chk = MsgBox("Do you want to close ?", MsgBoxStyle.YesNo)
            If chk = 6 Then
                Me.Close()
            End If
        End If
        If e.KeyCode = Keys.S AndAlso e.Modifiers = Keys.Control Then
            btnsave.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Copies the patient id from the item text and name, age and mobile from SubItems 2 to 4,
    ''' skipping SubItems 1. It then hides the list and locks gender, mobile and address.
    ''' </summary>
    Private Sub lstproduct_MouseDoubleClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (lstproduct.SelectedItems.Count = 0) Then Exit Sub
        With lstproduct.SelectedItems(0)
            txtpatientid.Text = .Text
            txtname.Text = .SubItems(2).Text
            txtage.Text = .SubItems(3).Text
            txtmobile.Text = .SubItems(4).Text
        End With
        lstproduct.Visible = False
        txtgender.Enabled = False
        txtmobile.ReadOnly = True
        txtaddress.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Enter does the same as the double-click handler above.
    ''' </summary>
    Private Sub lstproduct_KeyDown_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If (lstproduct.SelectedItems.Count = 0) Then Exit Sub
            With lstproduct.SelectedItems(0)
                txtpatientid.Text = .Text
                txtname.Text = .SubItems(2).Text
                txtage.Text = .SubItems(3).Text
                txtmobile.Text = .SubItems(4).Text
            End With
            lstproduct.Visible = False
            txtmobile.ReadOnly = True
            txtaddress.ReadOnly = True
            txtgender.Enabled = False
        End If
    End Sub

    Private Sub lstproduct_Leave_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lstproduct.Visible = False
    End Sub

    ''' <summary>
    ''' Down arrow moves focus into the patient list and selects its first row.
    ''' </summary>
    Private Sub txtname_KeyDown_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the list open when focus has moved into it, so a row can still be picked.
    ''' </summary>
    Private Sub txtname_Leave_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If lstproduct.Focused = True Then Exit Sub
        lstproduct.Visible = False
    End Sub

    Private Sub txtname_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If lstproduct.Focused = True Then Exit Sub
        lstproduct.Visible = False
    End Sub
End Class
