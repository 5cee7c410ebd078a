Imports billing1

''' <summary>Login with no licence key, in a process of its own: nobody has logged in yet.</summary>
Public Class LicenceLoginTests
    <Fact>
    Public Sub LoginWithoutAKeyStopsAtTheLicenceAndOpensRegistration()
        Db.Ready(login:=False)
        Assert.Equal("", billing1.My.MySettings.Default.ackey)
        Ui.Run(Sub()
                   Dim forms = billing1.My.MyProject.Forms
                   billing1.PP_Create_Connection() 'as login_Load does on the start after the database is made
                   Assert.Equal(Machine.Read("VolumeSerialNumber"), forms.MDIParent1.Text)
                   forms.login.txtuser.Text = "admin"
                   forms.login.txtpassword.Text = "admin"
                   forms.login.btnlogin.PerformClick()
                   Assert.True(forms.Registration.Visible)
                   Assert.True(forms.login.Visible)
                   Assert.Equal("", forms.MDIParent1.Label1.Text) 'nobody logged in
               End Sub)
        'The empty key and verification date don't decrypt; then the status check stops the login.
        Assert.Equal({"Activation Error", "Activation Error"}, Ui.Messages.Take(2))
        Assert.StartsWith("(Status-Inactive) Important updates are pending", Ui.Messages(2))
        Assert.Equal(3, Ui.Messages.Count)
    End Sub
End Class
