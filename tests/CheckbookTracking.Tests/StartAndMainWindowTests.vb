Imports System.Reflection

''' <summary>
''' Drives the application's start-up, login and main window through their own controls and
''' protected handlers. The Session module holds steps the tests share: logging in through
''' LoginForm's fields, running raw SQL on sqlcon, seeding two companies' banks, chequebooks and
''' cheques, and reaching the protected OnKeyDown and OnInitialize by reflection. Tests run inside
''' Ui.Run and mostly call Seed before Login, because the main window's lists are expected to hold
''' the seeded rows as soon as it opens. Message boxes and modal dialogs are answered ahead of time
''' with Ui.AnswerMessage and Ui.AnswerDialog, and the recorded texts in Ui.Messages are then
''' compared.
''' </summary>
Friend Module Session

    ''' <summary>Connects through LoginForm's own button; the main window is then shown.</summary>
    Friend Sub Login(user As String, password As String)
        Forms.LoginForm.Show()
        ' The first DoEvents lets the form finish loading before its fields are set. The second
        ' lets whatever the click opens appear before the caller asserts.
        Application.DoEvents()
        Forms.LoginForm.UsernameTextBox.Text = user
        Forms.LoginForm.PasswordTextBox.Text = password
        Forms.LoginForm.OK.PerformClick()
        Application.DoEvents()
    End Sub

    Friend Sub Sql(ParamArray statements As String())
        For Each s As String In statements
            ' Each statement gets its own command on the shared connection, disposed after it
            ' runs.
            Using cmd = OleDb("OleDbCommand", s, sqlcon)
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>Two banks, chequebooks of 2025 and 2026 for the seeded company, one for a second company.</summary>
    Friend Sub Seed()
        ' Ids follow insertion order: banks BNP=1 and SG=2; chequebooks A=1 and B=2 for S0001, C=3
        ' for S0002. Chequebook A holds a blank cheque with null amount and dates, plus cheques of
        ' 100.5 and 200, which later sum to the "300,500" total.
        Sql("insert into TblBanc(libbanc) values ('BNP'), ('SG')",
            "insert into TblSociete(cod_soc, Lib_Soc) values ('S0002', 'Autre Société')",
            "insert into TblCheckbook(libcheckbook,idbanc,datecheckbook,nbrcheck,firstcheck,lastcheck,cloture,cod_soc) values " &
            "('Chéquier A',1,'02/03/2025','3','0000001','0000003','Non','S0001'), ('Chéquier B',2,'05/01/2026','1','0000010','0000010','Non','S0001'), " &
            "('Chéquier C',1,'05/01/2026','1','0000020','0000020','Non','S0002')",
            "insert into TblCheck(idcheckbook,numcheck,libbanc,statut,beneficiaire,mntcheck,datecheck,echdate,cod_soc) values " &
            "(1,'0000001','BNP','Vierge',null,null,null,null,'S0001'), (1,'0000002','BNP','Encaissé','Dupont',100.5,'01/02/2025','01/02/2025','S0001'), " &
            "(1,'0000003','BNP','Instance','Martin',200,'03/02/2025','03/03/2025','S0001'), (2,'0000010','SG','Encaissé','Durand',50,'06/01/2026','06/01/2026','S0001'), " &
            "(3,'0000020','BNP','Encaissé','Autre',70,'06/01/2026','06/01/2026','S0002')")
    End Sub

    Friend Sub Press(f As Form, key As Keys)
        ' OnKeyDown is protected, so it is called by reflection on the form with the given key
        ' combination. The form's shortcut handling then runs without a real keyboard.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>The start of My.MyApplication up to its splash screen (OnInitialize, with /nosplash).</summary>
    Friend Sub Start()
        ' OnInitialize is protected, so a new application object is built and the method is
        ' invoked by reflection. The /nosplash argument is passed in the read-only collection the
        ' method expects, and the start-up settings code runs without starting the message loop.
        GetType(Global.CheckbookTracking.My.MyApplication).GetMethod("OnInitialize", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
            New Global.CheckbookTracking.My.MyApplication, {New ObjectModel.ReadOnlyCollection(Of String)({"/nosplash"})})
    End Sub

    Friend Sub Pick(combo As ToolStripComboBox, text As String)
        ' FindStringExact returns -1 when nothing matches, which clears the selection instead of
        ' raising an error.
        combo.SelectedIndex = combo.FindStringExact(text)
    End Sub

End Module

Public Class StartAndMainWindowTests

    <Fact>
    Public Sub LoginOpensTheMainWindowAndAWrongPasswordIsRefused()
        Ui.Run(Sub()
                   Seed()
                   ' The login combo is expected to open on the saved default company.
                   Settings.default_company = "Autre Société"
                   Forms.LoginForm.Show()
                   Assert.Equal("Autre Société", Forms.LoginForm.CmbCompany.Text)
                   Forms.LoginForm.CmbCompany.SelectedIndex = Forms.LoginForm.CmbCompany.FindStringExact("Ma Société")
                   ' One OK is queued before each failing login: the empty password first, then
                   ' the wrong one. Their texts are checked in that order below.
                   Ui.AnswerMessage(DialogResult.OK)
                   Login("admin", "")
                   Ui.AnswerMessage(DialogResult.OK)
                   Login("admin", "faux")
                   Assert.True(Forms.LoginForm.Visible)
                   Assert.False(Forms.FrmCheckbookTracking.Visible)
                   Assert.Equal({"Veuillez saisir la société, le nom d'utilisateur et le mot de passe", "Nom d'utilisateur ou mot de passe incorrect"}, Ui.Messages)

                   Login("admin", "admin")
                   Assert.False(Forms.LoginForm.Visible)
                   Assert.True(Forms.FrmCheckbookTracking.Visible)
                   Assert.Equal("admin", Forms.FrmCheckbookTracking.LblUsername.Text)
                   Assert.Equal("Administrateur", Forms.FrmCheckbookTracking.LblRole.Text)
                   Assert.Equal("Ma Société", Forms.FrmCheckbookTracking.LblCompany.Text)
                   ' A successful login stores the chosen company as the new default.
                   Assert.Equal("Ma Société", Settings.default_company)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingAChequebookListsItsChequesWithCountAndTotal()
        Ui.Run(Sub()
                   Seed()
                   Login("admin", "admin")
                   Dim main = Forms.FrmCheckbookTracking
                   ' The filter offers "Totalité" plus the seven statuses. The grid's statut
                   ' column lists seven items, so the "all" entry appears in the filter alone.
                   Assert.Equal({"Totalité", "Vierge", "Encaissé", "Instance", "Annulé", "Impayé", "Caution", "Préavis"}, main.CmbStatut.Items.Cast(Of String))
                   Assert.Equal(0, main.CmbStatut.SelectedIndex)
                   Assert.Equal(7, main.statut.Items.Count)
                   ' Chequebooks A and B belong to S0001; C belongs to S0002 and is left out.
                   Assert.Equal(2, main.CmbCheckBook.Items.Count)

                   Pick(main.CmbCheckBook, "Chéquier A - BNP")
                   ' Three cheques are listed, and the total is 100.5 + 200 = 300.5 because the
                   ' blank cheque has no amount.
                   Assert.Equal(3, main.TblCheckDataGridView.Rows.Count)
                   Assert.Equal("Nombre des chèques : 3", main.LblNbrChecks.Text)
                   Assert.StartsWith("Total : 300,500", main.LblTotal.Text)

                   Pick(main.CmbStatut, "Instance")
                   Assert.Equal("Nombre des chèques : 1", main.LblNbrChecks.Text)
                   ' The row is changed in the database behind the form. F5 reloads the data, so
                   ' cheque 0000002 joins the Instance list and the count goes from 1 to 2.
                   Sql("update TblCheck set statut = 'Instance' where numcheck = '0000002'")
                   Press(main, Keys.F5)
                   Assert.Equal("Nombre des chèques : 2", main.LblNbrChecks.Text)

                   ' The year combo narrows the chequebook list: 2026 leaves B. SLIB holds "name -
                   ' bank".
                   Pick(main.CmbDate, "2026")
                   Assert.Equal({"Chéquier B - SG"}, main.CmbCheckBook.Items.Cast(Of DataRowView).Select(Function(r) r("SLIB")))
                   Pick(main.CmbDate, "Totalité")
                   ' With all years and BNP, only A remains, since C belongs to the other company.
                   Pick(main.CmbBanque, "BNP")
                   Assert.Equal({"Chéquier A - BNP"}, main.CmbCheckBook.Items.Cast(Of DataRowView).Select(Function(r) r("SLIB")))
               End Sub)
    End Sub

    <Fact>
    Public Sub ACompanyABankAndAStatusWithAnApostropheFilterTheLists()
        Ui.Run(Sub()
                   Seed()
                   ' These statements add bank 3 (L'Union), chequebooks D=4 and E=5 for company
                   ' S0003, and one cheque in D with the new status. Each of these values contains
                   ' an apostrophe.
                   Sql("insert into TblBanc(libbanc) values ('L''Union')",
                       "insert into TblSociete(cod_soc, Lib_Soc) values ('S0003', 'Crédit d''Épargne')",
                       "insert into TblCheckbook(libcheckbook,idbanc,datecheckbook,nbrcheck,firstcheck,lastcheck,cloture,cod_soc) values " &
                       "('Chéquier D',3,'05/01/2026','1','0000030','0000030','Non','S0003'), ('Chéquier E',1,'05/01/2025','1','0000040','0000040','Non','S0003')",
                       "insert into TblStatut(libstatut) values ('Remis à l''agence')",
                       "insert into TblCheck(idcheckbook,numcheck,libbanc,statut,beneficiaire,mntcheck,datecheck,echdate,cod_soc) values " &
                       "(4,'0000030','L''Union','Remis à l''agence','Dupont',80,'06/01/2026','06/01/2026','S0003')")
                   Settings.default_company = "Crédit d'Épargne"
                   Login("admin", "admin")
                   Dim main = Forms.FrmCheckbookTracking
                   Assert.True(main.Visible)
                   Assert.Equal("Crédit d'Épargne", main.LblCompany.Text)
                   ' Company S0003 has D and E.
                   Assert.Equal(2, main.CmbCheckBook.Items.Count)
                   Pick(main.CmbBanque, "L'Union")
                   Assert.Equal({"Chéquier D - L'Union"}, main.CmbCheckBook.Items.Cast(Of DataRowView).Select(Function(r) r("SLIB")))
                   Pick(main.CmbDate, "2025")
                   ' D is dated 2026 and E is at BNP, so L'Union in 2025 leaves nothing.
                   Assert.Empty(main.CmbCheckBook.Items)
                   Pick(main.CmbDate, "2026")
                   Assert.Equal({"Chéquier D - L'Union"}, main.CmbCheckBook.Items.Cast(Of DataRowView).Select(Function(r) r("SLIB")))
                   Ui.AnswerMessage(DialogResult.OK) ' an error box, should one come
                   Pick(main.CmbCheckBook, "Chéquier D - L'Union")
                   Pick(main.CmbStatut, "Remis à l'agence")
                   Assert.Equal("Nombre des chèques : 1", main.LblNbrChecks.Text)
                   ' The queued OK stays unused, meaning no error box came up while filtering on
                   ' the quoted values.
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSearchBoxTakesOnlyDigitsAndCtrlASelectsAll()
        Ui.Run(Sub()
                   Login("admin", "admin")
                   Dim box As TextBox = Forms.FrmCheckbookTracking.TxtSearch.TextBox
                   ' The search box is expected to be 50 pixels wide.
                   Assert.Equal(50, box.Width)
                   box.Text = "0000001"
                   Dim keyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
                   ' "5" is let through. "x" and ChrW(1), the character Ctrl+A produces, are
                   ' marked handled. The Ctrl+A character selects all seven characters of the
                   ' text.
                   For Each c As Char In {"5"c, "x"c, ChrW(1)}
                       Dim e As New KeyPressEventArgs(c)
                       keyPress.Invoke(box, {e})
                       Assert.Equal(c <> "5"c, e.Handled)
                   Next
                   Assert.Equal(7, box.SelectionLength)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditingAChequeInTheGridIsSavedByCtrlS()
        Ui.Run(Sub()
                   Seed()
                   Login("admin", "admin")
                   Dim main = Forms.FrmCheckbookTracking
                   Dim grid = main.TblCheckDataGridView
                   Pick(main.CmbCheckBook, "Chéquier A - BNP")
                   Assert.Equal("0000001", grid.Rows(0).Cells(1).Value)
                   For Each c As Integer In {4, 6, 7} ' a filled cheque's cells, clicked without a change
                       grid.CurrentCell = grid.Rows(1).Cells(c)
                   Next

                   grid.CurrentCell = grid.Rows(0).Cells(4)
                   grid.BeginEdit(True)
                   ' The suggestions are the beneficiaries of every S0001 cheque, sorted. They
                   ' include Durand from chequebook B and exclude the other company's "Autre".
                   Assert.Equal({"Dupont", "Durand", "Martin"}, CType(grid.EditingControl, TextBox).AutoCompleteCustomSource.Cast(Of String))

                   grid.CurrentCell = grid.Rows(0).Cells(7)
                   grid.BeginEdit(True)
                   Assert.Equal(AutoCompleteMode.None, CType(grid.EditingControl, TextBox).AutoCompleteMode) ' suggestions: beneficiary only
                   ' Eight typed digits are expected to be reformatted as dd/MM/yyyy.
                   grid.EditingControl.Text = "15032025"
                   Assert.Equal("15/03/2025", grid.EditingControl.Text)

                   grid.CurrentCell = grid.Rows(0).Cells(6)
                   grid.BeginEdit(True)
                   grid.EditingControl.Text = "150"
                   ' Typing an amount on the blank cheque is expected to set its status to
                   ' Encaissé straight away.
                   Assert.Equal("Encaissé", grid.Rows(0).Cells(3).Value)

                   Press(main, Keys.Control Or Keys.S)
                   Assert.Equal("Nombre des chèques : 3", main.LblNbrChecks.Text)
                   Dim row = main.CheckbookTrackingDataSet.TblCheck.Single(Function(r) r.numcheck = "0000001")
                   Assert.Equal(150D, row.mntcheck)
                   ' The one date typed is expected in both the cheque date and the due date once
                   ' saved.
                   Assert.Equal(New Date(2025, 3, 15), row.datecheck)
                   Assert.Equal(New Date(2025, 3, 15), row.echdate)
                   Assert.Equal("Encaissé", row.statut)

                   grid.CurrentCell = grid.Rows(2).Cells(6)
                   grid.BeginEdit(True)
                   ' Clearing cheque 0000003's amount of 200 turns it back to Vierge. The total
                   ' becomes 150 + 100.5 = 250.5.
                   grid.EditingControl.Text = ""
                   Ui.AnswerMessage(DialogResult.OK) ' an error box, should one come
                   Press(main, Keys.Control Or Keys.S)
                   Assert.Empty(Ui.Messages)
                   Assert.Equal("Nombre des chèques : 3", main.LblNbrChecks.Text)
                   Assert.StartsWith("Total : 250,500", main.LblTotal.Text)
                   row = main.CheckbookTrackingDataSet.TblCheck.Single(Function(r) r.numcheck = "0000003")
                   Assert.True(row.IsmntcheckNull())
                   Assert.Equal("Vierge", row.statut)

                   grid.CurrentCell = grid.Rows(2).Cells(8)
                   grid.BeginEdit(True)
                   ' An impossible date; the save is expected to report a single insert/commit
                   ' error.
                   grid.EditingControl.Text = "31/02/2025"
                   For i = 1 To 6 : Ui.AnswerMessage(DialogResult.OK) : Next ' one for each time the save ends the edit, so a repeated box fails instead of waiting
                   main.TblCheckBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal({"Attention,erreur d'insertion ou commit..."}, Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickChequeFindsAChequeByNumberAndSavesIt()
        Ui.Run(Sub()
                   Seed()
                   Login("admin", "admin")
                   Dim unknown As String() = Nothing
                   ' The quick-cheque dialog is modal, so its steps are queued before the main
                   ' window's button opens it. Typing a number loads that cheque's fields.
                   Ui.AnswerDialog(Of FrmQuickCheck)(Sub(q)
                                                         q.TxtNumCheck.Text = "0000002"
                                                         Assert.Equal("Dupont", q.BeneficiaireTextBox.Text)
                                                         Assert.Equal("100,500", q.MntcheckTextBox.Text)
                                                         q.BeneficiaireTextBox.Focus()
                                                         q.BeneficiaireTextBox.Text = "Leroy"
                                                         ' Moving focus off the edited box lets its binding
                                                         ' write the value to the row before the save.
                                                         q.TxtComment.Focus()
                                                         q.TblCheckBindingNavigatorSaveItem.PerformClick()
                                                         q.MntcheckTextBox.Focus()
                                                         q.MntcheckTextBox.Text = "260"
                                                         Press(q, Keys.Control Or Keys.S)
                                                         ' An unknown number is expected to blank the status,
                                                         ' beneficiary and amount.
                                                         q.TxtNumCheck.Text = "9999999"
                                                         unknown = {q.StatutComboBox.Text, q.BeneficiaireTextBox.Text, q.MntcheckTextBox.Text}
                                                         q.CmdExit.PerformClick()
                                                     End Sub)
                   Forms.FrmCheckbookTracking.CmdQuickCheck.PerformClick()
                   Dim checks As New CheckbookTrackingDataSet.TblCheckDataTable
                   ' A new table adapter reads the rows back from the database, so the assertions
                   ' check what was saved rather than the dialog's in-memory data.
                   Call New CheckbookTrackingDataSetTableAdapters.TblCheckTableAdapter().Fill(checks)
                   Assert.Equal("Leroy", checks.Single(Function(r) r.numcheck = "0000002").beneficiaire)
                   Assert.Equal(260D, checks.Single(Function(r) r.numcheck = "0000002").mntcheck)
                   Assert.Equal({"", "", ""}, unknown)
               End Sub)
    End Sub

    <Fact>
    Public Sub AdvancedSearchFindsByNumberBeneficiaryAndAmountRange()
        Ui.Run(Sub()
                   Seed()
                   Login("admin", "admin")
                   Dim main = Forms.FrmCheckbookTracking
                   ' Each search queues the dialog's steps and then opens it from the menu. OK
                   ' applies the criteria to the main grid and Exit closes the dialog. An empty
                   ' beneficiary leaves that combo untouched.
                   Dim search = Sub(number As String, benif As String, low As String, high As String)
                                    Ui.AnswerDialog(Of FrmAdvancedSearch)(Sub(f)
                                                                              f.TxtNumCheck.Text = number
                                                                              If benif <> "" Then f.CmbBenif.Text = benif
                                                                              f.TxtMnt1.Text = low
                                                                              f.TxtMnt2.Text = high
                                                                              f.BtnOK.PerformClick()
                                                                              f.BtnExit.PerformClick()
                                                                          End Sub)
                                    main.ToolStripMenuItem4.PerformClick()
                                End Sub
                   search("0000003", "", "", "")
                   Assert.Equal("Nombre des chèques : 1", main.LblNbrChecks.Text)
                   Assert.StartsWith("Total : 200,000", main.LblTotal.Text)
                   search("", "Dupont", "", "")
                   Assert.Equal("Nombre des chèques : 1", main.LblNbrChecks.Text)
                   Assert.StartsWith("Total : 100,500", main.LblTotal.Text)
                   ' The 60 to 250 range keeps 100.5 and 200, totalling 300.5. Durand's 50 is
                   ' below the range, and the 70 belongs to the other company.
                   search("", "", "60", "250")
                   Assert.Equal("Nombre des chèques : 2", main.LblNbrChecks.Text)
                   Assert.StartsWith("Total : 300,500", main.LblTotal.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SwitchingCompanyShowsTheOtherCompanysChequebooks()
        Ui.Run(Sub()
                   Seed()
                   Login("admin", "admin")
                   Dim main = Forms.FrmCheckbookTracking
                   Ui.AnswerDialog(Of FrmSwitchCompany)(Sub(f)
                                                            ' The company list must be tall enough to show more
                                                            ' than three items.
                                                            Assert.True(f.CmbCompany.Height > 3 * f.CmbCompany.ItemHeight, "la liste des sociétés se voit")
                                                            f.CmbCompany.SelectedIndex = f.CmbCompany.FindStringExact("Autre Société")
                                                            f.BtnSwitch.PerformClick()
                                                        End Sub)
                   main.ToolStripMenuItem3.PerformClick()
                   Assert.Equal("Autre Société", main.LblCompany.Text)
                   Assert.Equal({"Chéquier C - BNP"}, main.CmbCheckBook.Items.Cast(Of DataRowView).Select(Function(r) r("SLIB")))
                   ' The year list is rebuilt from the new company's chequebooks, which gives 2026
                   ' only.
                   Assert.Equal({"Totalité", "2026"}, main.CmbDate.Items.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowSavesTheSettingsThatTheNextStartRestores()
        ' The settings file sits beside the test binaries and is deleted in Finally so other tests
        ' start without it.
        Dim log As String = AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"
        Try
            Ui.Run(Sub()
                       Login("admin", "admin")
                       Settings.default_statut = "Instance"
                       Forms.FrmCheckbookTracking.Close()
                       Application.DoEvents()
                       ' Closing the window is expected to write the company and status between
                       ' pipes.
                       Assert.Contains("|Ma Société|Instance|", File.ReadAllText(log))

                       ' Both values are changed in memory first, so the assertions after Start
                       ' prove they were read back from the file.
                       Settings.default_statut = "Encaissé"
                       Settings.default_company = ""
                       Start()
                       Assert.Equal("Instance", Settings.default_statut)
                       Assert.Equal("Ma Société", Settings.default_company)
                       Assert.Equal("C:\CHECKBOOKTRACKING", Settings.str_startup_path)
                   End Sub)
        Finally
            File.Delete(log)
        End Try
    End Sub

    <Fact>
    Public Sub EveryFirstCommitFormOpens()
        Ui.Run(Sub()
                   Seed()
                   Login("admin", "admin")
                   For Each name As String In {"FrmAdmin", "FrmAdvancedSearch", "FrmBank", "FrmCheckBook", "FrmCheckbookTracking", "FrmFilterRptChecksStatut",
                                               "FrmReportChecksStatut", "FrmFilterRptChecksRapproches", "FrmReportChecksRapproches", "FrmFilterRptChecksEcheancier", "FrmReportChecksEcheancier", "FrmQuickCheck", "FrmSaveBank", "FrmSaveCheckBook", "FrmStatut", "FrmSwitchCompany"}
                       ' CallByName reads the form property by name, giving the same instance the
                       ' application uses.
                       Dim f As Form = CType(CallByName(Forms, name, CallType.Get), Form)
                       f.Show()
                       Application.DoEvents()
                       Assert.True(f.Visible, name)
                       If name = "FrmBank" OrElse name = "FrmCheckBook" Then f.Close() ' a stray double-click on their grid would open an edit dialog
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AStartAfterFrmAdminAsksForTheDatabaseFolder()
        Dim log As String = AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"
        ' The folder offered first (Desktop) is the test's bin folder, which holds a database.
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        ' Points the Desktop folder at the bin folder on systems that read XDG_DESKTOP_DIR; the
        ' variable is cleared in Finally.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", folder)
        Try
            Ui.Run(Sub()
                       ' The current settings are written to the file Start reads back.
                       Sauve_Param_Global()
                       File.WriteAllText(log, strSauveParam)
                       ' A non-empty edit_db_location is expected to make Start open a folder
                       ' dialog. The handler picks the first tree node, which is the offered
                       ' folder, and accepts it.
                       Settings.edit_db_location = "edit_db_location"
                       Ui.AnswerDialog(Of Form)(Sub(f)
                                                    Dim tree = f.Controls.OfType(Of TreeView).Single()
                                                    tree.SelectedNode = tree.Nodes(0)
                                                    f.AcceptButton.PerformClick()
                                                End Sub)
                       Start()
                       Assert.Equal(folder, Settings.str_db_path)
                       ' After the folder is chosen, the flag is expected to be cleared, so the
                       ' next start does not ask again.
                       Assert.True(String.IsNullOrEmpty(Settings.edit_db_location))
                   End Sub)
        Finally
            Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Nothing)
            File.Delete(log)
            ' Settings.Reset undoes the in-memory changes so later tests start from the defaults.
            Settings.Reset()
        End Try
    End Sub

End Class
