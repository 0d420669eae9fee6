Namespace My

    Partial Class MyApplication

        Inherits Global.Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase

        Protected Overrides Function OnInitialize(commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean

            ' FrmAdmin pose ce marqueur avant de redémarrer le programme ; il est lu avant que
            ' SauveParam.log ne remette les paramètres de la dernière fermeture.
            Dim edit_db_location As Boolean = My.Settings.edit_db_location <> Nothing

            'database
            Try
                ' The default database is only written when no file is next to the executable and
                ' no database path is set.
                If (IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory & "CheckbookTracking.mdb")) Then

                ElseIf My.Settings.str_db_path = Nothing Then
                    My.Computer.FileSystem.WriteAllBytes(AppDomain.CurrentDomain.BaseDirectory & "CheckbookTracking.mdb", My.Resources.CheckbookTracking, False)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            End Try

            'écrire les paramètres enregistrés dans "SauveParam.log" dans Parameters.Settings
            Try
                If (IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")) Then

                    Dim params As String() = Nothing
                    Using reader As New IO.StreamReader(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")

                        ' Only the first line: the file ends with a line break, which would
                        ' otherwise stay at the end of the last field.
                        ' A value that itself contains "|" shifts every later field by one
                        ' position.
                        params = reader.ReadLine.Split("|"c)

                        reader.Close()
                    End Using

                    ' Fields are read by fixed position: 0 is the database path and 13 the startup
                    ' path. A file with fewer than 14 fields throws, and the catch stops the
                    ' restore, but fields already saved stay saved.
                    My.Settings.str_db_path = params(0)
                    My.Settings.Save()
                    My.Settings.logo_sizemode = params(1)
                    My.Settings.Save()
                    MySettingsProperty.Settings.product_key = params(2)
                    My.Settings.Save()
                    My.Settings.edit_db_location = params(3)
                    My.Settings.Save()
                    ' A non-numeric value here or at index 5 makes CInt throw and stops the
                    ' restore at that point. This value is in seconds: 3 gives a minimum splash
                    ' time of 3000 ms.
                    My.Settings.splashscreen_timeout = CInt(params(4))
                    My.Settings.Save()
                    My.Settings.str_security = CInt(params(5))
                    My.Settings.Save()
                    My.Settings.str_init_sec = params(6)
                    My.Settings.Save()
                    My.Settings.option_bin_oct_dec_hex = params(7)
                    My.Settings.Save()
                    My.Settings.skin = params(8)
                    My.Settings.Save()
                    My.Settings.auto_update = params(9)
                    My.Settings.Save()
                    My.Settings.default_bank = params(10)
                    My.Settings.Save()
                    My.Settings.default_company = params(11)
                    My.Settings.Save()
                    My.Settings.default_statut = params(12)
                    My.Settings.Save()
                    My.Settings.str_startup_path = params(13)
                    My.Settings.Save()
                End If
            Catch ex As Exception

            End Try
            'FIN écrire les paramètres enregistrés dans "SauveParam.log" dans Parameters.Settings

            'vérifier le chemin de démarrage
            If My.Settings.str_startup_path.Contains(":") Or My.Settings.str_startup_path.Contains("\") Then
            Else
                ' This runs after the restore, so a restored path without ":" or "\" is replaced
                ' here too.
                My.Settings.str_startup_path = "C:\CHECKBOOKTRACKING"
                My.Settings.Save()
            End If
            'FIN vérifier le chemin de démarrage

            'changer l'emplacement de la base de données
            If edit_db_location Then
                Dim dlg As New FolderBrowserDialog
                dlg.Description = "Emplacement de la base de données"
                If dlg.ShowDialog = DialogResult.OK Then
                    My.Settings.str_db_path = dlg.SelectedPath
                End If
                My.Settings.edit_db_location = Nothing
                My.Settings.Save()
            End If

            'durée d'affichage du flashscreen
            MinimumSplashScreenDisplayTime = My.Settings.splashscreen_timeout * 1000

            ' The base call shows the splash screen, so the minimum display time must be set
            ' first.
            Return MyBase.OnInitialize(commandLineArgs)

        End Function

    End Class

End Namespace
