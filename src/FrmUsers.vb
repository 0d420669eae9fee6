' Placeholder: issue 7 writes this form.
Public Class FrmUsers
    Inherits System.Windows.Forms.Form
End Class
