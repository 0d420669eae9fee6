' Placeholder: issue 7 writes this form.
Public Class FrmConnection
    Inherits System.Windows.Forms.Form
End Class
