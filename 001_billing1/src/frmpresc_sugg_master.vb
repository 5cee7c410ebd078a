' Keeps the suggestion phrases of tblpresc_suggest, each stored with a type taken from cmbstype.
' PP_Clearall empties the id and text and refills the grid sorted by type and then by id. A grid
' click loads one row for editing, and Save inserts or updates depending on whether txtid is
' empty. PP_Clearall does not reset the combo, so the chosen type carries over from one new entry
' to the next.
Imports System.Data.SqlClient

''' <summary>
''' The phrases AddPrescription suggests (tblpresc_suggest: suggestion, stype): add, edit and list.
''' A row clicked in the grid is loaded for editing; Save then updates it.
''' </summary>
Public Class frmpresc_sugg_master

    Private Sub frmpresc_sugg_master_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        ' This needs the combo to hold at least one item. With an empty list, setting index 0
        ' throws.
        cmbstype.SelectedIndex = 0
        PP_Clearall()
    End Sub

    Private Sub PP_Clearall()
        txtid.Clear()
        txtsuggestion.Clear()
        btnsave.Text = "Save"
        GlobalValues.PP_FillGrid(dgv, "select sid,stype,suggestion from tblpresc_suggest order by stype,sid")
        txtsuggestion.Focus()
    End Sub

    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        ' The two controls are checked in order, and the first blank one stops the save. Controls
        ' already passed are reset to white, and controls after it keep their earlier colour.
        For Each ctrl As Control In New Control() {cmbstype, txtsuggestion}
            If GF_Validate_Values(ctrl.Text, "NB") = False Then
                ctrl.BackColor = Color.LightPink
                MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
                ctrl.Focus()
                Exit Sub
            End If
            ctrl.BackColor = Color.White
        Next
        Try
            Dim cmd As SqlCommand
            If txtid.Text = "" Then
                cmd = New SqlCommand("insert into tblpresc_suggest (suggestion,stype) values (@suggestion,@stype)", con)
            Else
                cmd = New SqlCommand("update tblpresc_suggest set suggestion=@suggestion,stype=@stype where sid=@sid", con)
                cmd.Parameters.AddWithValue("@sid", txtid.Text)
            End If
            ' The suggestion is trimmed. The type is stored as the combo's current text.
            cmd.Parameters.AddWithValue("@suggestion", txtsuggestion.Text.Trim)
            cmd.Parameters.AddWithValue("@stype", cmbstype.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Data Saved Successfully", MsgBoxStyle.Information)
            PP_Clearall()
        Catch ex As Exception
            ' The form keeps its values after a failure so the user can correct them and save
            ' again.
            MsgBox("Data Not Saved..," & Err.Description & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        ' A header click has RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        With dgv.Rows(e.RowIndex)
            txtid.Text = .Cells("sid").Value.ToString
            cmbstype.Text = .Cells("stype").Value.ToString
            txtsuggestion.Text = .Cells("suggestion").Value.ToString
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
