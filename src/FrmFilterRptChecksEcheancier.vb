' Placeholder: issue 6 writes this form.
Public Class FrmFilterRptChecksEcheancier
    Inherits System.Windows.Forms.Form
End Class
