''' <summary>
''' Fills the about box on load from the assembly information that My.Application.Info exposes, and
''' closes it when OK is clicked.
''' </summary>
Public Class FrmAbout

    Private Sub FrmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format("À propos de {0}", My.Application.Info.Title)
        Me.LblTitle.Text = My.Application.Info.Title
        ' The full version number is shown here, whereas SplashScreen shows only the major and
        ' minor parts.
        Me.LblVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LblCopyright.Text = My.Application.Info.Copyright
        Me.TxtDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Close()
    End Sub
End Class
