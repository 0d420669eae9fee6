' Placeholder: issue 4 writes this form.
Public Class LoginForm
    Inherits System.Windows.Forms.Form
    Friend CmbCompany As New ComboBox
End Class
