' Records refunds against one inpatient admission in an MDI child form backed by the tblipdrefund
' table. PP_Filldetails is called from outside with an IPD id: it loads the admission and patient
' fields and then calls fill_refund, which rebuilds the grid for txtid and totals the amounts into
' Label5. Clicking grid column 0 copies a row into the entry fields, and column 1 opens the Print
' form for that refund. Button11 inserts a new refund when txtrefundid is empty, numbering it
' through PP_refNo, and otherwise updates the selected one; either way it clears the inputs and
' reloads the grid.
Imports System.Data.SqlClient
Public Class ipd_refund
    ''' <summary>
    ''' Adapter kept at form level but used only by PP_refNo to read the latest refund row.
    ''' </summary>
    Dim daH As New SqlDataAdapter
    Private Sub ipd_refund_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Columns 0 and 1 show only when the parent's level text contains EDIT or DELETE
        ' respectively; CellClick uses column 0 for editing and column 1 for printing.
        If MDIParent1.lbllevel.Text.Contains("EDIT") = True Then
            Me.dgvrefund.Columns(0).Visible = True
        End If
        If MDIParent1.lbllevel.Text.Contains("DELETE") = True Then
            Me.dgvrefund.Columns(1).Visible = True
        End If

        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Left = 0
        Me.Top = 0
    End Sub
    Sub PP_Filldetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim cmdstring As String = "select top 1 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,a.Disamt from tblIPD_Header a,tblpatient b where a.patient_id=b.id and a.IPD_ID=@ipdid"
        da.SelectCommand = New SqlCommand(cmdstring, con)
        ' If() turns a Nothing id into an empty string so the parameter is never null; an id with
        ' no match leaves the text boxes and grid as they were.
        da.SelectCommand.Parameters.AddWithValue("@ipdid", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtid.Text = dt.Rows(0).Item("IPD_ID").ToString
            txtpatientid.Text = dt.Rows(0).Item("patient_id").ToString
            txtname.Text = dt.Rows(0).Item("name").ToString
            txtpid.Text = dt.Rows(0).Item("pid").ToString
            txtsn.Text = dt.Rows(0).Item("sn").ToString
            fill_refund()

        End If
    End Sub
    Private Sub fill_refund()
        ' The grid is unbound before rows are added by hand, since Rows.Add is not allowed while a
        ' DataSource is set.
        dgvrefund.DataSource = Nothing
        dgvrefund.RowCount = 0
        Dim dt As New DataTable
        Dim temp As New DataTable
        Dim da As New SqlDataAdapter
        Dim cmdstring As String = "select * from tblipdrefund where IPD_ID=@ipdid"
        da.SelectCommand = New SqlCommand(cmdstring, con)
        da.SelectCommand.Parameters.AddWithValue("@ipdid", txtid.Text)
        da.Fill(temp)
        ' With no refunds the grid is left empty but Label5 keeps whatever total it showed before.
        If temp.Rows.Count <> 0 Then

            For Each r As DataRow In temp.Rows
                With dgvrefund
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("refundid").Value = r.Item("refundid")
                    .Rows(.Rows.Count - 1).Cells("refundno").Value = r.Item("refundno")
                    .Rows(.Rows.Count - 1).Cells("refunduser").Value = r.Item("userid")
                    .Rows(.Rows.Count - 1).Cells("refundedate").Value = r.Item("refundedate")
                    .Rows(.Rows.Count - 1).Cells("refundamt").Value = r.Item("refundamt")
                    .Rows(.Rows.Count - 1).Cells("refundmode").Value = r.Item("refundmode")

                End With
            Next
            GlobalValues.PP_DGVAutoResize_Global(dgvrefund)
            Dim totalsum As Decimal
            For Each row As DataGridViewRow In dgvrefund.Rows
                ' Val reads each cell as a number, so amounts 100 and 250.5 give a running total
                ' of 350.5; Label5 is rewritten on each pass and ends with the full sum.
                totalsum = Val(totalsum) + Val(row.Cells("refundamt").Value)
                Me.Label5.Text = totalsum
            Next
        Else
        End If

    End Sub
    ''' <summary>
    ''' Cell indices follow the column order in the designer: 2 refundid, 5 refundno, 6 refundamt, 7
    ''' refundmode. Reordering the columns breaks this handler and the print call.
    ''' </summary>
    Private Sub dgvrefund_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvrefund.CellClick
        ' Header clicks arrive with RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            ' A filled txtrefundid switches Button11 from insert to update.
            txtrefundid.Text = dgvrefund.Rows(e.RowIndex).Cells(2).Value
            txtrefundno.Text = dgvrefund.Rows(e.RowIndex).Cells(5).Value
            txtrefundamt.Text = dgvrefund.Rows(e.RowIndex).Cells(6).Value
            txtrefundmode.Text = dgvrefund.Rows(e.RowIndex).Cells(7).Value


        ElseIf e.ColumnIndex = 1 Then
            ' The refundid cell is what the Print form receives.
            Print.PP_filldetails_ipd_refund(dgvrefund.Rows(e.RowIndex).Cells(2).Value)
            Print.Show()
        End If
    End Sub
    ''' <summary>
    ''' Next refund number comes from the highest refundid across all admissions, with the prefix
    ''' kept and the part after "/" raised by one. For example, "RF24/7" becomes "RF24/8". With an
    ''' empty table, "RF" plus the two-digit year (as an integer, so "05" becomes 5) and "/0" gives
    ''' ".../1".
    ''' </summary>
    Private Sub PP_refNo()
        Dim n As DateTime = DateTime.Now
        If txtrefundid.Text = "" Then
            Dim ds As New DataTable
            Dim cmdstring As String = "SELECT top 1 refundid,refundno FROM tblipdrefund order by refundid desc"
            daH.SelectCommand = New SqlCommand(cmdstring, con)
            daH.Fill(ds)
            If ds.Rows.Count <> 0 Then
                Dim pp = ds.Rows(0).Item(1).ToString
                Dim split = pp.Split(New String() {"/"}, StringSplitOptions.None)
                ' split(1) + 1 adds numerically because VB converts the string part, so a
                ' non-numeric tail throws here.
                Me.txtrefundno.Text = split(0) & "/" & (split(1) + 1)
            Else
                Dim str As String = "RF" & Convert.ToInt32(Now.ToString("yy")) & "/0"

                Dim split = str.Split(New String() {"/"}, StringSplitOptions.None)
                Me.txtrefundno.Text = split(0) & "/" & (split(1) + 1)
            End If

        End If
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If txtrefundid.Text = "" Then
            ' The number is generated just before the insert, overwriting any text in txtrefundno.
            PP_refNo()
            Dim da As New SqlDataAdapter
            Dim sqlstring As String
            Try
                Dim n1 As Date = txtrefunddate.Value
                ' The date is sent as a formatted string rather than a Date parameter.
                Dim d1 As String = n1.ToString("yyyy-MM-dd HH:mm:ss")

                ' Without a column list, these six values must match the table's insertable
                ' columns in order.
                sqlstring = "insert into tblipdrefund values (@ipdid,@userid,@refundedate,@refundno,@refundamt,@refundmode)"
                da.InsertCommand = New SqlCommand(sqlstring, con)
                da.InsertCommand.Parameters.AddWithValue("@ipdid", Me.txtid.Text)
                da.InsertCommand.Parameters.AddWithValue("@userid", MDIParent1.Label1.Text)
                da.InsertCommand.Parameters.AddWithValue("@refundedate", d1)
                da.InsertCommand.Parameters.AddWithValue("@refundno", txtrefundno.Text)
                da.InsertCommand.Parameters.AddWithValue("@refundamt", txtrefundamt.Text)
                da.InsertCommand.Parameters.AddWithValue("@refundmode", txtrefundmode.Text)
                ' ExecuteNonQuery needs con already open, unlike Fill, which opens and closes a
                ' closed connection itself.
                da.InsertCommand.ExecuteNonQuery()
                GlobalValues.PP_log("IPD_REFENTRY_" & txtrefundno.Text & "")
                MsgBox("Data Saved Successfully")
                Me.txtrefundid.Clear()
                Me.txtrefundno.Clear()
                Me.txtrefunddate.Value = Date.Now
                ' Inputs are reset so the next click is treated as a new refund.
                Me.txtrefundamt.Text = "0"
                Me.txtrefundmode.ResetText()

                fill_refund()

            Catch ex As Exception
                ' Err.Description carries the message of the exception just caught.
                MsgBox("Data Not Saved..," + Err.Description + "", MsgBoxStyle.Critical)
            End Try
        Else
            Dim da As New SqlDataAdapter
            Dim sqlstring As String
            Try
                Dim n1 As Date = txtrefunddate.Value
                Dim d1 As String = n1.ToString("yyyy-MM-dd HH:mm:ss")

                ' Refund number and admission stay unchanged on edit; only the date, amount and
                ' mode are rewritten.
                sqlstring = "update tblipdrefund set refundedate=@refundedate,refundamt=@refundamt,refundmode=@refundmode where refundid=@refundid"
                da.UpdateCommand = New SqlCommand(sqlstring, con)
                da.UpdateCommand.Parameters.AddWithValue("@refundedate", d1)
                da.UpdateCommand.Parameters.AddWithValue("@refundamt", txtrefundamt.Text)
                da.UpdateCommand.Parameters.AddWithValue("@refundmode", txtrefundmode.Text)
                da.UpdateCommand.Parameters.AddWithValue("@refundid", txtrefundid.Text)
                da.UpdateCommand.ExecuteNonQuery()
                GlobalValues.PP_log("IPD_REFEDIT_" & txtrefundno.Text & "")
                MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
                Me.txtrefundno.Clear()
                Me.txtrefundid.Clear()
                Me.txtrefunddate.Value = Date.Now
                Me.txtrefundamt.Text = "0"
                Me.txtrefundmode.ResetText()
                fill_refund()

            Catch ex As Exception
                MsgBox("Data Not Saved..," + Err.Description + "", MsgBoxStyle.Critical)
            End Try
        End If

    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Reloads the grid and total for the current txtid.
        fill_refund()
    End Sub
End Class
