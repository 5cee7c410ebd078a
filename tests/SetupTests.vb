' Checks database setup and connection handling: the seed rows a new database gets, the setup
' screen's refusal to install twice, saving server settings, connecting by SQL login or integrated
' security, the message for an unreachable server, the user log, and the typed result sets of
' three stored procedures. Tests that change server settings keep the old values and restore them
' in Finally, then reconnect with PP_Create_Connection so later tests find billing1.con on the
' normal server. CallProcedure runs its calls on that shared connection with name/value parameter
' pairs.
Imports billing1

Public Class SetupTests
    <Fact>
    Public Sub CreateMakesTheDatabaseAndASecondRunSaysAlreadyInstalled()
        Db.Ready()
        Assert.Equal(1, Db.Query("select * from tblhospital").Rows.Count)
        Assert.Equal(1, Db.Query("select * from tbluser where userid='admin'").Rows.Count)
        ' The lookup rows no screen fills, each with what its screens read.
        Assert.Equal(2, Db.Query("select * from tbltpacompany where tpaid<=2").Rows.Count)
        Assert.Equal(2, Db.Query("select * from tblhospital_doctors where hdid<=2 and reg>0 and opd>0 and emerg>0").Rows.Count)
        Assert.Equal(2, Db.Query("select * from tblbed a, tblward b where a.wid=b.wid and b.wid=1").Rows.Count)
        Assert.Equal(3, Db.Query("select * from tblipdhead a, tblipdheadcategory b where a.ihcid=b.ihcid and a.ihid<=3 and a.ihrate>0").Rows.Count)
        Assert.Equal(3, Db.Query("select * from tblds_head where id<=3 and dstemplete<>''").Rows.Count)
        Assert.Equal(2, Db.Query("select * from tblparticular a, tblparticular_category b where a.category=b.pcid and a.id<=2 and a.rate>0").Rows.Count)
        Assert.Equal(3, Db.Query("select * from tblpackage where grp='General Package' and amount>0").Rows.Count)
        Ui.Run(Sub()
                   Dim setup As New billing1.dbsetup With {.MdiParent = billing1.My.MyProject.Forms.MDIParent1}
                   setup.Show()
                   ' Button3 asks to create the database; since it already exists, the first
                   ' message must say it is installed.
                   setup.Button3.PerformClick()
                   setup.Close()
               End Sub)
        Assert.StartsWith("Already installed database,", Ui.Messages(0))
    End Sub

    <Fact>
    Public Sub SaveStoresTheServerSettings()
        Db.Ready()
        Dim s = billing1.My.MySettings.Default
        ' The four values are kept so Finally can write them back and Save them, leaving the
        ' stored settings as they were.
        Dim before = {s.server, s.database, s.user, s.password}
        Try
            Ui.Run(Sub()
                       ClickLink(billing1.My.MyProject.Forms.login.LinkLabel2) '"Server Settings"
                       Dim setup = billing1.My.MyProject.Forms.dbsetup
                       ' The setup screen opens filled with the current server setting.
                       Assert.Equal(before(0), setup.txtserver.Text)
                       setup.txtserver.Text = "127.0.0.1,1444"
                       setup.txtdatabase.Text = "setuplic_db"
                       setup.txtuser.Text = "setuplic_user"
                       setup.txtpswd.Text = "setuplic_pw"
                       setup.Button1.PerformClick()
                       setup.Close()
                   End Sub)
            Assert.Equal({"Saved."}, Ui.Messages)
            Assert.Equal({"127.0.0.1,1444", "setuplic_db", "setuplic_user", "setuplic_pw"}, {s.server, s.database, s.user, s.password})
            ' Reload rereads the stored settings, so the database name surviving it shows Button1
            ' saved to storage, not just in memory.
            s.Reload()
            Assert.Equal("setuplic_db", s.database)
        Finally
            s.server = before(0) : s.database = before(1) : s.user = before(2) : s.password = before(3)
            s.Save()
        End Try
    End Sub

    <Fact>
    Public Sub LoginConnectsWithSqlLoginOrIntegratedAndListsTheUsers()
        Db.Ready()
        ' An extra user so the login list can be checked for more than the seeded admin.
        Db.Query("insert into tbluser (userid, pass, User_role, access, [level], docid) values ('setuplic_user', 'x', 'user', 'opd', '', 0)")
        Dim s = billing1.My.MySettings.Default
        Dim user = s.user
        Try
            ' With an empty user name the connection is expected to use integrated security
            ' instead of a SQL login.
            s.user = ""
            Ui.Run(Sub() billing1.PP_Create_Connection())
            Assert.Empty(Ui.Messages)
            Assert.Equal(ConnectionState.Open, billing1.con.State)
            Assert.Contains("integrated security=SSPI", billing1.con.ConnectionString)
            ' Restoring the user name before the login form connects makes it use the SQL login,
            ' which the uid check confirms.
            s.user = user
            Dim users As New List(Of String)
            Ui.Run(Sub()
                       Dim f As New billing1.login
                       billing1.My.MyProject.Forms.MDIParent1.PP_Show(f)
                       ' GetItemText gives each entry's display text, whatever object the combo
                       ' box holds.
                       For Each item In f.txtuser.Items
                           users.Add(f.txtuser.GetItemText(item))
                       Next
                       f.Close()
                   End Sub)
            Assert.Empty(Ui.Messages)
            Assert.Equal(ConnectionState.Open, billing1.con.State)
            Assert.Contains("uid=" & user, billing1.con.ConnectionString)
            Assert.Contains("admin", users)
            Assert.Contains("setuplic_user", users)
        Finally
            s.user = user
            Ui.Run(Sub() billing1.PP_Create_Connection())
        End Try
    End Sub

    <Fact>
    Public Sub AServerThatDoesNotAnswerGivesTheNetworkMessage()
        Db.Ready()
        Dim s = billing1.My.MySettings.Default
        Dim server = s.server
        Try
            ' Port 1 on the loopback address gets no SQL Server answer, so the connection attempt
            ' fails.
            s.server = "127.0.0.1,1"
            Ui.Run(Sub() billing1.PP_Create_Connection())
            ' Exactly one message is expected, and the shared connection must not be left open.
            Assert.Equal({"Please Check Network Connection.."}, Ui.Messages)
            Assert.NotEqual(ConnectionState.Open, billing1.con.State)
        Finally
            s.server = server
            Ui.Run(Sub() billing1.PP_Create_Connection())
        End Try
    End Sub

    <Fact>
    Public Sub LogWritesTheUserLog()
        Db.Ready()
        Dim userId As String = Nothing
        Ui.Run(Sub()
                   billing1.PP_log("SETUPLIC_LOG")
                   ' The user id the log row must carry is read from MDIParent1.Label1.
                   userId = billing1.My.MyProject.Forms.MDIParent1.Label1.Text
               End Sub)
        Dim rows = Db.Query("select ldate, userid from tbluserlog where levent='SETUPLIC_LOG'")
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal(userId, rows.Rows(0)("userid"))
        Assert.NotEqual("", userId)
        ' A one-minute window either side of now allows for clock rounding and the time the test
        ' takes.
        Assert.InRange(CDate(rows.Rows(0)("ldate")), Now.AddMinutes(-1), Now.AddMinutes(1))
    End Sub

    ''' <summary>Calls a procedure as ipd_receipt and dischargesummary_new do: by name, CommandType.StoredProcedure, Integer parameters.</summary>
    Private Function CallProcedure(name As String, ParamArray args() As Object) As DataSet
        Dim ds As New DataSet
        Ui.Run(Sub()
                   Dim cmd As New SqlClient.SqlCommand With {.Connection = billing1.con, .CommandType = CommandType.StoredProcedure, .CommandText = name}
                   ' Arguments alternate name and value; each value is converted with CInt, so
                   ' ("@intid", 5, "@rhid", 9) adds two Integer parameters.
                   For i = 0 To args.Length - 1 Step 2
                       cmd.Parameters.AddWithValue(CStr(args(i)), CInt(args(i + 1)))
                   Next
                   Dim da As New SqlClient.SqlDataAdapter(cmd)
                   ' Fill adds one table to the DataSet for each result set the procedure returns.
                   da.Fill(ds)
               End Sub)
        Return ds
    End Function

    <Fact>
    Public Sub StoredProceduresReturnTheirTypedResultSets()
        Db.Ready()
        Dim patient = Db.Insert("insert into tblpatient (edate, pid, name, mobile, gender, age, adress, title, dmy) values ('2024-03-01', '991', 'Setuplic Patient', '99', 'M', 40, 'Street', 'Mr', 'Y')")
        Dim doctor = Db.Insert("insert into tblhospital_doctors (hdname, department, degree) values ('Setuplic Doc', 'Med', 'MD')")
        Dim tpa = Db.Insert("insert into tbltpacompany (tpaname) values ('Setuplic TPA')")
        Dim ward = Db.Insert("insert into tblward (wname) values ('SLW')")
        Dim bed = Db.Insert("insert into tblbed (wid, bname) values (" & ward & ", 'SLB')")
        ' admit carries a time of day so the procedure's admit column can be checked to the minute
        ' below.
        Dim ipd = Db.Insert("insert into tblIPD_Header (user_id, entrydate, SN, patient_id, admit, discharge, kp, refby, ward, bed, incco, mlc) values (1, '2024-03-01', 'SL-1', " & patient & ", '2024-03-01 10:30:00', 'NO', '" & doctor & "', 0, '" & ward & "', '" & bed & "', '" & tpa & "', 'N')")
        Dim rh = Db.Insert("insert into tblreceipt_header (user_id, entrydate, patient_id, Rec_SN, billing_from, RefID, paymentdesc) values (1, '2024-03-02', " & patient & ", 'R-SL', 'IPD', " & ipd & ", 'advance')")
        Db.Query("insert into tblreceipt_PaymentMode (rh_id, mode, amount, remarks) values (" & rh & ", 'CASH', 1500.50, 'x')")
        Db.Query("insert into tblipddischarge (user_id, entrydate, IPD_ID, txt1, distype, disno, doctors) values (1, '2024-03-05', " & ipd & ", 'course', 'Normal', 'D-SL', 'Dr')")
        ' The heads are inserted with sno 2 before sno 1 and, like the medicine row, use the IPD
        ' id as headerid.
        Db.Query("insert into tblipddischarge_heads (headerid, dsnhead, dsndisc, sno) values (" & ipd & ", 'Diagnosis', 'fever', 2)")
        Db.Query("insert into tblipddischarge_heads (headerid, dsnhead, dsndisc, sno) values (" & ipd & ", 'Complaints', 'cough', 1)")
        Db.Query("insert into tblipddischargemed (med, com, dose, mor, aft, eve, f1, headerid) values ('Paracetamol', 'pcm', '500', 1, 0, 1, '1', " & ipd & ")")

        Dim receipt = CallProcedure("IPDRECEIPT", "@intid", ipd, "@rhid", rh)
        Assert.Equal(2, receipt.Tables.Count)
        Dim pay = receipt.Tables(0)
        Assert.Equal(1, pay.Rows.Count)
        ' 1500.50 must come back as Decimal, not as a floating type.
        Assert.Equal(1500.5D, CDec(pay.Rows(0)("amount")))
        Assert.Equal(GetType(Decimal), pay.Columns("amount").DataType)
        Assert.Equal(New Date(2024, 3, 2), CDate(pay.Rows(0)("entrydate")))
        Assert.Equal(rh, CInt(pay.Rows(0)("rh_id")))
        Dim adm = receipt.Tables(1)
        Assert.Equal(1, adm.Rows.Count)
        Assert.Equal("Setuplic Patient", adm.Rows(0)("name"))
        Assert.Equal("Setuplic Doc", adm.Rows(0)("hdname"))
        Assert.Equal("Setuplic TPA", adm.Rows(0)("tpaname"))
        Assert.Equal(New Date(2024, 3, 1, 10, 30, 0), CDate(adm.Rows(0)("admit")))
        Assert.Equal(GetType(Double), adm.Columns("age").DataType)

        Dim summary = CallProcedure("dischargesummary", "@ipdid", ipd, "@disid", 0)
        Assert.Equal(2, summary.Tables.Count)
        ' Complaints (sno 1) comes before Diagnosis (sno 2) although it was inserted second, so
        ' the rows come back ordered by sno.
        Assert.Equal({"Complaints", "Diagnosis"}, summary.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("dsnhead"))))
        Assert.Equal("D-SL", summary.Tables(0).Rows(0)("disno"))
        Assert.Equal("SLW", summary.Tables(0).Rows(0)("wname"))
        Assert.Equal("SLB", summary.Tables(0).Rows(0)("bname"))
        Assert.Equal(GetType(Integer), summary.Tables(0).Columns("disid").DataType)
        Assert.Equal("Paracetamol", summary.Tables(1).Rows.Cast(Of DataRow).Single()("med"))
        Assert.Equal(GetType(Integer), summary.Tables(1).Columns("mor").DataType)

        ' The preview takes only the IPD id and returns the heads in the same order, plus the
        ' patient name and the medicine line.
        Dim preview = CallProcedure("dischargesummary_preview", "@ipdid", ipd)
        Assert.Equal(2, preview.Tables.Count)
        Assert.Equal({"Complaints", "Diagnosis"}, preview.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("dsnhead"))))
        Assert.Equal("Setuplic Patient", preview.Tables(0).Rows(0)("name"))
        Assert.Equal("Paracetamol", preview.Tables(1).Rows.Cast(Of DataRow).Single()("med"))
    End Sub
End Class
