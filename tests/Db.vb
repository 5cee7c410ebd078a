Imports System.IO

''' <summary>
''' Starts the SQL Server stand-in once for the test run, points the program's settings at it, creates the
''' database through dbsetup's own button and logs in as the seeded admin, as the program does.
''' </summary>
Public Module Db
    Private server As Process
    Private installed, shownIn As Integer
    Public Port As Integer
    Public Const Database As String = "hospital"

    Public Sub StartServer()
        If server IsNot Nothing Then Return
        Environment.SetEnvironmentVariable("NTLM_USER_FILE", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ntlm_users"))
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Dim data = Path.Combine(Path.GetTempPath(), "billing1-tests-" & Process.GetCurrentProcess().Id)
        If Directory.Exists(data) Then Directory.Delete(data, True)
        Directory.CreateDirectory(data)
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServer.exe")
        server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ """ & data & """ " & Port) With {
                                   .UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf StopServer
        AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf StopServer
        Dim line As String
        Do
            line = server.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New Exception("the SQL Server stand-in did not start")
        Loop Until line.StartsWith("listening")
        Dim s = billing1.My.MySettings.Default
        For Each p As Configuration.SettingsProperty In s.Properties 'what earlier runs saved is not this run's input
            If Not p.IsReadOnly Then s(p.Name) = p.DefaultValue
        Next
        s.server = "127.0.0.1," & Port
        s.database = Database
        s.user = "sa"
        s.password = "sa"
    End Sub

    Private Sub StopServer(sender As Object, e As EventArgs)
        If Not server.HasExited Then server.Kill()
    End Sub

    ''' <summary>The database made by dbsetup's "Create" button, and the admin logged in (behind the licence) unless told not to.</summary>
    Public Sub Ready(Optional login As Boolean = True)
        StartServer()
        Ui.Run(Sub() If shownIn <> Ui.Generation Then billing1.My.MyProject.Forms.MDIParent1.Show())
        If shownIn = Ui.Generation Then Return
        shownIn = Ui.Generation
        If installed > 0 Then LoginAsAdmin() : Return
        Ui.Run(Sub()
                   Dim setup = billing1.My.MyProject.Forms.dbsetup
                   setup.MdiParent = billing1.My.MyProject.Forms.MDIParent1
                   setup.Show()
                   setup.Button3.PerformClick()
                   setup.Close()
               End Sub)
        If Ui.Messages.Count <> 1 Then Throw New Exception("dbsetup: " & String.Join(" | ", Ui.Messages))
        installed = 1
        If login Then LoginAsAdmin()
    End Sub

    ''' <summary>What login.pp_login does for the seeded admin, plus the validity date get_firm takes from a licence.</summary>
    Public Sub LoginAsAdmin()
        Ui.Run(Sub() billing1.PP_Create_Connection())
        LogIn("admin", "admin")
        Ui.Run(Sub() billing1.My.MyProject.Forms.frmBG.lblvalidity.Text = Today.AddYears(1).ToString("yyyy-MM-dd"))
    End Sub

    ''' <summary>What the login button does after the licence checks (login.pp_login) for that user and password.</summary>
    Public Sub LogIn(user As String, password As String)
        Ui.Run(Sub()
                   Dim f = billing1.My.MyProject.Forms.login
                   f.txtuser.Text = user
                   f.txtpassword.Text = password
                   GetType(billing1.login).GetMethod("pp_login", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
               End Sub)
    End Sub

    ''' <summary>Inserts a row and gives back its identity.</summary>
    Public Function Insert(sql As String) As Integer
        Return CInt(Query(sql & " select scope_identity()").Rows(0)(0))
    End Function

    ''' <summary>The new identity as text, as the screens' boxes and the SQL the tests build take it.</summary>
    Public Function NewId(sql As String) As String
        Return Insert(sql).ToString()
    End Function

    ''' <summary>The first value the query gives, or Nothing.</summary>
    Public Function Scalar(sql As String) As Object
        Dim dt = Query(sql)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    ''' <summary>The first value the query gives, as text.</summary>
    Public Function ScalarText(sql As String) As String
        Return Scalar(sql).ToString()
    End Function

    ''' <summary>Runs a query on the program's own connection.</summary>
    Public Function Query(sql As String) As DataTable
        Dim dt As New DataTable
        Ui.Run(Sub() billing1.GetDataTable(sql, dt))
        Return dt
    End Function
End Module
