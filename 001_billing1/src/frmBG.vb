''' <summary>
''' Fills the MDI parent as a borderless background and acts as a launcher: each button passes one
''' form to MDIParent1.PP_Show, and the form keeps no state of its own.
''' </summary>
Public Class frmBG

    Private Sub frmBG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form becomes an MDI child first, so the Fill dock below sizes it to the parent's
        ' client area rather than to the screen.
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Dock = DockStyle.Fill
    End Sub

    Private Sub btnnewappointment_Click(sender As Object, e As EventArgs) Handles btnnewappointment.Click
        MDIParent1.PP_Show(NewAppointment)
    End Sub

    Private Sub btnappointments_Click(sender As Object, e As EventArgs) Handles btnappointments.Click
        MDIParent1.PP_Show(AppointmentMaster)
    End Sub

    Private Sub btntestbilling_Click(sender As Object, e As EventArgs) Handles btntestbilling.Click
        ' Test billing opens the sales invoice entry form.
        MDIParent1.PP_Show(frmSalesInvoiceEntry)
    End Sub

    Private Sub btnnewipd_Click(sender As Object, e As EventArgs) Handles btnnewipd.Click
        MDIParent1.PP_Show(addnewipd)
    End Sub

    Private Sub btnipdentries_Click(sender As Object, e As EventArgs) Handles btnipdentries.Click
        MDIParent1.PP_Show(frmIPDreport)
    End Sub

    Private Sub btndischarged_Click(sender As Object, e As EventArgs) Handles btndischarged.Click
        MDIParent1.PP_Show(ipdreport_discharged)
    End Sub

    Private Sub btnprescription_Click(sender As Object, e As EventArgs) Handles btnprescription.Click
        MDIParent1.PP_Show(AddPrescription)
    End Sub

    Private Sub btneyeprescription_Click(sender As Object, e As EventArgs) Handles btneyeprescription.Click
        ' The eye prescription button opens PrescriptionEntry, a different form from the one the
        ' prescription button opens.
        MDIParent1.PP_Show(PrescriptionEntry)
    End Sub
End Class
