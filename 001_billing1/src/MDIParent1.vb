''' <summary>
''' The main window titles itself with drive C's volume serial, opens the login screen, and hosts
''' each menu's screen as an MDI child. It also backs up the configured database to a timestamped
''' .bak file, either from the menu or from Timer1 when auto backup is on. Backups run on the shared
''' connection con.
''' </summary>
Public Class MDIParent1

    Private Sub MDIParent1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'The licence is bound to this machine: login compares the licence's machine id with this title.
        Dim objvVol As New System.Management.ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        objvVol.Get()
        Me.Text = objvVol("VolumeSerialNumber").ToString()
        If My.Settings.autobackup = "1" And Val(My.Settings.bckupinterval) > 0 Then
            ' The setting is in hours, so "2" gives 2 * 3600000 = 7200000 ms between backups.
            Timer1.Interval = Val(My.Settings.bckupinterval) * 3600000
            Timer1.Enabled = True
        End If
        login.Show()
    End Sub

    'Each menu item's Tag names the screen it opens.
    Private Sub menu_item_Click(sender As Object, e As EventArgs) Handles mnupatiententry.Click, mnunewappointment.Click, mnuappointmentmaster.Click, mnutestbilling.Click, mnuaddprescription.Click, mnuprescriptionentry.Click, mnumedicineadd.Click, mnunewipd.Click, mnuipdreport.Click, mnuipddischarged.Click, mnuotbilling.Click, mnudischargeentry.Click, mnutparateipd.Click, mnutparatetest.Click, mnudocmaster.Click, mnupresc_sugg.Click, mnuaccountmaster.Click, mnucashbook.Click, mnuopdmis.Click, mnuipdmis.Click, mnutestmis.Click, mnuvoucher.Click, mnuuser.Click, mnudatabasesetup.Click, mnudbsetup.Click, mnuregistration.Click
        ' CallByName reads the My.Forms property whose name is the Tag, so the Tag must match a
        ' form name, and its default instance is reused.
        PP_Show(CallByName(My.Forms, sender.Tag, CallType.Get))
    End Sub

    'The screen joins this window before it is shown (Mono keeps painting a closed MDI child that was shown first).
    Public Sub PP_Show(f As Form)
        f.MdiParent = Me
        f.Show()
        f.BringToFront()
    End Sub

    Private Sub mnubackupnow_Click(sender As Object, e As EventArgs) Handles mnubackupnow.Click
        PP_Autobackup()
    End Sub

    Public Sub PP_Autobackup()
        Try
            ' The timestamp keeps backups distinct unless two run within the same second.
            Dim file As String = IO.Path.Combine(My.Settings.backuppath, My.Settings.database & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".bak")
            ' The path is sent as a parameter and is resolved on the SQL Server machine's disk.
            Dim cmd As New SqlClient.SqlCommand("BACKUP DATABASE [" & My.Settings.database & "] TO DISK = @file", con)
            cmd.Parameters.AddWithValue("@file", file)
            cmd.ExecuteNonQuery()
            MsgBox("Backup Done : " & file, MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Backup Not Done" & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Runs on the UI thread, so a failure shows the same message box as a manual backup.
        PP_Autobackup()
    End Sub
End Class
