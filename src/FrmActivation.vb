' Placeholder: issue 8 writes this form.
Public Class FrmActivation
    Inherits System.Windows.Forms.Form
End Class
