' Placeholder: issue 7 writes this form.
Public Class FrmCompany
    Inherits System.Windows.Forms.Form
End Class
