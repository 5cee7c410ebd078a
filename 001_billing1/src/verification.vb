' Refreshes the licence state from a remote SQL Server table, keyed by the stored key id and the
' C: drive's volume serial. last_verify runs on form load and on the button click. It moves the
' active request's next_verify to 120 days past server time and reads it back. It then saves the
' activation code, key id and an encrypted serial/expiry token in My.Settings, or resets them when
' no row matches.
Imports System.Management
Imports System.Data.SqlClient

Public Class verification

    Private Sub verification_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        last_verify()
    End Sub
    Public Sub last_verify()
        Dim con As New SqlConnection
        Dim adp As New SqlDataAdapter
        Dim dat As New DataTable
        ' The C: drive's volume serial is the machine id compared with macid; this lookup is
        ' outside the Try, so its failures are not caught here.
        Dim disk As ManagementObject = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        disk.Get()
        Dim volumeSerial As String = disk("VolumeSerialNumber").ToString()
        Try
            con.ConnectionString = "Server=db.example;Database=labdata;uid=<db-user>;pwd=<db-password>"
            con.Open()
            Dim qr As String = "update tblhmsrequest1 set next_verify=(getdate()+120) where uniqe_id=@keyid and macid=@macid and current_status='1';" & _
                               "select accode,uniqe_id,next_verify FROM tblhmsrequest1 where uniqe_id=@keyid and macid=@macid and current_status='1' order by rid desc"
            adp.UpdateCommand = New SqlCommand(qr, con)
            ' Appending an empty string turns a Nothing keyid into "" rather than a null
            ' parameter.
            adp.UpdateCommand.Parameters.AddWithValue("@keyid", My.Settings.keyid & "")
            adp.UpdateCommand.Parameters.AddWithValue("@macid", volumeSerial)
            adp.UpdateCommand.ExecuteNonQuery()
            adp.SelectCommand = New SqlCommand(qr, con)
            adp.SelectCommand.Parameters.AddWithValue("@keyid", My.Settings.keyid & "")
            adp.SelectCommand.Parameters.AddWithValue("@macid", volumeSerial)
            ' Fill runs the whole two-statement batch, so the rows it returns already reflect the
            ' update; ordering by rid descending makes row 0 the newest request.
            adp.Fill(dat)
            If Not dat.Rows.Count = 0 Then
                My.Settings.ackey = dat.Rows(0)("accode").ToString
                Dim nxtverify_date As Date = CDate(dat.Rows(0)("next_verify").ToString)
                Dim expiry_date As String = nxtverify_date.ToString("yyyy-MM-dd")
                Dim verify_code As String = RijndaelSimple.Encrypt(volumeSerial & "/" & expiry_date)
                My.Settings.verifydate = verify_code
                My.Settings.keyid = dat.Rows(0)("uniqe_id").ToString
                My.Settings.Save()
            Else
                ' With no active row, the code and key id are cleared and the token carries
                ' today's date instead of a future one.
                My.Settings.ackey = ""
                Dim new_nxt_verify As Date = Date.Now
                Dim expiry_date As String = new_nxt_verify.ToString("yyyy-MM-dd")
                Dim verify_code As String = RijndaelSimple.Encrypt(volumeSerial & "/" & expiry_date)
                My.Settings.verifydate = verify_code
                My.Settings.keyid = ""
                My.Settings.Save()
            End If
            con.Close()
            MsgBox("Activation key received.")
            Me.Close()
        Catch ex As Exception
            ' On any failure the settings stay untouched and the form remains open for another
            ' try.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            MsgBox("Error - check your internet connection & try again.", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btngetlicdetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngetlicdetails.Click
        last_verify()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        MDIParent1.PP_Show(Registration)
    End Sub
End Class
