Imports System.Collections.ObjectModel
Imports System.Reflection

Public Class AdminTests

    ''' <summary>Raises a LinkLabel's LinkClicked, as a click on it does.</summary>
    Private Sub Click(link As LinkLabel)
        ' LinkLabel has no public way to raise LinkClicked, so the protected OnLinkClicked is
        ' called through reflection with the label's first link, and the form's handler runs
        ' synchronously as after a real click.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Logs in on FrmConnection; True when it opened FrmAdmin (closed again), False when a message refused it.</summary>
    Private Function OpensAdmin(login As String, pass As String) As Boolean
        ' Stays False unless a form is shown as a dialog during the login; a refused login shows a
        ' message instead, so the handler below does not run.
        Dim opened As Boolean = False
        Ui.AnswerDialog(Of Form)(Sub(f)
                                     ' Any form type matches this handler, so it records whether
                                     ' the one shown is FrmAdmin, then closes it so the login
                                     ' click can return.
                                     opened = TypeOf f Is FrmAdmin
                                     f.Close()
                                 End Sub)
        Dim c As New FrmConnection
        c.Show()
        c.TxtLogin.Text = login
        c.TxtPassword.Text = pass
        ' The click runs the whole login before returning, so opened already holds the outcome
        ' here.
        c.CmdOK.PerformClick()
        Return opened
    End Function

    <Fact>
    Public Sub FrmCompanyAddsACompanyOfferedAtLogin()
        Ui.Run(Sub()
                   ' This runs when the menu click below shows FrmCompany as a dialog: a row is
                   ' added, its code and name are set through the binding source, and the phone is
                   ' typed into the grid's editing control in column 4 so it goes through the
                   ' grid's edit path before the save commits it.
                   Ui.AnswerDialog(Of FrmCompany)(Sub(f)
                                                      f.BindingNavigatorAddNewItem.PerformClick()
                                                      Dim row = CType(f.TblSocieteBindingSource.Current, DataRowView)
                                                      row("cod_soc") = "S0002"
                                                      row("Lib_Soc") = "Autre Société"
                                                      f.TblSocieteDataGridView.CurrentCell = f.TblSocieteDataGridView.CurrentRow.Cells(4)
                                                      f.TblSocieteDataGridView.BeginEdit(True)
                                                      f.TblSocieteDataGridView.EditingControl.Text = "0522000000"
                                                      f.TblSocieteBindingNavigatorSaveItem.PerformClick()
                                                      f.Close()
                                                  End Sub)
                   ' The dialog handler queued above answers the FrmCompany this menu item opens.
                   Forms.FrmCheckbookTracking.SociétéToolStripMenuItem.PerformClick()
                   Assert.Equal("0522000000", Ui.OleDb("OleDbCommand", "select Tel_Soc from TblSociete where cod_soc = 'S0002'", ClassCon.sqlcon).ExecuteScalar())
                   ' A code already used is refused with a message; the screen stays open.
                   Dim again As New FrmCompany
                   again.Show()
                   again.BindingNavigatorAddNewItem.PerformClick()
                   ' S0001 is expected to exist already, so saving a second row with it must fail;
                   ' the queued OK answers the refusal, and Assert.Single checks that exactly one
                   ' message came and that it quotes the code.
                   CType(again.TblSocieteBindingSource.Current, DataRowView)("cod_soc") = "S0001"
                   Ui.AnswerMessage(DialogResult.OK)
                   again.TblSocieteBindingNavigatorSaveItem.PerformClick()
                   Assert.Contains("'S0001'", Assert.Single(Ui.Messages))
                   Assert.True(again.Visible)
                   Forms.LoginForm.Show()
                   ' FindStringExact gives -1 when absent, so a non-negative index shows the login
                   ' form's company list was read again and holds the new company.
                   Assert.True(Forms.LoginForm.CmbCompany.FindStringExact("Autre Société") >= 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub FrmUsersAddsAUserWhoCanThenLogIn()
        Ui.Run(Sub()
                   Ui.AnswerDialog(Of FrmUsers)(Sub(f)
                                                    f.BindingNavigatorAddNewItem.PerformClick()
                                                    Dim row = CType(f.TblUserBindingSource.Current, DataRowView)
                                                    row("User_Login") = "paul"
                                                    row("Pass") = "secret"
                                                    ' Column 3 edits through a ComboBox; choosing
                                                    ' Utilisateur there sets the role that LblRole must
                                                    ' show after the new user logs in.
                                                    f.TblUserDataGridView.CurrentCell = f.TblUserDataGridView.CurrentRow.Cells(3)
                                                    f.TblUserDataGridView.BeginEdit(True)
                                                    CType(f.TblUserDataGridView.EditingControl, ComboBox).SelectedItem = "Utilisateur"
                                                    f.TblUserBindingNavigatorSaveItem.PerformClick()
                                                    f.Close()
                                                End Sub)
                   Forms.FrmCheckbookTracking.UsersToolStripMenuItem.PerformClick()
                   Login("paul", "secret")
                   Assert.Equal("Utilisateur", Forms.FrmCheckbookTracking.LblRole.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub FrmChangePassRefusesBadInputThenOnlyTheNewPasswordLogsIn()
        Ui.Run(Sub()
                   ' The old password tried below is checked against the account named on the main
                   ' window, so admin is set there before FrmChangePass opens.
                   Forms.FrmCheckbookTracking.LblUsername.Text = "admin"
                   Dim f As New FrmChangePass
                   f.Show()
                   ' Each entry is old|new|confirm: a wrong old password, a mismatched
                   ' confirmation, and 'admin||', which splits into admin and two empty strings;
                   ' one OK is queued per attempt and the three messages must come in this order.
                   For Each entry In {"faux|neuf|neuf", "admin|neuf|autre", "admin||"}
                       Dim t = entry.Split("|"c)
                       f.TxtOldPass.Text = t(0) : f.TxtNewPass.Text = t(1) : f.TxtConfirmPass.Text = t(2)
                       Ui.AnswerMessage(DialogResult.OK)
                       f.CmdSave.PerformClick()
                   Next
                   Assert.Equal({"Ancien mot de passe incorrect", "Le nouveau mot de passe et sa confirmation sont différents", "Veuillez remplir tous les champs"}, Ui.Messages)
                   f.TxtOldPass.Text = "admin" : f.TxtNewPass.Text = "neuf" : f.TxtConfirmPass.Text = "neuf"
                   ' The first OK answers the save's message; the second is for the refusal the
                   ' old password now gets at the next login.
                   Ui.AnswerMessage(DialogResult.OK)
                   f.CmdSave.PerformClick()
                   Ui.AnswerMessage(DialogResult.OK)
                   Login("admin", "admin")
                   ' A refused login leaves the main window hidden, while the new password shows
                   ' it.
                   Assert.False(Forms.FrmCheckbookTracking.Visible)
                   Login("admin", "neuf")
                   Assert.True(Forms.FrmCheckbookTracking.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub FrmConnectionOpensFrmAdminForAnAdministratorOnly()
        Ui.Run(Sub()
                   ' The plain user is inserted directly so the test depends on the login screen
                   ' alone.
                   Ui.OleDb("OleDbCommand", "insert into TblUser (User_Login, Pass, Ty_pe) values ('jean', 'jean', 'Utilisateur')", ClassCon.sqlcon).ExecuteNonQuery()
                   Assert.True(OpensAdmin("admin", "admin"))
                   Assert.False(OpensAdmin("jean", "jean"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ProductKeyLinkRefusesAnUnknownKeyAndKeepsTheSettings()
        Ui.Run(Sub()
                   ' Sauve_Param_Global fills strSauveParam with the current settings; this copy
                   ' is compared after the refused key to show nothing changed.
                   ClassCon.Sauve_Param_Global()
                   Dim before As String = ClassCon.strSauveParam
                   ' The product key prompt is a bare Form with one TextBox; the handler types a
                   ' key that is not valid and presses the button whose DialogResult is OK, and
                   ' the OK queued next answers the refusal message.
                   Ui.AnswerDialog(Of Form)(Sub(box)
                                                box.Controls.OfType(Of TextBox).Single().Text = "AAAA-BBBB-CCCC-DDDD"
                                                box.Controls.OfType(Of Button).First(Function(b) b.DialogResult = DialogResult.OK).PerformClick()
                                            End Sub)
                   Ui.AnswerMessage(DialogResult.OK)
                   Dim f As New FrmAdmin
                   f.Show()
                   Click(f.LinkProductKey)
                   Assert.Equal({"vérifier la clé de produit !!!"}, Ui.Messages)
                   Assert.Equal("Application non activée", f.LblVersion.Text)
                   ' Comparing with PreferredHeight checks the label is tall enough for its text
                   ' not to be cut.
                   Assert.True(f.LblVersion.Height >= f.LblVersion.PreferredHeight, "l'état d'activation se lit")
                   ClassCon.Sauve_Param_Global()
                   Assert.Equal(before, ClassCon.strSauveParam)
               End Sub)
    End Sub

    <Fact>
    Public Sub DatabaseFolderLinkStoresThePathAndResetClearsIt()
        Ui.Run(Sub()
                   Dim f As New FrmAdmin
                   f.Show()
                   ' TrimEnd removes any trailing '/' from the temporary folder path, so the
                   ' expected value matches the path as it is set in SelectedPath below.
                   Dim folder As String = Path.GetTempPath().TrimEnd("/"c)
                   Ui.AnswerDialog(Of Form)(Sub(d)
                                                ' The form shown for the FolderBrowserDialog keeps
                                                ' that dialog in a private field named owner;
                                                ' setting SelectedPath there and closing with OK
                                                ' stands for a user choosing the folder.
                                                Dim owner = d.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d)
                                                CType(owner, FolderBrowserDialog).SelectedPath = folder
                                                d.DialogResult = DialogResult.OK
                                            End Sub)
                   Click(f.LinkSharedDB)
                   Assert.Equal(folder, Settings.str_db_path)
                   Assert.Equal(folder, f.LblDBLoacation.Text)
                   ' Yes answers the reset confirmation; the stored path is then cleared and the
                   ' label falls back to Application.StartupPath.
                   Ui.AnswerMessage(DialogResult.Yes)
                   Click(f.LinkReset)
                   ' Appending an empty string turns Nothing into empty text, so both a cleared
                   ' and a null setting pass.
                   Assert.Equal("", Settings.str_db_path & "")
                   Assert.Equal(Application.StartupPath, f.LblDBLoacation.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CreateDatabaseLinkWritesAFreshDatabase()
        Ui.Run(Sub()
                   ' Old text is written where the database file goes so the assertion can tell it
                   ' was replaced by the embedded resource's bytes.
                   Dim mdb As String = AppDomain.CurrentDomain.BaseDirectory & "CheckbookTracking.mdb"
                   File.WriteAllText(mdb, "ancienne")
                   ' Yes answers the overwrite confirmation; the form is never shown, as the link
                   ' handler does not need it visible.
                   Ui.AnswerMessage(DialogResult.Yes)
                   Click(New FrmAdmin().LinkCreateDB)
                   Assert.Equal(Global.CheckbookTracking.My.Resources.CheckbookTracking, File.ReadAllBytes(mdb))
                   Assert.Equal("", Settings.str_db_path & "")
               End Sub)
    End Sub

    <Fact>
    Public Sub FrmAdminControlsStoreTheirSettings()
        Ui.Run(Sub()
                   Dim f As New FrmAdmin
                   f.Show()
                   ' No save button is pressed: each control writes its setting as soon as its
                   ' value changes.
                   f.NumericUpDown1.Value = 7
                   f.CmbDefaultStatut.SelectedItem = "Instance"
                   ' Unchecking stores the text auto_update in the setting, and checking it again
                   ' clears it.
                   f.AutoUpdateCheckBox.Checked = False
                   Assert.Equal("7|auto_update|Instance", Settings.splashscreen_timeout & "|" & Settings.auto_update & "|" & Settings.default_statut)
                   f.AutoUpdateCheckBox.Checked = True
                   Assert.Equal("", Settings.auto_update & "")
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedParametersAreRestoredAtTheNextStart()
        ' The saved parameters go to this file; the Finally deletes it even when an assertion
        ' fails, so no later start restores them.
        Dim log As String = AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"
        Try
            Ui.Run(Sub()
                       Settings.splashscreen_timeout = 7
                       Settings.default_statut = "Instance"
                       ' OK answers the message shown once the parameters are saved.
                       Ui.AnswerMessage(DialogResult.OK)
                       Click(New FrmAdmin().LinkSauveParam)
                       Dim folder As String = Settings.str_db_path
                       Settings.Reset()
                       ' OnInitialize is not public, so it is invoked through reflection on a
                       ' fresh MyApplication with /nosplash; it must read the saved parameters
                       ' back into the settings just reset.
                       GetType(Global.CheckbookTracking.My.MyApplication).GetMethod("OnInitialize", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(New Global.CheckbookTracking.My.MyApplication(), {New ReadOnlyCollection(Of String)({"/nosplash"})})
                       Assert.Equal(folder & "|7|Instance", Settings.str_db_path & "|" & Settings.splashscreen_timeout & "|" & Settings.default_statut)
                   End Sub)
        Finally
            File.Delete(log)
        End Try
    End Sub

    <Fact>
    Public Sub StatusesLinkOpensFrmStatut()
        Ui.Run(Sub()
                   Dim opened As Boolean = False
                   ' The link must show FrmStatut as a dialog; the handler only records that it
                   ' came up and closes it.
                   Ui.AnswerDialog(Of FrmStatut)(Sub(s)
                                                     opened = True
                                                     s.Close()
                                                 End Sub)
                   Click(New FrmAdmin().LinkStatut)
                   Assert.True(opened)
               End Sub)
    End Sub

End Class
