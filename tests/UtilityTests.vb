' Runs the loader dialog modally while a worker thread sets its status text and then ends the
' dialog. The test then checks that the label kept the text and that the dialog returned OK.
Imports System.Threading

Public Class UtilityTests
    <Fact>
    Public Sub LoaderTakesStatusFromAnotherThreadAndFinishClosesTheDialog()
        Dim result As DialogResult
        Dim status As String = Nothing
        Ui.Run(Sub()
                   Dim w As New utility.loader()
                   ' The worker starts only once the dialog is on screen, so Finish cannot run
                   ' before ShowDialog is waiting.
                   AddHandler w.Shown, Sub()
                                           Dim worker As New Thread(Sub()
                                                                        w.ParseStatus("Copying files")
                                                                        ' ParseStatus is called directly from the worker
                                                                        ' thread, whereas Finish is marshalled to the UI
                                                                        ' thread through Invoke.
                                                                        w.Invoke(New Action(AddressOf w.Finish))
                                                                    End Sub)
                                           worker.Start()
                                       End Sub
                   result = w.ShowDialog()
                   status = w.Label1.Text
               End Sub)
        Assert.Equal("Copying files", status)
        Assert.Equal(DialogResult.OK, result)
    End Sub
End Class
