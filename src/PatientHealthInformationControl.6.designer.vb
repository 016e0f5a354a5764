Partial Class PatientHealthInformationControl
    Inherits System.Windows.Forms.UserControl

End Class
