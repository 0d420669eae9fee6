' Placeholder: issue 9 writes this form.
Public Class FrmCheckUpdates
    Inherits System.Windows.Forms.Form
End Class
