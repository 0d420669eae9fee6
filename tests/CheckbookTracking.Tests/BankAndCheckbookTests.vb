''' <summary>FrmBank/FrmSaveBank and FrmCheckBook/FrmSaveCheckBook, through their own handlers.</summary>
Public Class BankAndCheckbookTests

    ''' <summary>
    ''' The '?' parameters are bound in the order the values are given; ExecuteScalar returns the
    ''' first column of the first row, and the Using disposes the command on return.
    ''' </summary>
    Private Shared Function Sql(text As String, ParamArray values As Object()) As Object
        Using cmd = OleDb("OleDbCommand", text, sqlcon)
            For Each v In values : cmd.Parameters.AddWithValue("?", v) : Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Each row becomes its cells' formatted values joined by commas, and rows are joined by
    ''' semicolons, so two rows read as "1,label;2,label"; prefixing "" turns a null value into
    ''' empty text.
    ''' </summary>
    Private Shared Function Rows(grid As DataGridView) As String
        Return String.Join(";", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) "" & c.FormattedValue))))
    End Function

    ''' <summary>
    ''' A 2×2 bitmap saved as PNG under a GUID name in the temp folder gives a real image file whose
    ''' bytes can be compared with what the database stores.
    ''' </summary>
    Private Shared Function Png() As String
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        Using b As New Drawing.Bitmap(2, 2)
            b.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ''' <summary>Fills the next dialog and clicks its CmdSave once the helper's handler has returned
    ''' (clicked inside it, the "Etes-vous sûr" box would wait for an answer that never comes).</summary>
    Private Shared Sub Save(Of T As Form)(fill As Action(Of T))
        Ui.AnswerDialog(Of T)(Sub(d)
                                  fill(d)
                                  ' Controls.Find with False searches only the dialog's direct
                                  ' children, and (0) throws if no CmdSave is found there.
                                  d.BeginInvoke(New MethodInvoker(AddressOf CType(d.Controls.Find("CmdSave", False)(0), Button).PerformClick))
                              End Sub)
        ' Answers are queued in the order the boxes appear, Yes for the confirmation then OK for
        ' the result, so Messages(0) is the confirmation and Messages(1) the success or error text
        ' the tests check.
        Ui.AnswerMessage(DialogResult.Yes)
        Ui.AnswerMessage(DialogResult.OK)
    End Sub

    Private Shared Function OpenBanks(ParamArray labels As String()) As FrmBank
        ' Labels are inserted in argument order into an empty table, so the tests expect codes 1,
        ' 2 and so on in that order.
        For Each label In labels : Sql("insert into TblBanc(libbanc) values(?)", label) : Next
        Forms.FrmBank.Show()
        ' DoEvents runs pending window messages so anything the form queued while showing is done
        ' before the grid is read.
        Application.DoEvents()
        Return Forms.FrmBank
    End Function

    Private Shared Sub SelectRow(grid As DataGridView, index As Integer)
        ' Setting CurrentCell moves the grid's current row, which Edit, Delete and the
        ' default-bank button act on.
        grid.CurrentCell = grid.Rows(index).Cells(0)
    End Sub

    <Fact>
    Public Sub BanksAreListed()
        Ui.Run(Sub()
                   Dim f = OpenBanks("BNP", "CIC")
                   Assert.Equal("1,BNP;2,CIC", Rows(f.TblBancDataGridView))
               End Sub)
    End Sub

    <Fact>
    Public Sub BanksAreSearchedByCodeAndByLabel()
        Ui.Run(Sub()
                   Dim f = OpenBanks("BNP Paribas", "Crédit Agricole", "Crédit du Nord", "La Banque Postale")
                   f.CmbSearchBy.SelectedIndex = 0
                   f.TxtSearch.Text = "2"
                   ' Search field 0 is the code: '2' leaves only the second bank.
                   Assert.Equal("2,Crédit Agricole", Rows(f.TblBancDataGridView))
                   f.CmbSearchBy.SelectedIndex = 1
                   ' Each tuple is a match-mode button, the text typed and the rows expected:
                   ' starts-with gives rows 2 and 3, whose labels share that first word, contains
                   ' gives 4, exact full label gives 1, ends-with gives 3.
                   For Each search In {(f.StartWithRadioButton, "Crédit", "2,Crédit Agricole;3,Crédit du Nord"), (f.ContainsRadioButton, "Banque", "4,La Banque Postale"),
                                       (f.ContainsExactRadioButton, "BNP Paribas", "1,BNP Paribas"), (f.EndWithRadioButton, "Nord", "3,Crédit du Nord")}
                       ' The mode is set before the text because the grid is filtered when the
                       ' text changes, which each assertion straight after the assignment relies
                       ' on.
                       search.Item1.Checked = True
                       f.TxtSearch.Text = search.Item2
                       Assert.Equal(search.Item3, Rows(f.TblBancDataGridView))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ABankIsAddedWithItsLogo()
        Ui.Run(Sub()
                   Dim f = OpenBanks()
                   Dim logo As String = Png()
                   Save(Of FrmSaveBank)(Sub(d)
                                            d.TxtLibelle.Text = "BNP"
                                            ' The logo path goes into BtnBank.Tag, from which the
                                            ' save takes the image file, so no file dialog is
                                            ' needed.
                                            d.BtnBank.Tag = logo
                                        End Sub)
                   f.CmdAdd.PerformClick()
                   ' The first bank added to an empty table gets code 1.
                   Assert.Equal("Banque ajoutée avec succès" & vbNewLine & "Code Banque : 1", Ui.Messages(1))
                   Assert.Equal("1,BNP", Rows(f.TblBancDataGridView))
                   Assert.Equal(File.ReadAllBytes(logo), Sql("select logo_banc from TblBanc where idbanc=1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ABankIsEditedAndItsChequesRenamed()
        Ui.Run(Sub()
                   Sql("insert into TblCheckbook(libcheckbook) values('C')")
                   ' The first cheque carries bank 2's label and the second bank 1's, so renaming
                   ' bank 2 must change only the first, giving the new label then the untouched
                   ' one.
                   Sql("insert into TblCheck(idcheckbook,numcheck,libbanc) values(1,'1','CIC'),(1,'2','BNP')")
                   Dim f = OpenBanks("BNP", "CIC")
                   ' Row index 1 is the second bank, code 2.
                   SelectRow(f.TblBancDataGridView, 1)
                   Dim logo As String = Png()
                   Save(Of FrmSaveBank)(Sub(d)
                                            d.TxtLibelle.Text = "CIC Ouest"
                                            d.BtnBank.Tag = logo
                                        End Sub)
                   f.CmdEdit.PerformClick()
                   Assert.Equal("Banque modifiée avec succès", Ui.Messages(1))
                   Assert.Equal("1,BNP;2,CIC Ouest", Rows(f.TblBancDataGridView))
                   Assert.Equal(File.ReadAllBytes(logo), Sql("select logo_banc from TblBanc where idbanc=2"))
                   Assert.Equal("CIC Ouest|BNP", Sql("select group_concat(libbanc,'|') from TblCheck"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheDefaultBankIsSet()
        Ui.Run(Sub()
                   Dim f = OpenBanks("BNP", "CIC")
                   SelectRow(f.TblBancDataGridView, 1)
                   ' The chosen bank's label is stored as the default and also shown as the
                   ' button's text.
                   f.CmdDefaultBank.PerformClick()
                   Assert.Equal("CIC", Settings.default_bank)
                   Assert.Equal("CIC", f.CmdDefaultBank.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingTheDefaultBankClearsTheSetting()
        Ui.Run(Sub()
                   ' The default is set before the form opens, so deleting that bank must clear
                   ' it; Yes answers the delete confirmation and OK the success message.
                   Settings.default_bank = "CIC"
                   Dim f = OpenBanks("BNP", "CIC")
                   SelectRow(f.TblBancDataGridView, 1)
                   Ui.AnswerMessage(DialogResult.Yes)
                   Ui.AnswerMessage(DialogResult.OK)
                   f.CmdDelete.PerformClick()
                   Assert.Equal("Banque supprimée avec succès", Ui.Messages(1))
                   Assert.Equal("1,BNP", Rows(f.TblBancDataGridView))
                   ' Prefixing "" lets both an empty and a null setting pass.
                   Assert.Equal("", "" & Settings.default_bank)
               End Sub)
    End Sub

    <Fact>
    Public Sub ABankWithoutLabelIsRefused()
        Ui.Run(Sub()
                   Dim f = OpenBanks()
                   Dim errorText As String = Nothing
                   Ui.AnswerDialog(Of FrmSaveBank)(Sub(d)
                                                       ' A single space counts as empty, so the label is
                                                       ' checked after trimming; the error is read from the
                                                       ' ErrorProvider while the dialog is still open, and
                                                       ' Cancel closes it with no confirmation box.
                                                       d.TxtLibelle.Text = " "
                                                       d.CmdSave.PerformClick()
                                                       errorText = d.ErrorProvider1.GetError(d.TxtLibelle)
                                                       d.CmdCancel.PerformClick()
                                                   End Sub)
                   ' With no banks there is no current row, so Edit is disabled.
                   Assert.False(f.CmdEdit.Enabled)
                   f.CmdAdd.PerformClick()
                   Assert.Equal("Ajouter le libellé", errorText)
                   ' count(*) comes back as a 64-bit integer, so the expected value is written 0L
                   ' for Assert.Equal to match its type.
                   Assert.Equal(0L, Sql("select count(*) from TblBanc"))
               End Sub)
    End Sub

    ' ---- Chequebooks ----

    Private Shared Sub AddCheckbook(label As String, bank As Integer, nbr As Integer, first As Integer, cloture As String, company As String, ParamArray statuts As String())
        ' The last number is first + nbr - 1, e.g. 100 + 50 - 1 = 149; values fill the '?' marks
        ' in order, so the argument order must follow the column list.
        Sql("insert into TblCheckbook(libcheckbook,idbanc,datecheckbook,nbrcheck,firstcheck,lastcheck,cloture,cod_soc) values(?,?,'14/12/2026',?,?,?,?,?)", label, bank, nbr, first, first + nbr - 1, cloture, company)
        ' max(idcheckbook) is taken as the checkbook just inserted.
        Dim id = Sql("select max(idcheckbook) from TblCheckbook")
        For i As Integer = 0 To statuts.Length - 1
            ' One cheque per status, numbered from first, with the bank label copied from TblBanc:
            ' book 1 gets cheques 1 Vierge and 2 Encaissé, book 2 gets 100 and 101 both Vierge,
            ' book 3 none.
            Sql("insert into TblCheck(idcheckbook,numcheck,libbanc,statut,cod_soc) values(?,?,(select libbanc from TblBanc where idbanc=?),?,?)", id, first + i, bank, statuts(i), company)
        Next
    End Sub

    Private Shared Function OpenCheckbooks() As FrmCheckBook
        ' Bank codes 1 and 2, then books 1 to 3, the third under company S0002.
        Sql("insert into TblBanc(libbanc) values('BNP'),('CIC')")
        AddCheckbook("Chéquier Pro", 1, 25, 1, "Non", "S0001", "Vierge", "Encaissé")
        AddCheckbook("Chéquier Perso", 2, 50, 100, "Oui", "S0001", "Vierge", "Vierge")
        AddCheckbook("Autre société", 1, 25, 500, "Non", "S0002")
        ' The main window's company tag selects whose books are listed, so book 3 of S0002 stays
        ' hidden.
        Forms.FrmCheckbookTracking.LblCompany.Tag = "S0001"
        Forms.FrmCheckBook.Show()
        Application.DoEvents()
        Return Forms.FrmCheckBook
    End Function

    <Fact>
    Public Sub TheCompanysCheckbooksAreListed()
        Ui.Run(Sub()
                   Dim f = OpenCheckbooks()
                   ' Columns are code, label, bank code, bank label, date, count, first, last and
                   ' closed flag; book 2's last number is 100 + 50 - 1 = 149.
                   Assert.Equal("1,Chéquier Pro,1,BNP,14/12/2026,25,1,25,Non;2,Chéquier Perso,2,CIC,14/12/2026,50,100,149,Oui", Rows(f.V_CHECKBOOKDataGridView))
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckbooksAreSearchedByEachField()
        Ui.Run(Sub()
                   Dim f = OpenCheckbooks()
                   ' Value i matches only book 2 in search field i, in column order from code to
                   ' closed flag; the text is cleared after each search to show the full list
                   ' again.
                   Dim searches = {"2", "Perso", "2", "CIC", "50", "100", "149", "Oui"}
                   For i As Integer = 0 To searches.Length - 1
                       f.CmbSearchBy.SelectedIndex = i
                       f.TxtSearch.Text = searches(i)
                       Assert.Equal("2", String.Join(";", f.V_CHECKBOOKDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).FormattedValue)))
                       f.TxtSearch.Text = Nothing
                   Next
                   ' The other company's checkbook (3, BNP, "Autre société") is never found.
                   For Each search In {(2, "1", "1"), (3, "BNP", "1"), (1, "Autre", "")}
                       f.CmbSearchBy.SelectedIndex = search.Item1
                       f.TxtSearch.Text = search.Item2
                       Assert.Equal(search.Item3, String.Join(";", f.V_CHECKBOOKDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).FormattedValue)))
                       f.TxtSearch.Text = Nothing
                   Next
                   ' A search with no match leaves no current row, so Edit is disabled.
                   f.TxtSearch.Text = "Aucun"
                   Assert.False(f.CmdEdit.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ACheckbookIsAddedWithItsBlankCheques()
        Ui.Run(Sub()
                   ' With a default bank set, the dialog opens with it already chosen, which bank
                   ' records.
                   Settings.default_bank = "CIC"
                   Dim f = OpenCheckbooks()
                   Dim bank As String = Nothing, last As String = Nothing
                   Save(Of FrmSaveCheckBook)(Sub(d)
                                                 bank = d.CmbBank.Text
                                                 d.TxtCheckBook.Text = "Nouveau"
                                                 d.CmbNbrChecks.Text = "25"
                                                 ' The last number is first + count - 1 kept at the
                                                 ' first's width: 991 + 25 - 1 = 1015, padded to
                                                 ' seven digits as 0001015.
                                                 d.TxtFirstCheck.Text = "0000991"
                                                 last = d.TxtLastCheck.Text
                                             End Sub)
                   f.CmdAdd.PerformClick()
                   Assert.Equal("CIC", bank)
                   Assert.Equal("0001015", last)
                   ' Three books exist, so the new one gets code 4.
                   Assert.Equal("Chéquier ajouté avec succès" & vbNewLine & "Code Chéquier : 4", Ui.Messages(1))
                   ' Bank code 2 comes from the default, today's date is stored as short date
                   ' text, the book is open and belongs to S0001 from the main window's tag.
                   Assert.Equal("Nouveau|2|" & Today.ToShortDateString & "|25|0000991|0001015|Non|S0001", Sql("select libcheckbook||'|'||idbanc||'|'||datecheckbook||'|'||nbrcheck||'|'||firstcheck||'|'||lastcheck||'|'||cloture||'|'||cod_soc from TblCheckbook where idcheckbook=4"))
                   ' Cheques run 0000991 to 0001015, each blank and with the book's bank and
                   ' company; ordering numcheck as text matches numeric order because all share
                   ' seven digits.
                   Dim numbers = Enumerable.Range(991, 25).Select(Function(n) n.ToString("0000000") & " CIC Vierge S0001")
                   Assert.Equal(String.Join(";", numbers), Sql("select group_concat(numcheck||' '||libbanc||' '||statut||' '||cod_soc,';') from (select * from TblCheck where idcheckbook=4 order by numcheck)"))
                   Assert.Equal(3, f.V_CHECKBOOKDataGridView.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ACheckbookWithLongChequeNumbersIsAdded()
        Ui.Run(Sub()
                   Dim f = OpenCheckbooks()
                   Dim lasts As New List(Of String)
                   Save(Of FrmSaveCheckBook)(Sub(d)
                                                 d.TxtCheckBook.Text = "Nouveau"
                                                 d.CmbBank.Text = "BNP"
                                                 d.TxtFirstCheck.Text = "12345678901"
                                                 d.CmbNbrChecks.Text = "25"
                                                 ' Mono raises no TextChanged for a DropDownList's selection, which .NET does.
                                                 GetType(Control).GetMethod("OnTextChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d.CmbNbrChecks, {EventArgs.Empty})
                                                 ' 12345678901 + 24 = 12345678925, already past the
                                                 ' Integer range.
                                                 lasts.Add(d.TxtLastCheck.Text)
                                                 ' A 20-digit first number: 98765432109876543210 + 24
                                                 ' = 98765432109876543234, past even Long's 19-digit
                                                 ' range, and the last number must still come out
                                                 ' exact.
                                                 d.TxtFirstCheck.Text = "98765432109876543210"
                                                 lasts.Add(d.TxtLastCheck.Text)
                                             End Sub)
                   f.CmdAdd.PerformClick()
                   Assert.Equal({"12345678925", "98765432109876543234"}, lasts)
                   Assert.Equal("Chéquier ajouté avec succès" & vbNewLine & "Code Chéquier : 4", Ui.Messages(1))
                   ' The saved book uses the last first number typed; min and max compare as text,
                   ' which here matches numeric order because all 25 numbers have 20 digits.
                   Assert.Equal("25|98765432109876543210|98765432109876543234", Sql("select count(*)||'|'||min(numcheck)||'|'||max(numcheck) from TblCheck where idcheckbook=4"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheNewCheckbookAndBankGetTheirOwnCodeWhileAnotherIsAdded()
        Ui.Run(Sub()
                   Dim f = OpenCheckbooks()
                   ' Another user's checkbook and bank are added just after this one's.
                   Sql("create trigger autre_chequier after insert on TblCheckbook when new.cod_soc = 'S0001' begin insert into TblCheckbook(libcheckbook,cod_soc) values('Autre poste','S0002'); end")
                   Sql("create trigger autre_banque after insert on TblBanc when new.libbanc <> 'Autre poste' begin insert into TblBanc(libbanc) values('Autre poste'); end")
                   Save(Of FrmSaveCheckBook)(Sub(d)
                                                 d.TxtCheckBook.Text = "Nouveau"
                                                 d.CmbBank.Text = "BNP"
                                                 d.CmbNbrChecks.Text = "25"
                                                 d.TxtFirstCheck.Text = "1"
                                             End Sub)
                   f.CmdAdd.PerformClick()
                   Assert.Equal("Chéquier ajouté avec succès" & vbNewLine & "Code Chéquier : 4", Ui.Messages(1))
                   ' All 25 cheques must go to book 4 and none to 5, so the cheques follow the
                   ' book actually inserted rather than the latest row.
                   Assert.Equal("4:25", Sql("select group_concat(idcheckbook||':'||n) from (select idcheckbook, count(*) n from TblCheck where idcheckbook>2 group by idcheckbook)"))
                   Dim b = OpenBanks()
                   ' The label holds an apostrophe, which would end a quoted SQL literal if pasted
                   ' into the text.
                   Save(Of FrmSaveBank)(Sub(d) d.TxtLibelle.Text = "Crédit d'Épargne")
                   b.CmdAdd.PerformClick()
                   ' Banks 1 and 2 exist, the new one is 3 and the trigger's row 4; Messages(2)
                   ' and (3) are this save's confirmation and result.
                   Assert.Equal("Banque ajoutée avec succès" & vbNewLine & "Code Banque : 3", Ui.Messages(3))
                   Assert.Equal("Crédit d'Épargne", Sql("select libbanc from TblBanc where idbanc=3"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AFailedChequeWriteIsShownNotReportedAsSuccess()
        Ui.Run(Sub()
                   Dim f = OpenCheckbooks()
                   ' refus aborts the fifth cheque insert of a book starting at 1; verrou aborts
                   ' any change to a cheque's bank label, which both a book's bank change and a
                   ' bank rename make.
                   Sql("create trigger refus before insert on TblCheck when new.numcheck = '5' begin select raise(abort, 'Chèque refusé'); end")
                   Sql("create trigger verrou before update of libbanc on TblCheck begin select raise(abort, 'Chèque verrouillé'); end")
                   Save(Of FrmSaveCheckBook)(Sub(d)
                                                 d.TxtCheckBook.Text = "Nouveau"
                                                 d.CmbBank.Text = "BNP"
                                                 d.CmbNbrChecks.Text = "25"
                                                 d.TxtFirstCheck.Text = "1"
                                             End Sub)
                   ' The save dialog comes up once more after the failure, and this second handler
                   ' cancels it.
                   Ui.AnswerDialog(Of FrmSaveCheckBook)(Sub(d) d.CmdCancel.PerformClick())
                   f.CmdAdd.PerformClick()
                   ' The error text takes the place of the success message.
                   Assert.Contains("Chèque refusé", Ui.Messages(1))
                   SelectRow(f.V_CHECKBOOKDataGridView, 0)
                   ' Book 1 moves to bank 2, which rewrites its cheques' bank label and so hits
                   ' verrou.
                   Save(Of FrmSaveCheckBook)(Sub(d) d.CmbBank.Text = "CIC")
                   Ui.AnswerDialog(Of FrmSaveCheckBook)(Sub(d) d.CmdCancel.PerformClick())
                   f.CmdEdit.PerformClick()
                   Assert.Contains("Chèque verrouillé", Ui.Messages(3))
                   Dim b = OpenBanks()
                   SelectRow(b.TblBancDataGridView, 1)
                   Save(Of FrmSaveBank)(Sub(d) d.TxtLibelle.Text = "CIC Ouest")
                   Ui.AnswerDialog(Of FrmSaveBank)(Sub(d) d.CmdCancel.PerformClick())
                   b.CmdEdit.PerformClick()
                   Assert.Contains("Chèque verrouillé", Ui.Messages(5))
                   ' Three saves, each giving a confirmation and an error, make six messages with
                   ' no success among them.
                   Assert.Equal(6, Ui.Messages.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ACheckbookIsEditedAndItsBankPushedOntoItsCheques()
        Ui.Run(Sub()
                   Dim f = OpenCheckbooks()
                   SelectRow(f.V_CHECKBOOKDataGridView, 0)
                   Save(Of FrmSaveCheckBook)(Sub(d)
                                                 d.TxtCheckBook.Text = "Pro 2"
                                                 d.CmbBank.Text = "CIC"
                                                 ' The date is then stored as day/month/year text, as
                                                 ' the next assertion shows.
                                                 d.DTP1.Value = New Date(2027, 1, 5)
                                                 d.CmbCloture.Text = "Oui"
                                             End Sub)
                   f.CmdEdit.PerformClick()
                   Assert.Equal("Chéquier modifié avec succès", Ui.Messages(1))
                   Assert.Equal("Pro 2|2|05/01/2027|25|1|25|Oui", Sql("select libcheckbook||'|'||idbanc||'|'||datecheckbook||'|'||nbrcheck||'|'||firstcheck||'|'||lastcheck||'|'||cloture from TblCheckbook where idcheckbook=1"))
                   ' Both cheques of book 1 now carry the new bank's label.
                   Assert.Equal("CIC,CIC", Sql("select group_concat(libbanc) from TblCheck where idcheckbook=1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ACheckbookIsDeletedOnlyWhileAllItsChequesAreBlank()
        Ui.Run(Sub()
                   Dim f = OpenCheckbooks()
                   SelectRow(f.V_CHECKBOOKDataGridView, 0)
                   ' Book 1 has a cashed cheque, so deletion is refused with a single message and
                   ' no confirmation, hence only OK is queued.
                   Ui.AnswerMessage(DialogResult.OK)
                   f.CmdDelete.PerformClick()
                   Assert.Equal("Vous pouvez pas supprimer ce chéquier", Ui.Messages(0))
                   SelectRow(f.V_CHECKBOOKDataGridView, 1)
                   ' Book 2's cheques are all blank: Yes confirms and OK answers the success
                   ' message, which lands at Messages(2) after the confirmation.
                   Ui.AnswerMessage(DialogResult.Yes)
                   Ui.AnswerMessage(DialogResult.OK)
                   f.CmdDelete.PerformClick()
                   Assert.Equal("Chéquier supprimé avec succès", Ui.Messages(2))
                   Assert.Equal("1|3", Sql("select group_concat(idcheckbook,'|') from TblCheckbook"))
                   Assert.Equal(0L, Sql("select count(*) from TblCheck where idcheckbook=2"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingRefreshesTheMainWindowsCheckbookList()
        Ui.Run(Sub()
                   Dim f = OpenCheckbooks()
                   ' Closing refreshes the main window: its book list shows label - bank for
                   ' company S0001 only, and the date list has the all-dates entry plus the one
                   ' year found in the book dates.
                   f.CmdExit.PerformClick()
                   With Forms.FrmCheckbookTracking
                       Assert.Equal({"Chéquier Pro - BNP", "Chéquier Perso - CIC"}, .VCHECKBOOKLIBBindingSource.Cast(Of DataRowView).Select(Function(r) r("SLIB")))
                       Assert.Equal({"Totalité", "2026"}, .CmbDate.Items.Cast(Of Object))
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub ACheckbookWithAnEmptyFieldIsRefused()
        Ui.Run(Sub()
                   Dim f = OpenCheckbooks()
                   Dim errors As New List(Of String)
                   Ui.AnswerDialog(Of FrmSaveCheckBook)(Sub(d)
                                                            ' Each Save click reports the first empty field; its
                                                            ' error is read, that field filled and the next
                                                            ' click moves on, so the errors come in validation
                                                            ' order: label, bank, count, first number.
                                                            Dim fields As Control() = {d.TxtCheckBook, d.CmbBank, d.CmbNbrChecks, d.TxtFirstCheck}
                                                            Dim values = {"Nouveau", "BNP", "25", "1"}
                                                            For i As Integer = 0 To 3
                                                                d.CmdSave.PerformClick()
                                                                errors.Add(d.ErrorProvider1.GetError(fields(i)))
                                                                fields(i).Text = values(i)
                                                            Next
                                                            d.CmdCancel.PerformClick()
                                                        End Sub)
                   f.CmdAdd.PerformClick()
                   Assert.Equal({"Ajouter le libellé", "Ajouter la banque", "Ajouter le nombre des chèques", "Ajouter le premier chèque"}, errors)
                   ' Only the three books from setup remain, so nothing was saved.
                   Assert.Equal(3L, Sql("select count(*) from TblCheckbook"))
               End Sub)
    End Sub

End Class
