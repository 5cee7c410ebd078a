' Login form that checks licence data and then signs a user in. On load it opens the database
' connection and lists the users. The login button or Enter in the password box runs
' PP_chkvalidate, which calls get_firm to decrypt licence fields into frmBG labels and then tests
' them in order. Only if every test passes does pp_login check the credentials and turn on menus.
' Label texts on frmBG and MDIParent1 hold the shared licence and session state, so get_firm must
' run before any check reads them.
Imports System.Threading

Public Class login

    Dim thread As Thread
    Dim thread2 As Thread
    ''' <summary>
    ''' The connection is created before PP_FillCombo runs, because filling the list needs it. If
    ''' the fill fails, the error is shown but the form still loads with an empty user list.
    ''' </summary>
    Private Sub login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        PP_Create_Connection()
        txtuser.Focus()
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen

        Try
            ' The combo shows each userid and uses id as the value behind it. pp_login reads
            ' txtuser.Text, so the visible userid is what gets matched.
            PP_FillCombo(txtuser, "select userid, id from tbluser", "userid", "id")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Information")

        End Try

    End Sub

    Private Sub btnlogin_Click(sender As Object, e As EventArgs) Handles btnlogin.Click
        PP_chkvalidate()


    End Sub

    ''' <summary>
    ''' The checks run in a fixed order, and the first one that fails shows a message and exits
    ''' before pp_login. The status, date, and ID fields must all pass before credentials are even
    ''' queried.
    ''' </summary>
    Private Sub PP_chkvalidate()
        'check validity date & verification

        Call get_firm()


        Dim dt As DateTime = DateTime.Now
        Dim systemdate As String = dt.ToString("yyyy-MM-dd")
        Dim validitydate As Date
        Dim nextverifydate As Date
        ' The label text is converted to Date implicitly. If get_firm could not fill the label and
        ' its text is not a parsable date, the conversion throws here.
        validitydate = frmBG.lblvalidity.Text
        nextverifydate = frmBG.txtlastverify.Text
        If frmBG.lblstatus.Text <> "1" Then
            MsgBox("(Status-Inactive) Important updates are pending in software. Please contact admin and update immediately." + Environment.NewLine + "(सॉफ्टवेयर में महत्वपूर्ण अपडेट लंबित हैं। कृपया व्यवस्थापक से संपर्क करें और तुरंत अपडेट करें।)", MsgBoxStyle.OkOnly, "Update")
            MDIParent1.PP_Show(Registration)
            Exit Sub
        End If
        ' dt includes the current time, while a date with no time part means midnight. So any
        ' moment on the validity day itself already counts as past it and sends the user to
        ' Registration.
        If dt > validitydate Then
            MsgBox("Important updates are pending in software. Please contact admin and update immediately." + Environment.NewLine + "(सॉफ्टवेयर में महत्वपूर्ण अपडेट लंबित हैं। कृपया व्यवस्थापक से संपर्क करें और तुरंत अपडेट करें।)", MsgBoxStyle.OkOnly, "Update")
            MDIParent1.PP_Show(Registration)
            Exit Sub
        End If
        ' Passing the next verification date opens the verification form instead of Registration.
        If dt > nextverifydate Then
            MsgBox("Important updates are pending in software. Please contact admin and update immediately." + Environment.NewLine + "(सॉफ्टवेयर में महत्वपूर्ण अपडेट लंबित हैं। कृपया व्यवस्थापक से संपर्क करें और तुरंत अपडेट करें।)", MsgBoxStyle.OkOnly, "Update")
            verification.Show()
            Exit Sub
        End If
        ' The decrypted ID must equal MDIParent1's current title text, which is set before this
        ' form runs.
        If frmBG.lblmacid.Text <> MDIParent1.Text Then
            MsgBox("Invalid Activation Code, Please Contact Admin.")
            MDIParent1.PP_Show(Registration)
            Exit Sub
        End If
        ' The ID stored with the verification date must match the activation ID.
        If frmBG.lblmacid.Text <> frmBG.lblnextvmacid.Text Then
            MsgBox("Invalid Verification Code, Please Contact Admin.")
            MDIParent1.PP_Show(Registration)
            Exit Sub
        End If
        Dim diff_date As Integer
        ' The earlier check guarantees now is not past validitydate, so DateDiff is at least 0 and
        ' diff_date at least 1. The +1 makes a zero-day difference read as 1 day, and values 1 to
        ' 7 trigger the warning. Login still continues after it.
        diff_date = DateDiff(DateInterval.Day, dt, validitydate) + 1
        If diff_date < 8 Then
            MsgBox("Important updates are available in software. Please contact admin and update your software within " & diff_date & " days. " & Environment.NewLine & "(सॉफ्टवेयर में महत्वपूर्ण अपडेट उपलब्ध हैं। कृपया व्यवस्थापक से संपर्क करें और " & diff_date & " दिनों के भीतर अपने सॉफ़्टवेयर को अपडेट करें।)", MsgBoxStyle.OkOnly, "Update")
            frmBG.GroupBox2.Visible = False
        End If

        pp_login()
    End Sub

    ''' <summary>
    ''' Reads the firm row and decrypts two settings values into frmBG and MDIParent1 labels. Any
    ''' exception inside the Try, such as a split with too few fields, is swallowed. Labels not yet
    ''' assigned then keep their earlier text.
    ''' </summary>
    Private Sub get_firm()
        Dim dt As New DataTable
        Dim sql As String
        sql = "SELECT [hospitalid],[hospitalname],[hospitaladress],[phoneno],[regno] FROM tblhospital"
        dt = GetDataTable(sql, dt)
        If dt.Rows.Count <> 0 Then
            Try
                Dim str, str2 As String
                Dim phraseVal() As String
                Dim phraseVal2() As String
                ' The decrypted ackey must hold at least six "/"-separated fields: status,
                ' validity date, ID, module list, and two values copied into the txtwainstance and
                ' txtwatoken boxes. Fewer fields throw IndexOutOfRangeException, which is caught
                ' silently.
                str = My.Forms.RijndaelSimple.Decrypt(My.Settings.ackey)

                phraseVal = str.Split(New String() {"/"}, StringSplitOptions.None)
                frmBG.lblstatus.Text = phraseVal(0)
                frmBG.lblvalidity.Text = phraseVal(1)
                frmBG.lblmacid.Text = phraseVal(2)
                frmBG.lblaccess_main.Text = phraseVal(3)
                frmBG.txtwainstance.Text = phraseVal(4)
                frmBG.txtwatoken.Text = phraseVal(5)
                ' The module list may be separated by commas or "#", so commas are turned into "#"
                ' before splitting. Example: "opd,ipd_full" enables menu_opd with GroupBox1 and
                ' menu_ipd with GroupBox3. This loop only enables, so modules not listed keep
                ' whatever Enabled state they had.
                Dim str1 As String = phraseVal(3).Replace(",", "#")
                Dim parts As String() = str1.Split(New Char() {"#"c})

                For Each part As String In parts
                    If part = "opd" Then
                        MDIParent1.menu_opd.Enabled = True
                        frmBG.GroupBox1.Enabled = True
                    End If
                    If part = "test_billing" Then
                        MDIParent1.menu_testbilling.Enabled = True
                        frmBG.GroupBox2.Enabled = True
                    End If
                    If part = "prescription" Then
                        MDIParent1.menu_prescription.Enabled = True
                        frmBG.GroupBox4.Enabled = True
                    End If
                    If part = "ipd_full" Then
                        MDIParent1.menu_ipd.Enabled = True
                        frmBG.GroupBox3.Enabled = True
                    End If
                Next


                ' The verifydate setting decrypts to "id/date": field 0 is compared with the
                ' activation ID and field 1 is the next verification date.
                str2 = My.Forms.RijndaelSimple.Decrypt(My.Settings.verifydate)


                phraseVal2 = str2.Split(New String() {"/"}, StringSplitOptions.None)
                frmBG.txtlastverify.Text = phraseVal2(1)
                frmBG.lblnextvmacid.Text = phraseVal2(0)

                ' Only the first tblhospital row is used for the header and background labels.
                MDIParent1.Hospital.Text = dt.Rows(0).Item("hospitalname").ToString()
                MDIParent1.Address.Text = (dt.Rows(0).Item("hospitaladress").ToString() + " , " + dt.Rows(0).Item("phoneno").ToString())
                MDIParent1.lblregno.Text = dt.Rows(0).Item("regno").ToString()
                frmBG.Label1.Text = dt.Rows(0).Item("hospitalname").ToString()
                frmBG.Label8.Text = dt.Rows(0).Item("hospitaladress").ToString()
                frmBG.Label2.Text = dt.Rows(0).Item("phoneno").ToString()

            Catch ex As Exception

            End Try
        Else
            ' When no firm row exists the licence labels are not filled. PP_chkvalidate still goes
            ' on to read whatever they hold.
            MsgBox("Sorry, The firm details was incorrect.", MsgBoxStyle.Critical, "Information")
        End If
    End Sub

    Private Sub pp_login()
        Dim dt As New DataTable

        ' Single quotes in both values are doubled before being placed in the SQL. The typed
        ' password goes through User_Entry.pswd_en first, so it is compared against the stored
        ' pass column in that form.
        Dim sql As String = "SELECT [id],[userid],[pass],[User_role],[access],[level],[docid] FROM tbluser a where a.userid='" & txtuser.Text.Replace("'", "''") & "' and a.pass='" & User_Entry.pswd_en(txtpassword.Text).Replace("'", "''") & "'"
        dt = GetDataTable(sql, dt)
        If dt.Rows.Count <> 0 Then
            Try
                ' The matched user's fields are kept as session state in MDIParent1 and frmBG
                ' label texts. This also replaces MDIParent1's title with the welcome line.
                MDIParent1.Text = "Welcome : " & dt.Rows(0).Item("userid").ToString() & " | System ID : " & frmBG.lblmacid.Text
                MDIParent1.Label1.Text = dt.Rows(0).Item("id").ToString()
                MDIParent1.Label2.Text = dt.Rows(0).Item("userid").ToString()
                frmBG.Label12.Text = dt.Rows(0).Item("userid").ToString()
                MDIParent1.Label3.Text = dt.Rows(0).Item("pass").ToString()
                MDIParent1.Label4.Text = dt.Rows(0).Item("user_role").ToString()
                MDIParent1.lbldocid.Text = dt.Rows(0).Item("docid").ToString()

                MDIParent1.lblaccess.Text = dt.Rows(0).Item("access").ToString()
                MDIParent1.lbllevel.Text = dt.Rows(0).Item("level").ToString()
                ' These nine menus are hidden first, so only those named in the user's access list
                ' reappear.
                MDIParent1.menu_patient.Visible = False
                MDIParent1.menu_opd.Visible = False
                MDIParent1.menu_testbilling.Visible = False
                MDIParent1.menu_prescription.Visible = False
                MDIParent1.menu_master.Visible = False
                MDIParent1.menu_backup.Visible = False
                MDIParent1.menu_ipd.Visible = False
                MDIParent1.menu_user.Visible = False
                MDIParent1.menu_mis.Visible = False
                ' The user access list uses the same comma or "#" format as the licence list.
                ' Visibility is set here, while Enabled came from the licence in get_firm. So a
                ' menu the user may see but the licence lacks shows up disabled.
                Dim str As String = MDIParent1.lblaccess.Text.Replace(",", "#")
                Dim parts As String() = str.Split(New Char() {"#"c})

                For Each part As String In parts
                    If part = "patient" Then
                        MDIParent1.menu_patient.Visible = True
                    End If
                    If part = "opd" Then
                        MDIParent1.menu_opd.Visible = True
                        frmBG.GroupBox1.Visible = True
                    End If
                    If part = "test_billing" Then
                        MDIParent1.menu_testbilling.Visible = True
                        frmBG.GroupBox2.Visible = True
                    End If
                    If part = "prescription" Then
                        MDIParent1.menu_prescription.Visible = True
                        frmBG.GroupBox4.Visible = True
                    End If
                    If part = "master" Then
                        MDIParent1.menu_master.Visible = True
                    End If
                    If part = "backup" Then
                        MDIParent1.menu_backup.Visible = True
                    End If
                    If part = "user" Then
                        MDIParent1.menu_user.Visible = True
                    End If
                    If part = "voucher" Then
                        MDIParent1.menu_voucher.Visible = True
                    End If
                    If part = "mis_report" Then
                        MDIParent1.menu_mis.Visible = True
                    End If
                    If part = "setting" Then
                        MDIParent1.menu_setting.Visible = True
                    End If
                    If part = "ipd_full" Then
                        MDIParent1.menu_ipd.Visible = True
                        frmBG.GroupBox3.Visible = True
                    End If
                Next
                ' The status strip is swapped for the main menu strip once a user is signed in.
                MDIParent1.StatusStrip1.Visible = False
                MDIParent1.MenuStrip2.Visible = True

                ' The background form is shown, the login form is hidden rather than closed, and a
                ' LOGIN entry is logged.
                frmBG.Show()
                Me.Hide()
                MDIParent1.Refresh()
                PP_log("LOGIN")
            Catch ex As Exception

            End Try
        Else
            ' The same message covers an unknown user and a wrong password.
            MsgBox("Sorry, The Username or Password was incorrect.", MsgBoxStyle.Critical, "Information")
        End If

    End Sub

    ''' <summary>
    ''' End stops the whole process immediately, without running form closing events.
    ''' </summary>
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        End

    End Sub


    ''' <summary>
    ''' Pressing Enter in the password box runs the same validation as the login button.
    ''' </summary>
    Private Sub txtpassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtpassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            PP_chkvalidate()
        End If
    End Sub
    Private Sub txtuser_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            PP_chkvalidate()
        End If
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        RijndaelSimple.Show()
    End Sub

    ''' <summary>
    ''' Opens the dbsetup form through MDIParent1.PP_Show.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        MDIParent1.PP_Show(dbsetup)
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Registration.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Looks for any running process named "utility" (no extension) so that a second copy is
        ' not started.
        Dim shortcuts_ As Process() = Process.GetProcessesByName("utility")
        If (shortcuts_.Count > 0) Then
            MsgBox("Already Running")
            Exit Sub
        End If
        Dim procinfo As New ProcessStartInfo
        Dim appProcess As New Process
        With procinfo
            .UseShellExecute = True
            .FileName = "utility.exe"
            .WindowStyle = ProcessWindowStyle.Normal
            ' The "runas" verb, which only works with UseShellExecute set to True, asks Windows to
            ' start utility.exe elevated.
            .Verb = "runas"
        End With

        Try
            appProcess = Process.Start(procinfo)
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Information")
        End Try
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
