Imports System.IO

''' <summary>
''' Raccourci du programme sur le bureau (lien "Raccourci" de FrmAdmin).
''' </summary>
Module DesktopShortcut

    ''' <summary>
    ''' Crée (ou remplace) sur le bureau un raccourci vers l'exécutable, par l'objet "WScript.Shell".
    ''' </summary>
    Public Sub CheckShortcut()
        Try
            Dim bureau As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            If bureau = "" Then
                bureau = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Desktop")
            End If
            ' Hors Windows, le dossier du bureau peut ne pas exister encore.
            Directory.CreateDirectory(bureau)

            ' Le nom vient de l'assembly du programme (My.Application.Info décrit l'assembly d'entrée,
            ' qui n'est pas le programme quand un hôte de tests l'appelle).
            Dim nom As String = Reflection.Assembly.GetExecutingAssembly().GetName().Name

            Dim WshShell As Object = CreateObject("WScript.Shell")
            Dim Raccourci As Object = WshShell.CreateShortcut(Path.Combine(bureau, nom & ".lnk"))
            Raccourci.TargetPath = Application.ExecutablePath
            Raccourci.WorkingDirectory = Application.StartupPath
            Raccourci.Description = nom
            Raccourci.Save()
        Catch ex As Exception
            MsgBox("Impossible de créer le raccourci sur le bureau : " & ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

End Module
