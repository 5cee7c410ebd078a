' Records and prints payment receipts against one inpatient admission. PP_Filldetails loads the
' admission and patient into the text boxes, then lists that admission's receipts through
' Fill_payment. Every later query filters by the admission id held in txtid. btnsaverec_Click
' checks the payment grid, gets a receipt number from PP_recNo, then PP_Save_Rec writes the header
' and payment-mode rows in one transaction. txtrhid sets the mode: empty means a new receipt, and
' filled (by the edit column click) means an update of that receipt.
Imports System.Data.SqlClient

Public Class ipd_receipt
    Private appPath As String = My.Application.Info.DirectoryPath

    ''' <summary>
    ''' One adapter shared by PP_recNo and PP_Save_Rec; it only carries the select, insert, update
    ''' and delete commands each step builds, and no data is kept in it between calls.
    ''' </summary>
    Dim daH As New SqlDataAdapter

    Private Sub ipd_receipt_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Column 0 is the edit column and column 1 the delete column; each is shown only when the
        ' level label contains the matching permission word.
        If MDIParent1.lbllevel.Text.Contains("EDIT") Then
            dgvreceipt.Columns(0).Visible = True
        End If
        If MDIParent1.lbllevel.Text.Contains("DELETE") Then
            dgvreceipt.Columns(1).Visible = True
        End If

        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.Left = 0
        Me.Top = 0

    End Sub
    Public Sub PP_Filldetails(id As String)

        Dim datatable As New DataTable
        Dim da As New SqlDataAdapter
        ' top 1 keeps a single admission row even if the join to tblpatient matched more than one.
        Dim sql As String = "select top 1 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,a.Disamt from tblIPD_Header a,tblpatient b where a.patient_id=b.id and a.IPD_ID=@id"
        da.SelectCommand = New SqlCommand(sql, GlobalValues.con)
        ' A Nothing id is sent as an empty string, which matches no row and leaves the form as it
        ' was.
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(datatable)
        If datatable.Rows.Count <> 0 Then

            txtid.Text = datatable.Rows(0)("IPD_ID").ToString
            txtpatientid.Text = datatable.Rows(0)("patient_id").ToString

            txtname.Text = datatable.Rows(0)("name").ToString
            txtpid.Text = datatable.Rows(0)("pid").ToString
            txtsn.Text = datatable.Rows(0)("sn").ToString

            ' Must run after txtid is filled, because Fill_payment reads the admission id from
            ' txtid.Text.
            Fill_payment()


        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the receipt list and its total for the admission in txtid. It is called after
    ''' loading, saving and refreshing, so the grid always reflects the database.
    ''' </summary>
    Public Sub Fill_payment()
        dgvreceipt.DataSource = Nothing
        dgvreceipt.RowCount = 0

        Dim total As Decimal
        Label5.Text = total

        Dim datatable As New DataTable
        Dim datatable_payment As New DataTable
        Dim da As New SqlDataAdapter

        ' One row per receipt header: amounts from its payment-mode rows are summed, and the FOR
        ' XML PATH subquery joins them as "; mode (remarks) ", with STUFF dropping the leading
        ' ';'. The header's own paymentdesc comes back as [received], and the joined text takes
        ' the name paymentdesc.
        Dim sql As String = " select a.rh_id,a.USER_ID,a.entrydate,a.rec_sn,SUM(b.amount)amount,a.paymentdesc as [received],STUFF((SELECT '; ' + x.mode +' ('+ x.remarks+') ' FROM tblreceipt_PaymentMode x WHERE a.rh_id=x.rh_id FOR XML PATH('')), 1, 1, '') [paymentdesc],c.userid from tblreceipt_header a, tblreceipt_PaymentMode b,tbluser c where a.user_id=c.id and a.rh_id=b.rh_id and billing_from='IPD' and RefID=@refid group by a.rh_id,USER_ID,entrydate,rec_sn,paymentdesc,userid  order by entrydate asc"

        da.SelectCommand = New SqlCommand(sql, GlobalValues.con)
        da.SelectCommand.Parameters.AddWithValue("@refid", txtid.Text)
        da.Fill(datatable_payment)
        If datatable_payment.Rows.Count <> 0 Then
            For Each dr In datatable_payment.Rows
                With dgvreceipt
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("rhid").Value = dr("rh_id")
                    .Rows(.Rows.Count - 1).Cells("rhUser").Value = dr("USER_ID")
                    .Rows(.Rows.Count - 1).Cells("rhEntry").Value = dr("entrydate")
                    .Rows(.Rows.Count - 1).Cells("rhno").Value = dr("rec_sn")
                    .Rows(.Rows.Count - 1).Cells("rhDesc").Value = dr("paymentdesc")
                    .Rows(.Rows.Count - 1).Cells("rhamt").Value = dr("amount")
                    .Rows(.Rows.Count - 1).Cells("received").Value = dr("received")
                    .Rows(.Rows.Count - 1).Cells("username").Value = dr("userid")
                End With
            Next
            GlobalValues.PP_DGVAutoResize_Global(dgvreceipt)

            ' If there are no receipts, this loop does not run and Label5 keeps the zero set above.
            For Each dr As DataGridViewRow In dgvreceipt.Rows
                ' Val turns each cell value into a number; e.g. receipts of 500 and 250 give a
                ' label of 750.
                total = total + Val(dr.Cells("rhamt").Value)
                Label5.Text = total
            Next
        End If
    End Sub
    ''' <summary>
    ''' Runs the checks, then numbering, then saving, in that order: PP_Save_Rec stores whatever
    ''' txtRec_SN holds.
    ''' </summary>
    Private Sub btnsaverec_Click(sender As System.Object, e As System.EventArgs) Handles btnsaverec.Click
        Dim totalamt As Decimal
        For Each dr As DataGridViewRow In dgvpayment.Rows
            totalamt = totalamt + Val(dr.Cells("paymentamt").Value)
        Next
        ' Rejects a grid whose amounts add up to zero.
        If totalamt = 0 Then
            MsgBox("No Data Found.")
            Exit Sub
        End If
        ' When the grid allows adding rows, a count of 1 means only the blank entry row is there.
        If dgvpayment.RowCount = 1 Then
            MsgBox("No Data Found.")
            Exit Sub
        End If
        PP_recNo()
        PP_Save_Rec()


    End Sub
    ''' <summary>
    ''' Only new receipts get a number; an edited receipt keeps the Rec_SN loaded by the cell click.
    ''' The format is R + year + / + sequence, and the year comes from Convert.ToInt32 on two
    ''' digits, so a year ending in 05 gives "R5".
    ''' </summary>
    Private Sub PP_recNo()
        If txtrhid.Text = "" Then

            Dim sql As String
            Dim datatable As DataTable = New DataTable
            Dim maxdate As Date = Date.Now
            ' The newest header (highest rh_id) whose number contains this year's prefix supplies
            ' the last sequence used.
            sql = "select top 1 rh_id,Rec_SN from tblreceipt_header where Rec_SN like '%R" & Convert.ToInt32(Now.ToString("yy")) & "/%' order by rh_id desc"
            daH.SelectCommand = New SqlCommand(sql, GlobalValues.con)
            daH.Fill(datatable)
            If datatable.Rows.Count <> 0 Then
                Dim strVal As String = datatable.Rows(0).Item(1).ToString
                Dim result As String() = strVal.Split(New String() {"/"}, StringSplitOptions.None)
                ' VB adds a number to the split text, so "R24/17" splits into "R24" and "17" and
                ' becomes "R24/18".
                txtRec_SN.Text = result(0) & "/" & result(1) + 1
            Else
                ' With no receipt yet this year, the sequence starts from 0, so the first number
                ' ends in /1.
                Dim strVal1 As String = "R" & Convert.ToInt32(Now.ToString("yy")) & "/0"
                Dim result1 As String() = strVal1.Split(New String() {"/"}, StringSplitOptions.None)
                txtRec_SN.Text = result1(0) & "/" & result1(1) + 1
            End If
        End If
    End Sub
    Private Sub PP_Save_Rec()

        ' The date picker's text is converted to a Date and reformatted for the entrydate
        ' parameter.
        Dim dt As Date = txtrecdate.Text
        Dim WorkingDateOnly As String = dt.ToString("yyyy-MM-dd HH:mm:ss")

        ' Every insert, update and delete below is enlisted in this transaction on the shared
        ' connection, so a failure rolls back both the header and its payment modes.
        Dim trans As SqlTransaction = GlobalValues.con.BeginTransaction
        Dim rh_id As String
        Dim committed As Boolean = False
        Try
            If txtrhid.Text = "" Then
                Dim sql As String
                'insert new
                sql = "insert into tblreceipt_header values (@userid,@entrydate,@patientid,@recsn,'IPD',@refid,@paymentdesc)"
                ' The same batch returns the new identity, which ExecuteScalar reads as the rh_id
                ' for the payment-mode rows.
                sql += " select scope_identity()"
                daH.InsertCommand = New SqlCommand(sql, GlobalValues.con, trans)
                daH.InsertCommand.Parameters.AddWithValue("@userid", MDIParent1.Label1.Text)
                daH.InsertCommand.Parameters.AddWithValue("@entrydate", WorkingDateOnly)
                daH.InsertCommand.Parameters.AddWithValue("@patientid", txtpatientid.Text)
                daH.InsertCommand.Parameters.AddWithValue("@recsn", txtRec_SN.Text)
                daH.InsertCommand.Parameters.AddWithValue("@refid", txtid.Text)
                daH.InsertCommand.Parameters.AddWithValue("@paymentdesc", txtpaymentdesc.Text)
                Dim ins As Object = daH.InsertCommand.ExecuteScalar()
                rh_id = ins.ToString
            Else
                'update
                Dim sql As String = "update tblreceipt_header set entrydate=@entrydate,paymentdesc=@paymentdesc where rh_id=@rhid"

                daH.UpdateCommand = New SqlCommand(sql, GlobalValues.con, trans)
                daH.UpdateCommand.Parameters.AddWithValue("@entrydate", WorkingDateOnly)
                daH.UpdateCommand.Parameters.AddWithValue("@paymentdesc", txtpaymentdesc.Text)
                daH.UpdateCommand.Parameters.AddWithValue("@rhid", txtrhid.Text)
                daH.UpdateCommand.ExecuteNonQuery()

                rh_id = txtrhid.Text
                ' An update replaces all payment-mode rows: the old ones are deleted here and the
                ' grid rows are inserted again below.
                Dim pmsql As String = "delete from tblreceipt_PaymentMode where rh_id=@rhid"
                daH.DeleteCommand = New SqlCommand(pmsql, GlobalValues.con, trans)
                daH.DeleteCommand.Parameters.AddWithValue("@rhid", rh_id)
                daH.DeleteCommand.ExecuteNonQuery()
            End If
            For Each dr As DataGridViewRow In dgvpayment.Rows
                Dim str, mode, amt As String
                ' Rows whose amount is zero are not saved as payment modes.
                If dr.Cells("paymentamt").Value <> 0 Then
                    mode = dr.Cells("paymentmode").Value
                    amt = dr.Cells("paymentamt").Value
                    str = dr.Cells("paymentremarks").Value

                    Dim str1 As String = "insert into tblreceipt_PaymentMode (rh_id,mode,amount,remarks)"
                    str1 = str1 & " values(@rhid, @mode, @amount, @remarks)"


                    daH.InsertCommand = New SqlCommand(str1, GlobalValues.con, trans)
                    daH.InsertCommand.Parameters.AddWithValue("@rhid", If(rh_id, ""))
                    daH.InsertCommand.Parameters.AddWithValue("@mode", If(mode, ""))
                    daH.InsertCommand.Parameters.AddWithValue("@amount", If(amt, ""))
                    daH.InsertCommand.Parameters.AddWithValue("@remarks", If(str, ""))
                    daH.InsertCommand.ExecuteNonQuery()
                End If
            Next

            trans.Commit()
            ' Set right after Commit so the catch block knows not to call Rollback on a
            ' transaction that is already committed. Errors from printing or refreshing after this
            ' point are only shown.
            committed = True
            txtrhid.Text = rh_id
            GlobalValues.PP_log("IPD_REC_" & txtRec_SN.Text & "")
            ' Prints the receipt just saved, using the rh_id now in txtrhid, before the form is
            ' cleared.
            PP_filldetails_ipdred(txtid.Text, txtrhid.Text)

            ' Clearing txtrhid returns the form to new-receipt mode for the next save.
            dgvpayment.Rows.Clear()
            txtRec_SN.Clear()
            txtrhid.Clear()
            txtpaymentdesc.Clear()
            txtrecdate.Value = DateTime.Now

            Fill_payment()

        Catch ex As Exception
            If committed Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Else
                trans.Rollback()
                MsgBox("Data Not Saved..," + Err.Description + "", MsgBoxStyle.Critical)
            End If
        End Try

        Fill_payment()
    End Sub
    ''' <summary>
    ''' Drops any receipt being edited and returns the entry fields to an empty new receipt.
    ''' </summary>
    Private Sub btnrefreshpayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefreshpayment.Click
        dgvpayment.Rows.Clear()
        txtRec_SN.Clear()
        txtrhid.Clear()
        txtpaymentdesc.Clear()
        txtrecdate.Value = DateTime.Now

        Fill_payment()
    End Sub
    ''' <summary>
    ''' Callers pass text values, which VB converts to Integer at the call. The IPDRECEIPT procedure
    ''' returns two result sets: the first feeds the report table DataTable2 and the second feeds
    ''' DataTable1.
    ''' </summary>
    Public Sub PP_filldetails_ipdred(id As Integer, rhid As Integer)
        Dim datatable As New DataTable
        Dim da As SqlDataAdapter
        Dim cmd As New SqlCommand


        Dim receipt As New ipdreceipt

        Dim ds As New DataSet

        cmd.Connection = GlobalValues.con
        cmd.CommandType = CommandType.StoredProcedure
        cmd.CommandText = "IPDRECEIPT"
        cmd.Parameters.AddWithValue("@intid", id)
        cmd.Parameters.AddWithValue("@rhid", rhid)
        da = New SqlDataAdapter(cmd)
        da.Fill(ds)
        receipt.Database.Tables("DataTable2").SetDataSource(ds.Tables(0))
        receipt.Database.Tables("DataTable1").SetDataSource(ds.Tables(1))

        ' The Print form's viewer shows the filled report.
        Print.crv.ReportSource = receipt
        Print.crv.Show()

        Print.Show()
    End Sub
    Private Sub dgvreceipt_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvreceipt.CellClick
        ' A click on the column header row gives a negative row index and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            ' Editing is allowed only when the cell at index 4 equals MDIParent1.Label1.Text (the
            ' value saved as the receipt's user id) or when the Label4 text contains "admin".
            If dgvreceipt.Rows(e.RowIndex).Cells(4).Value = MDIParent1.Label1.Text Or MDIParent1.Label4.Text.Contains("admin") Then
                Dim datatable As New DataTable
                Dim da As New SqlDataAdapter
                Dim sql As String = "select a.Rec_SN,a.entrydate,a.paymentdesc,b.* from tblreceipt_header a,tblreceipt_PaymentMode b where a.rh_id=b.rh_id and a.rh_id=@rhid"
                da.SelectCommand = New SqlCommand(sql, GlobalValues.con)
                da.SelectCommand.Parameters.AddWithValue("@rhid", If(dgvreceipt.Rows(e.RowIndex).Cells(3).Value, ""))
                da.Fill(datatable)
                If datatable.Rows.Count <> 0 Then
                    ' Adding rows is switched off while filling so that Rows.Count - 1 points at
                    ' the row just added, not at the blank entry row.
                    dgvpayment.AllowUserToAddRows = False
                    dgvpayment.RowCount = 0
                    For Each dr In datatable.Rows
                        With dgvpayment
                            .Rows.Add()
                            .Rows(.Rows.Count - 1).Cells("rh_id").Value = dr("rh_id")
                            .Rows(.Rows.Count - 1).Cells("paymentamt").Value = dr("amount")
                            .Rows(.Rows.Count - 1).Cells("paymentmode").Value = dr("mode")
                            .Rows(.Rows.Count - 1).Cells("paymentremarks").Value = dr("remarks")
                        End With
                    Next
                    dgvpayment.AllowUserToAddRows = True
                    ' Setting txtrhid puts the form into update mode, so the next save rewrites
                    ' this receipt instead of creating one.
                    txtrhid.Text = datatable.Rows(0)("rh_id").ToString
                    txtrecdate.Value = datatable.Rows(0)("entrydate")
                    txtRec_SN.Text = datatable.Rows(0)("Rec_SN").ToString
                    txtpaymentdesc.Text = datatable.Rows(0)("paymentdesc").ToString
                End If

            Else
                MsgBox("Permission Not Available.")
            End If
        End If
        ' Column 2 reprints the receipt whose id sits in the cell at index 3.
        If e.ColumnIndex = 2 Then
            PP_filldetails_ipdred(txtid.Text, dgvreceipt.Rows(e.RowIndex).Cells(3).Value)
        End If

    End Sub
End Class
