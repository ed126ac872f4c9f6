Partial Class Configration_form
    Inherits System.Windows.Forms.Form

End Class
