' Shows one IPD admission and acts as the starting point for the screens and printouts of that
' admission. PP_Filldetails loads the admission's patient, ward, bed, doctor and TPA names, and
' puts its id in txtid. Each button checks txtid through PP_HasAdmission, then passes the id
' either to another screen's fill method or to a Print fill method before showing Print. The
' receipt list is re-read when it drops down and before printing when nothing is selected, so
' receipts saved after loading still appear.
Imports System.Data.SqlClient

''' <summary>
''' The screen of one IPD admission. PP_Filldetails(IPD_ID) shows it; the buttons open the IPD
''' screens for it through their own fill methods and print its forms through Print.
''' </summary>
Public Class ipdupdate

    ' Its callers open it with a plain Show: it joins MDIParent1 before its window exists, since
    ' Mono keeps painting a closed MDI child that got its parent only after being shown.
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MDIParent1
    End Sub

    Private Sub ipdupdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
    End Sub

    Public Sub PP_Filldetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        ' The where clause joins every lookup table, so an admission with no matching ward, bed,
        ' doctor or TPA row returns no row and falls to "No Data".
        Dim sql As String = "select top 1 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,a.incco,b.pid,b.name,b.mobile,d.wname,e.bname,f.hdname,i.tpaname from tblIPD_Header a,tblpatient b,tblward d,tblbed e,tblhospital_doctors f,tbltpacompany i where a.patient_id=b.id and a.ward=d.wid and a.bed=e.bedid and a.kp=f.hdid and a.incco=i.tpaid and a.IPD_ID=@id"
        da.SelectCommand = New SqlCommand(sql, con)
        ' A Nothing id is sent as an empty string so the parameter always has a value.
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            Dim r As DataRow = dt.Rows(0)
            txtid.Text = r("IPD_ID").ToString
            txtpatientid.Text = r("patient_id").ToString
            txtsn.Text = r("SN").ToString
            txtpid.Text = r("pid").ToString
            txtname.Text = r("name").ToString
            txtmobile.Text = r("mobile").ToString
            txtadmit.Text = r("admit").ToString
            txtward.Text = r("wname").ToString
            txtbed.Text = r("bname").ToString
            txtdoctor.Text = r("hdname").ToString
            txttpaid.Text = r("incco").ToString
            txttpa.Text = r("tpaname").ToString
            txtdischarge.Text = r("discharge").ToString
            ' This must run after txtid is set, because PP_FillReceipts reads the id from txtid.
            PP_FillReceipts()
        Else
            ' Only txtid is cleared, which makes PP_HasAdmission block every button. The other
            ' boxes keep the values of the previous admission.
            txtid.Clear()
            MsgBox("No Data", MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' The admission's receipts (ipd_receipt saves them with billing_from 'IPD' and RefID = IPD_ID).
    ''' </summary>
    Private Sub PP_FillReceipts()
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        ' Ordering by rh_id lists the receipts in saving order, and the first one is selected by
        ' default.
        da.SelectCommand = New SqlCommand("select rh_id,Rec_SN from tblreceipt_header where billing_from='IPD' and RefID=@id order by rh_id", con)
        da.SelectCommand.Parameters.AddWithValue("@id", txtid.Text)
        da.Fill(dt)
        cmbreceipt.DataSource = dt
        cmbreceipt.DisplayMember = "Rec_SN"
        cmbreceipt.ValueMember = "rh_id"
    End Sub

    Private Sub cmbreceipt_DropDown(sender As Object, e As EventArgs) Handles cmbreceipt.DropDown
        ' The guard skips the query when no admission is loaded.
        If txtid.Text <> "" Then PP_FillReceipts()
    End Sub

    Private Function PP_HasAdmission() As Boolean
        If txtid.Text = "" Then
            MsgBox("No Data Found.")
            Return False
        End If
        Return True
    End Function

    ' Each screen is closed first so it opens fresh for this admission (dischargeticket and
    ' dischargesummary_new append the admission to their grid and read row 0), then shown in
    ' MDIParent1 (its Load fills its lists) and filled.
    Private Sub btncharges_Click(sender As Object, e As EventArgs) Handles btncharges.Click
        If PP_HasAdmission() = False Then Exit Sub
        ipd_charges.Close()
        MDIParent1.PP_Show(ipd_charges)
        ipd_charges.PP_Filldetails(txtid.Text)
    End Sub

    Private Sub btnreceipt_Click(sender As Object, e As EventArgs) Handles btnreceipt.Click
        If PP_HasAdmission() = False Then Exit Sub
        ipd_receipt.Close()
        MDIParent1.PP_Show(ipd_receipt)
        ipd_receipt.PP_Filldetails(txtid.Text)
    End Sub

    Private Sub btnrefund_Click(sender As Object, e As EventArgs) Handles btnrefund.Click
        If PP_HasAdmission() = False Then Exit Sub
        ipd_refund.Close()
        MDIParent1.PP_Show(ipd_refund)
        ipd_refund.PP_Filldetails(txtid.Text)
    End Sub

    Private Sub btnpres_Click(sender As Object, e As EventArgs) Handles btnpres.Click
        If PP_HasAdmission() = False Then Exit Sub
        ipd_pres_entry.Close()
        MDIParent1.PP_Show(ipd_pres_entry)
        ipd_pres_entry.PP_Filldetails(txtid.Text)
    End Sub

    Private Sub btndischargeticket_Click(sender As Object, e As EventArgs) Handles btndischargeticket.Click
        If PP_HasAdmission() = False Then Exit Sub
        dischargeticket.Close()
        MDIParent1.PP_Show(dischargeticket)
        dischargeticket.PP_Filldetails_ipddetails(txtid.Text)
    End Sub

    Private Sub btndischargesummary_Click(sender As Object, e As EventArgs) Handles btndischargesummary.Click
        If PP_HasAdmission() = False Then Exit Sub
        dischargesummary_new.Close()
        MDIParent1.PP_Show(dischargesummary_new)
        dischargesummary_new.PP_Filldetails_ipddetails(txtid.Text)
    End Sub

    Private Sub btnedit_Click(sender As Object, e As EventArgs) Handles btnedit.Click
        If PP_HasAdmission() = False Then Exit Sub
        addnewipd.Close()
        MDIParent1.PP_Show(addnewipd)
        addnewipd.PP_Filldetails(txtid.Text)
    End Sub

    Private Sub btnprintadmission_Click(sender As Object, e As EventArgs) Handles btnprintadmission.Click
        If PP_HasAdmission() = False Then Exit Sub
        ' Print is filled before it is shown, so it opens with the report already loaded. These
        ' forms use the admission id.
        Print.PP_filldetails_ipd_registration(txtid.Text)
        Print.Show()
    End Sub

    Private Sub btnprintriskbond1_Click(sender As Object, e As EventArgs) Handles btnprintriskbond1.Click
        If PP_HasAdmission() = False Then Exit Sub
        Print.PP_filldetails_ipd_riskbond(txtid.Text)
        Print.Show()
    End Sub

    Private Sub btnprintriskbond2_Click(sender As Object, e As EventArgs) Handles btnprintriskbond2.Click
        If PP_HasAdmission() = False Then Exit Sub
        Print.PP_filldetails_ipd_riskbond2(txtid.Text)
        Print.Show()
    End Sub

    Private Sub btnprintreceipt_Click(sender As Object, e As EventArgs) Handles btnprintreceipt.Click
        If PP_HasAdmission() = False Then Exit Sub
        If cmbreceipt.SelectedValue Is Nothing Then PP_FillReceipts() 'a receipt saved since the hub was filled
        ' If nothing is selected even after the refresh, the admission has no receipts.
        If cmbreceipt.SelectedValue Is Nothing Then
            MsgBox("No Data Found.")
            Exit Sub
        End If
        ' The selected value is rh_id, the ValueMember, not the displayed Rec_SN.
        Print.PP_filldetails_ipd_receipt(cmbreceipt.SelectedValue.ToString)
        Print.Show()
    End Sub

    Private Sub btnprintdischarge_Click(sender As Object, e As EventArgs) Handles btnprintdischarge.Click
        If PP_HasAdmission() = False Then Exit Sub
        Print.PP_filldetails_Dischargesum(txtid.Text)
        Print.Show()
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
