Imports billing1

Public Class SetupTests
    <Fact>
    Public Sub CreateMakesTheDatabaseAndASecondRunSaysAlreadyInstalled()
        Db.Ready()
        Assert.Equal(1, Db.Query("select * from tblhospital").Rows.Count)
        Assert.Equal(1, Db.Query("select * from tbluser where userid='admin'").Rows.Count)
        Ui.Run(Sub()
                   Dim setup As New billing1.dbsetup With {.MdiParent = billing1.My.MyProject.Forms.MDIParent1}
                   setup.Show()
                   setup.Button3.PerformClick()
                   setup.Close()
               End Sub)
        Assert.StartsWith("Already installed database,", Ui.Messages(0))
    End Sub
End Class
