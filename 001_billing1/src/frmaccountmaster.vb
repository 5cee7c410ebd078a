' Keeps the account rows of tblaccount through one form. PP_Clearall empties the editor and
' refills the grid sorted by name. A grid click copies one row's id, name, mobile and address into
' the text boxes. Save inserts a row when txtid is empty and otherwise updates the row with that
' id, so txtid carries the edit state from the click to the save. After a successful save the
' action is logged and the form is reset, so the next Save starts a new entry.
Imports System.Data.SqlClient

''' <summary>
''' Voucher accounts (tblaccount: accname, accmobile, accadress): add, edit and list. A row
''' clicked in the grid is loaded for editing; Save then updates it.
''' </summary>
Public Class frmaccountmaster

    Private Sub frmaccountmaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        PP_Clearall()
    End Sub

    Private Sub PP_Clearall()
        txtid.Clear()
        txtname.Clear()
        txtmobile.Clear()
        txtaddress.Clear()
        btnsave.Text = "Save"
        GlobalValues.PP_FillGrid(dgv, "select accid,accname,accmobile,accadress from tblaccount order by accname")
        txtname.Focus()
    End Sub

    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        ' Only the name is checked. On failure it is highlighted and the save stops before any
        ' database work.
        If GF_Validate_Values(txtname.Text, "NB") = False Then
            txtname.BackColor = Color.LightPink
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            txtname.Focus()
            Exit Sub
        End If
        ' Clears the highlight left by an earlier failed attempt.
        txtname.BackColor = Color.White
        Try
            Dim cmd As SqlCommand
            If txtid.Text = "" Then
                ' f1 and f2 are written empty, as frmvoucher does when it adds an account.
                cmd = New SqlCommand("insert into tblaccount (accname,accmobile,accadress,f1,f2) values (@accname,@accmobile,@accadress,'',0)", con)
            Else
                cmd = New SqlCommand("update tblaccount set accname=@accname,accmobile=@accmobile,accadress=@accadress where accid=@accid", con)
                cmd.Parameters.AddWithValue("@accid", txtid.Text)
            End If
            ' The name is trimmed, but mobile and address are stored exactly as typed.
            cmd.Parameters.AddWithValue("@accname", txtname.Text.Trim)
            cmd.Parameters.AddWithValue("@accmobile", txtmobile.Text)
            cmd.Parameters.AddWithValue("@accadress", txtaddress.Text)
            cmd.ExecuteNonQuery()
            ' The log tag is built from txtid before PP_Clearall empties it. An insert logs
            ' "ACCOUNT_ENTRY", and editing id 12 logs "ACCOUNT_EDIT_12".
            PP_log(If(txtid.Text = "", "ACCOUNT_ENTRY", "ACCOUNT_EDIT_" & txtid.Text))
            MsgBox("Data Saved Successfully", MsgBoxStyle.Information)
            PP_Clearall()
        Catch ex As Exception
            ' On any failure the entered values stay on screen so the user can correct them and
            ' press Save again.
            MsgBox("Data Not Saved..," & Err.Description & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        ' A click on the column header gives RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        With dgv.Rows(e.RowIndex)
            txtid.Text = .Cells("accid").Value.ToString
            txtname.Text = .Cells("accname").Value.ToString
            txtmobile.Text = .Cells("accmobile").Value.ToString
            txtaddress.Text = .Cells("accadress").Value.ToString
        End With
        ' The button label follows whether the clicked row supplied an id.
        btnsave.Text = If(txtid.Text = "", "Save", "Update")
    End Sub

    Private Sub btnnew_Click(sender As Object, e As EventArgs) Handles btnnew.Click
        PP_Clearall()
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
