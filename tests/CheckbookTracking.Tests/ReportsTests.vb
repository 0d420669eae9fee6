Imports Microsoft.Reporting.WinForms

''' <summary>
''' Exercises the three report filter screens (by status, unreconciled, by due date) by driving them
''' as a user would, over the shared OLE DB connection. Each test seeds banks, chequebooks and
''' cheques, sets the screen's check boxes and combos, clicks the validate button and reads the
''' report window that opens. Seed and Cheque write through sqlcon and set the main window's company
''' and user labels, which the report headers then quote. Report registers its handler with
''' Ui.AnswerDialog before it clicks, so the modal report is read and closed from inside the click.
''' Books reads a screen's chequebook combo to check how the year and bank boxes narrow it.
''' </summary>
Public Class ReportsTests

    ''' <summary>Banks BNP and LCL; chequebooks 1 (BNP 2025), 2 (BNP 2024), 3 (LCL 2025); the main window's company and user.</summary>
    Private Shared Sub Seed()
        ' Seed reuses the shared mycommand, so its connection is set first. Parameters are cleared
        ' after each execute because OleDb matches '?' placeholders by position, and leftover
        ' values would shift the next statement's bindings.
        mycommand.Connection = sqlcon
        For Each b In {"BNP", "LCL"}
            mycommand.CommandText = "insert into TblBanc(libbanc) values(?)"
            mycommand.Parameters.AddWithValue("?", b)
            mycommand.ExecuteNonQuery()
            mycommand.Parameters.Clear()
        Next
        ' Each entry is "letter,bank id,date" split on commas. For example, "A,1,02/03/2025" gives
        ' "Chéquier A" at bank 1 (BNP), dated 02/03/2025. The chequebook numbers 1, 2 and 3 used
        ' by Cheque and the assertions follow this insertion order.
        For Each b In {"A,1,02/03/2025", "B,1,05/06/2024", "C,2,07/08/2025"}
            Dim v = b.Split(","c)
            mycommand.CommandText = "Insert into TblCheckbook(libcheckbook,idbanc,datecheckbook,nbrcheck,firstcheck,lastcheck,cloture,cod_soc)values(?,?,?,?,?,?,?,?)"
            ' Every value is bound as a string, in the order of the column list, because
            ' placeholders are positional.
            For Each p In {"Chéquier " & v(0), v(1), v(2), "25", "0000001", "0000025", "Non", "S0001"}
                mycommand.Parameters.AddWithValue("?", p)
            Next
            mycommand.ExecuteNonQuery()
            mycommand.Parameters.Clear()
        Next
        ' The report headers quote these labels: "Société : Ma Société" and "Utilisateur : admin".
        ' The S0001 in Tag matches the cod_soc of the seeded rows, so a cheque given another
        ' company drops out of the reports.
        Forms.FrmCheckbookTracking.LblCompany.Tag = "S0001"
        Forms.FrmCheckbookTracking.LblCompany.Text = "Ma Société"
        Forms.FrmCheckbookTracking.LblUsername.Text = "admin"
    End Sub

    ''' <summary>A filled-in cheque of chequebook 1 or 2 (BNP), 3 (LCL) or 4 (Crédit d'Épargne): number, status, due date (dd/MM/yyyy), company, beneficiary.</summary>
    Private Shared Sub Cheque(book As Integer, num As String, statut As String, due As String, Optional soc As String = "S0001", Optional benif As String = "Dupont")
        Using cmd = Ui.OleDb("OleDbCommand", "insert into TblCheck(idcheckbook,numcheck,libbanc,statut,beneficiaire,mntcheck,datecheck,echdate,cod_soc) values(?,?,?,?,?,?,?,?,?)", sqlcon)
            ' The bank name is picked from the inline array by chequebook number, so book 4 gives
            ' "Crédit d'Épargne". That bank exists only after the apostrophe test inserts it. The
            ' array is typed Object so the Integer book and Decimal amount keep their types.
            ' Amount and issue date are fixed, so the rows differ only in the fields passed in.
            For Each p As Object In {book, num, {"BNP", "BNP", "LCL", "Crédit d'Épargne"}(book - 1), statut, benif, 100.5D, "01/01/2025", due, soc}
                cmd.Parameters.AddWithValue("?", p)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Clicks the filter screen's button and returns the report's header and rows "idcheckbook numcheck statut echdate".</summary>
    Private Shared Function Report(Of T As Form)(button As Button, ByRef header As String) As List(Of String)
        ' The callback fills shown and rows. The code reads both right after PerformClick returns,
        ' so the callback runs within the click.
        Dim rows As New List(Of String), shown As String = Nothing
        Ui.AnswerDialog(Of T)(Sub(r)
                                  Dim v = DirectCast(r.Controls("ReportViewer1"), ReportViewer)
                                  shown = v.Header.Text
                                  For Each row As DataGridViewRow In v.Grid.Rows
                                      ' Cells 0, 2, 7 and 6 give idcheckbook, numcheck, statut and
                                      ' echdate in that order, for example "1 0000001 Encaissé
                                      ' 10/01/2025". These indices depend on the report grid's
                                      ' column order.
                                      rows.Add(String.Join(" ", {0, 2, 7, 6}.Select(Function(i) row.Cells(i).Value)))
                                  Next
                                  ' Closing the report ends its modal display, which lets
                                  ' PerformClick return.
                                  r.Close()
                              End Sub)
        button.PerformClick()
        header = shown
        Return rows
    End Function

    <Fact>
    Public Sub StatusReportListsOneChequebookAndStatusOfTheCompany()
        Ui.Run(Sub()
                   Seed()
                   ' Only the first cheque passes every filter. The second has another status, the
                   ' third belongs to company S0002 and the fourth is in chequebook 2.
                   Cheque(1, "0000001", "Encaissé", "10/01/2025")
                   Cheque(1, "0000002", "Instance", "10/01/2025")
                   Cheque(1, "0000003", "Encaissé", "10/01/2025", "S0002")
                   Cheque(2, "0000001", "Encaissé", "10/01/2025")
                   Dim f = Forms.FrmFilterRptChecksStatut
                   f.Show()
                   ' With these two boxes cleared, the report is expected to narrow to chequebook
                   ' 1 and the chosen status, as the header lines checked below show.
                   f.CheckBox1.Checked = False
                   f.CheckBox2.Checked = False
                   f.CmbStatut.SelectedValue = "Encaissé"
                   Dim header As String = Nothing
                   Assert.Equal({"1 0000001 Encaissé 10/01/2025"}, Report(Of FrmReportChecksStatut)(f.BtnValider, header))
                   For Each line In {"Société : Ma Société", "Utilisateur : admin", "Chéquier : 1 - Chéquier A - BNP", "Statut : Encaissé"}
                       Assert.Contains(line, header)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub UnreconciledReportListsOnlyInstanceAndUnpaidCheques()
        Ui.Run(Sub()
                   Seed()
                   Dim n = 0
                   ' Five statuses go on chequebook 1, numbered 0000001 to 0000005 in list order.
                   ' Only Instance (0000002) and Impayé (0000004) are expected back, with Impayé
                   ' listed first.
                   For Each s In {"Encaissé", "Instance", "Annulé", "Impayé", "Vierge"}
                       n += 1
                       Cheque(1, "000000" & n, s, "10/01/2025")
                   Next
                   Dim f = Forms.FrmFilterRptChecksRapproches
                   f.Show()
                   Dim header As String = Nothing
                   Assert.Equal({"1 0000004 Impayé 10/01/2025", "1 0000002 Instance 10/01/2025"}, Report(Of FrmReportChecksRapproches)(f.BtnValider, header))
                   Assert.Contains("Statut : Instance,Impayé", header)
               End Sub)
    End Sub

    <Fact>
    Public Sub DueDateReportListsChequesDueFromTheChosenDate()
        Ui.Run(Sub()
                   Seed()
                   ' The start date is inclusive: the cheque due 14/02 falls one day before the
                   ' chosen date and is dropped, while the one due 15/02 stays. The LCL cheque due
                   ' 01/12/2025 is expected first.
                   Cheque(1, "0000001", "Instance", "14/02/2025")
                   Cheque(1, "0000002", "Instance", "15/02/2025")
                   Cheque(3, "0000001", "Encaissé", "01/12/2025")
                   Dim f = Forms.FrmFilterRptChecksEcheancier
                   f.Show()
                   f.DTP1.Value = New Date(2025, 2, 15)
                   Dim header As String = Nothing
                   Assert.Equal({"3 0000001 Encaissé 01/12/2025", "1 0000002 Instance 15/02/2025"}, Report(Of FrmReportChecksEcheancier)(f.BtnValider, header))
                   Assert.Contains("Période : À partir de 15/02/2025", header)
               End Sub)
    End Sub

    <Fact>
    Public Sub AllChequebooksOfAYearAndBankDropOnlyTheChequebookFilter()
        Ui.Run(Sub()
                   Seed()
                   For book = 1 To 3
                       Cheque(book, "0000001", "Encaissé", "10/01/2025")
                   Next
                   Dim f = Forms.FrmFilterRptChecksStatut
                   f.Show()
                   ' Clearing these two boxes makes the year and bank combos count. With no single
                   ' chequebook chosen, the rows come from every BNP chequebook of 2025, which is
                   ' chequebook 1 alone: chequebook 2 is from 2024 and chequebook 3 is at LCL.
                   f.CheckBox4.Checked = False
                   f.CheckBox5.Checked = False
                   f.CmbYear.SelectedItem = "2025"
                   f.CmbBank.SelectedItem = "BNP"
                   Dim header As String = Nothing
                   Assert.Equal({"1 0000001 Encaissé 10/01/2025"}, Report(Of FrmReportChecksStatut)(f.BtnValider, header))
                   Assert.Contains("Chéquier : Tous les chéquiers de la banque BNP en 2025", header)
               End Sub)
    End Sub

    <Fact>
    Public Sub SortChoiceOrdersTheRows()
        Ui.Run(Sub()
                   Seed()
                   For book = 1 To 3
                       Cheque(book, "0000001", "Instance", "10/01/2025")
                   Next
                   Dim f = Forms.FrmFilterRptChecksRapproches
                   f.Show()
                   ' This sort choice is expected to list chequebooks in descending order, 3, 2,
                   ' 1. Only each row's first field is compared.
                   f.CmbSort.SelectedIndex = 0
                   f.CmbSortType.SelectedIndex = 1
                   Dim header As String = Nothing
                   Assert.Equal({"3", "2", "1"}, Report(Of FrmReportChecksRapproches)(f.BtnValider, header).Select(Function(r) r.Split(" "c)(0)))
               End Sub)
    End Sub

    <Fact>
    Public Sub UnreconciledReportByYearAloneOrBankAloneUsesTheBoxBesideEach()
        Ui.Run(Sub()
                   Seed()
                   For book = 1 To 3
                       Cheque(book, "0000001", "Instance", "10/01/2025")
                   Next
                   Dim f = Forms.FrmFilterRptChecksRapproches
                   f.Show()
                   ' Finds the check box on the same line as a control, within 10 pixels of its
                   ' Top, so the test does not depend on the boxes' names. Single fails if no box
                   ' or several boxes match.
                   Dim beside = Function(c As Control) f.Controls.OfType(Of CheckBox)().Single(Function(b) Math.Abs(b.Top - c.Top) < 10)
                   Dim header As String = Nothing
                   ' Year alone: 2024 leaves chequebook 2.
                   beside(f.CmbYear).Checked = False
                   f.CmbYear.SelectedItem = "2024"
                   Assert.Equal({"2 0000001 Instance 10/01/2025"}, Report(Of FrmReportChecksRapproches)(f.BtnValider, header))
                   Assert.Contains("Chéquier : Tous les chéquiers en 2024", header)
                   ' The year box is re-checked before the bank box is cleared, so the two filters
                   ' don't combine. Bank alone: LCL leaves chequebook 3.
                   beside(f.CmbYear).Checked = True
                   beside(f.CmbBank).Checked = False
                   f.CmbBank.SelectedItem = "LCL"
                   Assert.Equal({"3 0000001 Instance 10/01/2025"}, Report(Of FrmReportChecksRapproches)(f.BtnValider, header))
                   Assert.Contains("Chéquier : Tous les chéquiers de la banque LCL", header)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportScreensOpenWithNoChequebookAndSayThereIsNothingToPrint()
        Ui.Run(Sub()
                   ' There is no Seed here, so no chequebook exists. Each screen is expected to
                   ' show one message box when validated, answered in advance with OK.
                   For Each f As Form In {Forms.FrmFilterRptChecksStatut, Forms.FrmFilterRptChecksRapproches, Forms.FrmFilterRptChecksEcheancier}
                       f.Show()
                       Ui.AnswerMessage(DialogResult.OK)
                       DirectCast(f.Controls("BtnValider"), Button).PerformClick()
                   Next
                   Assert.Equal({"Pas de chéquiers à imprimer", "Pas de chéquiers à imprimer", "Pas de chéquiers à imprimer"}, Ui.Messages)
               End Sub)
    End Sub

    ''' <summary>The chequebooks a filter screen lists.</summary>
    Private Shared Function Books(f As Form) As String()
        Dim c = DirectCast(f.Controls("CmbCheckBook"), ComboBox)
        ' GetItemText returns the text the combo displays for each item, whatever type the item
        ' is.
        Return c.Items.Cast(Of Object).Select(Function(i) c.GetItemText(i)).ToArray()
    End Function

    <Fact>
    Public Sub ReportsFilterOnABankBeneficiaryAndStatusWithAnApostrophe()
        Ui.Run(Sub()
                   Seed()
                   ' The apostrophes are doubled inside the SQL literals. This inserts bank 3, its
                   ' chequebook (number 4) and a status that all contain a quote, so the filters
                   ' are tested on such values.
                   For Each q As String In {"insert into TblBanc(libbanc) values('Crédit d''Épargne')",
                                    "insert into TblCheckbook(libcheckbook,idbanc,datecheckbook,nbrcheck,firstcheck,lastcheck,cloture,cod_soc) values('Chéquier D',3,'09/09/2025','25','0000001','0000025','Non','S0001')",
                                    "insert into TblStatut(libstatut) values('À l''encaissement')"}
                       Using cmd = Ui.OleDb("OleDbCommand", q, sqlcon)
                           cmd.ExecuteNonQuery()
                       End Using
                   Next
                   ' Only chequebook 4's first cheque matches bank, beneficiary and status
                   ' together. Each of the others fails at least one of them: the Dupont default,
                   ' the BNP chequebook, or the Instance status.
                   Cheque(4, "0000001", "À l'encaissement", "20/09/2025", benif:="L'Atelier")
                   Cheque(4, "0000002", "À l'encaissement", "20/09/2025")
                   Cheque(1, "0000001", "À l'encaissement", "20/09/2025", benif:="L'Atelier")
                   Cheque(4, "0000003", "Instance", "20/09/2025", benif:="L'Atelier")
                   Cheque(4, "0000004", "Instance", "20/09/2025")
                   Dim header As String = Nothing
                   Dim s = Forms.FrmFilterRptChecksStatut
                   s.Show()
                   s.CheckBox5.Checked = False
                   s.CmbBank.SelectedItem = "Crédit d'Épargne"
                   ' Choosing the bank narrows the chequebook list to that bank's one chequebook.
                   Assert.Equal({"Chéquier D - Crédit d'Épargne"}, Books(s))
                   s.CheckBox3.Checked = False
                   s.CmbBenif.SelectedValue = "L'Atelier"
                   s.CheckBox2.Checked = False
                   s.CmbStatut.SelectedValue = "À l'encaissement"
                   Assert.Equal({"4 0000001 À l'encaissement 20/09/2025"}, Report(Of FrmReportChecksStatut)(s.BtnValider, header))
                   Assert.Contains("Chéquier : Tous les chéquiers de la banque Crédit d'Épargne", header)
                   Dim d = Forms.FrmFilterRptChecksEcheancier
                   d.Show()
                   d.DTP1.Value = New Date(2025, 9, 1)
                   d.CheckBox5.Checked = False
                   d.CmbBank.SelectedItem = "Crédit d'Épargne"
                   Assert.Equal({"Chéquier D - Crédit d'Épargne"}, Books(d))
                   d.CheckBox3.Checked = False
                   d.CmbBenif.SelectedValue = "L'Atelier"
                   d.CheckBox2.Checked = False
                   d.CmbStatut.SelectedValue = "À l'encaissement"
                   Assert.Equal({"4 0000001 À l'encaissement 20/09/2025"}, Report(Of FrmReportChecksEcheancier)(d.BtnValider, header))
                   Dim u = Forms.FrmFilterRptChecksRapproches
                   u.Show()
                   ' On this screen CheckBox3 governs the bank and CheckBox2 the beneficiary. No
                   ' status is chosen; the expected row is the Instance cheque to L'Atelier.
                   u.CheckBox3.Checked = False
                   u.CmbBank.SelectedItem = "Crédit d'Épargne"
                   Assert.Equal({"Chéquier D - Crédit d'Épargne"}, Books(u))
                   u.CheckBox2.Checked = False
                   u.CmbBenif.SelectedValue = "L'Atelier"
                   Assert.Equal({"4 0000003 Instance 20/09/2025"}, Report(Of FrmReportChecksRapproches)(u.BtnValider, header))
               End Sub)
    End Sub

    <Fact>
    Public Sub ChequebookListFollowsTheAllYearsAndAllBanksBoxes()
        Ui.Run(Sub()
                   Seed()
                   For Each f As Form In {Forms.FrmFilterRptChecksStatut, Forms.FrmFilterRptChecksRapproches, Forms.FrmFilterRptChecksEcheancier}
                       f.Show()
                       ' Same line-matching lookup as in the test above, here by control name,
                       ' because the forms differ in type.
                       Dim beside = Function(c As String) f.Controls.OfType(Of CheckBox)().Single(Function(b) Math.Abs(b.Top - f.Controls(c).Top) < 10)
                       DirectCast(f.Controls("CmbYear"), ComboBox).SelectedItem = "2025"
                       DirectCast(f.Controls("CmbBank"), ComboBox).SelectedItem = "BNP"
                       ' With both "all" boxes checked, the list ignores the chosen year and bank
                       ' and shows all three chequebooks.
                       Assert.Equal({"Chéquier A - BNP", "Chéquier B - BNP", "Chéquier C - LCL"}, Books(f))
                       beside("CmbYear").Checked = False
                       ' Year box cleared: 2025 keeps A and C. Then both cleared: BNP in 2025
                       ' keeps A. Then bank box alone cleared: BNP keeps A and B.
                       Assert.Equal({"Chéquier A - BNP", "Chéquier C - LCL"}, Books(f))
                       beside("CmbBank").Checked = False
                       Assert.Equal({"Chéquier A - BNP"}, Books(f))
                       beside("CmbYear").Checked = True
                       Assert.Equal({"Chéquier A - BNP", "Chéquier B - BNP"}, Books(f))
                       beside("CmbBank").Checked = True
                       Assert.Equal({"Chéquier A - BNP", "Chéquier B - BNP", "Chéquier C - LCL"}, Books(f))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub FilterScreensShowAFailedYearOrBankQuery()
        Ui.Run(Sub()
                   Seed()
                   ' The working connection is kept so it can be restored after each screen and
                   ' again in Finally. Otherwise later tests would inherit the broken one.
                   Dim good = sqlcon
                   Try
                       For Each f As Form In {Forms.FrmFilterRptChecksStatut, Forms.FrmFilterRptChecksRapproches, Forms.FrmFilterRptChecksEcheancier}
                           ' The screen's table adapters keep the database; the shared connection its queries use is one that cannot open.
                           sqlcon = Ui.OleDb("OleDbConnection", "Data Source=|DataDirectory|/absente/CheckbookTracking.mdb")
                           ' Two OK answers are queued per screen, one for the year query and one
                           ' for the bank query, giving six across the three screens. The last
                           ' assertion requires that every message carries text.
                           Ui.AnswerMessage(DialogResult.OK)
                           Ui.AnswerMessage(DialogResult.OK)
                           f.Show()
                           sqlcon = good
                       Next
                   Finally
                       sqlcon = good
                   End Try
                   Assert.Equal(6, Ui.Messages.Count)
                   Assert.DoesNotContain("", Ui.Messages)
               End Sub)
    End Sub

End Class
