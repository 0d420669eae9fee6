' Placeholder: issue 8 writes this form.
Public Class FrmCalendar
    Inherits System.Windows.Forms.Form
End Class
