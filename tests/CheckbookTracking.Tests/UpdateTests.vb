''' <summary>
''' Tests the update check and the downloader against local folders reached through a file URI in
''' Settings.update_url. The newer-version test expects a version announcement, then drives the
''' download dialog and reads the saved setup file. The same-version test expects an up-to-date
''' message with downloading disabled. Another test shows the main window's caption depending on
''' auto_update, and the last one shows that an unreachable address produces one message from each
''' form.
''' </summary>
Public Class UpdateTests

    ' Le site de mise à jour de remplacement (stubs/update : version 9.9.9.9 et le fichier d'installation).
    Private Shared ReadOnly Site As String = New Uri(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/update/"))).AbsoluteUri

    ''' <summary>
    ''' Pumps messages until the condition holds or ten seconds pass. Asynchronous work on the UI
    ''' thread can progress while the test waits. A timeout returns silently, so the following
    ''' assertion reports the failure.
    ''' </summary>
    Private Shared Sub Attendre(condition As Func(Of Boolean))
        Dim fin As Date = Now.AddSeconds(10)
        While Not condition() AndAlso Now < fin
            Application.DoEvents()
        End While
    End Sub

    <Fact>
    Public Sub ANewerVersionIsAnnouncedAndItsSetupDownloaded()
        Dim setup As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CheckbookTrackingSetup.exe")
        ' Removing the setup file first proves that this run wrote it; File.Delete does not throw
        ' when the file is missing.
        File.Delete(setup)
        Ui.Run(Sub()
                   Settings.update_url = Site
                   Dim f As New FrmCheckUpdates
                   f.Show()
                   Assert.Equal("La version 9.9.9.9 est disponible.", f.LblStatut.Text)
                   Dim statut As String = Nothing
                   ' Queued before the click, this handler runs from the answer timer once the
                   ' downloader is visible. It waits for the download to finish, then records the
                   ' status before closing the dialog.
                   Ui.AnswerDialog(Of FrmDownloader)(Sub(d)
                                                         Attendre(Function() d.LblStatut.Text.StartsWith("Téléchargement terminé"))
                                                         statut = d.LblStatut.Text
                                                         d.BtnExit.PerformClick()
                                                     End Sub)
                   f.BtnDownload.PerformClick()
                   ' The setup file is saved in the program's own folder.
                   Assert.Equal("Téléchargement terminé : " & setup, statut)
               End Sub)
        ' The file is read after Run has disposed every form, so the download is complete and the
        ' file is no longer held.
        Assert.StartsWith("Stand-in", File.ReadAllText(setup))
    End Sub

    <Fact>
    Public Sub TheSameVersionIsUpToDate()
        Dim dossier As String = Path.Combine(Path.GetTempPath(), "maj-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dossier)
        ' version.txt holds the running assembly's own version, so the comparison finds the two
        ' versions equal.
        File.WriteAllText(Path.Combine(dossier, "version.txt"), GetType(FrmCheckUpdates).Assembly.GetName().Version.ToString())
        Ui.Run(Sub()
                   Settings.update_url = New Uri(dossier).AbsoluteUri
                   Dim f As New FrmCheckUpdates
                   f.Show()
                   Assert.Equal("Votre version est à jour.", f.LblStatut.Text)
                   Assert.False(f.BtnDownload.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheStartCheckChangesTheCaptionOnlyWhenAutoUpdateIsOn()
        Ui.Run(Sub()
                   Settings.update_url = Site
                   Dim titre As String = GetType(FrmCheckUpdates).Assembly.GetName().Name
                   Dim m As New FrmCheckbookTracking
                   m.Show()
                   ' With auto_update at its reset value, the start check changes the caption away
                   ' from the assembly name.
                   Assert.NotEqual(titre, m.Text)
                   ' "Mise à jour" now opens the downloader.
                   Dim ouvert As Boolean = False
                   Ui.AnswerDialog(Of FrmDownloader)(Sub(d)
                                                         ouvert = True
                                                         d.Close()
                                                     End Sub)
                   m.ToolStripMenuItem50.PerformClick()
                   Assert.True(ouvert)

                   ' With this value, a new main window keeps the plain assembly name as its
                   ' caption.
                   Settings.auto_update = "auto_update"
                   Dim m2 As New FrmCheckbookTracking
                   m2.Show()
                   Assert.Equal(titre, m2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnUnreachableAddressGivesAMessage()
        Ui.Run(Sub()
                   ' This file path does not exist, so both the check and the download fail.
                   Settings.update_url = "file:///nulle-part/"
                   Ui.AnswerMessage(DialogResult.OK)
                   Dim f As New FrmCheckUpdates
                   f.Show()
                   ' Single requires exactly one message, and it must already have been shown
                   ' during Show.
                   Assert.StartsWith("Impossible de vérifier les mises à jour", Ui.Messages.Single())
                   ' The downloader's failure arrives later, so Attendre waits for the second
                   ' message.
                   Ui.AnswerMessage(DialogResult.OK)
                   Dim d As New FrmDownloader
                   d.Show()
                   Attendre(Function() Ui.Messages.Count = 2)
                   Assert.StartsWith("Échec du téléchargement", Ui.Messages(1))
               End Sub)
    End Sub

End Class
