' Placeholder: issue 8 writes this form.
Public Class calculatrices
    Inherits System.Windows.Forms.Form
End Class
