''' <summary>
''' Downloads the setup program from the update folder named in My.Settings.update_url into the
''' program's own directory as soon as the form loads. The transfer is asynchronous: the WithEvents
''' client drives ProgressBar1 through progress events and reports the result in a completion event.
''' A failure while starting and one reported at completion both end in Echec.
''' </summary>
Public Class FrmDownloader

    Private WithEvents client As Net.WebClient
    Private fichier As String

    ''' <summary>
    ''' Télécharge le fichier d'installation publié dans le dossier du site de mise à jour
    ''' (My.Settings.update_url) vers le dossier du programme.
    ''' </summary>
    Private Sub FrmDownloader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fichier = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CheckbookTrackingSetup.exe")
        ProgressBar1.Value = 0
        LblStatut.Text = "Téléchargement en cours..."
        Try
            client = New Net.WebClient
            ' TrimEnd leaves exactly one slash before the file name whether or not the setting
            ' ends with one. A malformed setting makes New Uri throw here, while network errors
            ' arrive later in e.Error.
            client.DownloadFileAsync(New Uri(My.Settings.update_url.TrimEnd("/"c) & "/CheckbookTrackingSetup.exe"), fichier)
        Catch ex As Exception
            Echec(ex)
        End Try
    End Sub

    Private Sub client_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles client.DownloadProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

    Private Sub client_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles client.DownloadFileCompleted
        ' Success is reported only when no error came back, and the label then shows the full
        ' target path.
        If e.Error IsNot Nothing Then
            Echec(e.Error)
        Else
            ProgressBar1.Value = 100
            LblStatut.Text = "Téléchargement terminé : " & fichier
        End If
    End Sub

    Private Sub Echec(ByVal ex As Exception)
        LblStatut.Text = "Échec du téléchargement."
        MsgBox("Échec du téléchargement : " & ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
