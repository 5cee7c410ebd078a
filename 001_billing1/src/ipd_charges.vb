' Records and maintains the charge lines of one inpatient stay, shown in a grid with a running
' total. PP_Filldetails loads the stay header and sets txtid, the key that Fill_dgvbilling,
' pp_save and the head searches depend on. A charge head is picked from the lststudent list, which
' fills txtheadid; that change pulls category, unit, rate and code, with a TPA rate replacing the
' head rate when one exists. Add inserts when txtchargesid is empty and updates otherwise, and the
' grid's edit column is the only place that fills txtchargesid. Every save, update or delete ends
' by reloading the grid.
Imports System.Data.SqlClient
Public Class ipd_charges
    ''' <summary>
    ''' Shared adapter reused by the search and head-lookup handlers; each use replaces its
    ''' SelectCommand. PP_Filldetails, pp_save, pp_update and the delete branch declare their own
    ''' local adapter instead.
    ''' </summary>
    Dim daH As New SqlDataAdapter
    Private Sub ipd_charges_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Columns 0 and 1 act as the edit and delete buttons in dgvbilling_CellClick, so they are
        ' shown only when the level text contains the matching word; otherwise they keep their
        ' designer visibility.
        If MDIParent1.lbllevel.Text.Contains("EDIT") Then
            dgvbilling.Columns(0).Visible = True
        End If

        If MDIParent1.lbllevel.Text.Contains("DELETE") Then
            dgvbilling.Columns(1).Visible = True
        End If
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.Left = 0
        Me.Top = 0

    End Sub
    Private Sub txtproduct_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtproduct.Enter
        GroupBox2.Visible = True
        PP_FillItemName_Search()
    End Sub
    ''' <summary>
    ''' Fills the pick list with the first 25 heads, unfiltered and unordered, so the user sees
    ''' choices before typing anything.
    ''' </summary>
    Private Sub PP_FillItemName_Search()

        lststudent.Visible = True
        lststudent.Items.Clear()

        Dim dt As New DataTable
        Dim Str As String = Nothing

        Str = "SELECT top 25 ihid,ihname,ihrate,ihunit FROM tblipdhead"

        dt = GetDataTable(Str, dt)

        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                ' Item text is the head id and subitems are name, unit and rate, upper-cased; the
                ' selection handlers read the id from column 0 and the name from subitem 1, so
                ' this order must be kept.
                lststudent.Items.Add(dt.Rows(i)("ihid"), 0)
                lststudent.Items(lststudent.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("ihname")))
                lststudent.Items(lststudent.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("ihunit")))
                lststudent.Items(lststudent.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("ihrate")))
            Next

        End If
    End Sub
    Private Sub txtproduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproduct.KeyDown

        ' Down arrow moves focus into the list and selects the first item so Enter can confirm it;
        ' with an empty list nothing happens.
        If e.KeyCode = Keys.Down And lststudent.Items.Count > 0 Then
            lststudent.Focus()
            lststudent.Items(0).Selected = True
        End If

    End Sub
    ''' <summary>
    ''' Reruns the search on each keystroke, replacing the list with up to 25 heads ordered by name.
    ''' </summary>
    Private Sub txtproduct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtproduct.TextChanged
        lststudent.Items.Clear()

        Dim dt As New DataTable
        Dim Str As String = Nothing
        Dim Cond As String = Nothing

        ' Empty text or the placeholder falls through to the unfiltered query, where Cond is still
        ' Nothing, so the SQL has no where clause.
        If txtproduct.Text <> "" And txtproduct.Text <> "--Select--" Then
            ' The wildcards are joined on the server side, so the trimmed text is passed as a
            ' parameter; typing "bed" matches any name containing "bed".
            Cond = "where ihname LIKE '%' + @name + '%'"
            Str = "SELECT top 25 ihid,ihname,ihrate,ihunit FROM tblipdhead " & Cond & "  order by ihname"
            daH.SelectCommand = New SqlCommand(Str, con)
            daH.SelectCommand.Parameters.AddWithValue("@name", txtproduct.Text.Trim())
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    lststudent.Items.Add(dt.Rows(i)("ihid"), 0)
                    lststudent.Items(lststudent.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("ihname")))
                    lststudent.Items(lststudent.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("ihunit")))
                    lststudent.Items(lststudent.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("ihrate")))
                Next

            End If
        Else

            Str = "SELECT top 25 ihid,ihname,ihrate,ihunit FROM tblipdhead  " & Cond & " order by ihname"
            daH.SelectCommand = New SqlCommand(Str, con)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    lststudent.Items.Add(dt.Rows(i)("ihid"), 0)
                    lststudent.Items(lststudent.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("ihname")))
                    lststudent.Items(lststudent.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("ihunit")))
                    lststudent.Items(lststudent.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i)("ihrate")))
                Next

            End If
        End If
    End Sub
    Private Sub lststudent_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lststudent.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Setting txtheadid first raises txtheadid_TextChanged, which loads the head's details
            ' and sets qty to 1; setting txtproduct then raises txtproduct_TextChanged and
            ' refilters the list by the chosen name.
            txtheadid.Text = lststudent.SelectedItems(0).SubItems(0).Text
            txtproduct.Text = lststudent.FocusedItem.SubItems(1).Text
            txtqty.Focus()
        End If

    End Sub
    Private Sub lststudent_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lststudent.MouseDoubleClick
        txtheadid.Text = lststudent.SelectedItems(0).SubItems(0).Text
        txtproduct.Text = lststudent.FocusedItem.SubItems(1).Text
        txtqty.Focus()

    End Sub
    ''' <summary>
    ''' Loads the chosen head's details into the entry fields. The TPA lookup runs second on
    ''' purpose, so a matching TPA rate and code overwrite the default ones loaded just above.
    ''' </summary>
    Private Sub txtheadid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtheadid.TextChanged
        Dim DTH As New DataTable
        Dim STR As String = "SELECT ihid,ihname,ihrate,ihunit,ihcname,ihcsort,ihcode FROM tblipdhead a,tblipdheadcategory b where a.ihcid=b.ihcid and a.ihid = @ihid"
        daH.SelectCommand = New SqlCommand(STR, con)
        daH.SelectCommand.Parameters.AddWithValue("@ihid", txtheadid.Text)
        daH.Fill(DTH)

        ' With no matching head the fields keep their previous values, and qty is not reset.
        If DTH.Rows.Count <> 0 Then
            txtcategory.Text = DTH.Rows(0)("ihcname").ToString
            txtsortorder.Text = DTH.Rows(0)("ihcsort").ToString
            cmbunit.Text = DTH.Rows(0)("ihunit").ToString
            txtrate.Text = DTH.Rows(0)("ihrate").ToString
            txtipdcode.Text = DTH.Rows(0)("ihcode").ToString
            txtqty.Text = "1"
            txtqty.Focus()
        End If

        Dim tpadt As New DataTable
        Dim str1 As String = " SELECT icode,irate FROM tbltparate_ipd where itestid=@itestid and tpaid=@tpaid "
        daH.SelectCommand = New SqlCommand(str1, con)
        daH.SelectCommand.Parameters.AddWithValue("@itestid", txtheadid.Text)
        ' The TPA id is read from the txttpaid field of ipdupdate, so the override only applies
        ' when that field holds the stay's TPA.
        daH.SelectCommand.Parameters.AddWithValue("@tpaid", ipdupdate.txttpaid.Text)
        daH.Fill(tpadt)
        If tpadt.Rows.Count <> 0 Then
            txtrate.Text = tpadt.Rows(0)("irate").ToString
            txtipdcode.Text = tpadt.Rows(0)("icode").ToString

        End If
    End Sub
    ''' <summary>
    ''' Entry point for opening a stay: loads the top header row for the given IPD id joined to its
    ''' patient and, only if found, fills the grid.
    ''' </summary>
    Public Sub PP_Filldetails(ByVal id As String)

        Dim dt As New DataTable
        Dim daH As New SqlDataAdapter
        Dim STR4 As String = "select top 1 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,a.Disamt from tblIPD_Header a,tblpatient b where a.patient_id=b.id and a.IPD_ID=@id"
        daH.SelectCommand = New SqlCommand(STR4, con)
        ' Concatenating with an empty string turns a Nothing id into an empty string before it is
        ' bound.
        daH.SelectCommand.Parameters.AddWithValue("@id", id & "")
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ' txtid must be set before Fill_dgvbilling, which filters charges by it.
            txtid.Text = dt.Rows(0)("IPD_ID").ToString
            txtpatientid.Text = dt.Rows(0)("patient_id").ToString
            txtname.Text = dt.Rows(0)("name").ToString
            txtpid.Text = dt.Rows(0)("pid").ToString
            txtsn.Text = dt.Rows(0)("sn").ToString

            Fill_dgvbilling()
        End If
    End Sub
    ''' <summary>
    ''' Clears and rebuilds the unbound grid from the stay's charge rows joined to their users, then
    ''' totals the amounts into Label5.
    ''' </summary>
    Public Sub Fill_dgvbilling()
        Dim sum As Decimal
        ' Detaching the data source and zeroing RowCount removes old rows so a reload never
        ' duplicates lines.
        dgvbilling.DataSource = Nothing
        dgvbilling.RowCount = 0

        Dim dg1, dt1 As New DataTable
        Dim daH1 As New SqlDataAdapter
        Dim STR1 As String = "select a.*,b.userid from tblIpdBillingDetails a,tbluser b where a.user_id=b.id and IPD_ID=@ipdid"
        daH1.SelectCommand = New SqlCommand(STR1, con)
        daH1.SelectCommand.Parameters.AddWithValue("@ipdid", txtid.Text)
        daH1.Fill(dt1)
        If dt1.Rows.Count <> 0 Then
            For Each r1 As DataRow In dt1.Rows
                With dgvbilling
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("billingid").Value = r1("bd_id")
                    .Rows(.Rows.Count - 1).Cells("billingUser").Value = r1("user_id")
                    .Rows(.Rows.Count - 1).Cells("billingEntry").Value = r1("entrydate")
                    .Rows(.Rows.Count - 1).Cells("billingparticular").Value = r1("head")
                    .Rows(.Rows.Count - 1).Cells("billingintime").Value = r1("intime")
                    .Rows(.Rows.Count - 1).Cells("billingouttime").Value = r1("outtime")
                    .Rows(.Rows.Count - 1).Cells("billingDesc").Value = r1("descrip")
                    .Rows(.Rows.Count - 1).Cells("desc").Value = r1("headnote")
                    .Rows(.Rows.Count - 1).Cells("ihcode").Value = r1("ipdihcode")
                    .Rows(.Rows.Count - 1).Cells("billingqty").Value = r1("qty")
                    .Rows(.Rows.Count - 1).Cells("billingunit").Value = r1("unit")
                    .Rows(.Rows.Count - 1).Cells("billingrate").Value = r1("rate")
                    ' Amount is recomputed from qty times rate rather than read from the stored
                    ' amount column; qty 2 at rate 150 shows 300.
                    .Rows(.Rows.Count - 1).Cells("billingAmt").Value = r1("qty") * r1("rate")
                    .Rows(.Rows.Count - 1).Cells("username").Value = r1("userid")
                End With
            Next
            PP_DGVAutoResize_Global(dgvbilling)

            ' Label5 is overwritten on each pass, so it ends holding the full total; Val treats an
            ' empty or non-numeric cell as 0.
            For Each row As DataGridViewRow In dgvbilling.Rows
                sum = Val(sum) + Val(row.Cells("billingAmt").Value)
                Label5.Text = sum
            Next
        Else
            Label5.Text = "0.00"

        End If
    End Sub
    Private Sub btnadd_billing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd_billing.Click
        ' txtchargesid is filled only by the grid's edit column and cleared after every save,
        ' update or reset, so its presence selects update over insert.
        If txtchargesid.Text = "" Then
            pp_save()
        Else
            pp_update()
        End If
    End Sub
    ''' <summary>
    ''' Inserts one charge line for the current stay, logs it, resets the entry fields and reloads
    ''' the grid; any failure, including an unparsable date, is caught and reported instead.
    ''' </summary>
    Private Sub pp_save()
        Dim daH As New SqlDataAdapter
        Try
            Dim entrydate As String = System.DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
            Dim t1, t2 As String
            ' Times are sent as "yyyy-MM-dd HH:mm:ss" strings rather than date values.
            t1 = CDate(txtindate.Text).ToString("yyyy-MM-dd HH:mm:ss")
            t2 = CDate(txtoutdate.Text).ToString("yyyy-MM-dd HH:mm:ss")
            ' The insert names no columns, so the parameter order must match the table's column
            ' order exactly.
            Dim str1 As String = "insert into tblIpdBillingDetails values (@ipdid,@userid,@entrydate,@head,@descrip,@qty,@unit,@rate,@amount,@intime,@outtime,@headnote,@ipdihcode)"
            daH.InsertCommand = New SqlCommand(str1, con)
            daH.InsertCommand.Parameters.AddWithValue("@ipdid", txtid.Text)
            daH.InsertCommand.Parameters.AddWithValue("@userid", MDIParent1.Label1.Text)
            daH.InsertCommand.Parameters.AddWithValue("@entrydate", entrydate)
            daH.InsertCommand.Parameters.AddWithValue("@head", txtproduct.Text)
            daH.InsertCommand.Parameters.AddWithValue("@descrip", txtcategory.Text)
            daH.InsertCommand.Parameters.AddWithValue("@qty", txtqty.Text)
            daH.InsertCommand.Parameters.AddWithValue("@unit", cmbunit.Text)
            daH.InsertCommand.Parameters.AddWithValue("@rate", txtrate.Text)
            ' Val reads the leading number of each text, so qty "2" and rate "150.5" give 301, and
            ' non-numeric text gives 0.
            daH.InsertCommand.Parameters.AddWithValue("@amount", Val(txtqty.Text) * Val(txtrate.Text))
            daH.InsertCommand.Parameters.AddWithValue("@intime", t1)
            daH.InsertCommand.Parameters.AddWithValue("@outtime", t2)
            daH.InsertCommand.Parameters.AddWithValue("@headnote", txtdescription.Text)
            daH.InsertCommand.Parameters.AddWithValue("@ipdihcode", txtipdcode.Text)
            daH.InsertCommand.ExecuteNonQuery()
            PP_log("IPD_CHARGES_ENTRY" & txtid.Text & "")
            MsgBox("Data Saved Successfully")
            txtchargesid.Clear()
            txtheadid.Clear()
            txtsortorder.Clear()
            txtproduct.Clear()
            txtcategory.Clear()
            ' Resetting the dates fires their ValueChanged handlers, which rewrite qty through
            ' calc_qty; qty is set to "1" only afterwards so the default survives.
            txtindate.Value = DateTime.Now
            txtoutdate.Value = DateTime.Now
            txtqty.Text = "1"
            cmbunit.ResetText()
            txtrate.Text = "0"
            txtdescription.Clear()
            txtipdcode.Clear()
            txtproduct.Focus()
            Me.Fill_dgvbilling()
        Catch ex As Exception
            MsgBox("Data Not Saved..," & New String(Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Rewrites the charge line whose id is in txtchargesid with the current field values, then
    ''' clears the form and reloads the grid. Entry date, user and description are left as first
    ''' saved.
    ''' </summary>
    Private Sub pp_update()
        Dim daH As New SqlDataAdapter
        Try
            Dim t1, t2 As String
            t1 = CDate(txtindate.Text).ToString("yyyy-MM-dd HH:mm:ss")
            t2 = CDate(txtoutdate.Text).ToString("yyyy-MM-dd HH:mm:ss")
            Dim str12 As String = "update tblIpdBillingDetails set head=@head,qty=@qty,unit=@unit,rate=@rate,amount=@amount,intime=@intime,outtime=@outtime,headnote=@headnote,ipdihcode=@ipdihcode where bd_id=@bdid"
            daH.UpdateCommand = New SqlCommand(str12, con)
            daH.UpdateCommand.Parameters.AddWithValue("@head", txtproduct.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@qty", txtqty.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@unit", cmbunit.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@rate", txtrate.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@amount", Val(txtqty.Text) * Val(txtrate.Text))
            daH.UpdateCommand.Parameters.AddWithValue("@intime", t1)
            daH.UpdateCommand.Parameters.AddWithValue("@outtime", t2)
            daH.UpdateCommand.Parameters.AddWithValue("@headnote", txtdescription.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@ipdihcode", txtipdcode.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@bdid", txtchargesid.Text)
            daH.UpdateCommand.ExecuteNonQuery()
            PP_log("IPD_CHARGES_EDIT" & txtchargesid.Text & "")
            MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
            txtchargesid.Clear()
            txtheadid.Clear()
            txtsortorder.Clear()
            txtproduct.Clear()
            txtcategory.Clear()
            txtindate.Value = DateTime.Now
            txtoutdate.Value = DateTime.Now
            txtqty.Text = "1"
            cmbunit.ResetText()
            txtrate.Text = "0"
            txtdescription.Clear()
            txtipdcode.Clear()
            txtproduct.Focus()
            Me.Fill_dgvbilling()
        Catch ex As Exception
            MsgBox("Data Not Saved..," & New String(Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Hides the pick list once focus leaves it, after a choice or a click elsewhere.
    ''' </summary>
    Private Sub lststudent_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles lststudent.Leave
        lststudent.Visible = False
    End Sub
    Private Sub txtproduct_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtproduct.Leave
        ' When focus moves from the text box into the list, the list must stay visible for
        ' arrow-key selection.
        If lststudent.Focused Then Exit Sub
        lststudent.Visible = False
    End Sub

    ''' <summary>
    ''' Derives qty from the stay length in days, rounded up to the next half day. In at 10:00 and
    ''' out 08:00 two days later is about 1.917 days, doubled 3.833, ceiling 4, halved 2; a 0.3 day
    ''' stay gives 0.5, and equal times give 0.
    ''' </summary>
    Sub calc_qty()
        Dim t1 As DateTime
        Dim t2 As DateTime
        Dim tt As Decimal
        t1 = txtindate.Text
        t2 = txtoutdate.Text
        tt = (t2 - t1).TotalDays

        txtqty.Text = Math.Ceiling(tt * 2) / 2

    End Sub

    ''' <summary>
    ''' Any change of either date replaces a typed or head-supplied qty with the computed one.
    ''' </summary>
    Private Sub txtindate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles txtindate.ValueChanged
        calc_qty()
    End Sub

    Private Sub txtoutdate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles txtoutdate.ValueChanged
        calc_qty()
    End Sub

    ''' <summary>
    ''' Column 0 loads the row into the entry fields for editing, and column 1 deletes it. Cells are
    ''' read by index, so these depend on the grid's column order; the header row has index -1 and
    ''' is ignored.
    ''' </summary>
    Private Sub dgvbilling_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvbilling.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            txtchargesid.Text = dgvbilling.Rows(e.RowIndex).Cells(2).Value
            txtproduct.Text = dgvbilling.Rows(e.RowIndex).Cells(4).Value
            txtdescription.Text = dgvbilling.Rows(e.RowIndex).Cells(5).Value
            ' Setting both dates triggers calc_qty, but the stored qty is assigned just after, so
            ' the saved quantity is what remains.
            txtindate.Value = dgvbilling.Rows(e.RowIndex).Cells(6).Value
            txtoutdate.Value = dgvbilling.Rows(e.RowIndex).Cells(7).Value
            txtcategory.Text = dgvbilling.Rows(e.RowIndex).Cells(8).Value
            txtqty.Text = dgvbilling.Rows(e.RowIndex).Cells(9).Value
            cmbunit.Text = dgvbilling.Rows(e.RowIndex).Cells(10).Value
            txtrate.Text = dgvbilling.Rows(e.RowIndex).Cells(11).Value
            txtipdcode.Text = dgvbilling.Rows(e.RowIndex).Cells(13).Value
        ElseIf e.ColumnIndex = 1 Then
            ' Deletion is allowed when cell 15 equals MDIParent1.Label2 text or MDIParent1.Label4
            ' text contains "admin"; otherwise only a message is shown.
            If dgvbilling.Rows(e.RowIndex).Cells(15).Value = MDIParent1.Label2.Text Or MDIParent1.Label4.Text.Contains("admin") Then
                Dim m As String
                m = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
                If m = MsgBoxResult.Yes Then
                    Dim daH As New SqlDataAdapter
                    Try
                        Dim str As String
                        str = "delete from tblIpdBillingDetails where bd_id=@bdid"

                        daH.DeleteCommand = New SqlCommand(str, con)
                        ' Cell 2 holds the charge id, the same value loaded into txtchargesid for
                        ' edits.
                        daH.DeleteCommand.Parameters.AddWithValue("@bdid", dgvbilling.Rows(e.RowIndex).Cells(2).Value)
                        daH.DeleteCommand.ExecuteNonQuery()
                        PP_log("IPD_CHARGES_DELETE" & dgvbilling.Rows(e.RowIndex).Cells(2).Value & "")
                        MsgBox("Data Deleted Successfully")
                        Me.Fill_dgvbilling()
                    Catch ex As Exception
                        MsgBox("Data Not Deleted !")
                    End Try
                End If
            Else
                MsgBox("Permission Not Available.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Abandons an edit by clearing txtchargesid and the fields so the next Add inserts, then
    ''' reloads the grid; qty is again set after the dates for the same reason as in pp_save.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        txtchargesid.Clear()
        txtheadid.Clear()
        txtsortorder.Clear()
        txtproduct.Clear()
        txtcategory.Clear()
        txtindate.Value = DateTime.Now
        txtoutdate.Value = DateTime.Now
        txtqty.Text = "1"
        cmbunit.ResetText()
        txtrate.Text = "0"
        txtdescription.Clear()
        txtipdcode.Clear()
        txtproduct.Focus()
        Me.Fill_dgvbilling()
    End Sub
End Class
