''' <summary>
''' Admin form that loads stored user settings into its controls and saves each control change
''' straight away, so closing the form needs no separate save step. Activation goes through the
''' shared ActivateProductKey, which stores the key and restyles the main form; the status label is
''' then set again from the stored key with the same three-way rule used on load. The database links
''' set, reset or create the database location. Changing the location saves a marker setting and
''' then starts a new copy of the application. Escape closes the form, and activating or leaving it
''' calls the memory reduction routine.
''' </summary>
Public Class FrmAdmin

    Private Sub FrmAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtTitle.Text = My.Application.Info.Title & " " & String.Format("Version {0}", "{" & My.Application.Info.Version.ToString.Substring(0, 3) & "}") & " " & My.Application.Info.Copyright
        ' The status rule is: no key means not activated, a key containing "TR" means trial, and
        ' any other key means final. The same block appears in LinkProductKey_LinkClicked, so keep
        ' the two in step.
        If My.Settings.product_key = Nothing Then
            LblVersion.Text = "Application non activée"
            LblVersion.ForeColor = Color.Red
        ElseIf My.Settings.product_key.Contains("TR") = True Then
            LblVersion.Text = "Version d'essai"
            LblVersion.ForeColor = Color.Red
        Else
            LblVersion.Text = "Version finale"
            LblVersion.ForeColor = Color.Green
        End If

        ' An unset or empty path means the database sits in the startup folder. LinkSharedDB and
        ' LinkReset show the location with the same rule.
        If My.Settings.str_db_path = Nothing Then
            LblDBLoacation.Text = Application.StartupPath
        Else
            LblDBLoacation.Text = My.Settings.str_db_path
        End If

        ' Setting Value raises ValueChanged, which saves the same number again. A stored value
        ' outside the control's Minimum and Maximum makes this assignment throw.
        NumericUpDown1.Value = My.Settings.splashscreen_timeout
        ' auto_update is stored inverted: empty means automatic updates are on, and any text means
        ' off. AutoUpdateCheckBox_CheckedChanged writes it the same way.
        If My.Settings.auto_update = Nothing Then
            AutoUpdateCheckBox.Checked = True
        Else
            AutoUpdateCheckBox.Checked = False
        End If
        CmbDefaultStatut.Text = My.Settings.default_statut
    End Sub

    Private Sub LinkProductKey_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkProductKey.LinkClicked
        ' Any exception, including one from ActivateProductKey, is dropped here without a message.
        Try
            Dim ProductKey As String = InputBox("SVP insérer la clé de produit")
            ' On False, ActivateProductKey has already told the user why, or the box was left
            ' empty, so the label is left as it was.
            If Not ActivateProductKey(ProductKey) Then Exit Sub

            If My.Settings.product_key = Nothing Then
                LblVersion.Text = "Application non activée"
                LblVersion.ForeColor = Color.Red
            ElseIf My.Settings.product_key.Contains("TR") = True Then
                LblVersion.Text = "Version d'essai"
                LblVersion.ForeColor = Color.Red
            Else
                LblVersion.Text = "Version finale"
                LblVersion.ForeColor = Color.Green
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Accepts or refuses the product key, with its effects on the settings and the main form;
    ''' FrmActivation uses it too. False when the key is empty or refused.
    ''' </summary>
    Friend Shared Function ActivateProductKey(ByVal ProductKey As String) As Boolean
        ' isValid is a String, so assigning the number 1 stores "1", which is the value the check
        ' below compares against.
        Dim isValid As String = Nothing
        ' An empty key (a cancelled or empty input box) leaves the stored key and the main form unchanged.
        If ProductKey <> Nothing Then
            ' Only two literal keys are accepted. Any other non-empty key gets the error message
            ' and returns False.
            If ProductKey = "BF31-01DZ-ATR5-Q597" Then
                isValid = 1
            ElseIf ProductKey = "MW37-97JI-EOR0-G184" Then
                isValid = 1
            End If

            If isValid = "1" Then
                ' The key is saved before the trial test, so the branch below reads the stored
                ' value.
                My.Settings.product_key = ProductKey
                My.Settings.Save()

                ' A trial key shows the beta image, the activate link and the activation picture,
                ' and docks the title panel at the top at 83 pixels. A final key hides them and
                ' fills the panel. Both paths change the main form through its default instance.
                If My.Settings.product_key.Contains("TR") = True Then
                    MsgBox("Application activée,Version d'essai", MsgBoxStyle.Information, "Activation")
                    FrmCheckbookTracking.PicBeta.Image = My.Resources.Vbeta
                    FrmCheckbookTracking.LinkActivate.Show()
                    FrmCheckbookTracking.PicBetaActivation.Show()
                    FrmCheckbookTracking.PicPanelTitle.Dock = DockStyle.Top
                    FrmCheckbookTracking.PicPanelTitle.Height = 83
                Else
                    MsgBox("Application activée,Version finale", MsgBoxStyle.Information, "Activation")
                    FrmCheckbookTracking.PicBeta.Image = My.Resources.Logo_Priteno
                    FrmCheckbookTracking.LinkActivate.Hide()
                    FrmCheckbookTracking.PicBetaActivation.Hide()
                    FrmCheckbookTracking.PicPanelTitle.Dock = DockStyle.Fill
                End If
            Else
                MsgBox("vérifier la clé de produit !!!", MsgBoxStyle.Critical, "Activation")
                Return False
            End If
        Else
            Return False
        End If
        Return True
    End Function

    Private Sub LinkDatabase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDatabase.LinkClicked
        Try
            Dim imResult As MsgBoxResult

            imResult = MsgBox("Etes-vous sûr que vous voulez modifier l'emplacement de la base de données ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Base de données")
            If imResult = MsgBoxResult.Yes Then
                ' The marker string is saved before the restart, so the new process starts with
                ' edit_db_location already set.
                My.Settings.edit_db_location = "edit_db_location"
                My.Settings.Save()
                MsgBox("Pour changer l'emplacement de la base données il faut redémarrer l'application", MsgBoxStyle.Information, "Base de données")
                ' End stops this process at once, without running the usual form closing events.
                ' Path.Combine : sous Mono, un "\" dans le chemin lancé fausse le dossier du nouveau processus.
                Process.Start(IO.Path.Combine(Application.StartupPath, My.Application.Info.AssemblyName & ".exe"))
                End
            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' If Process.Start throws, End is never reached and the form stays open, but the
            ' marker setting remains saved.
            MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub FrmAdmin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Escape
                ' Keys pressed while a child control has focus reach this handler only when the
                ' form's KeyPreview is on.
                Me.Close()
        End Select
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Every step of the control is saved at once. Convert.ToInt32 rounds half to even, e.g.
        ' 2.5 becomes 2.
        My.Settings.splashscreen_timeout = Convert.ToInt32(NumericUpDown1.Value)
        My.Settings.Save()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            ' This runs on both activation and deactivation, and any failure is ignored.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkShortCut_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkShortCut.LinkClicked
        DesktopShortcut.CheckShortcut()

    End Sub

    Private Sub LinkSauveParam_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSauveParam.LinkClicked
        Try
            ' This is called before ClassCon.strSauveParam is read, so the log gets whatever that
            ' call left in it.
            ClassCon.Sauve_Param_Global()
            ' BaseDirectory normally ends with a separator, so plain concatenation puts the log in
            ' the application folder.
            Dim path As String = AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"

            ' This constructor overwrites any earlier log instead of appending to it.
            Dim objStreamWriter As New IO.StreamWriter(path)
            objStreamWriter.Write(ClassCon.strSauveParam.ToString & Environment.NewLine)
            objStreamWriter.Close()
            MsgBox("Paramètres sauvegardée avec succès", MsgBoxStyle.Information, My.Application.Info.Title)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            Exit Sub
        End Try
    End Sub

    Private Sub AutoUpdateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoUpdateCheckBox.CheckedChanged

        ' A checked box clears the setting, which is the "on" value read by FrmAdmin_Load.
        If AutoUpdateCheckBox.Checked = True Then
            My.Settings.auto_update = Nothing
            My.Settings.Save()
        Else
            My.Settings.auto_update = "auto_update"
            My.Settings.Save()
        End If
    End Sub

    Private Sub LinkSharedDB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSharedDB.LinkClicked
        Try
            Dim myFolderBrowser As New FolderBrowserDialog

            With myFolderBrowser
                .Description = "Choisissez l'emplacement de la base de données"
            End With

            If myFolderBrowser.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Trim removes surrounding spaces. Cancelling the dialog leaves the stored path
                ' unchanged.
                My.Settings.str_db_path = Trim(myFolderBrowser.SelectedPath)
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The label is refreshed even after a cancel or an error, so it always shows the stored
        ' setting.
        If My.Settings.str_db_path = Nothing Then
            LblDBLoacation.Text = Application.StartupPath
        Else
            LblDBLoacation.Text = My.Settings.str_db_path
        End If
    End Sub

    Private Sub LinkReset_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkReset.LinkClicked
        Dim imResult As MsgBoxResult

        imResult = MsgBox("Etes-vous sûr que vous voulez réinitialiser l'emplacement de la base de données ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Base de données")
        If imResult = MsgBoxResult.Yes Then
            My.Settings.str_db_path = Nothing
            My.Settings.Save()
            ' The path was just cleared, so this always shows the startup folder.
            If My.Settings.str_db_path = Nothing Then
                LblDBLoacation.Text = Application.StartupPath
            Else
                LblDBLoacation.Text = My.Settings.str_db_path
            End If
        Else
            Exit Sub
        End If

    End Sub

    Private Sub LinkCreateDB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCreateDB.LinkClicked
        Dim imResult As MsgBoxResult

        imResult = MsgBox("Etes-vous sûr que vous voulez créer une base de données ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Base de données")
        If imResult = MsgBoxResult.Yes Then
            Try
                ' This writes the embedded database bytes to CheckbookTracking.mdb in the
                ' application folder, and append False overwrites an existing file. The custom
                ' path is then cleared so the location falls back to that folder, but the label is
                ' not refreshed here.
                My.Computer.FileSystem.WriteAllBytes(AppDomain.CurrentDomain.BaseDirectory & "CheckbookTracking.mdb", My.Resources.CheckbookTracking, False)
                My.Settings.str_db_path = Nothing
                My.Settings.Save()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Else
            Exit Sub
        End If

    End Sub

    Private Sub CmbDefaultStatut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbDefaultStatut.SelectedIndexChanged
        ' This saves the combo text on every selection change. Setting the text on load can fire
        ' it too.
        My.Settings.default_statut = CmbDefaultStatut.Text
        My.Settings.Save()
    End Sub

    Private Sub LinkStatut_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkStatut.LinkClicked
        ' FrmStatut opens modally, so this form waits until it closes.
        FrmStatut.ShowDialog()
    End Sub

    Private Sub TxtStartupPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtStartupPath.TextChanged
        ' Each keystroke saves the whole text box contents, including an empty one.
        My.Settings.str_startup_path = TxtStartupPath.Text
        My.Settings.Save()
    End Sub
End Class
