' Runs a discharge entry form for one inpatient stay: it loads the stay and patient row into
' DataGridView1, then loads any saved discharge record and its medicine rows into the text boxes
' and dgv. Medicines are found by typing in txtmedicine, picked from lstproduct, completed with
' defaults from tblmeddb through txtmid, and appended to dgv by btnadd. Saving writes the
' discharge record, the tblIPD_Header discharge fields and every dgv row in one transaction, and
' printing then reads both back through the dischargesummary stored procedure. txtheaderid is the
' shared state that decides whether a save inserts a new record or updates and replaces an
' existing one.
Imports System.Data.SqlClient
Public Class dischargeticket
    ''' <summary>
    ''' Adapter shared by PP_delete, txtmid_TextChanged, the medicine search and the master insert;
    ''' each use replaces the command it needs before running it.
    ''' </summary>
    Dim daH As New SqlDataAdapter
    ''' <summary>
    ''' Folder of the running application, used to build the logo path handed to the report.
    ''' </summary>
    Dim appPath As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' Shows the form as a fixed-size MDI child placed at the parent's top-left corner, then sets
    ''' up suggestions on txt1 through PP_Textboxsuggest.
    ''' </summary>
    Private Sub dischargeticket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.Left = 0
        Me.Top = 0

        PP_Textboxsuggest(txt1, "complaints", "tblprescription")

    End Sub
    ''' <summary>
    ''' Looks up one stay by IPD_ID joined to its patient. Because of "top 1" the loop adds at most
    ''' one row, and rows are appended without clearing DataGridView1 first. If a row is found, any
    ''' saved discharge for that stay is loaded next; if none is found, the method does nothing.
    ''' </summary>
    Sub PP_Filldetails_ipddetails(ByVal id As String)
        Dim dtSales As New DataTable
        Dim da As New SqlDataAdapter
        Dim str As String = "select top 1 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,b.pid,b.name,b.mobile,b.gender,b.age, b.adress from tblIPD_Header a,tblpatient b where a.patient_id=b.id and a.IPD_ID=@id"
        da.SelectCommand = New SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dtSales)
        If dtSales.Rows.Count <> 0 Then
            For Each dr As DataRow In dtSales.Rows
                With DataGridView1
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("Column1").Value = dr.Item("IPD_ID")
                    .Rows(.Rows.Count - 1).Cells("Column2").Value = dr.Item("patient_id")
                    .Rows(.Rows.Count - 1).Cells("Column3").Value = dr.Item("SN")
                    .Rows(.Rows.Count - 1).Cells("Column4").Value = dr.Item("admit")
                    .Rows(.Rows.Count - 1).Cells("Column5").Value = dr.Item("discharge")
                    .Rows(.Rows.Count - 1).Cells("Column6").Value = dr.Item("pid")
                    .Rows(.Rows.Count - 1).Cells("Column7").Value = dr.Item("name")
                    .Rows(.Rows.Count - 1).Cells("Column8").Value = dr.Item("mobile")
                    .Rows(.Rows.Count - 1).Cells("Column9").Value = dr.Item("gender")
                    .Rows(.Rows.Count - 1).Cells("Column10").Value = dr.Item("age")
                    .Rows(.Rows.Count - 1).Cells("Column11").Value = dr.Item("adress")
                End With
            Next
            PP_DGVAutoResize_Global(DataGridView1)
            ' Cell 0 holds IPD_ID, so this loads the saved discharge, if there is one, for the
            ' stay just shown.
            PP_OldPresDetails(DataGridView1.Rows(0).Cells(0).Value)
        Else
        End If
    End Sub
    ''' <summary>
    ''' Loads a saved discharge by IPD_ID through a three-way join, so a stay with no
    ''' tblipddischarge row returns nothing. In that case txtheaderid and the fields are left
    ''' unchanged, and a fresh form will later save through the insert path.
    ''' </summary>
    Sub PP_OldPresDetails(ByVal id As String)
        Dim dtSales As New DataTable
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        Dim str As String = "select a.pid,a.name,a.mobile,a.gender,a.age,a.adress,a.father,a.dob,a.occupation,a.marital,a.religion,b.IPD_ID,b.SN,b.patient_id,b.admit,b.discharge,b.dischargedate,c.disid,c.user_id,c.entrydate,c.txt1,c.txt2,c.txt3,c.txt4,c.txt5,c.txt6,c.txt7,c.txt8,c.txt9,c.txt10,c.distype,c.doctors from tblpatient a,tblIPD_Header b,tblipddischarge c where a.id=b.patient_id and b.IPD_ID=c.ipd_id and b.IPD_ID=@id"
        da.SelectCommand = New SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dtSales)
        If dtSales.Rows.Count <> 0 Then
            ' disid goes into txtheaderid; a non-empty value here is what sends the next save down
            ' the update path.
            txtheaderid.Text = dtSales.Rows(0).Item("disid").ToString
            txtdisdate.Value = dtSales.Rows(0).Item("dischargedate")
            cmbtype.Text = dtSales.Rows(0).Item("distype").ToString
            txt1.Text = dtSales.Rows(0).Item("txt1").ToString
            txt2.Text = dtSales.Rows(0).Item("txt2").ToString
            txt3.Text = dtSales.Rows(0).Item("txt3").ToString
            txt4.Text = dtSales.Rows(0).Item("txt4").ToString
            txt5.Text = dtSales.Rows(0).Item("txt5").ToString
            txt6.Text = dtSales.Rows(0).Item("txt6").ToString
            txt7.Text = dtSales.Rows(0).Item("txt7").ToString
            txt8.Text = dtSales.Rows(0).Item("txt8").ToString
            txt9.Text = dtSales.Rows(0).Item("txt9").ToString
            txt10.Text = dtSales.Rows(0).Item("txt10").ToString
            txtdoctors.Text = dtSales.Rows(0).Item("doctors").ToString

            ' Medicine rows are keyed by the discharge id just loaded, not by IPD_ID.
            str = "select d.id,d.med,d.com,d.dose,d.unit,d.mor,d.aft,d.eve,d.freq,d.intake,d.duration,d.f1,d.f2,d.f3,d.headerid from tblipddischargemed d where d.headerid=@headerid"
            da.SelectCommand = New SqlCommand(str, con)
            da.SelectCommand.Parameters.AddWithValue("@headerid", txtheaderid.Text)
            da.Fill(dt)
            If dt.Rows.Count <> 0 Then
                ' The grid is cleared only when saved medicine rows exist; with none, whatever dgv
                ' already holds stays in place.
                dgv.RowCount = 0
                Dim chkm As Integer
                Dim chka As Integer
                Dim chke As Integer

                For Each dr As DataRow In dt.Rows
                    With dgv
                        .Rows.Add()
                        .Rows(.Rows.Count - 1).Cells("medicine").Value = dr.Item("med")
                        .Rows(.Rows.Count - 1).Cells("compo").Value = dr.Item("com")
                        .Rows(.Rows.Count - 1).Cells("dosage").Value = dr.Item("dose")
                        .Rows(.Rows.Count - 1).Cells("unit").Value = dr.Item("unit")

                        ' Any stored value other than 1 is shown as 0, so each of the three
                        ' time-of-day columns ends up strictly 0 or 1 in the grid.
                        If dr.Item("mor") = 1 Then
                            chkm = 1
                        Else
                            chkm = 0
                        End If
                        If dr.Item("aft") = 1 Then
                            chka = 1
                        Else
                            chka = 0
                        End If
                        If dr.Item("eve") = 1 Then
                            chke = 1
                        Else
                            chke = 0
                        End If
                        .Rows(.Rows.Count - 1).Cells("mor").Value = chkm
                        .Rows(.Rows.Count - 1).Cells("aft").Value = chka
                        .Rows(.Rows.Count - 1).Cells("eve").Value = chke

                        .Rows(.Rows.Count - 1).Cells("frequency").Value = dr.Item("freq")
                        .Rows(.Rows.Count - 1).Cells("intake").Value = dr.Item("intake")
                        .Rows(.Rows.Count - 1).Cells("duration").Value = dr.Item("duration")
                        ' The "did" column keeps the header id each row came from; the save loop
                        ' does not read it.
                        .Rows(.Rows.Count - 1).Cells("did").Value = dr.Item("headerid")
                    End With

                Next

                PP_DGVAutoResize_Global(dgv)

            End If
        Else
        End If
    End Sub
    ''' <summary>
    ''' Empties dgv and leaves one blank row with the first three cells set to empty strings. The
    ''' text boxes and txtheaderid are not touched, so a save after this still follows whichever
    ''' path txtheaderid selects.
    ''' </summary>
    Private Sub PP_ClearAll()
        dgv.DataSource = Nothing
        dgv.RowCount = 0
        dgv.Refresh()
        dgv.Rows.Add(New String() {"", "", ""})
    End Sub
    Sub PP_Filldetails_frmpatientdetails(ByVal id As String)
        Dim dtSales As New DataTable
        Dim da As New SqlDataAdapter
        Dim str As String = "select a.id as[aid],* from tblappointment a, tblpatient b where a.patient_id=b.id and b.id=@id"
        da.SelectCommand = New SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dtSales)
        If dtSales.Rows.Count <> 0 Then

        Else
        End If
    End Sub
    Sub PP_Filldetails_Direct(ByVal id As String)
        Dim dtSales As New DataTable
        Dim da As New SqlDataAdapter
        Dim str As String = "select a.id as[aid],* from tblappointment a, tblpatient b where a.patient_id=b.id and b.name=@name"
        da.SelectCommand = New SqlCommand(str, con)
        da.SelectCommand.Parameters.AddWithValue("@name", If(id, ""))
        da.Fill(dtSales)
        If dtSales.Rows.Count <> 0 Then

        Else
        End If
    End Sub

    ''' <summary>
    ''' This saves the discharge record, the tblIPD_Header change and the medicine rows in one
    ''' transaction on con, so con must already be open. Exceptions are caught and reported here and
    ''' are then rethrown to the caller.
    ''' </summary>
    Private Sub PP_SaveHeader_And_Details()
        ' Every command below is created with this transaction, and all of them must be, because
        ' SqlClient rejects a command on a connection that has a pending local transaction unless
        ' the command is enlisted in it.
        Dim tran As System.Data.SqlClient.SqlTransaction = con.BeginTransaction()
        Dim da As New SqlDataAdapter
        Dim sql As String
        Dim sda As String
        Dim rd As String
        Dim rf1 As String
        Dim rf2 As String
        Dim rf3 As String
        Dim ri As String
        Dim rdu As String
        Dim rmore As String
        Dim reve As String
        Dim rmor As String
        Dim rfreq As String
        Dim rcomposition As String
        Dim runit As String
        Dim rdosage As String
        Dim rmedicine As String
        Dim rheaderid As String
        Dim rri As String
        ' Kept so the form can be put back as it was if the transaction rolls back, since the
        ' insert path overwrites txtheaderid before commit.
        Dim oldheaderid As String = txtheaderid.Text
        Try
            ' An empty txtheaderid means no discharge record exists yet, so a new one is inserted
            ' and numbered; otherwise the existing record is updated and its medicine rows are
            ' replaced.
            If txtheaderid.Text = "" Then
                Dim dtseq As New DataTable
                ' Only the row with the highest disid is read to derive the next disno. If the
                ' table is empty, numbering starts at D<yy>/1, as in dischargesummary_new.
                sql = "select top 1 disid,disno from tblipddischarge order by disid desc"
                da.SelectCommand = New SqlCommand(sql, con, tran)
                da.Fill(dtseq)
                If dtseq.Rows.Count <> 0 Then
                    Dim temp As String
                    ' Column 1 is disno in the select above. For example, "D24/7" splits into
                    ' {"D24","7"}, and because + binds tighter than &, "7" + 1 becomes 8, giving
                    ' "D24/8".
                    temp = dtseq.Rows(0).Item(1).ToString
                    Dim sp() = temp.Split("/")
                    rri = sp(0) & "/" & sp(1) + 1
                Else
                    ' The "yy" text passes through Convert.ToInt32, so a leading zero is dropped:
                    ' "05" becomes 5, giving "D5/1".
                    rri = "D" & Convert.ToInt32(Now.ToString("yy")) & "/1"
                End If
                ' The picker text is converted implicitly to a DateTime and then written as a
                ' fixed-format string, so the value sent does not depend on how the picker
                ' displays it.
                Dim timevalue As DateTime = txtdisdate.Text
                Dim chr As String = timevalue.ToString("yyyy-MM-dd HH:mm:ss")

                ' With no column list, the sixteen values must follow the column order of
                ' tblipddischarge, skipping its identity column.
                sql = "insert into tblipddischarge values (@userid,@disdate,@ipdid,@txt1,@txt2,@txt3,@txt4,@txt5,@txt6,@txt7,@txt8,@txt9,@txt10,@distype,@disno,@doctors)"
                ' The appended select returns the identity just created in this scope, which
                ' ExecuteScalar reads as the new disid.
                sql = sql + " select scope_identity()"
                da.InsertCommand = New SqlCommand(sql, con, tran)
                With da.InsertCommand.Parameters
                    .AddWithValue("@userid", MDIParent1.Label1.Text)
                    .AddWithValue("@disdate", chr)
                    ' Cell 0 of the first DataGridView1 row is the IPD_ID that
                    ' PP_Filldetails_ipddetails filled in, so that method must have run before a
                    ' save.
                    .AddWithValue("@ipdid", DataGridView1.Rows(0).Cells(0).Value)
                    .AddWithValue("@txt1", txt1.Text)
                    .AddWithValue("@txt2", txt2.Text)
                    .AddWithValue("@txt3", txt3.Text)
                    .AddWithValue("@txt4", txt4.Text)
                    .AddWithValue("@txt5", txt5.Text)
                    .AddWithValue("@txt6", txt6.Text)
                    .AddWithValue("@txt7", txt7.Text)
                    .AddWithValue("@txt8", txt8.Text)
                    .AddWithValue("@txt9", txt9.Text)
                    .AddWithValue("@txt10", txt10.Text)
                    .AddWithValue("@distype", cmbtype.Text)
                    .AddWithValue("@disno", If(rri, ""))
                    .AddWithValue("@doctors", txtdoctors.Text)
                End With
                Dim scal As Object
                scal = da.InsertCommand.ExecuteScalar
                rheaderid = scal.ToString()

                ' The new id is written back at once so that PP_Print_Discharge after the save,
                ' and any later save, use the update path and the same record.
                txtheaderid.Text = rheaderid

                Dim da2 As New SqlDataAdapter
                ' Only a new discharge stamps the discharge number onto the stay header; the
                ' update branch below changes only the header's date and keeps the number already
                ' stored.
                sql = "update tblIPD_Header set discharge=@disno,dischargedate=@disdate where IPD_ID=@ipdid"
                da2.UpdateCommand = New SqlCommand(sql, con, tran)
                da2.UpdateCommand.Parameters.AddWithValue("@disno", If(rri, ""))
                da2.UpdateCommand.Parameters.AddWithValue("@disdate", chr)
                da2.UpdateCommand.Parameters.AddWithValue("@ipdid", DataGridView1.Rows(0).Cells(0).Value)
                da2.UpdateCommand.ExecuteNonQuery()
            Else
                Dim timevalue As DateTime = txtdisdate.Text
                Dim chr As String = timevalue.ToString("yyyy-MM-dd HH:mm:ss")
                ' disno, the user and the record's own discharge date are left as they are; an
                ' edited date reaches only tblIPD_Header.
                sql = "update tblipddischarge set txt1=@txt1,txt2=@txt2,txt3=@txt3,txt4=@txt4,txt5=@txt5,txt6=@txt6,txt7=@txt7,txt8=@txt8,txt9=@txt9,txt10=@txt10,distype=@distype,doctors=@doctors where disid=@disid"
                da.UpdateCommand = New SqlCommand(sql, con, tran)
                With da.UpdateCommand.Parameters
                    .AddWithValue("@txt1", txt1.Text)
                    .AddWithValue("@txt2", txt2.Text)
                    .AddWithValue("@txt3", txt3.Text)
                    .AddWithValue("@txt4", txt4.Text)
                    .AddWithValue("@txt5", txt5.Text)
                    .AddWithValue("@txt6", txt6.Text)
                    .AddWithValue("@txt7", txt7.Text)
                    .AddWithValue("@txt8", txt8.Text)
                    .AddWithValue("@txt9", txt9.Text)
                    .AddWithValue("@txt10", txt10.Text)
                    .AddWithValue("@distype", cmbtype.Text)
                    .AddWithValue("@doctors", txtdoctors.Text)
                    .AddWithValue("@disid", txtheaderid.Text)
                End With
                da.UpdateCommand.ExecuteNonQuery()

                rheaderid = txtheaderid.Text

                Dim da2 As New SqlDataAdapter
                sql = "update tblIPD_Header set dischargedate=@disdate where IPD_ID=@ipdid"
                da2.UpdateCommand = New SqlCommand(sql, con, tran)
                da2.UpdateCommand.Parameters.AddWithValue("@disdate", chr)
                da2.UpdateCommand.Parameters.AddWithValue("@ipdid", DataGridView1.Rows(0).Cells(0).Value)
                da2.UpdateCommand.ExecuteNonQuery()
                ' Removes the saved medicine rows for this header so the loop below can re-insert
                ' the whole grid; the insert path has no rows to remove yet.
                PP_delete(tran)
            End If


            ' Each grid row becomes one tblipddischargemed row under rheaderid. A cell holding
            ' Nothing is saved as an empty string through If(), while the time-of-day flags are
            ' forced to 0 or 1.
            For Each row As DataGridViewRow In dgv.Rows
                rmedicine = row.Cells("medicine").Value
                rdosage = row.Cells("dosage").Value
                rfreq = row.Cells("frequency").Value
                ri = row.Cells("intake").Value
                rdu = row.Cells("duration").Value
                ' A cell holds 1 either from a loaded row or from CheckState.Checked in PP_add.
                ' For example, CheckState.Indeterminate (2) or Unchecked (0) is both saved as 0.
                If row.Cells("mor").Value = 1 Then
                    rmor = 1
                Else
                    rmor = 0
                End If
                If row.Cells("aft").Value = 1 Then
                    rmore = 1
                Else
                    rmore = 0
                End If
                If row.Cells("eve").Value = 1 Then
                    reve = 1
                Else
                    reve = 0
                End If
                runit = row.Cells("unit").Value
                rcomposition = row.Cells("compo").Value
                sql = "insert into tblipddischargemed (headerid,[med],[com],[dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration])"
                sql = sql + " values(@headerid,@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration)"
                da.InsertCommand = New SqlCommand(sql, con, tran)
                With da.InsertCommand.Parameters
                    .AddWithValue("@headerid", rheaderid)
                    .AddWithValue("@med", If(rmedicine, ""))
                    .AddWithValue("@com", If(rcomposition, ""))
                    .AddWithValue("@dose", If(rdosage, ""))
                    .AddWithValue("@unit", If(runit, ""))
                    .AddWithValue("@mor", rmor)
                    .AddWithValue("@aft", rmore)
                    .AddWithValue("@eve", reve)
                    .AddWithValue("@freq", If(rfreq, ""))
                    .AddWithValue("@intake", If(ri, ""))
                    .AddWithValue("@duration", If(rdu, ""))
                End With
                da.InsertCommand.ExecuteNonQuery()
            Next
            ' Committing only after the last medicine insert means a failure anywhere leaves the
            ' header, the discharge record and the medicine rows all unchanged.
            tran.Commit()
            MsgBox("Success ! " & Environment.NewLine & "Changes has been saved sucessfully.", MsgBoxStyle.Information)
        Catch ex As Exception
            tran.Rollback()
            txtheaderid.Text = oldheaderid
            MsgBox("Data Not Saved..," & New String(Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
            ' Rethrowing lets the button handlers stop before printing a record that was not
            ' saved.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Deletes by the current txtheaderid. It is called only on the update path, where that text
    ''' still holds the existing disid. It must receive the open transaction so the delete is undone
    ''' together with the rest on rollback.
    ''' </summary>
    Private Sub PP_delete(ByVal tran As System.Data.SqlClient.SqlTransaction)
        Dim sql As String
        sql = "delete from tblipddischargemed where headerid=@headerid"
        daH.DeleteCommand = New SqlCommand(sql, con, tran)
        daH.DeleteCommand.Parameters.AddWithValue("@headerid", txtheaderid.Text)
        daH.DeleteCommand.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Saves and then prints the record just saved; if the save throws, it returns without
    ''' printing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)

        Try
            PP_SaveHeader_And_Details()
        Catch ex As Exception
            Exit Sub
        End Try
        ' Both values are converted implicitly to the Integer parameters of PP_Print_Discharge, so
        ' txtheaderid must hold a numeric id at this point.
        PP_Print_Discharge(DataGridView1.Rows(0).Cells(0).Value, txtheaderid.Text)
        If CheckBox1.Checked Then
            Print.Show()
        End If
    End Sub

    ''' <summary>
    ''' Saves, then shows the print form only when CheckBox1 is ticked, without building the report
    ''' first. An error from showing it is reported as a printer error.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Try
            PP_SaveHeader_And_Details()
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            If CheckBox1.Checked Then
                Print.Show()
            End If
        Catch ex As Exception
            MsgBox("Printer Error.")
            Exit Sub
        End Try
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnadd_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Appends one dgv row from the entry controls, then removes every row in which each cell is
    ''' Nothing or "". The new-row placeholder is kept. Finally it resets the entry controls and
    ''' returns focus to txtmedicine for the next medicine.
    ''' </summary>
    Private Sub PP_add()
        With dgv
            .Rows.Add()
            .Rows(.Rows.Count - 1).Cells("medicine").Value = txtmedicine.Text
            .Rows(.Rows.Count - 1).Cells("compo").Value = txtcomposition.Text
            .Rows(.Rows.Count - 1).Cells("dosage").Value = txtdosage.Text
            .Rows(.Rows.Count - 1).Cells("unit").Value = txtunit.Text
            ' CheckState values are stored as they are, so the save loop later keeps only Checked
            ' (1) as 1.
            .Rows(.Rows.Count - 1).Cells("mor").Value = cbmor.CheckState
            .Rows(.Rows.Count - 1).Cells("aft").Value = cbaft.CheckState
            .Rows(.Rows.Count - 1).Cells("eve").Value = cbeve.CheckState
            .Rows(.Rows.Count - 1).Cells("frequency").Value = cmbfreq.Text
            .Rows(.Rows.Count - 1).Cells("intake").Value = cmbintake.Text
            .Rows(.Rows.Count - 1).Cells("duration").Value = txtduration.Text
        End With
        PP_DGVAutoResize_Global(dgv)

        Dim flg As Boolean = True
        For Each row As DataGridViewRow In dgv.Rows
            flg = True

            'Check each cell in the row for null or empty value
            For i As Integer = 0 To row.Cells.Count - 1
                ' One non-empty cell is enough to keep the row, so the inner loop stops at the
                ' first one.
                If Not row.Cells(i).Value Is Nothing AndAlso row.Cells(i).Value <> "" Then
                    flg = False
                    Exit For
                End If
            Next

            'if row is empty and not the last row then remove it
            If flg AndAlso Not row.IsNewRow Then
                dgv.Rows.Remove(row)
            End If
        Next

        txtmedicine.Clear()
        ' Clearing txtmid also raises txtmid_TextChanged, which queries tblmeddb with an empty id.
        txtmid.Clear()
        txtdosage.ResetText()
        cmbfreq.ResetText()
        cmbintake.ResetText()
        txtduration.Clear()
        txtcomposition.Clear()
        txtunit.ResetText()
        cbmor.Checked = 0
        cbaft.Checked = 0
        cbeve.Checked = 0
        txtmedicine.Focus()
    End Sub

    Private Sub txtname_Leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtgender_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Leaves the suggestion list open when focus has just moved into it, so arrowing from the text
    ''' box into the list does not hide it.
    ''' </summary>
    Private Sub txtmedicine_Leave(sender As Object, e As EventArgs)
        If lstproduct.Focused = True Then
            Exit Sub
        End If
        lstproduct.Visible = False
    End Sub

    Private Sub btnnew_Click(sender As Object, e As EventArgs)
        PP_ClearAll()
    End Sub

    Private Sub PrescriptionEntry_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    End Sub

    Private Sub lstproduct_Leave(sender As Object, e As EventArgs)
        lstproduct.Visible = False
    End Sub
    ''' <summary>
    ''' Binds the full medicine master, ordered by name, to DataGridView1, hides columns 0, 3, 5 and
    ''' 6, and hides the grid when the table is empty. The shown widths depend on the column order
    ''' returned by "select *".
    ''' </summary>
    Sub pp_Fillmedicinemaster()
        Dim dtSales As New DataTable
        Dim da As New SqlDataAdapter
        Dim str As String = "Select * from tblmeddb order by med"
        da.SelectCommand = New SqlCommand(str, con)
        da.Fill(dtSales)
        If dtSales.Rows.Count <> 0 Then
            DataGridView1.DataSource = dtSales
            DataGridView1.Columns(0).Visible = False
            DataGridView1.Columns(1).Width = 100
            DataGridView1.Columns(2).Width = 100
            DataGridView1.Columns(3).Visible = False
            DataGridView1.Columns(4).Width = 100
            DataGridView1.Columns(5).Visible = False
            DataGridView1.Columns(6).Visible = False
            PP_DGVAutoResize_Global(DataGridView1)
            DataGridView1.Visible = True
        Else
            DataGridView1.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Copies the clicked master row's cells 1, 2 and 4 into a new dgv row as medicine, dosage and
    ''' frequency, with intake and duration taken from the entry controls.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        With dgv
            .Rows.Add()
            .Rows(.Rows.Count - 1).Cells("medicine").Value = DataGridView1.Rows(e.RowIndex).Cells(1).Value
            .Rows(.Rows.Count - 1).Cells("dosage").Value = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            .Rows(.Rows.Count - 1).Cells("frequency").Value = DataGridView1.Rows(e.RowIndex).Cells(4).Value
            .Rows(.Rows.Count - 1).Cells("intake").Value = cmbintake.Text
            .Rows(.Rows.Count - 1).Cells("duration").Value = txtduration.Text
        End With
        PP_DGVAutoResize_Global(dgv)
    End Sub

    Private Sub txtmedicine_Enter(sender As Object, e As EventArgs)
        lstproduct.Visible = True

    End Sub

    Private Sub btnmedicinesave_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnaddmedicineclose_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Down arrow moves focus into the suggestion list and selects its first item, but only when
    ''' the list has items.
    ''' </summary>
    Private Sub txtmedicine_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        frmMedicineAdd.Show()
    End Sub

    ''' <summary>
    ''' Fills the entry controls with the stored defaults of the medicine whose id is in txtmid. An
    ''' id with no match leaves them unchanged. The mor, eve and aft texts go through CInt into
    ''' CheckState, so 0, 1 and 2 map to Unchecked, Checked and Indeterminate.
    ''' </summary>
    Private Sub txtmid_TextChanged(sender As Object, e As EventArgs)
        Dim dt As New DataTable
        Dim str As String = "select * from tblmeddb where id = @id"
        daH.SelectCommand = New SqlCommand(str, con)
        daH.SelectCommand.Parameters.AddWithValue("@id", txtmid.Text)
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then
            cbmor.CheckState = CInt(dt.Rows(0)("mor").ToString)
            cbeve.CheckState = CInt(dt.Rows(0)("eve").ToString)
            cbaft.CheckState = CInt(dt.Rows(0)("aft").ToString)
            cmbfreq.Text = dt.Rows(0)("freq").ToString
            txtdosage.Text = dt.Rows(0)("dose").ToString
            txtunit.Text = dt.Rows(0)("unit").ToString
            cmbintake.Text = dt.Rows(0)("intake").ToString
            txtduration.Text = dt.Rows(0)("duration").ToString
        End If
    End Sub

    ''' <summary>
    ''' A click in column 0 removes that row at once, with no confirmation.
    ''' </summary>
    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        If e.ColumnIndex = 0 Then
            dgv.Rows.Remove(dgv.Rows(e.RowIndex))
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected row up by one and keeps the same column selected. For example, with row 3
    ''' selected, the row is removed and reinserted at index 2, and the grid scrolls to it. Row 0
    ''' cannot move up, and any error such as having no selected cell is swallowed by the empty
    ''' Catch.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs)


        With dgv
            Dim rowIndex As Integer
            Dim columnIndex As Integer
            Dim totalRows As Integer = .Rows.Count
            Try
                'Get the selected cell's row and column index 
                rowIndex = .SelectedCells(0).OwningRow.Index
                If rowIndex = 0 Then
                    Exit Sub
                End If
                columnIndex = .SelectedCells(0).OwningColumn.Index

                'Cache the current row
                Dim oRows As DataGridViewRowCollection = .Rows
                Dim oCurrentRow As DataGridViewRow = oRows(rowIndex)

                'Remove the current row from collection
                oRows.Remove(oCurrentRow)

                'Insert the current row in its new position in the collection
                oRows.Insert(rowIndex - 1, oCurrentRow)

                'Clear all previously selected cells
                .ClearSelection()

                'Select the moved cell, note that columnIndex remains the same
                .Rows(rowIndex - 1).Cells(columnIndex).Selected = True

                .FirstDisplayedScrollingRowIndex = rowIndex - 1
                'Make the row containing the selected cell visible. 
                .CurrentCell = .Item(.FirstDisplayedCell.ColumnIndex, rowIndex - 1)
            Catch
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Moves the selected row down by one, mirroring the move-up handler. The last index,
    ''' Rows.Count - 1, cannot move down. This handler has no Try, so errors here are not caught.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        With dgv
            Dim totalRows As Integer = .Rows.Count
            'Get the selected cell's row and column index 
            Dim rowIndex As Integer = .SelectedCells(0).OwningRow.Index
            If rowIndex = totalRows - 1 Then
                Exit Sub
            End If

            Dim columnIndex As Integer = .SelectedCells(0).OwningColumn.Index

            'Cache the current row
            Dim oRows As DataGridViewRowCollection = .Rows
            Dim oCurrentRow As DataGridViewRow = oRows(rowIndex)

            'Remove the current row from collection
            oRows.Remove(oCurrentRow)

            'Insert the current row in its new position in the collection
            oRows.Insert(rowIndex + 1, oCurrentRow)

            'Clear all previously selected cells
            .ClearSelection()

            'Select the moved cell, note that columnIndex remains the same
            .Rows(rowIndex + 1).Cells(columnIndex).Selected = True

            .FirstDisplayedScrollingRowIndex = rowIndex + 1
            'Make the row containing the selected cell visible. 
            .CurrentCell = .Item(.FirstDisplayedCell.ColumnIndex, rowIndex + 1)
        End With
    End Sub
    ''' <summary>
    ''' Runs the dischargesummary procedure for one stay and discharge id and binds its result sets
    ''' by position: the first to the report table "discharge" and the second to
    ''' "tblipddischargemed". The procedure must therefore return them in that order. It then sets
    ''' the hospital name, address and logo path and shows the Print form with the report.
    ''' </summary>
    Sub PP_Print_Discharge(ByVal id As Integer, ByVal rhid As Integer)
        Dim da As SqlDataAdapter
        Dim cmd As SqlCommand
        Dim ds As DataSet
        Dim dtSales As DataTable = New DataTable
        cmd = New SqlCommand
        ds = New DataSet
        Dim oReport As dischargesummary = New dischargesummary
        cmd.Connection = con
        cmd.CommandType = System.Data.CommandType.StoredProcedure
        cmd.CommandText = "dischargesummary"
        cmd.Parameters.AddWithValue("@ipdid", id)
        cmd.Parameters.AddWithValue("@disid", rhid)

        da = New SqlDataAdapter(cmd)
        da.Fill(ds)

        oReport.Database.Tables("discharge").SetDataSource(ds.Tables(0))
        oReport.Database.Tables("tblipddischargemed").SetDataSource(ds.Tables(1))
        oReport.SetParameterValue("lab", MDIParent1.Hospital.Text)
        oReport.SetParameterValue("address", MDIParent1.Address.Text)

        ' The logo is expected as logo.jpg in the application folder.
        oReport.SetParameterValue("logopath", appPath & "\logo.jpg")

        Print.PP_ReleaseOutsideReport(oReport)
        Print.crv.ReportSource = oReport
        Print.crv.Show()
        Print.Show()

    End Sub

    ''' <summary>
    ''' Rebuilds the suggestion list on every keystroke. Typed text is matched anywhere in med and
    ''' com joined together, so "abc" matches a row whose med ends in "ab" and whose com starts with
    ''' "c". The search text is sent as a parameter, not put into the SQL string.
    ''' </summary>
    Private Sub txtmedicine_TextChanged_1(sender As Object, e As EventArgs) Handles txtmedicine.TextChanged
        Dim dtSales As New DataTable
        Dim strWhere As String
        lstproduct.Items.Clear()

        If txtmedicine.Text <> "" And txtmedicine.Text <> "--Select--" Then
            strWhere = "where med + com LIKE '%' + @search + '%'"

            Dim str As String = "Select * from tblmeddb  " & strWhere & "  order by med"
            daH.SelectCommand = New SqlCommand(str, con)
            daH.SelectCommand.Parameters.AddWithValue("@search", txtmedicine.Text.Trim)
            daH.Fill(dtSales)
            If dtSales.Rows.Count > 0 Then
                Dim ctrow As Integer
                With lstproduct
                    For ctrow = 0 To dtSales.Rows.Count - 1
                        ' Item text is the master id, which the pick handlers copy into txtmid.
                        ' Subitems 1 to 3 are med, com and freq, upper-cased.
                        .Items.Add(dtSales.Rows(ctrow).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtSales.Rows(ctrow).Item("med")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtSales.Rows(ctrow).Item("com")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtSales.Rows(ctrow).Item("freq")))

                    Next
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        Else
            ' strWhere was never assigned on this branch, so it adds nothing and the query lists
            ' the whole master.
            Dim str As String = "Select * from tblmeddb  " & strWhere & "  order by med"
            daH.SelectCommand = New SqlCommand(str, con)
            daH.Fill(dtSales)
            If dtSales.Rows.Count > 0 Then
                Dim ctrow As Integer
                With lstproduct
                    For ctrow = 0 To dtSales.Rows.Count - 1
                        .Items.Add(dtSales.Rows(ctrow).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtSales.Rows(ctrow).Item("med")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtSales.Rows(ctrow).Item("com")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dtSales.Rows(ctrow).Item("freq")))

                    Next
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        End If


    End Sub


    ''' <summary>
    ''' Enter takes the highlighted suggestion. Writing the id into txtmid raises
    ''' txtmid_TextChanged, which loads that medicine's defaults. The name, composition and
    ''' frequency come from the list item itself.
    ''' </summary>
    Private Sub lstproduct_KeyDown_1(sender As Object, e As KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lstproduct.SelectedItems.Count = 0 Then
                Return
            Else
                Dim lvi As ListViewItem = lstproduct.SelectedItems(0)
                txtmid.Text = lvi.Text
                txtmedicine.Text = lvi.SubItems(1).Text
                txtcomposition.Text = lvi.SubItems(2).Text
                cmbfreq.Text = lvi.SubItems(3).Text
                lstproduct.Visible = False
            End If
        End If
    End Sub

    Private Sub lstproduct_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles lstproduct.MouseDoubleClick
        If lstproduct.SelectedItems.Count = 0 Then
            Return
        Else
            Dim lvi As ListViewItem = lstproduct.SelectedItems(0)
            txtmid.Text = lvi.Text
            txtmedicine.Text = lvi.SubItems(1).Text
            txtcomposition.Text = lvi.SubItems(2).Text
            cmbfreq.Text = lvi.SubItems(3).Text
            lstproduct.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A medicine typed by hand, with no picked id, is first inserted into the master, outside any
    ''' transaction, and is then added to the grid whether or not that insert succeeded. The flags
    ''' are stored as "0", "1" or "2" text, matching what txtmid_TextChanged reads back with CInt.
    ''' </summary>
    Private Sub btnadd_Click_1(sender As Object, e As EventArgs) Handles btnadd.Click

        If txtmedicine.Text = "" Then
            MsgBox("Not Product Found..")
        Else
            If txtmid.Text = "" Then
                Try
                    Dim dtSales As New DataTable
                    Dim da As New SqlDataAdapter
                    Dim sql As String

                    sql = "insert into tblmeddb ([med],[com],[dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration])"
                    sql = sql + " values(@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration)"
                    daH.InsertCommand = New SqlCommand(sql, con)
                    With daH.InsertCommand.Parameters
                        .AddWithValue("@med", txtmedicine.Text)
                        .AddWithValue("@com", txtcomposition.Text)
                        .AddWithValue("@dose", txtdosage.Text)
                        .AddWithValue("@unit", txtunit.Text)
                        .AddWithValue("@mor", CInt(cbmor.CheckState).ToString)
                        .AddWithValue("@aft", CInt(cbaft.CheckState).ToString)
                        .AddWithValue("@eve", CInt(cbeve.CheckState).ToString)
                        .AddWithValue("@freq", cmbfreq.Text)
                        .AddWithValue("@intake", cmbintake.Text)
                        .AddWithValue("@duration", txtduration.Text)
                    End With
                    daH.InsertCommand.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Error")
                End Try
            End If
            PP_add()
        End If
    End Sub

    Private Sub lstproduct_Leave_1(sender As Object, e As EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub

    ''' <summary>
    ''' Saves, builds and shows the report for the saved record. PP_Print_Discharge already shows
    ''' the Print form, so the CheckBox1 call shows it again.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            PP_SaveHeader_And_Details()
        Catch ex As Exception
            Exit Sub
        End Try
        PP_Print_Discharge(DataGridView1.Rows(0).Cells(0).Value, txtheaderid.Text)
        If CheckBox1.Checked Then
            Print.Show()
        End If
    End Sub

    Private Sub btnclose_Click_1(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click_2(sender As Object, e As EventArgs) Handles Button3.Click

    End Sub

    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click

    End Sub

    ''' <summary>
    ''' txtmid_TextChanged has no Handles clause, so this handler is what links txtmid's TextChanged
    ''' event to it.
    ''' </summary>
    Private Sub txtmid_TextChanged_1(sender As Object, e As EventArgs) Handles txtmid.TextChanged
        txtmid_TextChanged(sender, e)
    End Sub
End Class
