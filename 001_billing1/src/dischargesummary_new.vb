' Edits and prints the discharge summary for one inpatient admission inside the MDI parent. The
' first cell of DataGridView1 holds the admission's IPD id, and nearly every query and insert here
' reads it from that cell. PP_Filldetails_ipddetails fills that grid and calls PP_OldPresDetails.
' PP_OldPresDetails loads any saved discharge header into txtheaderid and refreshes both detail
' grids: the section texts in tblipddischarge_heads and the medicines in tblipddischargemed.
' Saving the header runs in a transaction and assigns a yearly discharge number. Printing sends
' two stored-procedure result sets into a Crystal report shown on the Print form. Medicine entry
' searches tblmeddb, and picking a result loads dosage defaults through txtmid.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Public Class dischargesummary_new
    ''' <summary>
    ''' Shared adapter used by the template, medicine-search and medicine-default lookups, each of
    ''' which replaces its SelectCommand before filling; PP_delete sets its DeleteCommand.
    ''' </summary>
    Dim daH As New SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Folder of the running executable; the report receives this folder with "\logo.jpg" appended
    ''' as its logo path.
    ''' </summary>
    Dim appPath As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' Pins the form to the top-left of the MDI parent with a fixed border, then binds both combos
    ''' so the display text is the name and SelectedValue is the id, which pp_filldocdetails relies
    ''' on.
    ''' </summary>
    Private Sub dischargesummary_new_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.Left = 0
        Me.Top = 0

        PP_FillCombo(cmbhead, "SELECT id,dshead FROM tblds_head", "dshead", "id")

        PP_FillCombo(cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")

    End Sub

    Private Sub btnadd_Click(sender As Object, e As EventArgs) Handles btnadd.Click
        ' Single quotes are stored as backticks, so "patient's" is saved as "patient`s"; the text
        ' still travels as a parameter either way.
        If txtdiscription.Text.Contains("'") Then
            txtdiscription.Text = txtdiscription.Text.Replace("'", "`")
        End If
        Dim da As New SqlClient.SqlDataAdapter
        Dim ins As String
        Try
            ' An empty dsnid means a new section row; dgvds_CellClick fills dsnid when an existing
            ' row is picked for editing.
            If dsnid.Text = "" Then
                ' The new row's serial is the current grid count plus one, so with three sections
                ' listed the new one gets 4; this assumes dgvds currently shows this admission's
                ' rows.
                txtsno.Text = dgvds.RowCount + 1
                ' Positional VALUES list, so it binds to the table's column order: headerid,
                ' heading, text, serial.
                ins = "insert into tblipddischarge_heads values(@headerid,@dsnhead,@dsndisc,@sno)"
                da.InsertCommand = New SqlClient.SqlCommand(ins, con)
                ' headerid is the IPD id from the patient grid, the same key
                ' PP_Filldetails_dsdetails filters on.
                da.InsertCommand.Parameters.AddWithValue("@headerid", Convert.ToString(DataGridView1.Rows(0).Cells(0).Value))
                da.InsertCommand.Parameters.AddWithValue("@dsnhead", cmbhead.Text)
                da.InsertCommand.Parameters.AddWithValue("@dsndisc", txtdiscription.Text)
                da.InsertCommand.Parameters.AddWithValue("@sno", txtsno.Text)
                da.InsertCommand.ExecuteNonQuery()
                ' PP_log is given an action tag for this insert.
                PP_log("DISHEAD_ENTRY")
                MsgBox("Data Saved Successfully")
                ' Clearing dsnid returns the editor to add mode for the next entry.
                dsnid.Clear()
                cmbhead.ResetText()
                txtdiscription.Clear()
                txtsno.Clear()
                cmbhead.Focus()
            Else
                ' The update keys on dsnid and leaves headerid unchanged, so a row never moves to
                ' another admission.
                ins = "update tblipddischarge_heads set dsnhead=@dsnhead, dsndisc=@dsndisc,sno=@sno where dsnid=@dsnid"
                da.UpdateCommand = New SqlClient.SqlCommand(ins, con)
                da.UpdateCommand.Parameters.AddWithValue("@dsnhead", cmbhead.Text)
                da.UpdateCommand.Parameters.AddWithValue("@dsndisc", txtdiscription.Text)
                da.UpdateCommand.Parameters.AddWithValue("@sno", txtsno.Text)
                da.UpdateCommand.Parameters.AddWithValue("@dsnid", dsnid.Text)
                da.UpdateCommand.ExecuteNonQuery()
                ' The tag carries txtheaderid, which stays empty until the discharge header has
                ' been saved.
                PP_log("DISHEAD_EDIT_" & txtheaderid.Text & "")
                MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
                dsnid.Clear()
                cmbhead.ResetText()
                txtdiscription.Clear()
                txtsno.Clear()
                cmbhead.Focus()
            End If
            ' Both branches end by rebuilding dgvds so the saved row shows at once.
            PP_Filldetails_dsdetails()
        Catch ex As Exception
            ' An error whose text contains "closed" is treated as a dropped connection: the
            ' connection is rebuilt and the user must click again, because this row was not
            ' written.
            If Err.Description.Contains("closed") Then
                PP_Create_Connection()
                MsgBox("Retry..", MsgBoxStyle.Critical)
            Else
                MsgBox("Data Not Saved..," & Err.Description.ToCharArray() & "UnSaved", MsgBoxStyle.Critical)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Reads the section rows for the current IPD id in serial order and rebuilds dgvds by column
    ''' name.
    ''' </summary>
    Sub PP_Filldetails_dsdetails()
        Dim dts As New DataTable
        Dim dt As New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim sql As String
        sql = "SELECT dsnid,headerid,dsnhead,dsndisc,sno FROM tblipddischarge_heads where headerid=@headerid order by sno asc"
        da.SelectCommand = New SqlClient.SqlCommand(sql, con)
        da.SelectCommand.Parameters.AddWithValue("@headerid", Convert.ToString(DataGridView1.Rows(0).Cells(0).Value))
        da.Fill(dt)
        ' The grid is cleared first and refilled only when rows come back.
        dgvds.RowCount = 0
        If dt.Rows.Count <> 0 Then
            For Each r As DataRow In dt.Rows
                With dgvds
                    .Rows.Add()
                    ' dgvds_CellClick reads these back by position, so the designer order must
                    ' stay: 2 id, 3 serial, 4 heading, 5 description.
                    .Rows(.Rows.Count - 1).Cells("dshid").Value = r("dsnid")
                    .Rows(.Rows.Count - 1).Cells("head").Value = r("dsnhead")
                    .Rows(.Rows.Count - 1).Cells("Description").Value = r("dsndisc")
                    .Rows(.Rows.Count - 1).Cells("sno").Value = r("sno")
                End With
            Next
            ' Columns are resized only when rows were added; an empty result leaves the grid
            ' empty.
            PP_DGVAutoResize_Global(dgvds)
        End If
    End Sub
    ''' <summary>
    ''' Reads the medicine rows for the current IPD id ordered by f1, the serial column, and
    ''' rebuilds dgv.
    ''' </summary>
    Sub PP_Filldetails_dsmeddetails()
        Dim dts As New DataTable
        Dim dt As New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim sql As String
        sql = "select d.id,d.med,d.com,d.dose,d.unit,d.mor,d.aft,d.eve,d.freq,d.intake,d.duration,d.f1,d.f2,d.f3,d.headerid from tblipddischargemed d where d.headerid=@headerid order by d.f1 asc"
        da.SelectCommand = New SqlClient.SqlCommand(sql, con)
        da.SelectCommand.Parameters.AddWithValue("@headerid", Convert.ToString(DataGridView1.Rows(0).Cells(0).Value))
        da.Fill(dt)
        Dim eve, aft, mor As Integer
        dgv.RowCount = 0
        If dt.Rows.Count <> 0 Then
            For Each r As DataRow In dt.Rows
                With dgv
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("sno1").Value = r("f1")
                    .Rows(.Rows.Count - 1).Cells("medicine").Value = r("med")
                    .Rows(.Rows.Count - 1).Cells("compo").Value = r("com")
                    .Rows(.Rows.Count - 1).Cells("dosage").Value = r("dose")
                    .Rows(.Rows.Count - 1).Cells("unit").Value = r("unit")
                    ' Each timing flag is shown as 1 only when the stored value is exactly 1; a
                    ' stored 2, as written from an indeterminate checkbox, is displayed as 0.
                    If r("mor") = 1 Then
                        mor = 1
                    Else
                        mor = 0
                    End If
                    If r("aft") = 1 Then
                        aft = 1
                    Else
                        aft = 0
                    End If
                    If r("eve") = 1 Then
                        eve = 1
                    Else
                        eve = 0
                    End If
                    .Rows(.Rows.Count - 1).Cells("mor").Value = mor
                    .Rows(.Rows.Count - 1).Cells("aft").Value = aft
                    .Rows(.Rows.Count - 1).Cells("eve").Value = eve

                    .Rows(.Rows.Count - 1).Cells("frequency").Value = r("freq")
                    .Rows(.Rows.Count - 1).Cells("intake").Value = r("intake")
                    .Rows(.Rows.Count - 1).Cells("duration").Value = r("duration")

                    ' The row id goes in the column dgv_CellClick reads as index 13. The designer
                    ' order is 0 edit, 1 delete, 2 serial, 3 to 6 name, composition, dose, unit, 7
                    ' to 9 morning, afternoon, evening, 10 frequency, 11 intake, 12 duration, 13
                    ' id.
                    .Rows(.Rows.Count - 1).Cells("did").Value = r("id")


                End With
            Next
            PP_DGVAutoResize_Global(dgv)
        End If
    End Sub

    Private Sub cmbhead_Leave(sender As Object, e As EventArgs) Handles cmbhead.Leave

    End Sub
    ''' <summary>
    ''' Replaces the description with the template stored for the chosen heading; the early exit
    ''' covers heading text that matches no combo item, which leaves SelectedValue as Nothing.
    ''' </summary>
    Private Sub pp_filldocdetails()
        Dim dtd As New DataTable
        Dim i As Integer
        Dim sqlD As String
        sqlD = "SELECT dstemplete FROM tblds_head where id = @id"
        daH.SelectCommand = New SqlClient.SqlCommand(sqlD, con)
        If cmbhead.SelectedValue Is Nothing Then Exit Sub
        daH.SelectCommand.Parameters.AddWithValue("@id", cmbhead.SelectedValue.ToString())
        daH.Fill(dtd)
        ' When the heading has no row, the description keeps whatever was typed.
        If dtd.Rows.Count <> 0 Then
            txtdiscription.Text = dtd.Rows(0).Item("dstemplete").ToString

        End If
    End Sub

    ''' <summary>
    ''' Adds the admission and patient details for one IPD id to DataGridView1; "top 1" limits this
    ''' to at most one row. Existing rows are kept, and every other method reads Rows(0), so the
    ''' first admission loaded stays the active one.
    ''' </summary>
    Sub PP_Filldetails_ipddetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim sql As String
        sql = "select top 1 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,b.pid,b.name,b.mobile,b.gender,b.age, b.adress from tblIPD_Header a,tblpatient b where a.patient_id=b.id and a.IPD_ID=@id"
        da.SelectCommand = New SqlClient.SqlCommand(sql, con)
        ' A Nothing id is sent as an empty string, so it matches no admission instead of binding a
        ' null value.
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            For Each r As DataRow In dt.Rows
                With DataGridView1
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("Column1").Value = r("IPD_ID")
                    .Rows(.Rows.Count - 1).Cells("Column2").Value = r("patient_id")
                    .Rows(.Rows.Count - 1).Cells("Column3").Value = r("SN")
                    .Rows(.Rows.Count - 1).Cells("Column4").Value = r("admit")
                    .Rows(.Rows.Count - 1).Cells("Column5").Value = r("discharge")
                    .Rows(.Rows.Count - 1).Cells("Column6").Value = r("pid")
                    .Rows(.Rows.Count - 1).Cells("Column7").Value = r("name")
                    .Rows(.Rows.Count - 1).Cells("Column8").Value = r("mobile")
                    .Rows(.Rows.Count - 1).Cells("Column9").Value = r("gender")
                    .Rows(.Rows.Count - 1).Cells("Column10").Value = r("age")
                    .Rows(.Rows.Count - 1).Cells("Column11").Value = r("adress")
                End With
            Next
            PP_DGVAutoResize_Global(DataGridView1)
            ' Uses the IPD id just written to cell 0 to load any discharge already saved for it.
            PP_OldPresDetails(DataGridView1.Rows(0).Cells(0).Value)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Joins patient, admission and discharge header for one IPD id. When a header exists, its
    ''' disid goes into txtheaderid, which makes PP_SaveHeader_And_Details update rather than
    ''' insert. Only the first joined row is read.
    ''' </summary>
    Sub PP_OldPresDetails(ByVal id As String)
        Dim dt As New DataTable
        Dim dtds As New DataTable
        Dim da As New SqlClient.SqlDataAdapter
        Dim sql As String
        sql = "select a.pid,a.name,a.mobile,a.gender,a.age,a.adress,a.father,a.dob,a.occupation,a.marital,a.religion,b.IPD_ID,b.SN,b.patient_id,b.admit,b.discharge,b.dischargedate,c.disid,c.user_id,c.entrydate,c.txt1,c.txt2,c.txt3,c.txt4,c.txt5,c.txt6,c.txt7,c.txt8,c.txt9,c.txt10,c.distype,c.doctors from tblpatient a,tblIPD_Header b,tblipddischarge c where a.id=b.patient_id and b.IPD_ID=c.ipd_id and b.IPD_ID=@id"
        da.SelectCommand = New SqlClient.SqlCommand(sql, con)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtheaderid.Text = dt.Rows(0).Item("disid").ToString
            ' The stored entry date goes straight into the picker; saving later reads it back
            ' through its Text.
            txtdisdate.Value = dt.Rows(0).Item("entrydate")
            cmbtype.Text = dt.Rows(0).Item("distype").ToString
            txtdoctors.Text = dt.Rows(0).Item("doctors").ToString

            ' The detail grids are refreshed only when a header exists; otherwise they keep their
            ' previous content.
            PP_Filldetails_dsdetails()
            PP_Filldetails_dsmeddetails()
        Else


        End If
    End Sub

    ''' <summary>
    ''' After a Yes, saves the header, then prints using the IPD id and the disid that the save left
    ''' in txtheaderid.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ans As String
        ans = MsgBox("Do You Want To Discharge Patient ?", MsgBoxStyle.YesNo, "Update")
        If ans = vbYes Then
            Try
                PP_SaveHeader_And_Details()
            Catch ex As Exception
                ' The save has already rolled back and shown its message before rethrowing, so
                ' this return only stops printing.
                Exit Sub
            End Try
            PP_Print_Discharge(DataGridView1.Rows(0).Cells(0).Value, txtheaderid.Text)
            If CheckBox1.Checked Then
                Print.Show()
            End If
        End If
    End Sub

    Private Sub PP_SaveHeader_And_Details()
        Dim tran As SqlClient.SqlTransaction
        ' Every command in this method gets tran, because SqlClient refuses to run a command
        ' without it while the connection has a pending local transaction.
        tran = con.BeginTransaction
        Dim da As New SqlClient.SqlDataAdapter
        Dim sql As String
        Dim overheadid As String
        Try
            ' An empty txtheaderid means no discharge exists yet, so a number is generated and a
            ' row inserted; otherwise the existing row is updated.
            If txtheaderid.Text = "" Then
                Dim dtId As New DataTable
                Dim newPID As String

                Dim newPID1() As String
                Dim appfc As String
                Dim appfc1() As String
                Dim apptime As Date = Date.Now
                ' Finds the newest number for the current two-digit year. Convert.ToInt32 drops a
                ' leading zero, so year 25 gives "%D25/%" and year 05 gives "%D5/%". Ordering by
                ' disid picks the last inserted row, not the highest suffix.
                sql = "select top 1 disid,disno from tblipddischarge where disno like '%D" & Convert.ToInt32(Now.ToString("yy")) & "/%' order by disid desc"
                da.SelectCommand = New SqlClient.SqlCommand(sql, con, tran)
                da.Fill(dtId)
                If dtId.Rows.Count <> 0 Then
                    appfc = dtId.Rows(0).Item(1).ToString()
                    appfc1 = appfc.Split(New String() {"/"}, StringSplitOptions.None)
                    ' "D25/41" splits into "D25" and "41". The + binds tighter than &, so "41" + 1
                    ' gives 42 first and the result is "D25/42".
                    newPID = appfc1(0) & "/" & appfc1(1) + 1
                Else
                    ' With no number yet this year, the seed "D25/0" yields "D25/1".
                    appfc = "D" & Convert.ToInt32(Now.ToString("yy")) & "/" & "0"
                    appfc1 = appfc.Split(New String() {"/"}, StringSplitOptions.None)
                    newPID = appfc1(0) & "/" & appfc1(1) + 1
                End If
                dtId.Clear()
                ' The picker text is parsed and reformatted as "yyyy-MM-dd HH:mm:ss" before being
                ' bound.
                Dim dd As Date = CDate(txtdisdate.Text)
                Dim newdate As String = dd.ToString("yyyy-MM-dd HH:mm:ss")

                ' The ten empty strings fill the txt1 to txt10 columns positionally. The trailing
                ' scope_identity select returns the new disid in the same batch, where
                ' ExecuteScalar picks it up.
                sql = "insert into tblipddischarge values (@user_id,@entrydate,@ipd_id,'','','','','','','','','','',@distype,@disno,@doctors)"
                sql &= " select scope_identity()"
                da.InsertCommand = New SqlClient.SqlCommand(sql, con, tran)
                da.InsertCommand.Parameters.AddWithValue("@user_id", MDIParent1.Label1.Text)
                da.InsertCommand.Parameters.AddWithValue("@entrydate", newdate)
                da.InsertCommand.Parameters.AddWithValue("@ipd_id", Convert.ToString(DataGridView1.Rows(0).Cells(0).Value))
                da.InsertCommand.Parameters.AddWithValue("@distype", cmbtype.Text)
                da.InsertCommand.Parameters.AddWithValue("@disno", newPID)
                da.InsertCommand.Parameters.AddWithValue("@doctors", txtdoctors.Text)
                Dim tmpObj As Object = da.InsertCommand.ExecuteScalar()
                overheadid = tmpObj.ToString()
                ' Storing the new disid switches later saves to update and feeds the print and log
                ' calls.
                txtheaderid.Text = overheadid
            Else
                Dim dd As Date = CDate(txtdisdate.Text)
                Dim newdate As String = dd.ToString("yyyy-MM-dd HH:mm:ss")
                ' The update leaves the discharge number and the txt columns as they are.
                sql = "update tblipddischarge set entrydate=@entrydate,distype=@distype,doctors=@doctors where disid=@disid"
                da.UpdateCommand = New SqlClient.SqlCommand(sql, con, tran)
                da.UpdateCommand.Parameters.AddWithValue("@entrydate", newdate)
                da.UpdateCommand.Parameters.AddWithValue("@distype", cmbtype.Text)
                da.UpdateCommand.Parameters.AddWithValue("@doctors", txtdoctors.Text)
                da.UpdateCommand.Parameters.AddWithValue("@disid", txtheaderid.Text)
                da.UpdateCommand.ExecuteNonQuery()
                overheadid = txtheaderid.Text
            End If
            ' Commit happens before logging and the success message, so both run only after the
            ' number and row are durable.
            tran.Commit()
            PP_log("DISSUM_EDIT_" & txtheaderid.Text & "")
            MsgBox("Success ! " & Environment.NewLine & "Changes has been saved sucessfully.", MsgBoxStyle.Information)

        Catch ex As Exception
            ' Rolls back the number lookup and write, reports the error, then rethrows so
            ' Button1_Click skips printing.
            tran.Rollback()
            MsgBox("Data Not Saved..," & Err.Description.ToCharArray() & "UnSaved", MsgBoxStyle.Critical)
            Throw
        End Try


    End Sub


    ''' <summary>
    ''' Deletes all medicine and section rows whose headerid equals txtheaderid, in one
    ''' two-statement batch. The caller supplies a transaction already begun on con.
    ''' </summary>
    Private Sub PP_delete(ByVal tran As SqlClient.SqlTransaction)

        Dim ins As String
        ins = "delete from tblipddischargemed where headerid=@headerid;delete from tblipddischarge_heads where headerid=@headerid"
        daH.DeleteCommand = New SqlClient.SqlCommand(ins, con, tran)
        daH.DeleteCommand.Parameters.AddWithValue("@headerid", txtheaderid.Text)
        daH.DeleteCommand.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' A medicine name is required before PP_add runs.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If txtmedicine.Text = "" Then
            MsgBox("Not Product Found..")
            Exit Sub
        Else
            PP_add()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors btnadd_Click for medicines: an empty txtdid inserts with serial count plus one, and
    ''' a filled one updates that row by id.
    ''' </summary>
    Private Sub PP_add()
        Dim da As New SqlClient.SqlDataAdapter
        Dim ins As String
        Try
            If txtdid.Text = "" Then
                txtsno1.Text = dgv.RowCount + 1
                ' The two empty strings fill the f2 and f3 columns positionally.
                ins = "insert into tblipddischargemed values(@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration,@f1,'','',@headerid)"
                da.InsertCommand = New SqlClient.SqlCommand(ins, con)
                da.InsertCommand.Parameters.AddWithValue("@med", txtmedicine.Text)
                da.InsertCommand.Parameters.AddWithValue("@com", txtcomposition.Text)
                da.InsertCommand.Parameters.AddWithValue("@dose", txtdosage.Text)
                da.InsertCommand.Parameters.AddWithValue("@unit", txtunit.Text)
                ' CheckState casts to 0 unchecked, 1 checked, 2 indeterminate.
                da.InsertCommand.Parameters.AddWithValue("@mor", CInt(cbmor.CheckState))
                da.InsertCommand.Parameters.AddWithValue("@aft", CInt(cbaft.CheckState))
                da.InsertCommand.Parameters.AddWithValue("@eve", CInt(cbeve.CheckState))
                da.InsertCommand.Parameters.AddWithValue("@freq", cmbfreq.Text)
                da.InsertCommand.Parameters.AddWithValue("@intake", cmbintake.Text)
                da.InsertCommand.Parameters.AddWithValue("@duration", txtduration.Text)
                da.InsertCommand.Parameters.AddWithValue("@f1", txtsno1.Text)
                ' headerid is the IPD id, matching the filter in PP_Filldetails_dsmeddetails.
                da.InsertCommand.Parameters.AddWithValue("@headerid", Convert.ToString(DataGridView1.Rows(0).Cells(0).Value))
                da.InsertCommand.ExecuteNonQuery()

                PP_log("DISMED_ENTRY")

                MsgBox("Data Saved Successfully")
                txtsno1.Clear()
                ' Clearing txtmedicine and txtmid raises their TextChanged handlers, which rerun
                ' the search list and the default lookup with empty text.
                txtmedicine.Clear()
                txtmid.Clear()
                txtdid.Clear()
                txtdosage.ResetText()
                cmbfreq.ResetText()
                cmbintake.ResetText()
                txtduration.Clear()
                txtcomposition.Clear()
                txtunit.ResetText()

                cbmor.Checked = False
                cbaft.Checked = False
                cbeve.Checked = False
                txtmedicine.Focus()
            Else
                ' Keys on the row id; headerid is not rewritten.
                ins = "update tblipddischargemed set med=@med,com=@com,dose=@dose,unit=@unit,mor=@mor,aft=@aft,eve=@eve,freq=@freq,intake=@intake,duration=@duration,f1=@f1 where id=@id"
                da.UpdateCommand = New SqlClient.SqlCommand(ins, con)
                da.UpdateCommand.Parameters.AddWithValue("@med", txtmedicine.Text)
                da.UpdateCommand.Parameters.AddWithValue("@com", txtcomposition.Text)
                da.UpdateCommand.Parameters.AddWithValue("@dose", txtdosage.Text)
                da.UpdateCommand.Parameters.AddWithValue("@unit", txtunit.Text)
                da.UpdateCommand.Parameters.AddWithValue("@mor", CInt(cbmor.CheckState))
                da.UpdateCommand.Parameters.AddWithValue("@aft", CInt(cbaft.CheckState))
                da.UpdateCommand.Parameters.AddWithValue("@eve", CInt(cbeve.CheckState))
                da.UpdateCommand.Parameters.AddWithValue("@freq", cmbfreq.Text)
                da.UpdateCommand.Parameters.AddWithValue("@intake", cmbintake.Text)
                da.UpdateCommand.Parameters.AddWithValue("@duration", txtduration.Text)
                da.UpdateCommand.Parameters.AddWithValue("@f1", txtsno1.Text)
                da.UpdateCommand.Parameters.AddWithValue("@id", txtdid.Text)
                da.UpdateCommand.ExecuteNonQuery()
                PP_log("DISMED_EDIT_" & txtheaderid.Text & "")

                MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
                txtsno1.Clear()
                txtmedicine.Clear()
                txtmid.Clear()
                txtdid.Clear()
                txtdosage.ResetText()
                cmbfreq.ResetText()
                cmbintake.ResetText()
                txtduration.Clear()
                txtcomposition.Clear()
                txtunit.ResetText()

                cbmor.Checked = False
                cbaft.Checked = False
                cbeve.Checked = False
                txtmedicine.Focus()
            End If
            ' Rebuilds dgv after either branch so the change is visible.
            PP_Filldetails_dsmeddetails()
        Catch ex As Exception
            MsgBox("Data Not Saved..," & Err.Description.ToCharArray() & "UnSaved", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the dischargesummary procedure for the admission and discharge ids. Its first result
    ''' set feeds report table "discharge" and its second feeds "tblipddischargemed", so the
    ''' procedure must return them in that order.
    ''' </summary>
    Sub PP_Print_Discharge(ByVal id As Integer, ByVal rhid As Integer)
        Dim dt As New DataTable
        Dim cmd As New SqlClient.SqlCommand
        Dim daUpdate As SqlClient.SqlDataAdapter
        Dim dset As New DataSet
        Dim repo As New dischargesummary
        cmd.Connection = con
        cmd.CommandType = CommandType.StoredProcedure
        cmd.CommandText = "dischargesummary"
        cmd.Parameters.AddWithValue("@ipdid", id)
        cmd.Parameters.AddWithValue("@disid", rhid)
        daUpdate = New SqlClient.SqlDataAdapter(cmd)
        daUpdate.Fill(dset)
        ''''''''''''''''crystal report details''''''''''
        repo.Database.Tables("discharge").SetDataSource(dset.Tables(0))
        repo.Database.Tables("tblipddischargemed").SetDataSource(dset.Tables(1))
        ' The logo picture height comes from the saved bp_top setting.
        repo.ReportDefinition.ReportObjects("Picture1").Height = My.Settings.bp_top

        ' The hospital name and address come from labels on the MDI parent.
        repo.SetParameterValue("lab", MDIParent1.Hospital.Text)
        repo.SetParameterValue("address", MDIParent1.Address.Text)
        repo.SetParameterValue("logopath", appPath & "\logo.jpg")
        Print.PP_ReleaseOutsideReport(repo)
        Print.crv.ReportSource = repo
        Print.crv.Show()

        Print.Show()

    End Sub

    ''' <summary>
    ''' Rebuilds the pick list on every keystroke. The search matches name and composition joined
    ''' into one string, so "para" hits either part, and at most 20 rows are listed, ordered by
    ''' name.
    ''' </summary>
    Private Sub txtmedicine_TextChanged(sender As Object, e As EventArgs) Handles txtmedicine.TextChanged
        lstproduct.Items.Clear()
        Dim dt As New DataTable
        Dim i As Integer
        Dim sql As String
        Dim wherec As String
        ' "--Select--" is treated like empty text.
        If txtmedicine.Text <> "" And txtmedicine.Text <> "--Select--" Then
            wherec = "where med + com LIKE @search"
            sql = "Select top 20 id,[med],[com],[freq] from tblmeddb  " & wherec & "  order by med"
            daH.SelectCommand = New SqlClient.SqlCommand(sql, con)
            daH.SelectCommand.Parameters.AddWithValue("@search", "%" & txtmedicine.Text.Trim() & "%")
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1
                        ' Item text is the medicine id, and the subitems are the upper-cased name,
                        ' composition and frequency, which the pick handlers copy back by index 1
                        ' to 3.
                        .Items.Add(dt.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("med")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("com")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("freq")))
                    Next
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        Else
            ' wherec is never assigned on this path and concatenates as empty text, so the first
            ' 20 medicines by name are listed unfiltered.
            sql = "Select top 20 id,[med],[com],[freq] from tblmeddb  " & wherec & "  order by med"
            daH.SelectCommand = New SqlClient.SqlCommand(sql, con)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    For i = 0 To dt.Rows.Count - 1
                        .Items.Add(dt.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("med")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("com")))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("freq")))
                    Next
                End With
                lstproduct.Visible = True
            Else
                lstproduct.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter on a highlighted item copies it into the editor.
    ''' </summary>
    Private Sub lstproduct_KeyDown(sender As Object, e As KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lstproduct.SelectedItems.Count <> 0 Then
                With lstproduct.SelectedItems(0)
                    ' Setting txtmid first loads the stored defaults through txtmid_TextChanged,
                    ' and the list's frequency then overwrites cmbfreq. Setting txtmedicine reruns
                    ' the search, which is why the list is hidden only afterwards.
                    txtmid.Text = .Text
                    txtmedicine.Text = .SubItems(1).Text
                    txtcomposition.Text = .SubItems(2).Text
                    cmbfreq.Text = .SubItems(3).Text
                End With
                lstproduct.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The list hides whenever it loses focus.
    ''' </summary>
    Private Sub lstproduct_Leave(sender As Object, e As EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub

    Private Sub lstproduct_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles lstproduct.MouseDoubleClick
        If lstproduct.SelectedItems.Count <> 0 Then
            With lstproduct.SelectedItems(0)
                txtmid.Text = .Text
                txtmedicine.Text = .SubItems(1).Text
                txtcomposition.Text = .SubItems(2).Text
                cmbfreq.Text = .SubItems(3).Text
            End With
            lstproduct.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills dose, unit, timing flags, frequency, intake and duration from tblmeddb for the picked
    ''' id. The stored "0", "1" or "2" text converts implicitly to a CheckState.
    ''' </summary>
    Private Sub txtmid_TextChanged(sender As Object, e As EventArgs) Handles txtmid.TextChanged
        Dim dt As New DataTable
        Dim i As Integer
        Dim sqlD As String

        sqlD = "select [dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration] from tblmeddb where id = @id"
        daH.SelectCommand = New SqlClient.SqlCommand(sqlD, con)
        daH.SelectCommand.Parameters.AddWithValue("@id", txtmid.Text)
        daH.Fill(dt)
        ' An id with no row, including empty text, leaves the editor fields untouched.
        If dt.Rows.Count <> 0 Then


            cbmor.CheckState = dt.Rows(0).Item("mor").ToString
            cbeve.CheckState = dt.Rows(0).Item("eve").ToString
            cbaft.CheckState = dt.Rows(0).Item("aft").ToString
            cmbfreq.Text = dt.Rows(0).Item("freq").ToString
            txtdosage.Text = dt.Rows(0).Item("dose").ToString
            txtunit.Text = dt.Rows(0).Item("unit").ToString
            cmbintake.Text = dt.Rows(0).Item("intake").ToString
            txtduration.Text = dt.Rows(0).Item("duration").ToString
        End If
    End Sub

    ''' <summary>
    ''' The Down arrow moves focus into the list and selects its first item, so Enter can pick it.
    ''' </summary>
    Private Sub txtmedicine_KeyDown(sender As Object, e As KeyEventArgs) Handles txtmedicine.KeyDown
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items.Item(0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Clicks on header cells have a row index of -1 and are ignored.
    ''' </summary>
    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 loads the row into the editor by position and sets txtdid, so the next PP_add
        ' updates this row.
        If e.ColumnIndex = 0 Then
            txtsno1.Text = dgv.Rows(e.RowIndex).Cells(2).Value
            txtmedicine.Text = dgv.Rows(e.RowIndex).Cells(3).Value
            txtcomposition.Text = dgv.Rows(e.RowIndex).Cells(4).Value
            txtdosage.Text = dgv.Rows(e.RowIndex).Cells(5).Value
            txtunit.Text = dgv.Rows(e.RowIndex).Cells(6).Value
            cbmor.CheckState = dgv.Rows(e.RowIndex).Cells(7).Value
            cbaft.CheckState = dgv.Rows(e.RowIndex).Cells(8).Value
            cbeve.CheckState = dgv.Rows(e.RowIndex).Cells(9).Value
            cmbfreq.Text = dgv.Rows(e.RowIndex).Cells(10).Value
            cmbintake.Text = dgv.Rows(e.RowIndex).Cells(11).Value
            txtduration.Text = dgv.Rows(e.RowIndex).Cells(12).Value
            txtdid.Text = dgv.Rows(e.RowIndex).Cells(13).Value

        ElseIf e.ColumnIndex = 1 Then
            Dim ans As String
            ans = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
            If ans = vbYes Then
                Dim da As New SqlClient.SqlDataAdapter
                Try
                    Dim del As String
                    del = "delete from tblipddischargemed where id=@id"
                    da.DeleteCommand = New SqlClient.SqlCommand(del, con)
                    da.DeleteCommand.Parameters.AddWithValue("@id", Convert.ToString(dgv.Rows(e.RowIndex).Cells(13).Value))
                    da.DeleteCommand.ExecuteNonQuery()

                    PP_log("DSmeditem_DELETE_" & txtheaderid.Text & "")
                    MsgBox("Data Deleted Successfully")
                    PP_Filldetails_dsmeddetails()
                Catch ex As Exception
                    MsgBox("Data Not Deleted !")
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected medicine row up one place in the grid only; nothing here writes the new
    ''' order to the table. Any exception, such as no selected cell, is swallowed.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Dim dgv As DataGridView = Me.dgv
        Dim rc As Integer
        Dim ri As Integer
        Dim ci As Integer
        Try
            rc = dgv.Rows.Count
            ri = dgv.SelectedCells(0).OwningRow.Index
            ' The top row has nowhere to go.
            If ri = 0 Then Exit Sub
            ci = dgv.SelectedCells(0).OwningColumn.Index ' current column
            With dgv.Rows
                Dim currentRow As DataGridViewRow = .Item(ri)  ' current row
                .Remove(currentRow)
                ' Removing and reinserting at ri - 1 puts row 3 at 2, and the former row 2 shifts
                ' to 3.
                .Insert(ri - 1, currentRow)
            End With
            dgv.ClearSelection()
            dgv.Rows(ri - 1).Cells(ci).Selected = True 'select moved row
            dgv.FirstDisplayedScrollingRowIndex = ri - 1
            ' The current cell follows the moved row so focus stays on it.
            dgv.CurrentCell = dgv.Item(dgv.FirstDisplayedCell.ColumnIndex, ri - 1)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected medicine row down one place in the grid; the last row stays put.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Dim dgv As DataGridView = Me.dgv
        Dim rc As Integer = dgv.Rows.Count
        Dim ri As Integer = dgv.SelectedCells(0).OwningRow.Index
        If ri = rc - 1 Then
        Else
            Dim ci As Integer = dgv.SelectedCells(0).OwningColumn.Index 'current column
            With dgv.Rows
                Dim currentRow As DataGridViewRow = .Item(ri) ' current row
                .Remove(currentRow)
                .Insert(ri + 1, currentRow) 'move row below
            End With
            dgv.ClearSelection()
            dgv.Rows(ri + 1).Cells(ci).Selected = True
            dgv.FirstDisplayedScrollingRowIndex = ri + 1
            dgv.CurrentCell = dgv.Item(dgv.FirstDisplayedCell.ColumnIndex, ri + 1)
        End If
    End Sub

    ''' <summary>
    ''' Same up-move as Button3_Click, applied to the section grid.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs)
        Dim dgv As DataGridView = dgvds
        Dim rc As Integer
        Dim ri As Integer
        Dim ci As Integer
        Try
            rc = dgv.Rows.Count
            ri = dgv.SelectedCells(0).OwningRow.Index
            If ri = 0 Then Exit Sub
            ci = dgv.SelectedCells(0).OwningColumn.Index ' current column
            With dgv.Rows
                Dim currentRow As DataGridViewRow = .Item(ri)  ' current row
                .Remove(currentRow)
                .Insert(ri - 1, currentRow)
            End With
            dgv.ClearSelection()
            dgv.Rows(ri - 1).Cells(ci).Selected = True 'select moved row
            dgv.FirstDisplayedScrollingRowIndex = ri - 1
            dgv.CurrentCell = dgv.Item(dgv.FirstDisplayedCell.ColumnIndex, ri - 1)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same down-move as Button4_Click, applied to the section grid.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Dim dgv As DataGridView = dgvds
        Dim rc As Integer = dgv.Rows.Count
        Dim ri As Integer = dgv.SelectedCells(0).OwningRow.Index
        If ri = rc - 1 Then
        Else
            Dim ci As Integer = dgv.SelectedCells(0).OwningColumn.Index 'current column
            With dgv.Rows
                Dim currentRow As DataGridViewRow = .Item(ri) ' current row
                .Remove(currentRow)
                .Insert(ri + 1, currentRow) 'move row below
            End With
            dgv.ClearSelection()
            dgv.Rows(ri + 1).Cells(ci).Selected = True
            dgv.FirstDisplayedScrollingRowIndex = ri + 1
            dgv.CurrentCell = dgv.Item(dgv.FirstDisplayedCell.ColumnIndex, ri + 1)
        End If
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works like dgv_CellClick for section rows: column 0 loads the row into the editor, and
    ''' column 1 deletes it by the id in column 2.
    ''' </summary>
    Private Sub dgvds_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvds.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            dsnid.Text = dgvds.Rows(e.RowIndex).Cells(2).Value
            txtsno.Text = dgvds.Rows(e.RowIndex).Cells(3).Value
            cmbhead.Text = dgvds.Rows(e.RowIndex).Cells(4).Value
            txtdiscription.Text = dgvds.Rows(e.RowIndex).Cells(5).Value
        ElseIf e.ColumnIndex = 1 Then
            Dim ans As String
            ans = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
            If ans = vbYes Then
                Dim da As New SqlClient.SqlDataAdapter
                Try
                    Dim del As String
                    del = "delete from tblipddischarge_heads where dsnid=@dsnid"
                    da.DeleteCommand = New SqlClient.SqlCommand(del, con)
                    da.DeleteCommand.Parameters.AddWithValue("@dsnid", Convert.ToString(dgvds.Rows(e.RowIndex).Cells(2).Value))
                    da.DeleteCommand.ExecuteNonQuery()
                    PP_log("DSitem_DELETE_" & txtheaderid.Text & "")
                    MsgBox("Data Deleted Successfully")
                    PP_Filldetails_dsdetails()
                Catch ex As Exception
                    MsgBox("Data Not Deleted !")
                End Try
            End If
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        PP_Filldetails_dsdetails()
    End Sub

    ''' <summary>
    ''' Clears the section editor and returns it to add mode.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        dsnid.Clear()
        cmbhead.ResetText()
        txtdiscription.Clear()
        txtsno.Clear()
        cmbhead.Focus()

    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        PP_Filldetails_dsmeddetails()
    End Sub

    ''' <summary>
    ''' Appends the selected doctor after a comma, so "A" then "B" gives "A, B"; repeats are not
    ''' checked.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        If txtdoctors.Text = "" Then
            txtdoctors.Text = cmbdoctor.Text
        Else
            txtdoctors.Text = txtdoctors.Text & ", " & cmbdoctor.Text
        End If
    End Sub

    ''' <summary>
    ''' The list stays open when focus moved into it, such as after the Down arrow, and hides
    ''' otherwise.
    ''' </summary>
    Private Sub txtmedicine_Leave(sender As Object, e As EventArgs) Handles txtmedicine.Leave
        If lstproduct.Focused Then

        Else
            lstproduct.Visible = False
        End If

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        PP_Print_Discharge_preview(DataGridView1.Rows(0).Cells(0).Value)
        Print.Show()
    End Sub
    ''' <summary>
    ''' Works like PP_Print_Discharge but takes only the IPD id, calls dischargesummary_preview,
    ''' saves nothing and leaves the logo height unset.
    ''' </summary>
    Sub PP_Print_Discharge_preview(ByVal id As Integer)
        Dim dt As New DataTable
        Dim cmd As New SqlClient.SqlCommand
        Dim daUpdate As SqlClient.SqlDataAdapter
        Dim dset As New DataSet
        Dim repo As New dischargesummary
        cmd.Connection = con
        cmd.CommandType = CommandType.StoredProcedure
        cmd.CommandText = "dischargesummary_preview"
        cmd.Parameters.AddWithValue("@ipdid", id)
        daUpdate = New SqlClient.SqlDataAdapter(cmd)
        daUpdate.Fill(dset)
        ''''''''''''''''crystal report details''''''''''
        repo.Database.Tables("discharge").SetDataSource(dset.Tables(0))
        repo.Database.Tables("tblipddischargemed").SetDataSource(dset.Tables(1))
        repo.SetParameterValue("lab", MDIParent1.Hospital.Text)
        repo.SetParameterValue("address", MDIParent1.Address.Text)
        repo.SetParameterValue("logopath", appPath & "\logo.jpg")
        Print.PP_ReleaseOutsideReport(repo)
        Print.crv.ReportSource = repo
        Print.crv.Show()

        Print.Show()

    End Sub

    ''' <summary>
    ''' Loads a template only once some heading text is present.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If cmbhead.Text <> "" Then
            pp_filldocdetails()
        End If
    End Sub
End Class
