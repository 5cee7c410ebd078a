' Builds three OPD billing reports from SQL Server and shows them in a Crystal Reports viewer on
' an MDI child form. On load it fills the lookup combos for user, doctor, TPA, category and test.
' Each report button then reads the two date pickers, appends one "and ..." clause and one
' parameter for each checked filter box, and runs the query on the shared connection con. The
' resulting DataTable is bound to one of three report objects held in fields, and that report is
' shown in crv.
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Public Class testmisreport
    ''' <summary>
    ''' The three report documents are created once with the form and reused on every click; each
    ''' run only rebinds their data source.
    ''' </summary>
    Dim receipt As New testmisreport_detailed
    Dim receipt2 As New testmisreport_cat_pro
    Dim refdetail As New recptreport
    Private Sub testmisreport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        Me.Left = 0
        Me.Top = 0

        ' These lists supply the SelectedValue that a checked filter box later passes as a query
        ' parameter; txttest is read by its Text instead.
        PP_FillCombo(cmbuser, "select userid, id from tbluser", "userid", "id")
        PP_FillCombo(cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")
        PP_FillCombo(cmbtpa, "SELECT tpaid,tpaname FROM tbltpacompany", "tpaname", "tpaid")
        PP_FillCombo(cmbcategory, "SELECT pcid,pcname FROM tblparticular_category order by pcname asc", "pcname", "pcid")
        PP_FillCombo(txttest, "SELECT id,name FROM tblparticular order by name asc", "name", "id")
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        PP_filldetails_opd_receipt()
    End Sub
    Public Sub PP_filldetails_opd_receipt()
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim cmd As New SqlCommand
        Dim stdate1, enddate1 As DateTime
        Dim type1, type2, type3, type4, type5, strsql As String
        stdate1 = CDate(dtp1.Text)
        ' The date is spliced into the SQL as text in month/day/year order, so 7 March 2024
        ' becomes '3/7/2024'.
        Dim sd As String = stdate1.Month.ToString + "/" + stdate1.Day.ToString + "/" + stdate1.Year.ToString
        ' "1" - 1 evaluates to 0, so no days are added; BETWEEN on the date-only CONVERT of edate
        ' still includes the whole end day.
        enddate1 = CDate(dtp2.Text).AddDays("1" - 1)
        Dim ed As String = enddate1.Month.ToString + "/" + enddate1.Day.ToString + "/" + enddate1.Year.ToString
        type1 = ""
        type2 = ""
        type3 = ""
        type4 = ""
        type5 = ""
        ' Unchecked boxes leave their clause empty. A checked box needs an item selected in its
        ' combo, since SelectedValue is converted with ToString.
        If cbdoctor.Checked = True Then
            type4 = "and e.hdid=@doctor "
            cmd.Parameters.AddWithValue("@doctor", cmbdoctor.SelectedValue.ToString)
        End If
        If cbtpa.Checked = True Then
            type3 = "and g.tpaid=@tpa "
            cmd.Parameters.AddWithValue("@tpa", cmbtpa.SelectedValue.ToString)
        End If
        If cbstatus.Checked = True Then
            ' This filter needs no parameter: it keeps only invoices whose total differs from the
            ' amount paid.
            type2 = "and a.Total<>a.paidamount "
        End If
        If cbuser.Checked = True Then
            type1 = "and d.id=@user "
            cmd.Parameters.AddWithValue("@user", cmbuser.SelectedValue.ToString)
        End If

        ' The tables are inner-joined in WHERE, so an invoice gives one row per receipt and is
        ' left out if it has no receipt or no matching doctor or TPA row. The FOR XML PATH
        ' subquery joins product names as '; X; Y', and STUFF removes the first character, leaving
        ' ' X; Y'.
        strsql = "select a.invno,a.clientid,a.edate,a.disper,a.othercharges,d.userid,d.id, a.paidamount,a.paymenttype,a.remarks,a.subtotal,a.discount,a.total,a.balance,a.status,a.due,c.id,c.pid,c.name,c.adress,c.mobile,c.age,c.gender,a.updatedate,STUFF((SELECT '; ' + x.productname FROM tblopdinvoicedetails x WHERE a.id=x.headerid FOR XML PATH('')), 1, 1, '') [productname],e.hdname,g.tpaname, b.tdate,b.tamount,b.tmode from tblopdinvoiceheader a,tblOPDInvoicereceipt b,tblpatient c, tbluser d,tblhospital_doctors e,tbltpacompany g where a.f3=g.tpaid and a.clientid=c.id and a.f1=e.hdid and a.userid=d.id and a.id=b.headerid and CONVERT(date,a.edate,111) between '" & sd & "' and '" & ed & "' " & type1 & type2 & type3 & type4 & type5 & " order by a.id"
        cmd.CommandText = strsql
        cmd.Connection = con
        da.SelectCommand = cmd
        ' Fill opens con if it is closed and returns it to that state afterwards.
        da.Fill(dt)
        ' An empty result clears the viewer and shows a message.
        If dt.Rows.Count <> 0 Then
            receipt.SetDataSource(dt)
            crv.ReportSource = receipt
            crv.Show()
        Else
            crv.ReportSource = Nothing
            MsgBox("No Data Found.")
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim cmd As New SqlCommand

        Dim stdate1, enddate1 As DateTime
        Dim type1, type2, type3, type4, type7, type8, strsql As String
        stdate1 = CDate(dtp1.Text)
        Dim sd As String = stdate1.Month.ToString + "/" + stdate1.Day.ToString + "/" + stdate1.Year.ToString
        enddate1 = CDate(dtp2.Text).AddDays("1" - 1)
        Dim ed As String = enddate1.Month.ToString + "/" + enddate1.Day.ToString + "/" + enddate1.Year.ToString
        type1 = ""
        type2 = ""
        type3 = ""
        type4 = ""
        type7 = ""
        type8 = ""

        If cbdoctor.Checked = True Then
            type4 = "and e.hdid=@doctor "
            cmd.Parameters.AddWithValue("@doctor", cmbdoctor.SelectedValue.ToString)
        End If
        If cbtpa.Checked = True Then
            type3 = "and g.tpaid=@tpa "
            cmd.Parameters.AddWithValue("@tpa", cmbtpa.SelectedValue.ToString)
        End If
        If cbstatus.Checked = True Then
            type2 = "and a.Total<>a.paidamount "
        End If
        If cbuser.Checked = True Then
            type1 = "and d.id=@user "
            cmd.Parameters.AddWithValue("@user", cmbuser.SelectedValue.ToString)
        End If
        ' The join b.productid=f.pcid shows that a detail line's productid holds a category id, so
        ' the category filter is compared against that column.
        If cbcat.Checked = True Then
            type7 = "and b.productid=@category "
            cmd.Parameters.AddWithValue("@category", cmbcategory.SelectedValue.ToString)
        End If
        If cbtest.Checked = True Then
            ' The test filter matches the product name against the combo's displayed text, not an
            ' id.
            type8 = "and b.productname=@test "
            cmd.Parameters.AddWithValue("@test", txttest.Text)
        End If
        ' Unlike the receipt report, this query yields one row per invoice detail line, with its
        ' amount and category name.
        strsql = "select a.id,a.invno,a.clientid,a.edate,d.userid,d.id,a.remarks,c.pid,c.name,c.adress,c.mobile,c.age,c.gender,b.productname,f.pcname,b.amount,e.hdname,g.tpaname from tblopdinvoiceheader a,tblOPDInvoiceDetails b,tblpatient c, tbluser d,tblhospital_doctors e,tblparticular_category f,tbltpacompany g where a.f3=g.tpaid and b.productid=f.pcid and a.id=b.headerid and a.clientid=c.id and a.f1=e.hdid and a.userid=d.id and CONVERT(date,a.edate,111) between '" & sd & "' and '" & ed & "' " & type1 & type2 & type3 & type4 & type7 & type8 & " order by a.id"
        cmd.CommandText = strsql
        cmd.Connection = con
        da.SelectCommand = cmd
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            receipt2.SetDataSource(dt)
            crv.ReportSource = receipt2
            crv.Show()
        Else
            crv.ReportSource = Nothing
            MsgBox("No Data Found.")
        End If

    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub crv_Load(sender As System.Object, e As System.EventArgs) Handles crv.Load

    End Sub

    Private Sub GroupBox1_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        PP_filldetails_refdetail()
    End Sub
    Public Sub PP_filldetails_refdetail()
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim cmd As New SqlCommand
        Dim stdate1, enddate1 As DateTime
        Dim type1, type2, type3, type4, strsql As String
        stdate1 = CDate(dtp1.Text)
        Dim sd As String = stdate1.Month.ToString + "/" + stdate1.Day.ToString + "/" + stdate1.Year.ToString
        ' No day shift is applied here, and this query filters on the receipt date tdate, so a
        ' payment is counted in the period it was taken, whatever the invoice date.
        enddate1 = CDate(dtp2.Text)
        Dim ed As String = enddate1.Month.ToString + "/" + enddate1.Day.ToString + "/" + enddate1.Year.ToString
        type1 = ""
        type2 = ""
        type3 = ""
        type4 = ""

        If cbdoctor.Checked = True Then
            ' Doctor and TPA tables are not joined in this query, so their filters compare the
            ' header's f1 and f3 columns directly.
            type4 = "and a.f1=@doctor "
            cmd.Parameters.AddWithValue("@doctor", cmbdoctor.SelectedValue.ToString)
        End If
        If cbtpa.Checked = True Then
            type3 = "and a.f3=@tpa "
            cmd.Parameters.AddWithValue("@tpa", cmbtpa.SelectedValue.ToString)
        End If
        If cbuser.Checked = True Then
            ' The user filter checks who took the receipt (b.tuserid), not who created the invoice
            ' as in the other two reports.
            type1 = "and b.tuserid=@user "
            cmd.Parameters.AddWithValue("@user", cmbuser.SelectedValue.ToString)
        End If
        ' Newest receipts come first, and tid breaks ties between receipts with the same tdate.
        strsql = "select a.id,a.invno,a.edate,c.name,c.Age,c.gender,d.Userid,b.tid,[tdate],[tamount],[tremark],[tuserid],[tmode] from tblopdinvoiceheader a,tblOPDInvoicereceipt b,tblpatient c, tbluser d where a.clientid=c.id and b.tuserid=d.id and a.id=b.headerid and convert(date, tdate, 105) between '" & sd & "' and '" & ed & "' " & type1 & type2 & type3 & type4 & " order by tdate desc,tid desc"
        cmd.CommandText = strsql
        cmd.Connection = con
        da.SelectCommand = cmd
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            refdetail.SetDataSource(dt)
            ' The report parameters get the raw picker text, to show the chosen period on the
            ' report.
            refdetail.SetParameterValue("sdt", dtp1.Text)
            refdetail.SetParameterValue("edt", dtp2.Text)
            crv.ReportSource = refdetail
            crv.Show()
        Else
            crv.ReportSource = Nothing
            MsgBox("No Data Found.")
        End If
    End Sub
End Class
