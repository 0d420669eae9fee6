' Placeholder: issue 6 writes this form.
Public Class FrmFilterRptChecksRapproches
    Inherits System.Windows.Forms.Form
End Class
