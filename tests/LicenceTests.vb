' Tests for billing1's Registration, verification and login forms that check what they show, save
' and report. One test edits the hospital record through Registration and then writes the original
' values back. Two tests check that activation and verification only report an error and leave the
' ackey, verifydate and keyid settings empty. One test checks that a login link starts a
' utility.exe process descended from this test process. Children finds those descendants by
' following parent links in /proc. Machine reads the machine identifiers the registration screen
' shows, through System.Management found by name at run time.
Imports billing1

''' <summary>The licence path: it stays in force (no key is made here); the licensing hosts are not served.</summary>
Public Class LicenceTests
    <Fact>
    Public Sub RegistrationShowsTheHospitalAndThisMachineAndSaveUpdatesIt()
        Db.Ready()
        ' The whole first row is kept, so each field can be compared and later restored from it.
        Dim before = Db.Query("select * from tblhospital").Rows(0)
        Ui.Run(Sub()
                   billing1.My.MyProject.Forms.MDIParent1.mnuregistration.PerformClick()
                   Dim r = billing1.My.MyProject.Forms.Registration
                   Assert.Equal(before("hospitalid").ToString(), r.txtid.Text)
                   Assert.Equal(before("hospitalname"), r.txtname.Text)
                   Assert.Equal(before("hospitaladress"), r.txtadds.Text)
                   ' The expected machine text is the disk serial and the processor id, joined by
                   ' "|".
                   Assert.Equal(Machine.Read("SerialNumber", "Win32_PhysicalMedia") & "|" & Machine.Read("ProcessorId", "Win32_Processor"), r.TextBox1.Text)
                   r.txtname.Text = "Setuplic Hospital"
                   r.txtno.Text = "5550100"
                   r.btnsave.PerformClick()
               End Sub)
        Assert.Contains("Data Updated Sucessfully", Ui.Messages)
        Dim after = Db.Query("select * from tblhospital").Rows(0)
        Assert.Equal("Setuplic Hospital", after("hospitalname"))
        Assert.Equal("5550100", after("phoneno"))
        ' The address was not touched on the form, so it must come back unchanged after the save.
        Assert.Equal(before("hospitaladress"), after("hospitaladress"))
        Ui.Run(Sub()
                   Dim r = billing1.My.MyProject.Forms.Registration
                   ' Writing the old name, phone and app path back leaves the hospital row as it
                   ' was for later tests. The last assertion checks the name.
                   r.txtname.Text = CStr(before("hospitalname"))
                   r.txtno.Text = CStr(before("phoneno"))
                   r.txtapppath.Text = CStr(before("apppath"))
                   r.btnsave.PerformClick()
                   r.Close()
               End Sub)
        Assert.Equal(before("hospitalname"), Db.Query("select hospitalname from tblhospital").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ActivateDoesNothingWithoutAKeyAndReportsTheUnreachableLicensingServer()
        Db.Ready()
        Dim s = billing1.My.MySettings.Default
        ' r is held outside the blocks, so the second and third blocks act on the same
        ' Registration instance.
        Dim r As billing1.Registration = Nothing
        Ui.Run(Sub()
                   billing1.My.MyProject.Forms.MDIParent1.mnuregistration.PerformClick()
                   r = billing1.My.MyProject.Forms.Registration
                   ClickLink(r.LinkLabel1)
                   Assert.True(r.gbactivation.Visible)
               End Sub)
        Ui.Run(Sub()
                   ' With an empty key, the button must produce no message at all.
                   r.txtoldkey.Text = ""
                   r.btngetlicdetails.PerformClick()
               End Sub)
        Assert.Empty(Ui.Messages)
        Ui.Run(Sub()
                   ' A non-empty key must produce exactly one message, starting with "Error..".
                   r.txtoldkey.Text = "SETUPLIC-KEY"
                   r.btngetlicdetails.PerformClick()
                   r.Close()
               End Sub)
        Assert.Single(Ui.Messages)
        Assert.StartsWith("Error..", Ui.Messages(0))
        Assert.Equal({"", "", ""}, {s.ackey, s.verifydate, s.keyid})
    End Sub

    <Fact>
    Public Sub VerificationReportsTheUnreachableLicensingServer()
        Db.Ready()
        Dim s = billing1.My.MySettings.Default
        Dim open As Boolean
        Ui.Run(Sub()
                   Dim v = billing1.My.MyProject.Forms.verification
                   ' Showing the verification form is enough to produce the error message, and the
                   ' form stays visible afterwards.
                   billing1.My.MyProject.Forms.MDIParent1.PP_Show(v)
                   open = v.Visible
               End Sub)
        Assert.Equal({"Error - check your internet connection & try again."}, Ui.Messages)
        Assert.True(open)
        Ui.Run(Sub() billing1.My.MyProject.Forms.verification.Close())
        Assert.Equal({"", "", ""}, {s.ackey, s.verifydate, s.keyid})
    End Sub

    <Fact>
    Public Sub InstallationHelpStartsUtility()
        Db.Ready()
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Dim cwd = Environment.CurrentDirectory
        Dim started As New List(Of Integer)
        Try
            ' The link is clicked with the test output folder as the working directory. Finally
            ' restores the previous one.
            Environment.CurrentDirectory = folder
            Ui.Run(Sub() ClickLink(billing1.My.MyProject.Forms.login.LinkLabel3))
            Assert.Empty(Ui.Messages)
            ' Polls every 200 ms for up to 20 seconds, because the child process may appear only
            ' after the click has returned.
            Dim until = Now.AddSeconds(20)
            Do
                started = Children("utility.exe")
                If started.Count > 0 OrElse Now > until Then Exit Do
                Threading.Thread.Sleep(200)
            Loop
            Assert.Single(started)
        Finally
            Environment.CurrentDirectory = cwd
            ' Each process found is killed. The empty Catch ignores processes that have already
            ' exited.
            For Each id In started
                Try
                    Process.GetProcessById(id).Kill()
                Catch
                End Try
            Next
        End Try
    End Sub

    ''' <summary>Processes this test run started (directly or through a shell) whose command line names the file.</summary>
    Private Shared Function Children(file As String) As List(Of Integer)
        Dim mine = Process.GetCurrentProcess().Id
        Dim found As New List(Of Integer)
        For Each d As String In IO.Directory.GetDirectories("/proc")
            Dim pid As Integer
            ' Only numeric /proc entries are processes. Entries such as "self" or "cpuinfo" are
            ' skipped.
            If Not Integer.TryParse(IO.Path.GetFileName(d), pid) Then Continue For
            Try
                ' The arguments in cmdline are separated by NUL characters. Replacing them with
                ' spaces lets Contains match across them.
                Dim cmd = IO.File.ReadAllText(d & "/cmdline").Replace(ChrW(0), " ")
                If Not cmd.Contains(file) Then Continue For
                Dim p = pid
                Do While p > 1
                    Dim stat = IO.File.ReadAllText("/proc/" & p & "/stat")
                    ' The ppid is read after the last ")", so a command name containing spaces or
                    ' parentheses cannot shift the fields. For example, "123 (sh) S 45 ..." leaves
                    ' "S 45 ...", and field 1 is 45.
                    p = CInt(stat.Substring(stat.LastIndexOf(")"c) + 2).Split(" "c)(1))
                    ' The climb stops at pid 1 or at this process, so a child started through a
                    ' shell still counts.
                    If p = mine Then found.Add(pid) : Exit Do
                Loop
            Catch
            End Try
        Next
        Return found
    End Function
End Class

''' <summary>Machine ids as the WMI stand-in billing1 loaded answers them (late bound: the tests don't reference it).</summary>
Module Machine
    Function Read(propertyName As String, Optional wmiClass As String = Nothing) As String
        ' First throws if billing1 has not loaded System.Management.
        Dim wmi = AppDomain.CurrentDomain.GetAssemblies().First(Function(a) a.GetName().Name = "System.Management")
        If wmiClass Is Nothing Then
            ' With no class given, the property is read from the logical disk C:.
            Dim disk As Object = Activator.CreateInstance(wmi.GetType("System.Management.ManagementObject"), "win32_logicaldisk.deviceid=""C:""")
            Return disk(propertyName).ToString()
        End If
        ' With a class given, every instance is selected and the property of the first result is
        ' returned.
        Dim searcher As Object = Activator.CreateInstance(wmi.GetType("System.Management.ManagementObjectSearcher"), "SELECT * FROM " & wmiClass)
        Dim found As Object = searcher.Get().GetEnumerator()
        found.MoveNext()
        Return found.Current(propertyName).ToString()
    End Function
End Module
