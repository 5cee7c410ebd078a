Partial Public Class AddPrescription
    Inherits System.Windows.Forms.Form

End Class
