' Runs the main window that lists the cheques of the company chosen at login. Load fills the
' company row, the status lists from TblStatut and the checkbook list. Shown then fills the date
' list, focuses the search box and sets SearchReady. Picking a checkbook looks up its id and
' writes it into TxtSearch. Its TextChanged handler filters and refills TblCheck by id, status and
' company, then recounts the rows and totals them. Edit and Cancel toggle the grid's ReadOnly
' flag, and save writes every changed table before re-running the search. Most other handlers open
' dialogs or external programs; closing saves parameters and ends the application.
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports CloudToolkitN6

Partial Public Class FrmCheckbookTracking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The parameter save is wrapped so that any failure is ignored and never stops the window from
    ''' closing.
    ''' </summary>
    Private Sub FrmCheckbookTracking_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            'sauvegarde parametres '
            ClassCon.Sauve_Param_Global()

            'sauvegarde parametres dans StreamWriter'
            Dim sw As New IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            ' The StreamWriter is opened without append, so SauveParam.log in the application
            ' folder is replaced on each close and holds only the latest strSauveParam line.
            sw.Write(ClassCon.strSauveParam.ToString & Environment.NewLine)
            sw.Close()

        Catch ex As Exception
        End Try

        ' Application.Exit ends the whole application, including any other open forms.
        ' Sous Mono, Application.Exit déclenche de nouveau ce FormClosing (raison ApplicationExitCall) :
        ' il n'est pas rappelé dans ce cas, sinon il boucle sans fin.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub


    Private Sub FrmCheckbookTracking_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

        If (TblCheckDataGridView.Width > DGWidth) Then
            ' The extra width is split evenly between the beneficiary and comment columns. For
            ' example, with DGWidth 800 and a grid 1000 wide, each column gets 100 more. A
            ' narrower grid leaves the widths unchanged.
            TblCheckDataGridView.Columns(4).Width = WidthBen + (TblCheckDataGridView.Width - DGWidth) / 2
            TblCheckDataGridView.Columns(5).Width = WidthComment + (TblCheckDataGridView.Width - DGWidth) / 2
        ElseIf (TblCheckDataGridView.Width = DGWidth) Then
            ' Only an exact match with DGWidth restores the default widths.
            TblCheckDataGridView.Columns(4).Width = WidthBen
            TblCheckDataGridView.Columns(5).Width = WidthComment
        End If

    End Sub

    Private Sub FrmCheckbookTracking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Apostrophes are doubled so a company name containing one stays a valid literal in the
        ' filter expression.
        TblSocieteBindingSource.Filter = "Lib_Soc ='" & Replace(LoginForm.CmbCompany.Text, "'", "''") & "'"
        ' The filter is set before the fill, so the source shows only the logged-in company's row
        ' once the table is loaded.
        TblSocieteTableAdapter.Fill(CheckbookTrackingDataSet.TblSociete)

        Me.Text = My.Application.Info.Title
        Me.TxtTitle.Text = My.Application.Info.Title & " " & String.Format("Version {0}", "{" + My.Application.Info.Version.ToString.Substring(0, 3) + "}")
        Me.TxtCopyright.Text = My.Application.Info.Copyright
        FrmCheckUpdates.VerifierEnSilence(Me)

        LblDateTime.Text = Today.ToLongDateString.ToUpper & " - " & TimeOfDay.ToShortTimeString


        ' A product key containing "TR" shows the beta image and the activation controls; any
        ' other key shows the logo and lets the title panel fill its container.
        If My.Settings.product_key.Contains("TR") Then
            PicBeta.Image = My.Resources.Vbeta
            LinkActivate.Show()
            PicBetaActivation.Show()

        Else
            PicBeta.Image = My.Resources.Logo_Priteno
            PicPanelTitle.Dock = DockStyle.Fill
        End If

        ' DisplayIndex changes only the on-screen order; Columns(4), Columns(5) and Cells(6)
        ' elsewhere still refer to the collection index.
        statut.DisplayIndex = 3
        scomment.DisplayIndex = 5

        ' Le compteur du navigateur s'écrit "de {0}" en français ; Mono garde "of {0}", que
        ' BindingNavigatorCountItem_TextChanged ne reconnaît pas.
        TblCheckBindingNavigator.CountItemFormat = "de {0}"
        ' Sous Mono, la zone de recherche (ToolStripTextBox) se dispose sur 1 pixel : elle garde ses 50 pixels.
        TxtSearch.TextBox.MinimumSize = New Size(50, 0)

        'remplissage des statuts : "Totalité" puis ceux de TblStatut, et la colonne statut de la grille
        Me.CmbStatut.Items.Add("Totalité")
        ' "Totalité" is added first, so index 0 means "all statuses"; TxtSearch_TextChanged relies
        ' on this when it skips the status filter.
        Try
            With mycommand
                .Connection = sqlcon
                .CommandText = "select libstatut from TblStatut"
                ' The command object is reused by other queries, so parameters left over from an
                ' earlier use are removed before this one runs.
                .Parameters.Clear()
            End With

            SQLread = mycommand.ExecuteReader

            While SQLread.Read
                CmbStatut.Items.Add(SQLread(0).ToString)
                statut.Items.Add(SQLread(0).ToString)
            End While

            SQLread.Close()

        Catch ex As Exception
            ' The shared reader is closed on failure so the next query on the same connection can
            ' open its own reader.
            If SQLread IsNot Nothing Then SQLread.Close()
            MsgBox(ex.Message)
        End Try
        ' This runs outside the Try, so "Totalité" is selected even when the status query fails.
        Me.CmbStatut.SelectedIndex = 0

        Try
            ' The displayed text is later compared with libcheckbook + ' - ' + libbanc in
            ' CmbCheckBook_SelectedIndexChanged.
            CmbCheckBook.ComboBox.ValueMember = "SLIB"
            CmbCheckBook.ComboBox.FormattingEnabled = True
            CmbCheckBook.ComboBox.DataSource = VCHECKBOOKLIBBindingSource
            ' The company code is read from LblCompany.Tag, and the filter is applied before the
            ' fill, like the company filter above.
            VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & LblCompany.Tag & "'"
            V_CHECKBOOK_LIBTableAdapter.Fill(CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
            ' Clearing the selection leaves no checkbook chosen at start; because SearchReady is
            ' still False, no lookup runs.
            CmbCheckBook.SelectedIndex = -1

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try

    End Sub
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        ' Exit raises FormClosing with reason ApplicationExitCall, so the parameters are still
        ' saved and Exit is not called a second time.
        Application.Exit()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The clock label is rewritten only on ticks that fall in second zero, which means once a
        ' minute as long as a tick lands in that second.
        If (TimeOfDay.Second.ToString("00") = "00") Then
            LblDateTime.Text = Today.ToLongDateString.ToUpper & " - " & TimeOfDay.ToShortTimeString
        End If
    End Sub

    Private Sub LinkActivate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkActivate.LinkClicked
        FrmActivation.ShowDialog()
    End Sub
    'le focus'

    Private Sub Form_Activated_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate

        Try
            ' Runs each time the window gains or loses focus; any error is ignored.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TblCheckBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblCheckBindingNavigatorSaveItem.Click
        ' The order matters: Validate, then ending the grid edit, then ending the binding-source
        ' edit push the pending cell value into the DataSet before UpdateAll writes every changed
        ' table.
        Me.Validate()
        ' Sous Mono, Validate n'est pas implémenté : la cellule en cours de saisie est validée ici.
        Me.TblCheckDataGridView.EndEdit()
        Me.TblCheckBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CheckbookTrackingDataSet)
        'rafraichissement des données '
        If TxtSearch.Text <> Nothing Then
            ' Clearing and restoring the text fires TxtSearch_TextChanged twice; the second run
            ' refills TblCheck from the database and recomputes the count and total.
            Dim searchText As String = TxtSearch.Text
            TxtSearch.Text = Nothing
            TxtSearch.Text = searchText
        End If

    End Sub
    Private Sub TblCheckDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblCheckDataGridView.DataError
        ' Sous Mono, une cellule vidée ne prend pas la valeur vide (NullValue) : elle est posée ici et la saisie finie.
        If e.Context = DataGridViewDataErrorContexts.Commit AndAlso TblCheckDataGridView.CurrentCell.EditedFormattedValue.Equals("") Then TblCheckDataGridView.CancelEdit() : TblCheckDataGridView.CurrentCell.Value = DBNull.Value : Exit Sub
        ' Context is a set of flags: a value that fails to parse or commit carries Parsing or Commit among others.
        If (e.Context And (DataGridViewDataErrorContexts.Parsing Or DataGridViewDataErrorContexts.Commit)) <> 0 OrElse (e.Context And (DataGridViewDataErrorContexts.Formatting Or DataGridViewDataErrorContexts.PreferredSize)) = (DataGridViewDataErrorContexts.Formatting Or DataGridViewDataErrorContexts.PreferredSize) Then
            ' The second test needs both the Formatting and the PreferredSize flags; either one
            ' alone shows no message.
            MsgBox("Attention,erreur d'insertion ou commit...", vbCritical, My.Application.Info.Title)
            ' Clearing ThrowException stops the grid from raising its own exception after the
            ' message box.
            e.ThrowException = False
            ' The refused value is dropped, so the next EndEdit (the save ends the edit several times) does not show it again.
            TblCheckDataGridView.CancelEdit()
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+S saves only while the save button is enabled, which
    ''' BindingNavigatorCountItem_TextChanged ties to there being rows. F5 calls CmdRefresh_Click
    ''' directly. Both handlers are called with Nothing arguments.
    ''' </summary>
    Private Sub FrmCheckbookTracking_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control And e.KeyCode = Keys.S Then
            If TblCheckBindingNavigatorSaveItem.Enabled Then
                Cursor = Cursors.WaitCursor
                TblCheckBindingNavigatorSaveItem_Click(Nothing, Nothing)
                Cursor = Cursors.Default
            End If
        ElseIf e.KeyCode = Keys.F5 Then
            Cursor = Cursors.WaitCursor
            CmdRefresh_Click(Nothing, Nothing)
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub SociétéToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SociétéToolStripMenuItem.Click
        ' The check compares the role label with "Utilisateur" only; any other role text opens the
        ' company dialog.
        If LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", vbCritical, My.Application.Info.Title)
            Exit Sub
        End If
        FrmCompany.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        FrmBank.ShowDialog()
    End Sub

    Private Sub UsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersToolStripMenuItem.Click
        FrmUsers.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        FrmChangePass.ShowDialog()
    End Sub

    Private Sub AdministrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdministrationToolStripMenuItem.Click

        FrmConnection.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        Try
            ' Uses the designer's PrintDialog1; the next menu item creates a fresh dialog on each
            ' click but prints the same PrintDocument1.
            PrintDialog1.Document = PrintDocument1
            'execution de la boite de dialogue d'impressio'
            If (PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click
        Try
            Dim prtdlg As New PrintDialog

            prtdlg.Document = PrintDocument1

            'execution de la boite de dialogue d'impression
            If (prtdlg.ShowDialog = Windows.Forms.DialogResult.OK) Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub ToolStripMenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem50.Click
        If LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", vbCritical, My.Application.Info.Title)
            Exit Sub
        End If

        ' Load sets the window text to the application title, so while that text is unchanged the
        ' update-check dialog opens; otherwise the downloader opens.
        If Me.Text = My.Application.Info.Title Then
            FrmCheckUpdates.ShowDialog()
        Else
            FrmDownloader.ShowDialog()
        End If

    End Sub

    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        Try
            ' Process.Start hands the address to the system's default handler; a failure is
            ' reported in a message box.
            Process.Start("https://downloads.example/checkbook")

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try

    End Sub

    Private Sub ÀProposToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ÀProposToolStripMenuItem.Click
        FrmAbout.ShowDialog()
    End Sub

    Private Sub MicrosoftOfficeWordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MicrosoftOfficeWordToolStripMenuItem.Click
        Try
            ' The executable name is resolved by the system; if the program is not installed,
            ' Process.Start throws and the message is shown.
            Process.Start("winword.exe")

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub MicrosoftOfficeExcelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MicrosoftOfficeExcelToolStripMenuItem.Click
        Try
            Process.Start("excel.exe")

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub MicrosoftOfficeAccessToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MicrosoftOfficeAccessToolStripMenuItem.Click
        Try
            Process.Start("msaccess.exe")

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub MicrosoftOfficePowerPointToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MicrosoftOfficePowerPointToolStripMenuItem.Click
        Try
            Process.Start("Powerpnt.exe")

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub MicrosoftOfficeOutLookToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MicrosoftOfficeOutLookToolStripMenuItem.Click
        Try
            Process.Start("outlook.exe")

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub BlocnoteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlocnoteToolStripMenuItem.Click
        Try
            Process.Start("notepad.exe")

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try

    End Sub

    Private Sub InviteDeCommandeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InviteDeCommandeToolStripMenuItem.Click
        Try
            Process.Start("cmd.exe")

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        calculatrices.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        FrmCalendar.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Try
            Process.Start("http://www.bing.com/")
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub CPUInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPUInformationToolStripMenuItem.Click

        Me.Cursor = Cursors.WaitCursor
        ' ShowDialog blocks, so the wait cursor stays until the dialog closes; Refresh then
        ' repaints the window behind it.
        CPUInfos.ShowDialog()
        Me.Cursor = Cursors.Default
        Me.Refresh()

    End Sub

    Private Sub CmdCheckBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCheckBook.Click
        FrmCheckBook.ShowDialog()
    End Sub

    Private Sub TblCheckDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblCheckDataGridView.CellClick

    End Sub

    ''' <summary>
    ''' Ctrl+A arrives as character 1 and selects the whole search text.
    ''' </summary>
    Private Sub TxtSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSearch.KeyPress
        Dim KeyAsc As Short
        If e.KeyChar = ChrW(1) Then
            CType(sender, ToolStripTextBox).SelectAll()
            e.Handled = True
        End If
        ' Only digits and backspace (character 8) get through. For example, "5" passes and "a" is
        ' swallowed by setting Handled.
        KeyAsc = Asc(e.KeyChar)
        If InStr("0123456789" & ChrW(8), Chr(KeyAsc)) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        'recherche suivant le numero de chèque '
        Try
            ' Sous Mono, une cellule restée en édition (EditOnEnter) pendant que la liste est
            ' rechargée laisse dans la grille des lignes qui ne sont plus liées : la saisie est
            ' d'abord terminée.
            TblCheckDataGridView.EndEdit()
            ' Nothing and the empty string compare equal here, so a cleared box takes the Else
            ' branch.
            If TxtSearch.Text <> Nothing Then
                ' Apostrophes are doubled because the text may also be set in code by
                ' CmbCheckBook_SelectedIndexChanged, not only by typing digits.
                Dim strSearchAux As String = Replace(TxtSearch.Text, "'", "''")
                ' Index 0 is "Totalité", so no status condition is added; any other selection
                ' filters on the status text.
                If CmbStatut.SelectedIndex = 0 Then
                    TblCheckBindingSource.Filter = "idcheckbook = '" & strSearchAux & "'" + " and cod_soc ='" & LblCompany.Tag & "'"
                Else
                    TblCheckBindingSource.Filter = "idcheckbook = '" & strSearchAux & "'" + " and statut='" & Replace(CmbStatut.Text, "'", "''") & "'" + " and cod_soc ='" & LblCompany.Tag & "'"
                End If
                ' The filter is set before the fill, so the grid shows only matching rows of the
                ' reloaded table.
                TblCheckTableAdapter.Fill(CheckbookTrackingDataSet.TblCheck)
                If TblCheckDataGridView.Rows.Count <> 0 Then
                    'calcul du nombre et le total de chèques '
                    Dim total As Decimal = 0
                    ' Empty values in cell 6 are skipped because DBNull.ToString gives "", which
                    ' compares equal to Nothing.
                    For i As Integer = 0 To TblCheckDataGridView.Rows.Count - 1
                        If TblCheckDataGridView.Rows(i).Cells(6).Value.ToString <> Nothing Then

                            ' The cell value is converted implicitly from Object to Decimal before
                            ' it is added.
                            total += TblCheckDataGridView.Rows(i).Cells(6).Value
                            'trois chiffres apres la virgule '
                            ' The "f3" string is converted back to Decimal using the current
                            ' culture.
                            total = Decimal.Round(total, 3).ToString("f3")

                        End If
                    Next
                    'affichage d'un nombre de chèques et le total '
                    LblNbrChecks.Text = "Nombre des chèques : " & TblCheckDataGridView.Rows.Count
                    ' A positive total is formatted as currency with three decimals and the euro
                    ' sign removed; a zero or negative total shows the fixed text "0,000".
                    If total > 0 Then
                        LblTotal.Text = "Total : " & Replace(FormatCurrency(total.ToString, 3), "€", "")
                    Else
                        LblTotal.Text = "Total : " & "0,000"
                    End If
                Else
                    LblNbrChecks.Text = "Nombre des chèques : 0"
                    LblTotal.Text = "Total : 0,000"
                End If

            Else
                ' An empty search keeps only rows whose idcheckbook is '0' and does not reload the
                ' table.
                TblCheckBindingSource.Filter = "idcheckbook = '0'"
                LblNbrChecks.Text = "Nombre des chèques : 0"
                LblTotal.Text = "Total : 0,000"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try

    End Sub

    Private Sub FrmCheckbookTracking_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown runs after Load, so the combo boxes are already filled when the date list is built
        ' and SearchReady is set.
        Get_Year_Bank() 'remplissage de ComboBox des dates suivant la premiere date '
        TxtSearch.Focus()
        SearchReady = True   'boolean premettant de filtrer suivant idcheckbook'
    End Sub

    Private Sub ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem.Click
        FrmFilterRptChecksStatut.ShowDialog()
    End Sub

    Private Sub ÉtatDesChèquesNonRapprochésToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÉtatDesChèquesNonRapprochésToolStripMenuItem.Click
        FrmFilterRptChecksRapproches.ShowDialog()
    End Sub

    Private Sub ÉtatDesChèquesÉchéancierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÉtatDesChèquesÉchéancierToolStripMenuItem.Click
        FrmFilterRptChecksEcheancier.ShowDialog()
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' "de 0" matches only because Load set CountItemFormat to "de {0}". No rows disables edit,
        ' cancel and save and shows the placeholder picture.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdCancel.Enabled = False
            TblCheckBindingNavigatorSaveItem.Enabled = False
            PicChecks.Show()
        Else
            CmdEdit.Enabled = True
            CmdCancel.Enabled = True
            TblCheckBindingNavigatorSaveItem.Enabled = True
            PicChecks.Hide()
        End If
    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        TblCheckDataGridView.ReadOnly = False
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        ' Making the grid read-only again does not undo values already pushed into the DataSet;
        ' they are written on the next save.
        TblCheckDataGridView.ReadOnly = True
    End Sub

    Private Sub CmbCheckBook_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCheckBook.SelectedIndexChanged
        ' SearchReady only becomes True in the Shown handler, so the selection changes made while
        ' Load binds the DataSource and resets SelectedIndex do not run this query.
        If SearchReady Then
            Try
                With ClassCon.mycommand
                    .Connection = ClassCon.sqlcon
                    ' The "?" placeholders are positional, so the two values below must be added
                    ' in this order: checkbook text first, then company code.
                    .CommandText = "select idcheckbook from V_CHECKBOOK where libcheckbook + ' - ' + libbanc=? and cod_soc =?"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("?", CmbCheckBook.Text)
                    .Parameters.AddWithValue("?", Convert.ToString(LblCompany.Tag))
                End With
                ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
                ' With several matching rows, the last id read wins. Each assignment fires
                ' TxtSearch_TextChanged, which filters the grid. If no row matches, the search
                ' text is left unchanged.
                While ClassCon.SQLread.Read
                    TxtSearch.Text = ClassCon.SQLread.Item(0).ToString
                End While
                ClassCon.SQLread.Close()
                ' Parameters are cleared after use because the command object is shared with other
                ' queries.
                ClassCon.mycommand.Parameters.Clear()
            Catch ex As Exception
                If ClassCon.SQLread IsNot Nothing Then ClassCon.SQLread.Close()
                MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
            End Try
        End If
    End Sub
End Class
