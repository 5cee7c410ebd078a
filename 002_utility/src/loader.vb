''' <summary>
''' Borderless status form that shows messages sent from any thread and, once Finish is called, ends
''' its modal display with an OK result.
''' </summary>
Public Class loader

    Private Sub loader_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
    End Sub

    Public Sub ParseStatus(ByVal msg As String)
        If InvokeRequired Then
            ' Calls this same method again on the UI thread, because Label1 may only be changed
            ' there.
            Invoke(New Action(Of String)(AddressOf ParseStatus), msg)
            Return
        End If

        Label1.Text = msg
    End Sub

    Public Sub Finish()
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
