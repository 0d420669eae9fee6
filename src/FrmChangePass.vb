' Placeholder: issue 7 writes this form.
Public Class FrmChangePass
    Inherits System.Windows.Forms.Form
End Class
