' Uses txtid as the mode switch: PP_Clearall empties it, resets the caption to Save and reloads
' the grid sorted by docname, and a grid click puts the row's docid into it. btnsave_Click inserts
' when txtid is empty and otherwise updates the row with that docid, then logs and clears.
Imports System.Data.SqlClient

''' <summary>
''' Referring doctors (tbldoctor): add, edit and list. A row clicked in the grid is loaded for
''' editing; Save then updates it, otherwise it inserts a new doctor.
''' </summary>
Public Class docmaster

    Private Sub docmaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        PP_Clearall()
    End Sub

    Private Sub PP_Clearall()
        txtid.Clear()
        txtname.Clear()
        txtaddress.Clear()
        txtcontact.Clear()
        btnsave.Text = "Save"
        GlobalValues.PP_FillGrid(dgv, "select docid,docname,docaddress,doccontact from tbldoctor order by docname")
        txtname.Focus()
    End Sub

    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        ' Only the name is checked, so address and contact may be empty; a rejected name turns
        ' pink and stops the save.
        If GF_Validate_Values(txtname.Text, "NB") = False Then
            txtname.BackColor = Color.LightPink
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            txtname.Focus()
            Exit Sub
        End If
        ' Set back to white after a pass so an earlier pink mark clears.
        txtname.BackColor = Color.White
        Try
            Dim cmd As SqlCommand
            If txtid.Text = "" Then
                cmd = New SqlCommand("insert into tbldoctor (docname,docaddress,doccontact) values (@docname,@docaddress,@doccontact)", con)
            Else
                cmd = New SqlCommand("update tbldoctor set docname=@docname,docaddress=@docaddress,doccontact=@doccontact where docid=@docid", con)
                cmd.Parameters.AddWithValue("@docid", txtid.Text)
            End If
            ' Only the name is trimmed; address and contact are stored as typed.
            cmd.Parameters.AddWithValue("@docname", txtname.Text.Trim)
            cmd.Parameters.AddWithValue("@docaddress", txtaddress.Text)
            cmd.Parameters.AddWithValue("@doccontact", txtcontact.Text)
            cmd.ExecuteNonQuery()
            ' The tag is DOCTOR_ENTRY for a new doctor and DOCTOR_EDIT_ plus the docid for an
            ' edit, e.g. DOCTOR_EDIT_12.
            PP_log(If(txtid.Text = "", "DOCTOR_ENTRY", "DOCTOR_EDIT_" & txtid.Text))
            MsgBox("Data Saved Successfully", MsgBoxStyle.Information)
            ' Runs only on success, so the grid then shows the saved row and the form returns to
            ' new mode; after an error the values stay.
            PP_Clearall()
        Catch ex As Exception
            MsgBox("Data Not Saved..," & Err.Description & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        ' Header clicks come with RowIndex -1 and are skipped.
        If e.RowIndex < 0 Then Exit Sub
        With dgv.Rows(e.RowIndex)
            txtid.Text = .Cells("docid").Value.ToString
            txtname.Text = .Cells("docname").Value.ToString
            txtaddress.Text = .Cells("docaddress").Value.ToString
            txtcontact.Text = .Cells("doccontact").Value.ToString
        End With
        btnsave.Text = If(txtid.Text = "", "Save", "Update")
    End Sub

    Private Sub btnnew_Click(sender As Object, e As EventArgs) Handles btnnew.Click
        PP_Clearall()
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
