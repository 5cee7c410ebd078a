' A billing entry form that builds a bill from a package group, ties it to a patient found by
' name, and saves a header row plus one row per line inside one SQL transaction. Loading or
' clearing the form suggests the next invoice number; a non-empty txtheaderid switches saving from
' insert to update. Editing the grid or choosing a package rewrites txtstotal, whose TextChanged
' handler recomputes the grand total. All queries run on the shared connection con, and a
' successful save ends by clearing the form for the next bill.
Imports System.Data
Imports System.Data.SqlClient
Public Class OTBillingEntry
    ''' <summary>
    ''' Shared by PP_Billno, which uses its select command, and PP_delete, which uses its delete
    ''' command inside the save transaction.
    ''' </summary>
    Dim daH As New SqlDataAdapter
    Private Sub OTBillingEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        ' The package combo lists each group once; pp_Fillpackage later loads the lines of
        ' whichever group is selected.
        PP_FillCombo(cmbitem, "select distinct grp from tblpackage", "grp", "grp")
        PP_Textboxsuggest(txtname, "name", "tblpatient")
        ' Clearing also runs PP_Billno, so the invoice box already holds the next number when the
        ' form opens.
        PP_clearALL()
    End Sub
    ''' <summary>
    ''' Suggests the next invoice number as the highest stored invno plus one, for example 41 gives
    ''' 42.
    ''' </summary>
    Private Sub PP_Billno()
        Dim dtstr As New DataTable
        Dim str As String
        str = "select max(invno) from tblbillingheader"

        daH.SelectCommand = New SqlCommand(str, con)
        daH.Fill(dtstr)
        If dtstr.Rows.Count <> 0 Then
            ' On an empty table MAX returns NULL, ToString gives an empty string and Val gives 0,
            ' so the first bill is numbered 1.
            txtchallan.Text = Val(dtstr.Rows(0)(0).ToString) + 1
        Else
            txtchallan.Text = "1"
        End If

    End Sub
    ''' <summary>
    ''' Returns the form to a new-bill state; emptying txtheaderid is what makes the next save
    ''' insert instead of update.
    ''' </summary>
    Private Sub PP_clearALL()
        txtheaderid.Clear()
        txtchallan.Clear()
        DateTime1.Value = Date.Now
        txtpatientid.Clear()
        txtpid.Clear()
        txtname.Clear()
        txtage.Clear()
        txtgender.Clear()
        txtaddress.Clear()
        txtmobile.Clear()
        txtgtotal.Clear()
        cmbpayment.Text = ""
        txtremarks.Clear()
        dgvdetail.DataSource = Nothing
        ' A single row leaves just the grid's placeholder row for manual entry.
        dgvdetail.RowCount = 1
        btnsave.Text = "Save"
        PP_Billno()
    End Sub
    ''' <summary>
    ''' Loads a saved bill by header id: the header joined to its patient, then its lines into the
    ''' grid.
    ''' </summary>
    Sub PP_Filldetails(ByVal id As String)
        Dim dtstr As New DataTable
        Dim dtstr2 As New DataTable
        Dim StrSql As String
        Dim DaS As New SqlDataAdapter
        StrSql = "select a.id,a.invno,a.edate,a.patientid,b.pid,b.name,b.mobile,b.gender,b.age, b.adress, a.total,a.payment,a.remarks from tblbillingheader a, tblpatient b where a.patientid=b.id and a.id=@id"
        DaS.SelectCommand = New SqlCommand(StrSql, con)
        DaS.SelectCommand.Parameters.AddWithValue("@id", id)
        DaS.Fill(dtstr)
        If dtstr.Rows.Count <> 0 Then
            Me.txtheaderid.Text = dtstr.Rows(0)("id").ToString
            Me.txtchallan.Text = dtstr.Rows(0)("invno").ToString
            DateTime1.Value = dtstr.Rows(0)("edate")
            Me.txtpatientid.Text = dtstr.Rows(0)("patientid").ToString
            Me.txtpid.Text = dtstr.Rows(0)("pid").ToString
            Me.txtname.Text = dtstr.Rows(0)("name").ToString
            Me.txtage.Text = dtstr.Rows(0)("age").ToString
            Me.txtgender.Text = dtstr.Rows(0)("gender").ToString
            Me.txtaddress.Text = dtstr.Rows(0)("adress").ToString
            Me.txtmobile.Text = dtstr.Rows(0)("mobile").ToString
            Me.txtgtotal.Text = dtstr.Rows(0)("total").ToString
            Me.cmbpayment.Text = dtstr.Rows(0)("payment").ToString
            Me.txtremarks.Text = dtstr.Rows(0)("remarks").ToString
            ' The Update caption goes with the filled txtheaderid, which sends the next save down
            ' the update path.
            btnsave.Text = "Update"
        End If

        StrSql = "select grp,particular,amount from tblbillingdetails where headerid=@id"
        DaS.SelectCommand = New SqlCommand(StrSql, con)
        DaS.SelectCommand.Parameters.AddWithValue("@id", id)
        DaS.Fill(dtstr2)
        If dtstr2.Rows.Count <> 0 Then
            dgvdetail.DataSource = dtstr2
            ' Column 0 is grp, hidden here but still read by name when the lines are saved.
            dgvdetail.Columns(0).Visible = False
            dgvdetail.Columns(1).Width = 300
            dgvdetail.Columns(2).Width = 120
            Dim sss As Decimal
            For Each rw As DataGridViewRow In dgvdetail.Rows
                sss = sss + Val(rw.Cells("amount").Value)
                ' The running sum is written on every pass, so the box ends holding the total of
                ' all amounts; Val turns an empty cell into 0.
                txtstotal.Text = sss

            Next
        End If

    End Sub
    ''' <summary>
    ''' Replaces the grid with the lines of the selected package group; if the group has no lines
    ''' the grid is left as it was.
    ''' </summary>
    Sub pp_Fillpackage()
        Dim dtsearch As New DataTable
        Dim Strsql As String
        Dim da As New SqlDataAdapter
        Strsql = "select grp,particular,amount from tblpackage where grp=@grp"

        da.SelectCommand = New SqlCommand(Strsql, con)
        da.SelectCommand.Parameters.AddWithValue("@grp", cmbitem.Text)
        da.Fill(dtsearch)
        If dtsearch.Rows.Count <> 0 Then
            Me.dgvdetail.DataSource = dtsearch
            Me.dgvdetail.Columns(0).Visible = False
            Me.dgvdetail.Columns(1).Width = 300
            Me.dgvdetail.Columns(2).Width = 120
            Dim total As Decimal
            For Each rw As DataGridViewRow In dgvdetail.Rows
                total = total + Val(rw.Cells("amount").Value)
                ' Writing the subtotal fires txtstotal_TextChanged, which updates the grand total.
                Me.txtstotal.Text = total

            Next
        End If


    End Sub

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        pp_Fillpackage()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("General SQL Error" & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("General SQL Error" & Err.Description.ToCharArray & "", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("General SQL Error" & Err.Description.ToCharArray & "", MsgBoxStyle.Information)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("General SQL Error" & Err.Description.ToCharArray & "", MsgBoxStyle.Question)
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        ' The lookup runs on every keystroke, but only an exact name match fills the patient
        ' fields.
        PP_Filldetails_Direct(txtname.Text)
    End Sub
    ''' <summary>
    ''' Finds the patient through their appointments, so a patient with no appointment row fills
    ''' nothing and keeps the previous values.
    ''' </summary>
    Sub PP_Filldetails_Direct(ByVal id As String)
        Dim dtstr As New DataTable
        Dim StrSql As String
        Dim DaS As New SqlDataAdapter
        StrSql = "select a.id as[aid],* from tblappointment a, tblpatient b where a.patient_id=b.id and b.name=@name"
        DaS.SelectCommand = New SqlCommand(StrSql, con)
        DaS.SelectCommand.Parameters.AddWithValue("@name", id)
        DaS.Fill(dtstr)
        If dtstr.Rows.Count <> 0 Then

            ' patient_id comes from the appointment row and becomes the patientid saved on the
            ' bill header.
            Me.txtpatientid.Text = dtstr.Rows(0)("patient_id").ToString
            Me.txtpid.Text = dtstr.Rows(0)("pid").ToString
            Me.txtage.Text = dtstr.Rows(0)("age").ToString
            Me.txtgender.Text = dtstr.Rows(0)("gender").ToString
            Me.txtaddress.Text = dtstr.Rows(0)("adress").ToString
            Me.txtmobile.Text = dtstr.Rows(0)("mobile").ToString

        End If
    End Sub
    ''' <summary>
    ''' Removes rows whose every cell is Nothing or an empty string before saving; a row with any
    ''' filled cell is kept, and the placeholder row is never removed.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim rr As Boolean = True
        For Each rw As DataGridViewRow In dgvdetail.Rows
            rr = True
            For i As Integer = 0 To rw.Cells.Count - 1
                If (rw.Cells(i).Value Is Nothing OrElse rw.Cells(i).Value = "") Then

                Else
                    rr = False
                    Exit For
                End If
            Next
            If rr Then
                If Not rw.IsNewRow Then
                    dgvdetail.Rows.Remove(rw)
                End If

            End If

        Next

        PP_SaveHeader_And_Details()
    End Sub
    ''' <summary>
    ''' Saves the header and all lines in one transaction so that a failure in any step rolls back
    ''' the whole bill.
    ''' </summary>
    Private Sub PP_SaveHeader_And_Details()
        Dim tran As SqlTransaction = con.BeginTransaction
        Dim committed As Boolean = False
        Dim DaSave As New SqlDataAdapter
        Dim itemname As String
        Dim Amount As String
        Dim strsql As String
        Dim particular As String

        Dim sid As Object
        Dim TempID As String

        Try


            '========================SAVING HEADER DETAILS============== 
            If txtheaderid.Text = "" Then

                ' The picker text is parsed back to a Date, then sent as month/day/year without
                ' zero padding, so day 5 of month 3 gives 3/5 followed by the year.
                Dim ccdate As Date = DateTime1.Text
                Dim testCdate As String = ccdate.Month.ToString & "/" & ccdate.Day.ToString & "/" & ccdate.Year.ToString

                strsql = "insert into tblbillingheader values (@invno,@edate,@patientid,@total,@discount,@payment,@remarks)"

                ' SCOPE_IDENTITY in the same batch returns the new header id, which ExecuteScalar
                ' hands back to key the detail rows.
                strsql = strsql & " select scope_identity()"
                DaSave.InsertCommand = New SqlCommand(strsql, con, tran)
                DaSave.InsertCommand.Parameters.AddWithValue("@invno", Me.txtchallan.Text)
                DaSave.InsertCommand.Parameters.AddWithValue("@edate", testCdate)
                DaSave.InsertCommand.Parameters.AddWithValue("@patientid", Me.txtpatientid.Text)
                DaSave.InsertCommand.Parameters.AddWithValue("@total", txtstotal.Text)
                DaSave.InsertCommand.Parameters.AddWithValue("@discount", txtdiscount.Text)
                DaSave.InsertCommand.Parameters.AddWithValue("@payment", cmbpayment.Text)
                DaSave.InsertCommand.Parameters.AddWithValue("@remarks", txtremarks.Text)

                sid = DaSave.InsertCommand.ExecuteScalar
                TempID = sid.ToString
            Else
                Dim ccdate As Date = DateTime1.Text
                Dim testCdate As String = ccdate.Month.ToString & "/" & ccdate.Day.ToString & "/" & ccdate.Year.ToString
                strsql = "update tblbillingheader set invno=@invno,edate=@edate,patientid=@patientid,total=@total,discount=@discount,payment=@payment,remarks= @remarks where id=@id"
                DaSave.UpdateCommand = New SqlCommand(strsql, con, tran)
                DaSave.UpdateCommand.Parameters.AddWithValue("@invno", Me.txtchallan.Text)
                DaSave.UpdateCommand.Parameters.AddWithValue("@edate", testCdate)
                DaSave.UpdateCommand.Parameters.AddWithValue("@patientid", Me.txtpatientid.Text)
                DaSave.UpdateCommand.Parameters.AddWithValue("@total", Me.txtstotal.Text)
                DaSave.UpdateCommand.Parameters.AddWithValue("@discount", Me.txtdiscount.Text)
                DaSave.UpdateCommand.Parameters.AddWithValue("@payment", cmbpayment.Text)
                DaSave.UpdateCommand.Parameters.AddWithValue("@remarks", txtremarks.Text)
                DaSave.UpdateCommand.Parameters.AddWithValue("@id", txtheaderid.Text)
                DaSave.UpdateCommand.ExecuteNonQuery()
                TempID = txtheaderid.Text

                ' Deleting the old lines on the same transaction lets the loop below insert the
                ' grid's current lines as the full replacement set.
                PP_delete(tran)

            End If

            '=======================SAVING THE BILLING DETAILS 
            For Each rw As DataGridViewRow In dgvdetail.Rows
                ' The grid's empty new-row placeholder is not a bill line.
                If rw.IsNewRow Then Continue For
                ' A missing group is sent as an empty string at the @grp parameter below.
                itemname = rw.Cells("grp").Value
                If (IsDBNull(rw.Cells("amount").Value) OrElse rw.Cells("amount").Value Is Nothing OrElse rw.Cells("amount").Value.ToString.Trim = "") Then
                    ' An empty amount is stored as 0 and an empty particular as a single space.
                    Amount = "0"
                Else
                    Amount = rw.Cells("amount").Value
                End If

                If (IsDBNull(rw.Cells("particular").Value) OrElse rw.Cells("particular").Value Is Nothing OrElse rw.Cells("particular").Value.ToString.Trim = "") Then
                    particular = " "
                Else
                    particular = rw.Cells("particular").Value
                End If
                strsql = "insert into tblbillingdetails (headerid,grp,particular,amount)"
                strsql = strsql & " values(@headerid,@grp,@particular,@amount)"
                ' A new command is built per line because each carries its own parameter values;
                ' all share the transaction.
                DaSave.InsertCommand = New SqlCommand(strsql, con, tran)
                DaSave.InsertCommand.Parameters.AddWithValue("@headerid", TempID)
                DaSave.InsertCommand.Parameters.AddWithValue("@grp", If(itemname, ""))
                DaSave.InsertCommand.Parameters.AddWithValue("@particular", particular)
                DaSave.InsertCommand.Parameters.AddWithValue("@amount", Amount)
                DaSave.InsertCommand.ExecuteNonQuery()

            Next
            MsgBox("Data Saved")

            tran.Commit()
            ' The flag separates a failure before the commit, which must be rolled back, from one
            ' during printing or clearing, when the bill is already stored.
            committed = True

            Dim printreceipt As String
            printreceipt = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)
            If (printreceipt = vbYes) Then
                ' The Print form is given the saved header id, which for a new bill is the
                ' identity value returned above.
                Call Print.PP_filldetails_OTBILLING(TempID)
                Print.Show()
            End If
            PP_clearALL()

        Catch ex As Exception
            If committed Then
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Else
                ' Rollback undoes the header insert or update together with any detail rows
                ' already written.
                tran.Rollback()
                MsgBox("Data Not Saved..," & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
            End If

        End Try
    End Sub
    ''' <summary>
    ''' Deletes every line of the bill in txtheaderid; it must receive the caller's transaction so
    ''' the deletion is undone if the save fails.
    ''' </summary>
    Private Sub PP_delete(ByVal tran As SqlTransaction)
        Dim delstregis As String
        delstregis = "delete from tblbillingdetails where headerid=@headerid"
        daH.DeleteCommand = New SqlCommand(delstregis, con, tran)
        daH.DeleteCommand.Parameters.AddWithValue("@headerid", txtheaderid.Text)

        daH.DeleteCommand.ExecuteNonQuery()
    End Sub
  
    ''' <summary>
    ''' After any cell edit, re-adds the amount column of every row, counting empty or null amounts,
    ''' including the placeholder row's, as 0.
    ''' </summary>
    Private Sub dgvdetail_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvdetail.CellEndEdit
        Dim rate As Decimal
        Dim amount As Decimal
        For Each rw As DataGridViewRow In dgvdetail.Rows
            If (IsDBNull(rw.Cells("amount").Value) OrElse rw.Cells("amount").Value Is Nothing OrElse rw.Cells("amount").Value.ToString.Trim = "") Then
                amount = "0"
            Else
                amount = rw.Cells("amount").Value
            End If
            rate = Val(rate) + (Convert.ToDouble(amount))
            ' As in the other grid loops, the last write holds the full sum, and it triggers the
            ' grand total update.
            Me.txtstotal.Text = rate
        Next
    End Sub
    Private Sub txtstotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtstotal.TextChanged
        ' Grand total is subtotal minus discount, for example 1500 minus 200 gives 1300; Val reads
        ' an empty discount as 0.
        txtgtotal.Text = (Val(txtstotal.Text) - Val(txtdiscount.Text))
    End Sub

    Private Sub txtdiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiscount.TextChanged
        ' The same formula runs from both boxes, so changing either the subtotal or the discount
        ' keeps the grand total current.
        txtgtotal.Text = (Val(txtstotal.Text) - Val(txtdiscount.Text))
    End Sub

    Private Sub txtgender_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgender.TextChanged
        ' Only the exact text Male selects the male button; any other value, including an empty
        ' one, selects female.
        If txtgender.Text = "Male" Then
            Me.rbmale.Checked = True
        Else
            Me.rbfemale.Checked = True
        End If
    End Sub


    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        ' Starts a fresh bill, discarding unsaved entries and suggesting the next invoice number.
        PP_clearALL()
    End Sub

  
End Class
