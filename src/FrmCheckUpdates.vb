Public Class FrmCheckUpdates

    ''' <summary>
    ''' Le dossier du site de mise à jour (My.Settings.update_url) publie version.txt, le numéro de
    ''' la dernière version, et le fichier d'installation que FrmDownloader télécharge.
    ''' </summary>
    Friend Shared Function Derniere_Version() As Version
        Using client As New Net.WebClient
            Return New Version(client.DownloadString(My.Settings.update_url.TrimEnd("/"c) & "/version.txt").Trim)
        End Using
    End Function

    ''' <summary>
    ''' Vérification du démarrage, quand auto_update est vide (mise à jour automatique activée) :
    ''' sans message ; une version plus récente change le titre de la fenêtre, ce qui envoie
    ''' "Mise à jour" vers FrmDownloader.
    ''' </summary>
    Friend Shared Sub VerifierEnSilence(ByVal frm As Form)
        If My.Settings.auto_update <> Nothing Then Exit Sub
        Try
            Dim version As Version = Derniere_Version()
            If version > My.Application.Info.Version Then
                frm.Text = My.Application.Info.Title & " - Version " & version.ToString & " disponible"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FrmCheckUpdates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblVersion.Text = "Version installée : " & My.Application.Info.Version.ToString
        BtnDownload.Enabled = False
        Try
            Dim version As Version = Derniere_Version()
            If version > My.Application.Info.Version Then
                LblStatut.Text = "La version " & version.ToString & " est disponible."
                BtnDownload.Enabled = True
            Else
                LblStatut.Text = "Votre version est à jour."
            End If
        Catch ex As Exception
            LblStatut.Text = "Vérification impossible."
            MsgBox("Impossible de vérifier les mises à jour : " & ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub BtnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDownload.Click
        FrmDownloader.ShowDialog()
        Me.Close()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
