' Placeholder: issue 4 writes this form.
Public Class SplashScreen
    Inherits System.Windows.Forms.Form
End Class
