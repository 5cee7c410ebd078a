' Keeps one form in two modes keyed on txtid: empty means a new user, a value means the tbluser id
' loaded from the grid. Load binds the doctor list and calls PP_Clearall, which puts every control
' back into new mode and reloads the grid. A grid click fills the controls from a row, and
' btnsave_Click turns them back into one insert or update, logs it and clears again. Access and
' level are saved as comma-joined texts that dgv_CellClick splits back onto the check boxes.
Imports System.Data.SqlClient

''' <summary>
''' Program users (tbluser): add, edit and list, with the fields login reads (userid, pass, User_role,
''' access, level, docid). pswd_en gives the stored form of a password.
''' </summary>
Public Class User_Entry

    ''' <summary>
    ''' The stored form of a password (tbluser.pass): the program's own encoder, RijndaelSimple.Encrypt.
    ''' Login compares tbluser.pass with pswd_en of the typed password.
    ''' </summary>
    Public Function pswd_en(ByVal pass As String) As String
        Return RijndaelSimple.Encrypt(pass)
    End Function

    Private Sub User_Entry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        ' docid "0" means the user is no doctor; otherwise it is a tblhospital_doctors hdid.
        Dim dt As New DataTable
        dt = GlobalValues.GetDataTable("SELECT hdid,hdname FROM tblhospital_doctors", dt)
        Dim r As DataRow = dt.NewRow
        r("hdid") = 0
        r("hdname") = "--None--"
        ' The placeholder goes in at index 0 before binding, so SelectedIndex = 0 in PP_Clearall
        ' selects it and a saved docid of 0 maps back to it.
        dt.Rows.InsertAt(r, 0)
        cmbdoctor.DataSource = dt
        cmbdoctor.DisplayMember = "hdname"
        cmbdoctor.ValueMember = "hdid"
        PP_Clearall()
    End Sub

    ''' <summary>
    ''' The access check boxes, named chk_ plus the word login looks for in tbluser.access.
    ''' </summary>
    Private Function PP_AccessBoxes() As List(Of CheckBox)
        ' Every CheckBox directly inside GroupBox1 counts as an access box, in GroupBox1.Controls
        ' order, which is also the order of the saved list; a check box added to GroupBox1 becomes
        ' an access right.
        Dim boxes As New List(Of CheckBox)
        For Each c As Control In GroupBox1.Controls
            If TypeOf c Is CheckBox Then boxes.Add(CType(c, CheckBox))
        Next
        Return boxes
    End Function

    Private Sub PP_Clearall()
        txtid.Clear()
        txtuserid.Clear()
        txtpassword.Clear()
        cmbrole.Text = "user"
        cmbdoctor.SelectedIndex = 0
        For Each c As CheckBox In PP_AccessBoxes()
            c.Checked = False
        Next
        chkedit.Checked = False
        chkdelete.Checked = False
        btnsave.Text = "Save"
        GlobalValues.PP_FillGrid(dgv, "select id,userid,User_role,access,[level],docid from tbluser order by id")
        txtuserid.Focus()
    End Sub

    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        ' A new user needs a password; on edit an empty password keeps the stored one.
        Dim required As New List(Of Control) From {txtuserid, cmbrole}
        If txtid.Text = "" Then required.Add(txtpassword)
        For Each ctrl As Control In required
            ' Controls are checked in order and the save stops at the first one GF_Validate_Values
            ' rejects with "NB", leaving it pink and focused; a control that passes is set back to
            ' white, so an earlier pink mark clears on retry.
            If GF_Validate_Values(ctrl.Text, "NB") = False Then
                ctrl.BackColor = Color.LightPink
                MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
                ctrl.Focus()
                Exit Sub
            End If
            ctrl.BackColor = Color.White
        Next
        Dim access As New List(Of String)
        For Each c As CheckBox In PP_AccessBoxes()
            ' Each checked box adds its Text, so boxes labelled A and B both checked give "A,B",
            ' and none checked gives an empty string.
            If c.Checked Then access.Add(c.Text)
        Next
        Dim level As New List(Of String)
        If chkedit.Checked Then level.Add("EDIT")
        ' Both checked gives "EDIT,DELETE", only delete gives "DELETE", neither gives an empty
        ' string.
        If chkdelete.Checked Then level.Add("DELETE")
        Try
            Dim cmd As SqlCommand
            If txtid.Text = "" Then
                cmd = New SqlCommand("insert into tbluser (userid,pass,User_role,access,[level],docid) values (@userid,@pass,@role,@access,@level,@docid)", con)
            Else
                Dim sql As String = "update tbluser set userid=@userid,User_role=@role,access=@access,[level]=@level,docid=@docid"
                ' pass is set only when a new password was typed; dgv_CellClick clears
                ' txtpassword, so an update without typing keeps the stored password.
                If txtpassword.Text <> "" Then sql = sql & ",pass=@pass"
                cmd = New SqlCommand(sql & " where id=@id", con)
                cmd.Parameters.AddWithValue("@id", txtid.Text)
            End If
            cmd.Parameters.AddWithValue("@userid", txtuserid.Text.Trim)
            cmd.Parameters.AddWithValue("@pass", pswd_en(txtpassword.Text))
            cmd.Parameters.AddWithValue("@role", cmbrole.Text)
            cmd.Parameters.AddWithValue("@access", String.Join(",", access))
            cmd.Parameters.AddWithValue("@level", String.Join(",", level))
            ' With no doctor selected the value falls back to "0", the same value as the --None--
            ' row.
            cmd.Parameters.AddWithValue("@docid", If(cmbdoctor.SelectedValue Is Nothing, "0", cmbdoctor.SelectedValue.ToString))
            cmd.ExecuteNonQuery()
            ' The log tag is USER_ENTRY for an insert and USER_EDIT_ plus the id for an update,
            ' e.g. USER_EDIT_7 for id 7.
            PP_log(If(txtid.Text = "", "USER_ENTRY", "USER_EDIT_" & txtid.Text))
            MsgBox("Data Saved Successfully", MsgBoxStyle.Information)
            ' Reached only on success; after an error the message shows and the entered values
            ' stay for another try.
            PP_Clearall()
        Catch ex As Exception
            MsgBox("Data Not Saved..," & Err.Description & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.RowIndex < 0 Then Exit Sub
        With dgv.Rows(e.RowIndex)
            txtid.Text = .Cells("id").Value.ToString
            txtuserid.Text = .Cells("userid").Value.ToString
            txtpassword.Clear()
            cmbrole.Text = .Cells("User_role").Value.ToString
            ' Val turns the stored docid text into a number, so "0" or an empty cell selects the
            ' --None-- row with hdid 0.
            cmbdoctor.SelectedValue = CInt(Val(.Cells("docid").Value.ToString))
            Dim parts() As String = .Cells("access").Value.ToString.Split(","c)
            For Each c As CheckBox In PP_AccessBoxes()
                ' A box is ticked only when its Text equals one of the comma-separated entries, so
                ' "A,B" ticks A and B.
                c.Checked = Array.IndexOf(parts, c.Text) >= 0
            Next
            chkedit.Checked = .Cells("level").Value.ToString.Contains("EDIT")
            chkdelete.Checked = .Cells("level").Value.ToString.Contains("DELETE")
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
