' Drives a sales invoice entry form. On load it attaches to the MDI parent, fills the company
' combo box and clears the inputs, and it shows some grid columns only when the user level text
' contains DELETE. PP_add appends product lines from the entry fields to the dgv grid and
' recomputes the subtotal from every grid row each time. PP_Billno proposes the next invoice
' number from tblOPDInvoiceHeader through the shared daH adapter and con connection. The discount
' check box controls whether the percentage field is shown.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.FileIO.FileSystem
Partial Public Class frmSalesInvoiceEntry
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents lstproduct As System.Windows.Forms.ListView
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents pno As System.Windows.Forms.ColumnHeader
    Friend WithEvents PatientName As System.Windows.Forms.ColumnHeader
    Friend WithEvents age As System.Windows.Forms.ColumnHeader
    Friend WithEvents Mobile As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents productid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents did As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtcategory As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Second grid on the form; its column 1 is shown or hidden by the same DELETE check that
    ''' controls column 0 of dgv.
    ''' </summary>
    Friend WithEvents dgvt As System.Windows.Forms.DataGridView
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txttdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txttamount As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txttremark As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txttid As System.Windows.Forms.TextBox
    Friend WithEvents txttmode As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents tedit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents tid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tmode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tremark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tuserid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbtpa As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label

    Private Sub frmSalesInvoiceEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIParent1
        FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog

        ' The combo is filled before PP_Clearall runs, so its item list is already in place when
        ' the fields are reset.
        PP_FillCombo(cmbtpa, "SELECT tpaid,tpaname FROM tbltpacompany", "tpaname", "tpaid")

        PP_Clearall()
        ' Both grid checks test the same level text, so a user sees either both toggled columns or
        ' neither.
        If MDIParent1.lbllevel.Text.Contains("DELETE") Then
            dgv.Columns(0).Visible = True
        Else
            dgv.Columns(0).Visible = False
        End If
        If MDIParent1.lbllevel.Text.Contains("DELETE") Then
            dgvt.Columns(1).Visible = True
        Else
            dgvt.Columns(1).Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Only proposes a number for a new record, when txtid is empty. The year part is the two-digit
    ''' year passed through Convert.ToInt32, so a year ending in 05 gives T5, not T05.
    ''' </summary>
    Private Sub PP_Billno()
        If txtid.Text = "" Then
            Dim strbill_Query As String
            Dim dtt As New DataTable
            Dim dDate As DateTime = Date.Now
            ' The LIKE pattern matches T<year>/ anywhere in invno, and the latest row is chosen by
            ' id, not by the numeric suffix.
            strbill_Query = "select top 1 id,invno from tblOPDInvoiceHeader where invno like '%T" & Convert.ToInt32(Now.ToString("yy")) & "/%' order by id desc"
            daH.SelectCommand = New SqlClient.SqlCommand(strbill_Query, con)
            daH.Fill(dtt)
            If Not dtt.Rows.Count = 0 Then
                Dim RR As String = dtt.Rows(0).Item(1).ToString
                Dim ff As String()
                ff = RR.Split(New String() {"/"}, StringSplitOptions.None)
                ' + binds tighter than &, so ff(1) + 1 is computed as a number before
                ' concatenation: T24/7 becomes T24/8. A non-numeric suffix would make that
                ' conversion throw.
                txtinvno.Text = ff(0) & "/" & ff(1) + 1
                Exit Sub
            Else
                ' With no matching invoice this year, numbering starts from a synthetic /0, so the
                ' first number is, for example, T24/1.
                Dim ssdr As String = "T" & Convert.ToInt32(Now.ToString("yy")) & "/0"
                Dim aa As String()
                aa = ssdr.Split(New String() {"/"}, StringSplitOptions.None)
                txtinvno.Text = aa(0) & "/" & aa(1) + 1
            End If
        End If
    End Sub


    ''' <summary>
    ''' Handles btnadd's Click, despite its name; all the work happens in PP_add.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        PP_add()
    End Sub

    ''' <summary>
    ''' Rejects an empty product id and a quantity of exactly "0". Other values, such as an empty
    ''' box, pass the check, and Val later turns them into 0.
    ''' </summary>
    Private Sub PP_add()

        If txtproductid.Text = "" Then
            MsgBox("Not Product Found..")
            Return
        End If
        If txtqty.Text = "0" Then
            MsgBox("Please Check Qty...")
            Return
        End If

        With dgv
            .Rows.Add()
            ' The productID cell is filled from txtcategory, not from txtproductid.
            .Rows(.Rows.Count - 1).Cells("productID").Value = txtcategory.Text
            .Rows(.Rows.Count - 1).Cells("productname").Value = txtproduct.Text
            .Rows(.Rows.Count - 1).Cells("description").Value = txtdesc.Text
            .Rows(.Rows.Count - 1).Cells("unit").Value = cmbunit.Text
            .Rows(.Rows.Count - 1).Cells("quantity").Value = txtqty.Text
            .Rows(.Rows.Count - 1).Cells("price").Value = txtprice.Text
            ' Val returns 0 for text that does not start with a number. So qty 3 and price 12.5
            ' give 37.5, while a blank price gives 0.
            .Rows(.Rows.Count - 1).Cells("amount").Value = Val(txtqty.Text) * Val(txtprice.Text)
        End With

        PP_DGVAutoResize_Global(dgv)
        Dim sum As Decimal
        ' The sum is rebuilt from all rows rather than adding only the new amount. With an earlier
        ' row of 10 and the new 37.5, the subtotal shows 47.5.
        For Each row As DataGridViewRow In dgv.Rows
            sum = Val(sum) + Val(row.Cells("amount").Value)
        Next

        txtsubtotal.Text = sum
        txtproduct.Clear()
        txtproductid.Clear()
        txtdesc.Clear()
        cmbunit.ResetText()
        ' Quantity returns to "0" and txtproductid is cleared, so pressing add again without
        ' choosing a new product is refused.
        txtqty.Text = "0"
        txtcategory.Clear()
        txtproduct.Focus()
    End Sub

    Private Sub chktotaldiscount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chktotaldiscount.CheckedChanged

        ' Unchecking hides the percentage box and resets it to "0", so a hidden field keeps no
        ' stale discount.
        If chktotaldiscount.Checked Then
            txtdiscountper.Visible = True
        Else
            txtdiscountper.Visible = False
            txtdiscountper.Text = "0"
        End If
    End Sub
End Class
