' Lets the user enter or edit one medicine record in tblmeddb through text boxes, three check
' boxes and two combo boxes. PP_Filldetails is the public entry point: it loads a row by id into
' the controls, and the id lands in txtmid. Button3 inserts when txtmid is empty and updates
' otherwise. Both writes go through the shared GlobalValues.con connection and store each check
' box state as integer text. After a successful insert the controls are cleared, which empties
' txtmid so the next save inserts again.
Imports System.Data.SqlClient

Public Class frmMedicineAdd
    Dim daH As New SqlClient.SqlDataAdapter

    Private Sub frmMedicineAdd_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Makes the form a child of MDIParent1, and the fixed single border stops the user from
        ' resizing it.
        Me.MdiParent = My.Forms.MDIParent1
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    End Sub
    Public Sub PP_Filldetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        ' If no row matches the id, the controls keep whatever they already showed.
        Dim str = "select * from tblmeddb where id=@id"
        da.SelectCommand = New SqlClient.SqlCommand(str, GlobalValues.con)
        da.SelectCommand.Parameters.AddWithValue("@id", id)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            ' Filling txtmid switches Button3 from insert to update for this record.
            txtmid.Text = dt.Rows(0)("id").ToString
            txtmedicine.Text = dt.Rows(0)("med").ToString
            txtcomposition.Text = dt.Rows(0)("com").ToString
            txtdosage.Text = dt.Rows(0)("dose").ToString
            txtunit.Text = dt.Rows(0)("unit").ToString
            ' The mor, aft and eve columns hold a CheckState number as text, so "1" becomes
            ' Checked and "0" becomes Unchecked; CInt throws if the stored text is not numeric.
            cbmor.CheckState = CInt(dt.Rows(0)("mor").ToString)
            cbaft.CheckState = CInt(dt.Rows(0)("aft").ToString)
            cbeve.CheckState = CInt(dt.Rows(0)("eve").ToString)
            cmbfreq.Text = dt.Rows(0)("freq").ToString
            cmbintake.Text = dt.Rows(0)("intake").ToString
            txtduration.Text = dt.Rows(0)("duration").ToString
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' An empty id means the record has not been stored yet.
        If txtmid.Text = "" Then
            pp_save()
        Else
            PP_Update()
        End If
    End Sub
    Private Sub pp_save()
        Try

            Dim dt As New DataTable
            Dim da As New SqlDataAdapter
            ' The id column is not among the inserted columns, so txtmid plays no part in an
            ' insert.
            Dim str = "insert into tblmeddb ([med],[com],[dose],[unit],[mor],[aft],[eve],[freq],[intake],[duration])"
            str = str & " values(@med,@com,@dose,@unit,@mor,@aft,@eve,@freq,@intake,@duration)"
            daH.InsertCommand = New SqlClient.SqlCommand(str, GlobalValues.con)
            daH.InsertCommand.Parameters.AddWithValue("@med", txtmedicine.Text)
            daH.InsertCommand.Parameters.AddWithValue("@com", txtcomposition.Text)
            daH.InsertCommand.Parameters.AddWithValue("@dose", txtdosage.Text)
            daH.InsertCommand.Parameters.AddWithValue("@unit", txtunit.Text)
            ' The CheckState is turned into its integer and then into text, so Checked is written
            ' as "1", the same form PP_Filldetails reads back.
            daH.InsertCommand.Parameters.AddWithValue("@mor", CStr(CInt(cbmor.CheckState)))
            daH.InsertCommand.Parameters.AddWithValue("@aft", CStr(CInt(cbaft.CheckState)))
            daH.InsertCommand.Parameters.AddWithValue("@eve", CStr(CInt(cbeve.CheckState)))
            daH.InsertCommand.Parameters.AddWithValue("@freq", cmbfreq.Text)
            daH.InsertCommand.Parameters.AddWithValue("@intake", cmbintake.Text)
            daH.InsertCommand.Parameters.AddWithValue("@duration", txtduration.Text)
            daH.InsertCommand.ExecuteNonQuery()
            MsgBox("Data Saved Successfully", MsgBoxStyle.Information)
            ' Clearing also empties txtmid, so the form returns to insert mode.
            pp_clear()
        Catch ex As Exception
            ' Any exception lands here, and the entered values stay on screen.
            MsgBox("Data Not Saved Successfully", MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub PP_Update()
        Dim daH As New SqlDataAdapter
        Try
            ' The where clause targets the row whose id is in txtmid, and every other column is
            ' overwritten from the controls.
            Dim str = "update tblmeddb set med=@med,com=@com,dose=@dose,unit=@unit,mor=@mor,aft=@aft,eve=@eve,freq=@freq,intake=@intake,duration=@duration where id=@id"
            daH.UpdateCommand = New SqlClient.SqlCommand(str, GlobalValues.con)
            daH.UpdateCommand.Parameters.AddWithValue("@med", txtmedicine.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@com", txtcomposition.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@dose", txtdosage.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@unit", txtunit.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@mor", CStr(CInt(cbmor.CheckState)))
            daH.UpdateCommand.Parameters.AddWithValue("@aft", CStr(CInt(cbaft.CheckState)))
            daH.UpdateCommand.Parameters.AddWithValue("@eve", CStr(CInt(cbeve.CheckState)))
            daH.UpdateCommand.Parameters.AddWithValue("@freq", cmbfreq.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@intake", cmbintake.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@duration", txtduration.Text)
            daH.UpdateCommand.Parameters.AddWithValue("@id", txtmid.Text)
            daH.UpdateCommand.ExecuteNonQuery()
            MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
        Catch ex As Exception
            ' Err.Description adds the text of the caught exception to the message.
            MsgBox("Data Not Saved..," & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Resets every input control, including txtmid, so the next Button3 click inserts a new row.
    ''' </summary>
    Private Sub pp_clear()
        txtmid.Clear()
        txtmedicine.Clear()
        txtcomposition.Clear()
        txtdosage.ResetText()
        txtunit.ResetText()
        cbmor.Checked = False
        cbaft.Checked = False
        cbeve.Checked = False
        cmbfreq.ResetText()
        cmbintake.ResetText()
        txtduration.Clear()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Discards the entries without writing anything to the database.
        pp_clear()
    End Sub
End Class
