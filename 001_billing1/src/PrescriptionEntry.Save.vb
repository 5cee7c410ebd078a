' Loads patient and appointment data into the prescription form, builds the medicine grid, and
' saves the prescription header and its medicine rows to SQL Server in one transaction.
' txtheaderid is the shared state linking these steps: when it is empty a save inserts a new
' header and stores the generated id there, and when it is filled a save updates that header,
' deletes its medicine rows and reinserts every grid row. The save button, the two print buttons
' and the Ctrl shortcuts all go through the same save method. The print paths run only when that
' save returns without throwing, and then they pass the saved header id to Print.
Imports System.Data.SqlClient

Partial Public Class PrescriptionEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row 0 is the appointment with the highest id because of the descending order, so that
    ''' appointment and its patient fill the form. The fields are then disabled and the patient list
    ''' is hidden. With no matching rows, nothing on the form changes and every field stays
    ''' editable.
    ''' </summary>
    Sub PP_Filldetails_frmpatientdetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter

        ' Both joined tables have an id column, so the appointment id is aliased as aid to read it
        ' apart from the patient id.
        Dim str As String = "select a.id as[aid],* from tblappointment a, tblpatient b where a.patient_id=b.id and b.id=@id order by a.id desc"

        da.SelectCommand = New SqlCommand(str, con)
        PP_AddParam(da.SelectCommand, "@id", id)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            Me.txtaid.Text = dt.Rows(0)("aid").ToString
            Me.txtpatientid.Text = dt.Rows(0)("patient_id").ToString
            Me.txtpid.Text = dt.Rows(0)("pid").ToString

            Me.txtname.Text = dt.Rows(0)("name").ToString
            Me.txtage.Text = dt.Rows(0)("age").ToString
            Me.txtgender.Text = dt.Rows(0)("gender").ToString
            Me.txtaddress.Text = dt.Rows(0)("adress").ToString
            Me.txtmobile.Text = dt.Rows(0)("mobile").ToString
            Me.txtnotes.Text = dt.Rows(0)("notes").ToString
            Me.txtcnotes.Text = dt.Rows(0)("clinical_notes").ToString

            Me.txtadate.Text = dt.Rows(0)("adate").ToString
            Me.txtatime.Text = dt.Rows(0)("atime").ToString
            Me.cmbbp.Text = dt.Rows(0)("bp").ToString
            Me.cmbdiabetes.Text = dt.Rows(0)("diabetes").ToString
            Me.cmbarthritis.Text = dt.Rows(0)("arthritis").ToString
            Me.cmbthyroid.Text = dt.Rows(0)("thyroid").ToString


            ' Disabled controls still expose their Text, so the save reads these values even
            ' though the user can no longer edit them.
            Me.txtaid.Enabled = False
            Me.txtpatientid.Enabled = False
            Me.txtpid.Enabled = False


            Me.txtname.Enabled = False
            Me.txtage.Enabled = False
            Me.txtgender.Enabled = False
            Me.txtaddress.Enabled = False
            Me.txtmobile.Enabled = False

            Me.txtnotes.Enabled = False
            Me.txtcnotes.Enabled = False

            Me.txtadate.Enabled = False
            Me.txtatime.Enabled = False
            Me.cmbbp.Enabled = False
            Me.cmbdiabetes.Enabled = False
            Me.cmbarthritis.Enabled = False
            Me.cmbthyroid.Enabled = False

            Me.rbfemale.Enabled = False
            Me.rbmale.Enabled = False

            Me.lstpatient.Visible = False
        End If
    End Sub

#Region "Prescription"
    ''' <summary>
    ''' Fills only patient columns from tblpatient. txtaid, the name box and the appointment fields
    ''' keep whatever they held before, and no control is disabled.
    ''' </summary>
    Sub PP_Filldetails_Direct(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter

        Dim str As String = "select * from tblpatient where id=@id"

        da.SelectCommand = New SqlCommand(str, con)
        PP_AddParam(da.SelectCommand, "@id", id)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            Me.txtpatientid.Text = dt.Rows(0)("id").ToString
            Me.txtpid.Text = dt.Rows(0)("pid").ToString

            Me.txtage.Text = dt.Rows(0)("age").ToString
            Me.txtgender.Text = dt.Rows(0)("gender").ToString
            Me.txtaddress.Text = dt.Rows(0)("adress").ToString
            Me.txtmobile.Text = dt.Rows(0)("mobile").ToString
        End If
    End Sub

    ''' <summary>
    ''' The save has already shown its own message before rethrowing, so the exception is only
    ''' absorbed here.
    ''' </summary>
    Private Sub btnsave_Click(sender As System.Object, e As System.EventArgs) Handles btnsave.Click
        Try
            Call PP_SaveHeader_And_Details()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Errors are rolled back, shown in a message box and rethrown, so a caller's Try around
    ''' this call catches a failed save.
    ''' </summary>
    Private Sub PP_SaveHeader_And_Details()
        ' This check returns normally without opening a transaction. Callers therefore treat it
        ' like a finished save and go on with whatever txtheaderid holds.
        If txtpatientid.Text = "" Then MsgBox("Patient Deatils Not Found..", MsgBoxStyle.Critical) : Exit Sub
        Dim tran As SqlTransaction
        ' con must already be open for BeginTransaction. While this transaction is pending,
        ' SqlClient requires every command on con to carry it, which is why each command below and
        ' in PP_delete is built with tran.
        tran = con.BeginTransaction
        Dim da As New SqlDataAdapter

        Dim str As String
        Dim hdrid As String
        ' Captured before the insert writes the new id into txtheaderid, so the Catch block can
        ' tell a first save from an update after that field has changed.
        Dim isFirstSave As Boolean = (txtheaderid.Text = "")
        Try
            If txtheaderid.Text = "" Then

                Dim present As DateTime = DateTime.Now
                ' Month, day and year are joined with slashes and no zero padding, so a
                ' single-digit month or day gives a single digit in the string.
                Dim edate As String = present.Month.ToString & "/" & present.Day.ToString & "/" & present.Year.ToString


                str = "insert into tblprescription values (@patient_id,@appointment_id,@edate,@complaints,@vision_re,@vision_le,@iop_re,@iop_le,@al_re,@al_le,@k1_re,@k1_le,@k2_re,@k2_le," & _
                    "@iol_re,@iol_le,@ref_sph_re,@ref_sph_le,@ref_cyl_re,@ref_cyl_le,@ref_axis_re,@ref_axis_le,@ref_vn_re,@ref_vn_le,@ant_re,@ant_le," & _
                    "@fandus_re,@fandus_le,@diagnosis,@investigation,@advice,@sph_re,@sph_le,@sph_na,@cyl_re,@cyl_le,@cyl_na," & _
                    "@axis_re,@axis_le,@axis_na,@vn_re,@vn_le,@vn_na,@history,@diagnosis_le,@vnspec_re,@vnspec_le,@bcua_re,@bcua_le)"

                ' scope_identity in the same batch returns the identity created by this insert,
                ' and ExecuteScalar reads it. The insert has no column list, so the order of the
                ' values must match the column order of tblprescription.
                str = str & " select scope_identity()"
                da.InsertCommand = New SqlCommand(str, con, tran)
                PP_AddPrescriptionParams(da.InsertCommand, edate)
                Dim val As Object = da.InsertCommand.ExecuteScalar
                ' Storing the id in txtheaderid makes the next save on this form take the update
                ' branch instead of inserting a second header.
                hdrid = val.ToString
                Me.txtheaderid.Text = hdrid
            Else
                Dim present As DateTime = DateTime.Now
                Dim edate As String = present.Month.ToString & "/" & present.Day.ToString & "/" & present.Year.ToString


                str = "update tblprescription set patient_id=@patient_id,appointment_id=@appointment_id,edate=@edate,complaints=@complaints,vision_re=@vision_re,vision_le=@vision_le,iop_re=@iop_re," & _
                   "iop_le=@iop_le,al_re=@al_re,al_le=@al_le,k1_re=@k1_re,K1_le=@k1_le,k2_re=@k2_re,K2_le=@k2_le," & _
                   "iol_re=@iol_re,iol_le=@iol_le,ref_sph_re=@ref_sph_re,ref_sph_le=@ref_sph_le,ref_cyl_re=@ref_cyl_re,ref_cyl_le=@ref_cyl_le," & _
                   "ref_axis_re=@ref_axis_re,ref_axis_le=@ref_axis_le,ref_vn_re=@ref_vn_re,ref_vn_le=@ref_vn_le,ant_re=@ant_re,ant_le=@ant_le,fandus_re=@fandus_re," & _
                   "fandus_le=@fandus_le,diagnosis=@diagnosis,investigation=@investigation,advice=@advice,sph_re=@sph_re,sph_le=@sph_le,sph_na=@sph_na,cyl_re=@cyl_re,cyl_le=@cyl_le,cyl_na=@cyl_na,axis_re=@axis_re,axis_le=@axis_le,axis_na=@axis_na,vn_re=@vn_re,vn_le=@vn_le,vn_na=@vn_na,history=@history,diagnosis_le=@diagnosis_le,vnspec_re=@vnspec_re,vnspec_le=@vnspec_le,bcua_re=@bcua_re,bcua_le=@bcua_le where id=@id"
                da.UpdateCommand = New SqlCommand(str, con, tran)
                PP_AddPrescriptionParams(da.UpdateCommand, edate)
                ' SqlClient binds parameters by name, so adding @id after the shared set is fine.
                PP_AddParam(da.UpdateCommand, "@id", Me.txtheaderid.Text)
                da.UpdateCommand.ExecuteNonQuery()
                hdrid = Me.txtheaderid.Text
                ' Runs inside the same transaction and after the header update. It clears every
                ' stored medicine row for this header, and the loop below then writes the grid
                ' back as the complete list.
                PP_delete(tran)
            End If

            ' Cell values are converted to String implicitly. An empty cell gives Nothing, which
            ' PP_AddParam sends as an empty string.
            For Each dr As DataGridViewRow In Me.dgv.Rows
                Dim medicine As String = dr.Cells("medicine").Value
                Dim dosage As String = dr.Cells("dosage").Value
                Dim frequency As String = dr.Cells("frequency").Value
                Dim intake As String = dr.Cells("intake").Value
                Dim duration As String = dr.Cells("duration").Value
                Dim morning As String
                ' PP_add stores a CheckState here. Only Checked (1) gives "1", while Unchecked (0)
                ' and Indeterminate (2) both give "0".
                If dr.Cells("mor").Value = 1 Then
                    morning = 1
                Else
                    morning = 0
                End If

                Dim aftern As String
                If dr.Cells("aft").Value = 1 Then
                    aftern = 1
                Else
                    aftern = 0
                End If


                Dim eve As String
                If dr.Cells("eve").Value = 1 Then
                    eve = 1
                Else
                    eve = 0
                End If
                Dim unit As String = dr.Cells("unit").Value
                Dim compo As String = dr.Cells("compo").Value


                str = "insert into tblpremed (headerid,[med],[com],[dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration])" & _
                    " values(@headerid,@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration)"

                ' A fresh command for each row keeps parameters from the previous row from piling
                ' up on the same command.
                da.InsertCommand = New SqlCommand(str, con, tran)
                PP_AddParam(da.InsertCommand, "@headerid", hdrid)
                PP_AddParam(da.InsertCommand, "@med", medicine)
                PP_AddParam(da.InsertCommand, "@com", compo)
                PP_AddParam(da.InsertCommand, "@dose", dosage)
                PP_AddParam(da.InsertCommand, "@unit", unit)
                PP_AddParam(da.InsertCommand, "@mor", morning)
                PP_AddParam(da.InsertCommand, "@aft", aftern)
                PP_AddParam(da.InsertCommand, "@eve", eve)
                PP_AddParam(da.InsertCommand, "@freq", frequency)
                PP_AddParam(da.InsertCommand, "@intake", intake)
                PP_AddParam(da.InsertCommand, "@duration", duration)
                da.InsertCommand.ExecuteNonQuery()
            Next



            ' The commit happens only after the header and every medicine row succeed. A failure
            ' on any row also undoes the header insert or update and the delete.
            tran.Commit()


            MsgBox("Success ! " & Environment.NewLine & "Changes has been saved sucessfully.", MsgBoxStyle.Information)
        Catch ex As Exception
            ' Err.Description holds the message of the exception caught here. Throw then passes it
            ' on so callers skip printing.
            tran.Rollback()
            ' A rolled-back insert leaves no header with that id, so the field is emptied and the
            ' next save inserts again. After a failed update, the existing id is still valid and
            ' is kept.
            If isFirstSave Then Me.txtheaderid.Text = ""
            MsgBox("Data Not Saved..," & New [String](Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Reads the header id from txtheaderid rather than a parameter, so it is only correct once
    ''' that field holds the header being saved. It runs through the daH adapter's DeleteCommand
    ''' under the caller's transaction.
    ''' </summary>
    Private Sub PP_delete(ByVal tran As SqlTransaction)
        Dim str As String
        str = "delete from tblpremed where headerid=@headerid"
        Me.daH.DeleteCommand = New SqlCommand(str, con, tran)
        PP_AddParam(Me.daH.DeleteCommand, "@headerid", Me.txtheaderid.Text)
        Me.daH.DeleteCommand.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' The insert and update statements share these parameter names, so renaming a placeholder in
    ''' either statement means changing it here as well.
    ''' </summary>
    Private Sub PP_AddPrescriptionParams(ByVal cmd As SqlCommand, ByVal edate As String)
        PP_AddParam(cmd, "@patient_id", txtpatientid.Text)
        PP_AddParam(cmd, "@appointment_id", Me.txtaid.Text)
        PP_AddParam(cmd, "@edate", edate)
        PP_AddParam(cmd, "@complaints", txtcomplaints.Text)
        PP_AddParam(cmd, "@vision_re", cmbvision_re.Text)
        PP_AddParam(cmd, "@vision_le", cmbvision_le.Text)
        PP_AddParam(cmd, "@iop_re", txtiop_re.Text)
        PP_AddParam(cmd, "@iop_le", txtiop_le.Text)
        PP_AddParam(cmd, "@al_re", txtal_re.Text)
        PP_AddParam(cmd, "@al_le", txtal_le.Text)
        PP_AddParam(cmd, "@k1_re", txtk1_re.Text)
        PP_AddParam(cmd, "@k1_le", txtk1_le.Text)
        PP_AddParam(cmd, "@k2_re", txtk2_re.Text)
        PP_AddParam(cmd, "@k2_le", txtk2_le.Text)
        PP_AddParam(cmd, "@iol_re", txtiol_re.Text)
        PP_AddParam(cmd, "@iol_le", txtiol_le.Text)
        PP_AddParam(cmd, "@ref_sph_re", txtref_sph_re.Text)
        PP_AddParam(cmd, "@ref_sph_le", txtref_sph_le.Text)
        PP_AddParam(cmd, "@ref_cyl_re", txtref_cyl_re.Text)
        PP_AddParam(cmd, "@ref_cyl_le", txtref_cyl_le.Text)
        PP_AddParam(cmd, "@ref_axis_re", txtref_axis_re.Text)
        PP_AddParam(cmd, "@ref_axis_le", txtref_axis_le.Text)
        PP_AddParam(cmd, "@ref_vn_re", txtref_vn_re.Text)
        PP_AddParam(cmd, "@ref_vn_le", txtref_vn_le.Text)
        PP_AddParam(cmd, "@ant_re", txtas_re.Text)
        PP_AddParam(cmd, "@ant_le", txtas_le.Text)
        PP_AddParam(cmd, "@fandus_re", txtfandus_re.Text)
        PP_AddParam(cmd, "@fandus_le", txtfandus_le.Text)
        PP_AddParam(cmd, "@diagnosis", txtdiagnosis.Text)
        PP_AddParam(cmd, "@investigation", txtinvestigation.Text)
        PP_AddParam(cmd, "@advice", txtadvice.Text)
        PP_AddParam(cmd, "@sph_re", txtsph_re.Text)
        PP_AddParam(cmd, "@sph_le", txtsph_le.Text)
        PP_AddParam(cmd, "@sph_na", txtsph_na.Text)
        PP_AddParam(cmd, "@cyl_re", txtcyl_re.Text)
        PP_AddParam(cmd, "@cyl_le", txtcyl_le.Text)
        PP_AddParam(cmd, "@cyl_na", txtcyl_na.Text)
        PP_AddParam(cmd, "@axis_re", txtaxis_re.Text)
        PP_AddParam(cmd, "@axis_le", txtaxis_le.Text)
        PP_AddParam(cmd, "@axis_na", txtaxis_na.Text)
        PP_AddParam(cmd, "@vn_re", txtvn_re.Text)
        PP_AddParam(cmd, "@vn_le", txtvn_le.Text)
        PP_AddParam(cmd, "@vn_na", txtvn_na.Text)
        PP_AddParam(cmd, "@history", txthistory.Text)
        PP_AddParam(cmd, "@diagnosis_le", txtdiagnosis_le.Text)
        PP_AddParam(cmd, "@vnspec_re", cmbvnspec_re.Text)
        PP_AddParam(cmd, "@vnspec_le", cmbvnspec_le.Text)
        PP_AddParam(cmd, "@bcua_re", cmbbcua_re.Text)
        PP_AddParam(cmd, "@bcua_le", cmbbcua_le.Text)
    End Sub

    ''' <summary>
    ''' Every value is added as a string, and Nothing becomes an empty string. A blank field is
    ''' therefore never sent as NULL.
    ''' </summary>
    Private Sub PP_AddParam(ByVal cmd As SqlCommand, ByVal name As String, ByVal value As String)
        cmd.Parameters.AddWithValue(name, If(value, ""))
    End Sub


    ''' <summary>
    ''' Saves first and leaves on any save error. Print is then filled with the full details for the
    ''' saved header id, and it is shown only when CheckBox1 is checked.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            Call PP_SaveHeader_And_Details()
        Catch ex As Exception
            Exit Sub
        End Try
        Try

            Print.PP_filldetails_Prescription_FullDetails(Me.txtheaderid.Text)
            If CheckBox1.Checked = True Then
                Print.Show()
            End If

        Catch ex As Exception
            MsgBox("Printer Error." & New [String](Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Same save-then-print flow as Button1_Click, but Print is filled with the medicine-only
    ''' layout.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            Call PP_SaveHeader_And_Details()
        Catch ex As Exception
            Exit Sub
        End Try
        Try

            Print.PP_filldetails_Prescription_medicine(Me.txtheaderid.Text)
            If CheckBox1.Checked = True Then
                Print.Show()
            End If

        Catch ex As Exception
            MsgBox("Printer Error." & New [String](Err.Description.ToCharArray()) & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' An empty txtmid means the medicine was not chosen from an existing entry, so it is first
    ''' stored in tblmeddb. That insert runs outside any transaction, and the row is added to the
    ''' grid even if the insert fails.
    ''' </summary>
    Private Sub btnadd_Click(sender As System.Object, e As System.EventArgs) Handles btnadd.Click
        If txtmedicine.Text = "" Then MsgBox("Not Product Found..") : Exit Sub
        If txtmid.Text = "" Then
            Try

                Dim dt As New DataTable
                Dim da As New SqlDataAdapter


                Dim str As String


                str = "insert into tblmeddb ([med],[com],[dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration])" & _
                     " values(@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration)"
                Me.daH.InsertCommand = New SqlCommand(str, con)
                PP_AddParam(Me.daH.InsertCommand, "@med", Me.txtmedicine.Text)
                PP_AddParam(Me.daH.InsertCommand, "@com", Me.txtcomposition.Text)
                PP_AddParam(Me.daH.InsertCommand, "@dose", Me.txtdosage.Text)
                PP_AddParam(Me.daH.InsertCommand, "@unit", Me.txtunit.Text)
                ' The CheckState is sent as its number, so Checked gives "1", Unchecked gives "0"
                ' and Indeterminate gives "2".
                PP_AddParam(Me.daH.InsertCommand, "@mor", CInt(Me.cbmor.CheckState).ToString)
                PP_AddParam(Me.daH.InsertCommand, "@aft", CInt(Me.cbaft.CheckState).ToString)
                PP_AddParam(Me.daH.InsertCommand, "@eve", CInt(Me.cbeve.CheckState).ToString)
                PP_AddParam(Me.daH.InsertCommand, "@freq", Me.cmbfreq.Text)
                PP_AddParam(Me.daH.InsertCommand, "@intake", Me.cmbintake.Text)
                PP_AddParam(Me.daH.InsertCommand, "@duration", Me.txtduration.Text)
                Me.daH.InsertCommand.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Error")
            End Try
        End If
        PP_add()
    End Sub
    ''' <summary>
    ''' Appends a grid row from the entry controls, resizes the grid, and removes rows whose cells
    ''' are all empty. It then resets the inputs for the next medicine.
    ''' </summary>
    Private Sub PP_add()
        With Me.dgv
            .Rows.Add()
            .Rows(.Rows.Count - 1).Cells("medicine").Value = Txtmedicine.Text
            .Rows(.Rows.Count - 1).Cells("compo").Value = Txtcomposition.Text
            .Rows(.Rows.Count - 1).Cells("dosage").Value = Txtdosage.Text
            .Rows(.Rows.Count - 1).Cells("unit").Value = Txtunit.Text
            .Rows(.Rows.Count - 1).Cells("mor").Value = cbmor.CheckState
            .Rows(.Rows.Count - 1).Cells("aft").Value = cbaft.CheckState
            .Rows(.Rows.Count - 1).Cells("eve").Value = cbeve.CheckState
            .Rows(.Rows.Count - 1).Cells("frequency").Value = cmbfreq.Text
            .Rows(.Rows.Count - 1).Cells("intake").Value = cmbintake.Text
            .Rows(.Rows.Count - 1).Cells("duration").Value = txtduration.Text
        End With
        Call PP_DGVAutoResize_Global(Me.dgv)

        'Remove blank row
        Dim IsEmptyRow As Boolean = True
        ' Walking from the last index down means removing a row does not shift the rows that are
        ' still to be visited.
        For rowIndex As Integer = dgv.Rows.Count - 1 To 0 Step -1
            Dim row As DataGridViewRow = dgv.Rows(rowIndex)
            ' Initialize variable to True.
            IsEmptyRow = True
            ' Loop through the row's cells and check if they're empty.
            For cellCounter As Integer = 0 To row.Cells.Count - 1
                ' A cell counts as filled when its value is not Nothing and its text is not empty.
                ' The first such cell ends the scan for that row.
                If Not row.Cells(cellCounter).Value Is Nothing AndAlso _
                    row.Cells(cellCounter).Value.ToString() <> "" Then
                    IsEmptyRow = False
                    Exit For
                End If
            Next
            If IsEmptyRow = True Then
                ' The grid's placeholder row for new entries cannot be removed, so it is skipped
                ' even when it is blank.
                If row.IsNewRow = False Then
                    dgv.Rows.Remove(row)
                End If
            End If
        Next
        txtmedicine.Clear()
        ' Clearing txtmid makes the next add insert into tblmeddb again unless a catalog medicine
        ' is picked.
        txtmid.Clear()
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
    End Sub

    ''' <summary>
    ''' The list stays visible when focus moves into the list itself, so the user can still choose
    ''' an item from it.
    ''' </summary>
    Private Sub txtname_Leave(sender As System.Object, e As System.EventArgs) Handles txtname.Leave
        If lstpatient.Focused Then
            Exit Sub
        End If
        Me.lstpatient.Visible = False
    End Sub

    Private Sub txtgender_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtgender.TextChanged
        ' Any other text, including an empty string, checks rbmale.
        If txtgender.Text = "Female" Then
            rbfemale.Checked = True
        Else
            rbmale.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as for the patient list: the product list stays visible only when focus moves into
    ''' it.
    ''' </summary>
    Private Sub txtmedicine_Leave(sender As System.Object, e As System.EventArgs) Handles txtmedicine.Leave
        If lstproduct.Focused Then : Exit Sub : End If
        Me.lstproduct.Visible = False
    End Sub

    Private Sub btnnew_Click(sender As System.Object, e As System.EventArgs) Handles btnnew.Click
        PP_ClearAll()
    End Sub
    ''' <summary>
    ''' Ctrl+S saves, Ctrl+N clears, Ctrl+P and Ctrl+M save and then fill Print, and Escape asks
    ''' before closing. A save failure has already been reported, so it is swallowed here.
    ''' </summary>
    Private Sub PrescriptionEntry_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.Control = True And e.KeyCode = Keys.S Then
            Try
                Call PP_SaveHeader_And_Details()
            Catch ex As Exception
            End Try
        End If

        If e.Control = True And e.KeyCode = Keys.N Then Call PP_ClearAll()

        ' Mirrors Button1_Click, but a print failure shows a fixed message without the error text.
        If e.Control = True And e.KeyCode = Keys.P Then
            Try
                Call PP_SaveHeader_And_Details()
            Catch ex As Exception
                Exit Sub
            End Try
            Try

                Print.PP_filldetails_Prescription_FullDetails(Me.txtheaderid.Text)
                If CheckBox1.Checked = True Then
                    Print.Show()
                End If

            Catch ex As Exception
                MsgBox("Printer Error.")
                Exit Sub
            End Try
        End If

        ' Mirrors Button2_Click with the medicine-only layout and the same fixed print-error
        ' message.
        If e.Control = True And e.KeyCode = Keys.M Then
            Try
                Call PP_SaveHeader_And_Details()
            Catch ex As Exception
                Exit Sub
            End Try
            Try

                Print.PP_filldetails_Prescription_medicine(Me.txtheaderid.Text)
                If CheckBox1.Checked = True Then
                    Print.Show()
                End If

            Catch ex As Exception
                MsgBox("Printer Error.")
                Exit Sub
            End Try
        End If

        If e.KeyCode = Keys.Escape Then

            Dim answer As String
            ' MsgBox returns a MsgBoxResult, which is stored as text here and compared back
            ' against vbYes below.
            answer = MsgBox("Do You Want Close", MsgBoxStyle.YesNo)

            If answer = vbYes Then
                Me.Close()
            End If
        End If
    End Sub
#End Region
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
