' Placeholder: issue 8 writes this form.
Public Class FrmAbout
    Inherits System.Windows.Forms.Form
End Class
