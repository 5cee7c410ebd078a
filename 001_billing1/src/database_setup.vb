''' <summary>
''' Shows a settings form as an MDI child pinned to the parent's top-left corner. It loads server,
''' database, login, printer and backup options from the application settings, and loads print and
''' receipt text from the first row of tblhospital through the shared connection con. On save, it
''' writes the settings first and then runs a parameterised UPDATE back into tblhospital, which has
''' no WHERE clause, so every row receives the same values. A folder dialog fills the backup path,
''' and the link label calls MDIParent1.PP_Autobackup directly.
''' </summary>
Public Class database_setup
    Dim appPath As String = My.Application.Info.DirectoryPath
    Private Sub database_setup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.StartPosition = FormStartPosition.Manual
        Me.Left = 0
        Me.Top = 0
        For Each printer As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cmbprinter.Items.Add(printer)
        Next
        ' Preselecting the first installed printer gives the combo a value; the saved printer name
        ' assigned below then replaces it as the displayed text.
        If cmbprinter.Items.Count > 0 Then cmbprinter.SelectedIndex = 0
        'Read Values
        txtserver.Text = My.Settings.server
        txtdatabase.Text = My.Settings.database
        txtuser.Text = My.Settings.user
        txtpswd.Text = My.Settings.password
        cmbprinter.Text = My.Settings.printer
        ' The stored value goes through CInt and is used as a CheckState number, the reverse of
        ' how it is written on save.
        cbbackup.CheckState = CInt(My.Settings.autobackup)
        txtdatapath.Text = My.Settings.backuppath
        cmbbackupinterval.Text = My.Settings.bckupinterval

        pp_filldetails()
    End Sub
    Sub pp_filldetails()
        Dim dt As New DataTable
        Dim da As New SqlClient.SqlDataAdapter("select * from tblhospital", con)
        da.Fill(dt)
        ' Only row 0 is read; with an empty table every field keeps its designer value.
        If dt.Rows.Count <> 0 Then
            txttop.Text = dt.Rows(0).Item("pretop").ToString
            txtbottom.Text = dt.Rows(0).Item("prebottom").ToString
            ' pretype holds a list index stored as text and converts implicitly to SelectedIndex,
            ' so it must stay within the list's item range; the save path writes
            ' SelectedIndex.ToString back in the same form.
            cmblptype.SelectedIndex = dt.Rows(0).Item("pretype").ToString
            txtrb1heading.Text = dt.Rows(0).Item("rb1heading").ToString
            txtrb1content.Text = dt.Rows(0).Item("rb1content").ToString
            txtrb2heading.Text = dt.Rows(0).Item("rb2heading").ToString
            txtrb2content.Text = dt.Rows(0).Item("rb2content").ToString
        End If

    End Sub

    Private Sub btnDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDebug.Click
        My.Settings.server = txtserver.Text
        My.Settings.database = txtdatabase.Text
        My.Settings.user = txtuser.Text
        My.Settings.password = txtpswd.Text
        My.Settings.printer = cmbprinter.Text
        My.Settings.autobackup = cbbackup.CheckState
        My.Settings.backuppath = txtdatapath.Text
        My.Settings.bckupinterval = cmbbackupinterval.Text
        My.Settings.bp_top = txttop.Text
        ' Settings are saved before the database update, so they persist even when the update
        ' below fails.
        My.Settings.Save()

        Dim da As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter
        Try
            Dim str As String = "update tblhospital set pretype=@pretype,pretop=@pretop,prebottom=@prebottom,rb1heading=@rb1heading,rb1content=@rb1content,rb2heading=@rb2heading,rb2content=@rb2content"
            da.UpdateCommand = New SqlClient.SqlCommand(str, con)
            da.UpdateCommand.Parameters.AddWithValue("@pretype", cmblptype.SelectedIndex.ToString)
            da.UpdateCommand.Parameters.AddWithValue("@pretop", txttop.Text)
            da.UpdateCommand.Parameters.AddWithValue("@prebottom", txtbottom.Text)
            da.UpdateCommand.Parameters.AddWithValue("@rb1heading", txtrb1heading.Text)
            da.UpdateCommand.Parameters.AddWithValue("@rb1content", txtrb1content.Text)
            da.UpdateCommand.Parameters.AddWithValue("@rb2heading", txtrb2heading.Text)
            da.UpdateCommand.Parameters.AddWithValue("@rb2content", txtrb2content.Text)
            ' ExecuteNonQuery needs con already open, unlike Fill in pp_filldetails, which opens
            ' and closes a closed connection itself.
            da.UpdateCommand.ExecuteNonQuery()
            MsgBox("Data Updated... Please Restart the software.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Data Not Saved" & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtdatapath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MDIParent1.PP_Autobackup()
    End Sub

End Class
