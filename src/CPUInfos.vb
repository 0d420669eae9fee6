' Placeholder: issue 8 writes this form.
Public Class CPUInfos
    Inherits System.Windows.Forms.Form
End Class
