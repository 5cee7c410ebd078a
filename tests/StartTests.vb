' Starts the application the way its own startup does, by invoking the protected OnCreateMainForm
' through reflection. It then checks that MDIParent1 becomes the main form and that showing it
' opens the login form inside it.
Imports billing1

Public Class StartTests
    <Fact>
    Public Sub StartOpensMdiParentWithLoginInside()
        Ui.RunFresh(Sub()
                   Dim app = billing1.My.MyProject.Application
                   Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                   app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Dim main = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), Form)
                   Assert.Same(billing1.My.MyProject.Forms.MDIParent1, main)
                   main.Show()
                   ' Processing pending messages lets the main form's load code run before the
                   ' login form is checked.
                   Application.DoEvents()
                   Dim loginForm = billing1.My.MyProject.Forms.login
                   Assert.True(loginForm.Visible)
                   Assert.Same(main, loginForm.MdiParent)
               End Sub)
    End Sub
End Class
