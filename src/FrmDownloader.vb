' Placeholder: issue 9 writes this form.
Public Class FrmDownloader
    Inherits System.Windows.Forms.Form
End Class
