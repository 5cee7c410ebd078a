Public Class MDIParent1

    Private Sub MDIParent1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'The licence is bound to this machine: login compares the licence's machine id with this title.
        Dim objvVol As New System.Management.ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        objvVol.Get()
        Me.Text = objvVol("VolumeSerialNumber").ToString()
        If My.Settings.autobackup = "1" And Val(My.Settings.bckupinterval) > 0 Then
            Timer1.Interval = Val(My.Settings.bckupinterval) * 3600000
            Timer1.Enabled = True
        End If
        login.Show()
    End Sub

    Public Sub PP_Autobackup()
        Try
            Dim file As String = IO.Path.Combine(My.Settings.backuppath, My.Settings.database & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".bak")
            Dim cmd As New SqlClient.SqlCommand("BACKUP DATABASE [" & My.Settings.database & "] TO DISK = @file", con)
            cmd.Parameters.AddWithValue("@file", file)
            cmd.ExecuteNonQuery()
            MsgBox("Backup Done : " & file, MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Backup Not Done" & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        PP_Autobackup()
    End Sub
End Class
