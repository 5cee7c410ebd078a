Public Class frmBG

    Private Sub frmBG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Dock = DockStyle.Fill
    End Sub

    Private Sub btnnewappointment_Click(sender As Object, e As EventArgs) Handles btnnewappointment.Click
        NewAppointment.Show()
    End Sub

    Private Sub btnappointments_Click(sender As Object, e As EventArgs) Handles btnappointments.Click
        AppointmentMaster.Show()
    End Sub

    Private Sub btntestbilling_Click(sender As Object, e As EventArgs) Handles btntestbilling.Click
        frmSalesInvoiceEntry.Show()
    End Sub

    Private Sub btnnewipd_Click(sender As Object, e As EventArgs) Handles btnnewipd.Click
        addnewipd.Show()
    End Sub

    Private Sub btnipdentries_Click(sender As Object, e As EventArgs) Handles btnipdentries.Click
        frmIPDreport.Show()
    End Sub

    Private Sub btndischarged_Click(sender As Object, e As EventArgs) Handles btndischarged.Click
        ipdreport_discharged.Show()
    End Sub

    Private Sub btnprescription_Click(sender As Object, e As EventArgs) Handles btnprescription.Click
        AddPrescription.Show()
    End Sub

    Private Sub btneyeprescription_Click(sender As Object, e As EventArgs) Handles btneyeprescription.Click
        PrescriptionEntry.Show()
    End Sub
End Class
