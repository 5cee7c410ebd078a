' Lets the user view and edit the single hospital record in tblhospital, and handles licensing
' against a remote SQL Server licensing database. On load the form fills its fields from the first
' tblhospital row and shows hardware identifiers. The registration, trial, activation,
' system-change and deactivation buttons identify the machine by the VolumeSerialNumber of drive
' C:, read through WMI. They write their results into My.Settings (ackey, verifydate, keyid) and
' persist them with Save. A request must first be inserted with New Registration or Trial before
' the matching Activate button can find a row for this machine.
Imports System.Data.SqlClient
Imports System.Management
Public Class Registration
    ''' <summary>
    ''' Folder of the running executable; shown in txtapppath, written to the apppath column by
    ''' pp_update, and used as the base of the img folder link.
    ''' </summary>
    Dim appPath As String = My.Application.Info.DirectoryPath

    ''' <summary>
    ''' Fill order matters: pp_filldetails sets txtid, and btnsave only saves when txtid is
    ''' non-empty.
    ''' </summary>
    Private Sub Registration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog

        txtapppath.Text = appPath
        pp_filldetails()
        hddno()

    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Close()
    End Sub
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' txtid is only filled when pp_filldetails found a row, and pp_update never inserts, so saving
    ''' needs an existing record.
    ''' </summary>
    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        If txtid.Text = "" Then Return
        pp_update()
    End Sub
    Private Sub pp_update()
        Dim adapterobj1 As New SqlDataAdapter
        Dim sqlstr As String
        Try
            ' The UPDATE has no WHERE clause, so every row of tblhospital gets these values; this
            ' matches pp_filldetails, which reads only row 0.
            sqlstr = "update tblhospital set " _
                    & "hospitalname=@hospitalname," _
                    & "hospitaladress=@hospitaladress," _
                    & "regno=@regno," _
                    & "cpname=@cpname,phoneno=@phoneno,email=@email,ckey=@ckey,apppath=@apppath"

            ' Runs on the shared connection con and never opens it; ExecuteNonQuery throws when
            ' that connection is closed, and the Catch below reports the error.
            adapterobj1.UpdateCommand = New SqlCommand(sqlstr, con)
            adapterobj1.UpdateCommand.Parameters.AddWithValue("@hospitalname", txtname.Text)
            adapterobj1.UpdateCommand.Parameters.AddWithValue("@hospitaladress", txtadds.Text)
            ' The regno column is fed from txtgst; the text box names do not match the column
            ' names one to one.
            adapterobj1.UpdateCommand.Parameters.AddWithValue("@regno", txtgst.Text)
            adapterobj1.UpdateCommand.Parameters.AddWithValue("@cpname", txtcontact.Text)
            adapterobj1.UpdateCommand.Parameters.AddWithValue("@phoneno", txtno.Text)
            adapterobj1.UpdateCommand.Parameters.AddWithValue("@email", txtgmail.Text)
            adapterobj1.UpdateCommand.Parameters.AddWithValue("@ckey", txtregkey.Text)
            adapterobj1.UpdateCommand.Parameters.AddWithValue("@apppath", txtapppath.Text)
            adapterobj1.UpdateCommand.ExecuteNonQuery()
            MsgBox("Data Updated Sucessfully")

        Catch ex As Exception
            ' Err.Description holds the message of the caught exception and is appended to the
            ' fixed prefix.
            MsgBox("Data Not Saved" & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' SqlDataAdapter.Fill opens con itself when it is closed and restores its previous state
    ''' afterwards, so this method works whether or not con is open.
    ''' </summary>
    Sub pp_filldetails()
        Dim DataTable1 As New DataTable
        Dim adapterobj1 As New SqlDataAdapter
        Dim sqlstr As String
        sqlstr = "select * from tblhospital"
        adapterobj1.SelectCommand = New SqlCommand(sqlstr, con)
        adapterobj1.Fill(DataTable1)

        ' When the table is empty, every field stays blank, txtid stays empty, and the save button
        ' keeps its designer caption.
        If DataTable1.Rows.Count <> 0 Then
            txtid.Text = DataTable1.Rows(0).Item("hospitalid").ToString

            ' Decrypts the stored activation code with billing1.RijndaelSimple and, when the
            ' result is non-empty, splits it on "/" with empty fields kept so positions stay
            ' fixed. The encrypted strings built elsewhere on this form use "/" as their
            ' separator.
            Dim de As String = billing1.RijndaelSimple.Decrypt(My.Settings.ackey)
            Dim dData As String = de
            If dData <> vbNullString Then
                Dim vb6Split() As String = dData.Split(New String() {"/"}, StringSplitOptions.None)
            End If
            txtname.Text = DataTable1.Rows(0).Item("hospitalname").ToString
            txtadds.Text = DataTable1.Rows(0).Item("hospitaladress").ToString
            txtregkey.Text = DataTable1.Rows(0).Item("ckey").ToString
            txtgst.Text = DataTable1.Rows(0).Item("regno").ToString
            txtcontact.Text = DataTable1.Rows(0).Item("cpname").ToString
            txtno.Text = DataTable1.Rows(0).Item("phoneno").ToString
            ' The footer shows the stored, still-encrypted activation code, not the decrypted
            ' text.
            txtfooter.Text = My.Settings.ackey
            txtgmail.Text = DataTable1.Rows(0).Item("email").ToString
            ' The caption change shows that saving edits the existing row.
            btnsave.Text = "Update"

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


    End Sub

    ''' <summary>
    ''' Only a Yes answer continues. The machine's request row and the local settings both receive
    ''' the same deactivation code.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim result6 As String = MsgBox("Do You Want To De-activate Permanently ?", MsgBoxStyle.YesNo)
        If result6 = vbYes Then
            Dim MyConnection As New SqlConnection
            Dim MyCommand As New SqlDataAdapter
            Dim DataTable As New DataTable
            Dim vdate As Date = Date.Now
            Dim formattedDate5 As String = "1900/01/01"
            ' The C: volume serial number from Win32_LogicalDisk is the machine identifier stored
            ' as macid in every licensing table this form touches.
            Dim select_disk = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
            select_disk.Get()
            Dim diskserialno = select_disk("VolumeSerialNumber").ToString()
            Try
                Dim strTempEncrypt As String
                ' The plaintext is "/1900-01-01/<serial>": an empty first field, then the date
                ' 1900-01-01, then the volume serial, encrypted as one string.
                strTempEncrypt = billing1.RijndaelSimple.Encrypt("/1900-01-01/" & diskserialno)

                MyConnection.ConnectionString = "Server=licensing.example;Database=licensedata;uid=<db-user>;pwd=<db-password>"
                MyConnection.Open()
                Dim sqlstr As String

                ' Matches the request row by macid, so it updates every tblrequest row for this
                ' machine and sets validity to the same date as the code.
                sqlstr = "update tblrequest set " _
                        & "accode=@accode,validity='1900-01-01' where macid=@macid"
                MyCommand.UpdateCommand = New SqlCommand(sqlstr, MyConnection)
                MyCommand.UpdateCommand.Parameters.AddWithValue("@accode", strTempEncrypt)
                MyCommand.UpdateCommand.Parameters.AddWithValue("@macid", diskserialno)
                MyCommand.UpdateCommand.ExecuteNonQuery()
                MyConnection.Close()
                txtfooter.Text = strTempEncrypt
                ' Overwrites the local activation code so it matches the server; Save persists it
                ' across restarts.
                My.Settings.ackey = strTempEncrypt
                My.Settings.Save()
                MsgBox("De-activation Done.")
            Catch ex As Exception
                ' Closes the connection only if Open succeeded before the failure.
                If MyConnection.State = ConnectionState.Open Then MyConnection.Close()
                MsgBox("Error.." & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

        ' Opens the img subfolder of the application directory through the shell.
        System.Diagnostics.Process.Start(appPath & "/img")

    End Sub
    ''' <summary>
    ''' Reads the serial number of the first physical medium and the first processor ID, and shows
    ''' them in TextBox1 joined by "|".
    ''' </summary>
    Sub hddno()
        Dim objvVol As ManagementObject

        Dim vdate As Date = Date.Now()
        Dim formattedDate As String = vdate.ToString("yyyy-MM-dd HH:mm:ss")
        Dim formattedDate2 As String = vdate.AddDays(Val("31") - 1).ToString("yyyy-MM-dd")
        objvVol = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        Dim partition_list As ManagementObjectSearcher
        Dim select_disk As ManagementObjectCollection.ManagementObjectEnumerator = Nothing
        objvVol.Get()
        Dim VolSerialNo = objvVol("VolumeSerialNumber").ToString()

        Dim serialno As String = Nothing
        ' WMI returns Win32_PhysicalMedia entries in its own order; Exit While keeps only the
        ' first.
        partition_list = New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")
        Try
            select_disk = partition_list.Get().GetEnumerator
            While select_disk.MoveNext
                Dim Hdd As ManagementObject = select_disk.Current
                serialno = Hdd("SerialNumber").ToString()
                Exit While
            End While
        Finally
            ' Finally disposes the WMI enumerator even when reading a property throws.
            If select_disk IsNot Nothing Then select_disk.Dispose()
        End Try

        Dim doName2 As String = Nothing
        Dim query As New ManagementObjectSearcher("SELECT ProcessorId FROM Win32_Processor")

        For Each mo As ManagementObject In query.Get()
            doName2 = mo("ProcessorId").ToString()
            Exit For
        Next

        ' In VB, comparing a String with Nothing also treats "" as equal, so empty values are
        ' replaced by "-" as well as missing ones.
        If (serialno = Nothing) Then
            serialno = "-"
        End If
        If (doName2 = Nothing) Then
            doName2 = "-"
        End If
        If (VolSerialNo = Nothing) Then
            VolSerialNo = "-"
        End If

        ' For example, with no disk serial and processor ID "P1", TextBox1 shows "-|P1".
        Me.TextBox1.Text = serialno + "|" + doName2

    End Sub


    ''' <summary>
    ''' Activation: needs the key ID in txtoldkey. It looks up that key for this machine's volume
    ''' serial in tblhmsrequest1 and skips rows whose current_status is '0'.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles btngetlicdetails.Click
        If txtoldkey.Text = "" Then Return
        Dim objconn As New SqlConnection
        Dim objcommand As New SqlDataAdapter
        Dim objtable As New DataTable
        Dim c_date As Date = Date.Now
        Dim formattedDate10 As String = c_date.Month.ToString + "/" + c_date.Day.ToString + "/" + c_date.Year.ToString
        Dim select_disk1 = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        select_disk1.Get()

        Dim VolSerialNo = select_disk1("VolumeSerialNumber").ToString()
        Try

            objconn.ConnectionString = "Server=licensing.example;Database=licensedata;uid=<db-user>;pwd=<db-password>"
            objconn.Open()
            Dim selectstr As String
            ' Ordering by rid descending puts the newest request in row 0, which is the only row
            ' used.
            selectstr = "select accode,uniqe_id,next_verify FROM tblhmsrequest1 where uniqe_id=@uniqe_id and macid=@macid and [current_status]!= '0' order by rid desc"

            objcommand.SelectCommand = New SqlCommand(selectstr, objconn)
            objcommand.SelectCommand.Parameters.AddWithValue("@uniqe_id", txtoldkey.Text)
            objcommand.SelectCommand.Parameters.AddWithValue("@macid", VolSerialNo)
            objcommand.Fill(objtable)
            If objtable.Rows.Count <> 0 Then
                txtfooter.Text = objtable.Rows(0).Item("accode").ToString
                My.Settings.ackey = objtable.Rows(0).Item("accode").ToString
                ' next_verify is turned into text and back into a Date, so the parse follows the
                ' current culture's date format.
                Dim Current_update As Date = objtable.Rows(0).Item("next_verify").ToString
                Dim formattedDate01 As String = Current_update.ToString("yyyy-MM-dd")

                ' verifydate is stored encrypted as "<serial>/yyyy-MM-dd", binding the next
                ' verification date to this volume serial.
                Dim vstrTempEncrypt As String = billing1.RijndaelSimple.Encrypt(VolSerialNo + "/" + formattedDate01)
                My.Settings.verifydate = vstrTempEncrypt
                My.Settings.keyid = objtable.Rows(0).Item("uniqe_id").ToString
                My.Settings.Save()
            Else
                txtfooter.Text = ""
                Dim currentdateraw As Date = Date.Now
                Dim formattedDate04 As String = currentdateraw.ToString("yyyy-MM-dd")
                Dim currentdate As String = billing1.RijndaelSimple.Encrypt(formattedDate04)
                My.Settings.verifydate = currentdate
                My.Settings.Save()
            End If
            objconn.Close()
            MsgBox("Activation successful.", vbOKOnly + vbInformation)

        Catch ex As Exception

            If objconn.State = ConnectionState.Open Then objconn.Close()
            MsgBox("Error.." & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' In one transaction: resets every tblrequest row whose payment equals the key, inserts a new
    ''' request row for this machine, then reads back the newest row for this machine that has an
    ''' activation code. An error in any step rolls back all three.
    ''' </summary>
    Private Sub PP_SaveHeader_And_Details()
        Dim conn As New SqlConnection
        conn.ConnectionString = "Server=licensing.example;Database=licensedata;uid=<db-user>;pwd=<db-password>"
        conn.Open()
        Dim adapterobj4 As New SqlDataAdapter
        Dim vTran As SqlTransaction
        ' The connection and transaction are opened before the Try. Every command below must be
        ' created with vTran, because SqlClient rejects commands without it while a local
        ' transaction is pending.
        vTran = conn.BeginTransaction()
        Dim MyCommand As New SqlDataAdapter
        Dim DataTable As New DataTable
        Dim vdate As Date = Date.Now
        Dim formattedDate5 As String = "1900/01/01"
        Dim select_disk = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        select_disk.Get()
        Dim diskserialno = select_disk("VolumeSerialNumber").ToString()
        Try
            Dim strTempEncrypt As String
            strTempEncrypt = billing1.RijndaelSimple.Encrypt("/1900-01-01/" & diskserialno)
            Dim sqlstr As String

            sqlstr = "update tblrequest set " _
                    & "accode=@accode,validity='1900-01-01' where payment=@payment"
            MyCommand.UpdateCommand = New SqlCommand(sqlstr, conn, vTran)
            MyCommand.UpdateCommand.Parameters.AddWithValue("@accode", strTempEncrypt)
            MyCommand.UpdateCommand.Parameters.AddWithValue("@payment", txtoldkey.Text)
            MyCommand.UpdateCommand.ExecuteNonQuery()


            ' The values are positional, so they must match tblrequest's column count and order:
            ' date, firm, address, contact, mobile, macid, two blanks, payment, two blanks.
            sqlstr = "insert into tblrequest values (" _
                & "@edate," _
                & "@firm," _
                & "@adress," _
                & "@cp," _
                & "@mob," _
                & "@macid," _
                & "'','',@payment,'','')"
            MyCommand.InsertCommand = New SqlCommand(sqlstr, conn, vTran)
            MyCommand.InsertCommand.Parameters.AddWithValue("@edate", formattedDate5)
            MyCommand.InsertCommand.Parameters.AddWithValue("@firm", txtname.Text)
            MyCommand.InsertCommand.Parameters.AddWithValue("@adress", txtadds.Text)
            MyCommand.InsertCommand.Parameters.AddWithValue("@cp", txtcontact.Text)
            MyCommand.InsertCommand.Parameters.AddWithValue("@mob", txtno.Text)
            MyCommand.InsertCommand.Parameters.AddWithValue("@macid", diskserialno)
            MyCommand.InsertCommand.Parameters.AddWithValue("@payment", txtoldkey.Text)
            MyCommand.InsertCommand.ExecuteNonQuery()

            ' The row just inserted has an empty accode, so this returns an older row of this
            ' machine that has a code set, if one exists.
            sqlstr = "select accode,payment from tblrequest where macid=@macid and accode!= '' order by rid desc"

            MyCommand.SelectCommand = New SqlCommand(sqlstr, conn, vTran)
            MyCommand.SelectCommand.Parameters.AddWithValue("@macid", diskserialno)
            MyCommand.Fill(DataTable)
            ' txtregkey takes the payment value of that row, not an activation code.
            If DataTable.Rows.Count <> 0 Then
                txtfooter.Text = DataTable.Rows(0).Item("accode").ToString
                txtregkey.Text = DataTable.Rows(0).Item("payment").ToString

            End If
            vTran.Commit()
            conn.Close()
        Catch ex As Exception
            vTran.Rollback()
            If conn.State = ConnectionState.Open Then conn.Close()
            MsgBox("Error - check your internet connection & try again.", vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Moves a key to this machine in one transaction. First it resolves the client ID (cid) from
    ''' tblclient by the key; if the key is unknown, it rolls back, closes, and returns before any
    ''' write.
    ''' </summary>
    Private Sub btnchangesystemid_Click(sender As Object, e As EventArgs) Handles btnchangesystemid.Click
        If txtoldkey.Text = "" Then Return

        Dim objconn As New SqlConnection
        objconn.ConnectionString = "Server=licensing.example;Database=licensedata;uid=<db-user>;pwd=<db-password>"
        objconn.Open()
        Dim objcommand3 As New SqlDataAdapter
        Dim vTran As SqlTransaction
        vTran = objconn.BeginTransaction()
        Dim objcommand As New SqlDataAdapter
        Dim objtable As New DataTable
        Dim vdate As Date = Date.Now
        Dim formattedDate5 As String = "1900/01/01"
        Dim select_disk = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        select_disk.Get()
        Dim diskserialno = select_disk("VolumeSerialNumber").ToString()
        Try
            Dim strTempEncrypt As String : Dim str As String
            ' Built here but not written anywhere below.
            strTempEncrypt = billing1.RijndaelSimple.Encrypt("/1900-01-01/" & diskserialno)
            Dim vsqlstr As String

            vsqlstr = "SELECT * from tblclient where keyid=@keyid"
            objcommand.SelectCommand = New SqlCommand(vsqlstr, objconn, vTran)
            objcommand.SelectCommand.Parameters.AddWithValue("@keyid", txtoldkey.Text)
            objcommand.Fill(objtable)
            If objtable.Rows.Count <> 0 Then
                str = objtable.Rows(0).Item("cid").ToString
            Else
                vTran.Rollback()
                objconn.Close()
                MsgBox("Key Not Available.", vbOKOnly)
                Return
            End If

            ' Sets current_status to '0' on this key's tblkey rows for other machines only; rows
            ' for the current volume serial keep their status.
            vsqlstr = "update [tblkey] set [current_status]='0' where [uniqe_id]=@uniqe_id and [macid]<>@macid"
            objcommand.UpdateCommand = New SqlCommand(vsqlstr, objconn, vTran)
            objcommand.UpdateCommand.Parameters.AddWithValue("@uniqe_id", txtoldkey.Text)
            objcommand.UpdateCommand.Parameters.AddWithValue("@macid", diskserialno)
            objcommand.UpdateCommand.ExecuteNonQuery()

            vsqlstr = "insert into tblkey ([cid],[macid],[current_status],[start],[validity],[next_verify],[uniqe_id],[ftp],[payment],[remarks],[actcode])"
            ' The new tblkey row starts with status 0, and start, validity and next_verify all set
            ' to the server's current date; the message below says the activation key will arrive
            ' later.
            vsqlstr = vsqlstr + " values(@cid,@macid,0,getdate(),getdate(),getdate(),@uniqe_id,'','','','')"
            objcommand3.InsertCommand = New SqlCommand(vsqlstr, objconn, vTran)
            objcommand3.InsertCommand.Parameters.AddWithValue("@cid", str)
            objcommand3.InsertCommand.Parameters.AddWithValue("@macid", diskserialno)
            objcommand3.InsertCommand.Parameters.AddWithValue("@uniqe_id", txtoldkey.Text)
            objcommand3.InsertCommand.ExecuteNonQuery()
            vTran.Commit()
            objconn.Close()

            MsgBox("Request sent successfully, You will receive activation key shortly.", vbOKOnly + vbInformation)

        Catch ex As Exception
            ' Rolls back both the status change and the insert, so a failed request leaves tblkey
            ' as it was.
            vTran.Rollback()
            If objconn.State = ConnectionState.Open Then objconn.Close()
            MsgBox("Error - check your internet connection & try again.", vbCritical)
        End Try

    End Sub

    ''' <summary>
    ''' Sends a new registration request: one positional insert into tblhmsrequest1 with the firm
    ''' details, this machine's serial, and fixed values such as 'admin' and 'HOSPITAL'.
    ''' </summary>
    Private Sub btnnewregistration_Click(sender As Object, e As EventArgs) Handles btnnewregistration.Click
        Dim objconn As New SqlConnection
        Dim objcommand As New SqlDataAdapter
        Dim c_date As Date = Date.Now
        Dim formattedDate5 As String = c_date.Month.ToString + "/" + c_date.Day.ToString + "/" + c_date.Year.ToString
        Dim select_disk1 = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        select_disk1.Get()

        Dim VolSerialNo = select_disk1("VolumeSerialNumber").ToString()
        Try

            objconn.ConnectionString = "Server=licensing.example;Database=licensedata;uid=<db-user>;pwd=<db-password>"
            objconn.Open()
            Dim selectstr As String
            ' NEWID() text is 36 characters; SUBSTRING from position 0 with length 14 covers
            ' positions 1 to 13 only. The generated ID is therefore 13 characters: 8 hex digits, a
            ' hyphen, and 4 hex digits.
            selectstr = "insert into tblhmsrequest1 values (getdate(),@firm,@adress,'admin',@cp,@macid,'','','','HOSPITAL','','','',(SELECT SUBSTRING(CONVERT(VARCHAR(255), NEWID()),0,14)))"
            objcommand.InsertCommand = New SqlCommand(selectstr, objconn)
            objcommand.InsertCommand.Parameters.AddWithValue("@firm", txtname.Text)
            objcommand.InsertCommand.Parameters.AddWithValue("@adress", txtadds.Text)
            objcommand.InsertCommand.Parameters.AddWithValue("@cp", txtcontact.Text)
            objcommand.InsertCommand.Parameters.AddWithValue("@macid", VolSerialNo)
            objcommand.InsertCommand.ExecuteNonQuery()

            objconn.Close()

            ' Activate later finds this request by the key ID typed into txtoldkey plus this
            ' machine's volume serial.
            MsgBox("Request sent successfully, Press 'Activate' button after few munites.")
        Catch ex As Exception
            If objconn.State = ConnectionState.Open Then objconn.Close()

            MsgBox("Data Not Saved.." & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Offline activation copies the three text boxes straight into settings without checks. To be
    ''' accepted, they must already be in the encrypted forms the online paths produce.
    ''' </summary>
    Private Sub btnofflineactivate_Click(sender As Object, e As EventArgs) Handles btnofflineactivate.Click

        My.Settings.ackey = txtofflineac.Text
        My.Settings.verifydate = txtofflinenvd.Text
        My.Settings.keyid = txtofflinekey.Text
        My.Settings.Save()

        MsgBox("Activation successful.", vbOKOnly + vbInformation)

    End Sub
    ''' <summary>
    ''' Trial registration inserts into tblhms_trail with named columns, so the column order in the
    ''' table does not matter here.
    ''' </summary>
    Private Sub btntrailreg_Click(sender As Object, e As EventArgs) Handles btntrailreg.Click
        Dim objconn As New SqlConnection
        Dim objcommand As New SqlDataAdapter
        Dim c_date As Date = Date.Now
        Dim formattedDate5 As String = c_date.Month.ToString + "/" + c_date.Day.ToString + "/" + c_date.Year.ToString
        Dim select_disk1 = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        select_disk1.Get()

        Dim VolSerialNo = select_disk1("VolumeSerialNumber").ToString()
        Try

            objconn.ConnectionString = "Server=licensing.example;Database=licensedata;uid=<db-user>;pwd=<db-password>"
            objconn.Open()
            Dim selectstr As String
            selectstr = "insert into tblhms_trail ([edate],[firm],[adress],[cp],[mob],[macid],[validity],[accode],[payment],[anydesk],[remarks],[skey],[current_status],[ftp]) values ("

            selectstr = selectstr & "getdate(),"
            selectstr = selectstr & "@firm,"
            selectstr = selectstr & "@adress,"
            selectstr = selectstr & "@cp,"
            selectstr = selectstr & "@mob,"
            selectstr = selectstr & "@macid,"
            ' Adding an integer to a SQL Server datetime adds days, so the trial validity is 8
            ' days after the insert.
            selectstr = selectstr & "(getdate()+8),"
            selectstr = selectstr & "'',"
            selectstr = selectstr & "(SELECT SUBSTRING(CONVERT(VARCHAR(255), NEWID()),0,14)),"
            ' The anydesk column receives this comma-terminated module list, which trial
            ' activation later copies into the activation code.
            selectstr = selectstr & "'ipd_full,prescription,test_billing,opd,',"
            selectstr = selectstr & "'',"
            selectstr = selectstr & "'',"
            selectstr = selectstr & "'',"
            selectstr = selectstr & "'')"

            objcommand.InsertCommand = New SqlCommand(selectstr, objconn)
            objcommand.InsertCommand.Parameters.AddWithValue("@firm", txtname.Text)
            objcommand.InsertCommand.Parameters.AddWithValue("@adress", txtadds.Text)
            objcommand.InsertCommand.Parameters.AddWithValue("@cp", txtcontact.Text)
            objcommand.InsertCommand.Parameters.AddWithValue("@mob", txtno.Text)
            objcommand.InsertCommand.Parameters.AddWithValue("@macid", VolSerialNo)
            objcommand.InsertCommand.ExecuteNonQuery()

            objconn.Close()

            MsgBox("Request sent successfully, Press 'Activate' button after few munites.")
        Catch ex As Exception
            If objconn.State = ConnectionState.Open Then objconn.Close()

            MsgBox("Error - check your internet connection & try again.", vbCritical)
        End Try
    End Sub
    ''' <summary>
    ''' Trial activation reads the newest tblhms_trail row for this machine's serial and builds the
    ''' same three settings as online activation.
    ''' </summary>
    Private Sub btntrailactivate_Click(sender As Object, e As EventArgs) Handles btntrailactivate.Click
        Dim objconn As New SqlConnection
        Dim objcommand As New SqlDataAdapter
        Dim objtable5 As New DataTable
        Dim c_date As Date = Date.Now
        Dim formattedDate5 As String = c_date.Month.ToString + "/" + c_date.Day.ToString + "/" + c_date.Year.ToString
        Dim select_disk1 = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", "C"))
        select_disk1.Get()

        Dim VolSerialNo = select_disk1("VolumeSerialNumber").ToString()
        Try

            objconn.ConnectionString = "Server=licensing.example;Database=licensedata;uid=<db-user>;pwd=<db-password>"
            objconn.Open()
            Dim selectstr As String
            selectstr = "select validity,payment,anydesk from tblhms_trail where macid=@macid order by rid desc"

            objcommand.SelectCommand = New SqlCommand(selectstr, objconn)
            objcommand.SelectCommand.Parameters.AddWithValue("@macid", VolSerialNo)
            objcommand.Fill(objtable5)
            If objtable5.Rows.Count <> 0 Then
                ' validity goes through ToString and back to Date, so parsing follows the current
                ' culture.
                Dim Current_update As Date = objtable5.Rows(0).Item("validity").ToString
                Dim formattedDate01 As String = Current_update.ToString("yyyy-MM-dd")
                ' The plaintext is "1/<validity yyyy-MM-dd>/<serial>/<anydesk>//"; with the module
                ' list from trial registration, it reads
                ' "1/<date>/<serial>/ipd_full,prescription,test_billing,opd,//".
                My.Settings.ackey = billing1.RijndaelSimple.Encrypt("1/" & formattedDate01 & "/" & VolSerialNo & "/" & objtable5.Rows(0).Item("anydesk").ToString & "//")
                txtfooter.Text = My.Settings.ackey

                My.Settings.verifydate = billing1.RijndaelSimple.Encrypt(VolSerialNo + "/" + formattedDate01)

                ' keyid takes the 13-character ID generated into payment during trial
                ' registration.
                My.Settings.keyid = objtable5.Rows(0).Item("payment").ToString
                My.Settings.Save()
            Else
                ' With no trial row, the activation code is cleared and verifydate becomes today's
                ' date, encrypted without a serial.
                My.Settings.ackey = ""
                Dim currentdateraw As Date = Date.Now
                Dim formattedDate04 As String = currentdateraw.ToString("yyyy-MM-dd")
                Dim currentdate As String = billing1.RijndaelSimple.Encrypt(formattedDate04)
                My.Settings.verifydate = currentdate
                My.Settings.Save()
            End If
            objconn.Close()

            MsgBox("Activation successful.", vbOKOnly + vbInformation)

        Catch ex As Exception

            If objconn.State = ConnectionState.Open Then objconn.Close()
            MsgBox("Error - check your internet connection & try again.", vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' These link pairs show or hide the activation, trial and offline group boxes; each panel has
    ''' one link to open it and one to close it.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        gbactivation.Visible = False
    End Sub
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        gbtrail.Visible = False
    End Sub
    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        gboffline.Visible = False
    End Sub
    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        gbtrail.Visible = True
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        gbactivation.Visible = True

    End Sub
    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        gboffline.Visible = True
    End Sub


    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        ' Opens the terms-of-use page in the default browser.
        NavigateWebURL("https://software-vendor.example/terms-of-use/")
    End Sub

    ''' <summary>
    ''' When a browser path is given, tries to start that program with the URL as its argument and
    ''' falls back to the shell's default handler if that fails. The default value goes straight to
    ''' the shell handler.
    ''' </summary>
    Private Sub NavigateWebURL(URL As String, Optional browser As String = "default")
        If Not browser = "default" Then
            Try

                System.Diagnostics.Process.Start(browser, URL)
            Catch ex As Exception
                System.Diagnostics.Process.Start(URL)
            End Try
        Else
            System.Diagnostics.Process.Start(URL)
        End If
    End Sub
End Class
