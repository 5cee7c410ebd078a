' Runs the sales invoice entry form. It keeps the subtotal, discount and grand total text boxes in
' step through TextChanged handlers, and limits the numeric fields to digits with one decimal
' separator. When txtid changes it loads an existing invoice into the header fields and the grid.
' Before handing an invoice to PP_SaveHeader_And_Details, it checks the invoice date against a
' validity date, assigns a daily number, rejects duplicate invoice numbers, and requires a
' patient, a doctor and at least one grid row. The grid's amount column feeds txtsubtotal, whose
' handler then recomputes the discount amount and the grand total.
Imports System.Data.SqlClient

Partial Public Class frmSalesInvoiceEntry
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents txtinvno As System.Windows.Forms.TextBox
    Friend WithEvents cmbmode As System.Windows.Forms.ComboBox
    Friend WithEvents chktotaldiscount As System.Windows.Forms.CheckBox
    Friend WithEvents txtdiscountper As System.Windows.Forms.TextBox
    Friend WithEvents txtpaidamount_main As System.Windows.Forms.TextBox
    Friend WithEvents txtsubtotal As System.Windows.Forms.TextBox
    Friend WithEvents txtothercharges As System.Windows.Forms.TextBox
    Friend WithEvents txtgtotal As System.Windows.Forms.TextBox
    Friend WithEvents txtproductid As System.Windows.Forms.TextBox
    Friend WithEvents txtproduct As System.Windows.Forms.TextBox
    Friend WithEvents txtdesc As System.Windows.Forms.TextBox
    Friend WithEvents cmbunit As System.Windows.Forms.ComboBox
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents txtprice As System.Windows.Forms.TextBox
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents txtdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents lststudent As System.Windows.Forms.ListView
    Friend WithEvents cmbstatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtupdatedon As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents lstdoctor As System.Windows.Forms.ListView
    Friend WithEvents txtdoctor As System.Windows.Forms.TextBox
    Friend WithEvents txtdocid As System.Windows.Forms.TextBox
    Friend WithEvents txtdiscountamount As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents txtdailyno As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Kept at form level and reused by btnsave_Click for the daily-number query; its SelectCommand
    ''' is replaced on each save.
    ''' </summary>
    Dim daH As New SqlDataAdapter
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs)
        ' Grand total is subtotal minus discount amount plus other charges, e.g. 500 - 50 + 20 =
        ' 470; Val turns empty or non-numeric text into 0.
        txtgtotal.Text = Val(txtsubtotal.Text) - Val(txtdiscountamount.Text) + Val(txtothercharges.Text)
    End Sub
    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub txttotaldiscount_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtdiscountper.TextChanged
        ' Discount amount is a percentage of the subtotal, e.g. subtotal 800 at 12.5 gives 8 *
        ' 12.5 = 100; the grand total is not recomputed here.
        txtdiscountamount.Text = (Val(txtsubtotal.Text) / 100) * Val(txtdiscountper.Text)
    End Sub

    ''' <summary>
    ''' Any write to the subtotal, from grid sums, loading or clearing, lands here. The grand total
    ''' is computed from the discount amount already in its box, before that amount is rewritten
    ''' from the new subtotal.
    ''' </summary>
    Private Sub txtsubtotal_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtsubtotal.TextChanged
        txtgtotal.Text = Val(txtsubtotal.Text) - Val(txtdiscountamount.Text) + Val(txtothercharges.Text)
        txtdiscountamount.Text = (Val(txtsubtotal.Text) / 100) * Val(txtdiscountper.Text)
    End Sub

    ''' <summary>
    ''' Other charges only affect the grand total, not the discount.
    ''' </summary>
    Private Sub txtother_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtothercharges.TextChanged
        txtgtotal.Text = Val(txtsubtotal.Text) - Val(txtdiscountamount.Text) + Val(txtothercharges.Text)
    End Sub

    Private Sub TextBox9_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub

    ''' <summary>
    ''' Accepts digits and backspace (code 8). A '.' or ',' is accepted only while the text holds
    ''' neither, so "12.5" refuses a further ',' or '.'. Every other key is swallowed by setting
    ''' Handled.
    ''' </summary>
    Private Sub txtqty_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub

    Private Sub txtprice_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtprice.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))

    End Sub

    Private Sub txtdiscountper_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtdiscountper.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub

    Private Sub txtpayment_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtpaidamount_main.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub

    ''' <summary>
    ''' Returns the form to a blank new-invoice state: default combo texts, zeroed totals and an
    ''' empty grid.
    ''' </summary>
    Private Sub PP_Clearall()
        txtpatientid.Clear()
        ' Clearing txtid fires txtid_TextChanged, so PP_Filldetails runs with an empty id; it only
        ' fills fields when rows come back.
        txtid.Clear()
        txtname.Clear()
        txtmobile.Clear()
        txtaddress.Clear()
        dgv.RowCount = 0
        txtgender.ResetText()
        txtage.Clear()
        cmbtpa.SelectedIndex = 0
        txtdiscountper.Clear()
        txtproduct.Clear()
        txtproductid.Clear()
        txtdesc.Clear()
        cmbunit.ResetText()
        txtqty.Clear()
        txtprice.Clear()
        txtcategory.Clear()
        chktotaldiscount.Checked = False
        txtdate.Value = Date.Now
        lststudent.Visible = False
        txtdailyno.Clear()
        txtsubtotal.Text = "0"
        txtdiscountamount.Text = "0"
        txtothercharges.Text = "0"
        txtgtotal.Text = "0"
        cmbstatus.Text = "Pending"
        txtpaidamount_main.Text = "0"
        cmbmode.Text = "Cash"
        cmbgroup.Text = "Privatix"
        txtremarks.Clear()
        TextBox2.Clear()
        txtpid.Clear()
        txtdoctor.Clear()
        txtdocid.Clear()
        txtinvno.Clear()
        lstdoctor.Visible = False
        TextBox2.Focus()
        ' The "Save" caption marks new-invoice mode; PP_Filldetails switches it to "Update" after
        ' loading.
        btnsave.Text = "Save"
    End Sub
    ''' <summary>
    ''' Loads one invoice by header id into the header controls and rebuilds the grid from its
    ''' detail lines, then restores the stored discount amount.
    ''' </summary>
    Sub PP_Filldetails(ByVal id As String)
        Dim dat As New DataTable
        Dim da As New SqlDataAdapter
        Dim squery As String
        ' Inner joins return one row per detail line, and only when the header has at least one
        ' detail line plus a matching patient, user and hospital doctor; otherwise nothing is
        ' loaded.
        squery = "select a.invno,a.clientid,a.edate,a.disper,a.othercharges,d.userid,d.id,a.f1,a.f3,a.paidamount,a.paymenttype,a.remarks,a.subtotal,a.discount,a.total,a.balance,a.status,a.due,a.f2,b.id as did,b.headerid,b.productid,b.productname,b.description,b.qty, b.unit, b.price,b.amount,c.id,c.pid,c.name,c.adress,c.mobile,c.age,c.gender,a.updatedate,e.hdname from tblopdinvoiceheader a,tblopdinvoicedetails b, tblpatient c, tbluser d,tblhospital_doctors e where a.clientid=c.id and a.id=b.headerid and a.f1=e.hdid and a.userid=d.id and a.id=@id"
        da.SelectCommand = New SqlClient.SqlCommand(squery, con)
        ' If turns a Nothing id into an empty string so the parameter always has a value.
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dat)
        ' With no rows the form is left exactly as it was.
        If dat.Rows.Count <> 0 Then
            txtid.Text = dat.Rows(0).Item("headerid").ToString
            txtinvno.Text = dat.Rows(0).Item("invno").ToString
            txtdate.Value = dat.Rows(0).Item("edate")
            txtpatientid.Text = dat.Rows(0).Item("clientid").ToString
            txtname.Text = dat.Rows(0).Item("name").ToString
            txtaddress.Text = dat.Rows(0).Item("adress").ToString
            txtmobile.Text = dat.Rows(0).Item("mobile").ToString
            txtgender.Text = dat.Rows(0).Item("gender").ToString
            txtage.Text = dat.Rows(0).Item("age").ToString
            lstproduct.Visible = False

            ' Setting the percentage fires its handler, which computes a discount amount from
            ' whatever subtotal is still in the box; the stored discount is written back at the
            ' end.
            txtdiscountper.Text = dat.Rows(0).Item("disper").ToString
            cmbtpa.SelectedValue = dat.Rows(0).Item("f3")
            txtothercharges.Text = dat.Rows(0).Item("othercharges").ToString
            txtsubtotal.Text = dat.Rows(0).Item("subtotal").ToString
            txtgtotal.Text = dat.Rows(0).Item("total").ToString
            txtremarks.Text = dat.Rows(0).Item("remarks").ToString
            cmbstatus.Text = dat.Rows(0).Item("status").ToString
            txtupdatedon.Text = dat.Rows(0).Item("updatedate").ToString
            txtpaidamount_main.Text = dat.Rows(0).Item("paidamount").ToString
            cmbmode.Text = dat.Rows(0).Item("paymenttype").ToString
            txtdoctor.Text = dat.Rows(0).Item("hdname").ToString
            txtdocid.Text = dat.Rows(0).Item("f1").ToString
            lstdoctor.Visible = False
            dgv.RowCount = 0

            ' Each joined row repeats the header columns alongside one detail line, so every row
            ' becomes one grid row; "did" keeps the detail line's own id.
            For Each dtrow As DataRow In dat.Rows
                With dgv
                    .Rows.Add()
                    .Rows(.RowCount - 1).Cells("productid").Value = dtrow.Item("productid")
                    .Rows(.RowCount - 1).Cells("productname").Value = dtrow.Item("productname")
                    .Rows(.RowCount - 1).Cells("description").Value = dtrow.Item("description")
                    .Rows(.RowCount - 1).Cells("unit").Value = dtrow.Item("unit")
                    .Rows(.RowCount - 1).Cells("quantity").Value = dtrow.Item("qty")
                    .Rows(.RowCount - 1).Cells("price").Value = dtrow.Item("price")
                    .Rows(.RowCount - 1).Cells("amount").Value = dtrow.Item("amount")
                    .Rows(.RowCount - 1).Cells("did").Value = dtrow.Item("did")
                End With
            Next
            btnsave.Text = "Update"
            Dim sum As Decimal
            For Each drow As DataGridViewRow In dgv.Rows
                sum = sum + Val(drow.Cells("amount").Value)
            Next
            ' The subtotal is re-summed from the grid, e.g. amounts 120 and 80 give 200. Writing
            ' it fires txtsubtotal_TextChanged, which recalculates the discount from the
            ' percentage, so the stored discount must be assigned after this line.
            txtsubtotal.Text = sum
            txtdiscountamount.Text = dat.Rows(0).Item("discount").ToString
            PP_DGVAutoResize_Global(dgv)
            dat.Clear()
            Fill_dgvbilling()
        End If
    End Sub
    Private Sub btnsave_Click(sender As System.Object, e As System.EventArgs) Handles btnsave.Click
        ' An invoice dated later than the date shown on frmBG.lblvalidity is refused before any
        ' database work.
        Dim invdate As Date = CDate(txtdate.Text)
        Dim curdt As String = invdate.ToString("yyyy-MM-dd")
        Dim valu As Date
        valu = frmBG.lblvalidity.Text
        If invdate > valu Then
            MsgBox("Update Available, Please contact Admin")
            Exit Sub
        End If
        Dim datg2 As New DataTable
        Dim date1 As Date
        Dim edte As String
        Dim edate As String
        Dim str As String
        date1 = CDate(txtdate.Text)
        ' Year, month and day joined by hyphens without zero padding, used as the date parameter
        ' for the daily-number lookup.
        edte = String.Concat(date1.Year.ToString, "-", date1.Month.ToString, "-", date1.Day.ToString)
        ' Only a new invoice (empty txtid) gets a daily number; a loaded invoice keeps its own.
        If txtid.Text = "" Then

            str = "select top 1 f2 from tblOPDInvoiceHeader where edate = @edate order by f2 desc"
            daH.SelectCommand = New SqlClient.SqlCommand(str, con)
            daH.SelectCommand.Parameters.AddWithValue("@edate", edte)
            daH.Fill(datg2)
            If datg2.Rows.Count <> 0 Then
                ' The highest f2 recorded for that date plus one, e.g. 7 becomes 8; with no
                ' invoice on that date the numbering starts at 1.
                txtdailyno.Text = datg2.Rows(0).Item(0).ToString + 1
            Else
                txtdailyno.Text = "1"
            End If
        End If
        If txtid.Text = "" Then
            ' Single quotes in the invoice number are doubled because the number is placed
            ' directly into the SQL text.
            str = "select invno from tblOPDInvoiceheader where invno='" & txtinvno.Text.Replace("'", "''") & "'"
            datg2 = GetDataTable(str, datg2)
            If datg2.Rows.Count <> 0 Then
                ' Answering Yes clears the form for a fresh invoice; either answer stops the save.
                edate = MsgBox("Invoice Number Already Exists.. Do You Want To Add New Invoice? ", MsgBoxStyle.YesNo)
                If edate = vbYes Then
                    PP_Clearall()
                    Exit Sub
                Else
                    Exit Sub
                End If
            End If
        End If

        Dim b As Boolean
        ' Validation runs before the grid check, so a missing patient or doctor is reported first.
        b = PP_Validation()
        If b = False Then
            Exit Sub
        End If
        If dgv.RowCount = 0 Then
            MsgBox("No Product Found...")
            Exit Sub
        Else
            PP_SaveHeader_And_Details()
        End If
    End Sub
    ''' <summary>
    ''' Checks the patient id, then the doctor id, with the "NB" rule. The first failure shows the
    ''' message and Exit Function returns the default False, so the doctor is not checked when the
    ''' patient fails.
    ''' </summary>
    Private Function PP_Validation() As Boolean
        Dim bln As Boolean = PP_ctrlvalid(txtpatientid, "NB")
        If bln = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values", MsgBoxStyle.Critical)
            Exit Function
        End If
        bln = PP_ctrlvalid(txtdocid, "NB")
        If bln = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values", MsgBoxStyle.Critical)
            Exit Function
        End If
        Return True
    End Function
    ''' <summary>
    ''' Passes the control's text and rule to GF_Validate_Values. On failure it colours the control
    ''' light pink and focuses it, then returns the result unchanged.
    ''' </summary>
    Private Function PP_ctrlvalid(ByVal ctrl As Control, ByVal valtype As String) As Boolean
        Dim bytRefVal As Boolean
        bytRefVal = GF_Validate_Values(ctrl.Text, valtype)
        If bytRefVal = False Then
            ctrl.BackColor = Color.LightPink
            ctrl.Focus()
        End If
        Return bytRefVal
    End Function
    ''' <summary>
    ''' Every change to txtid, from typing, loading or clearing, reloads the invoice. PP_Filldetails
    ''' writes back headerid, which the join makes equal to the requested id, so the text is
    ''' unchanged and the event does not repeat.
    ''' </summary>
    Private Sub txtid_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtid.TextChanged
        PP_Filldetails(txtid.Text)

    End Sub

    ''' <summary>
    ''' Recomputes every row's amount as price times quantity, then re-sums the subtotal; e.g. price
    ''' 25 and quantity 4 give 100, and with another row of 50 the subtotal becomes 150.
    ''' </summary>
    Private Sub dgv_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellEndEdit
        Dim sum As Decimal
        For Each drow As DataGridViewRow In dgv.Rows
            drow.Cells("amount").Value = drow.Cells("price").Value * drow.Cells("quantity").Value
            sum = sum + Val(drow.Cells("amount").Value)
        Next
        txtsubtotal.Text = sum
    End Sub

    ''' <summary>
    ''' After a removal the remaining amounts are re-summed as stored, without recomputing price
    ''' times quantity.
    ''' </summary>
    Private Sub dgv_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles dgv.RowsRemoved
        Dim sum As Decimal
        For Each drow As DataGridViewRow In dgv.Rows
            sum = sum + Val(drow.Cells("amount").Value)
        Next
        txtsubtotal.Text = sum
    End Sub
    ''' <summary>
    ''' A user-added row is included in a fresh sum of the stored amounts.
    ''' </summary>
    Private Sub dgv_UserAddedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgv.UserAddedRow
        Dim sum As Decimal
        For Each drow As DataGridViewRow In dgv.Rows
            sum = sum + Val(drow.Cells("amount").Value)
        Next
        txtsubtotal.Text = sum
    End Sub
    ''' <summary>
    ''' Entering the product box shows the lststudent list and fills it through
    ''' PP_FillItemName_Search.
    ''' </summary>
    Private Sub txtproduct_Enter(sender As Object, e As System.EventArgs) Handles txtproduct.Enter
        lststudent.Visible = True
        PP_FillItemName_Search()
    End Sub

End Class
