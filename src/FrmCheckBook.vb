' Lists, searches, adds, edits and deletes the checkbooks of the company whose code is in
' FrmCheckbookTracking.LblCompany.Tag, always filtering the view on cod_soc. The Add and Edit
' buttons fill FrmSaveCheckBook, put "ADD" or "EDIT" in its CmdSave.Tag and show it modally;
' Action_Save then reads that tag and those fields, writes through the shared mycommand, sqlcon
' and SQLread, reloads the grid and closes the dialog. Adding a checkbook also creates one
' TblCheck row per number from the first to the last check, each with status "Vierge", and Delete
' is refused while any check of the checkbook has another status. Closing this form refills the
' tracking form's checkbook list and puts its selection back.
Option Explicit On
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports CloudToolkitN6.CloudToolkit

Public Class FrmCheckBook
    Private Sub FrmCheckBook_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FrmCheckbookTracking.TxtSearch.Focus()
    End Sub

    ''' <summary>
    ''' Refills the tracking form's checkbook list so that adds, edits and deletes made here show
    ''' there. The combo text is saved before the Fill and written back afterward, and Get_Year_Bank
    ''' runs only once the selection is restored.
    ''' </summary>
    Private Sub FrmCheckBook_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim CheckBook As String = Nothing
        CheckBook = FrmCheckbookTracking.CmbCheckBook.Text
        With FrmCheckbookTracking
            .VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & .LblCompany.Tag & "'"
            .V_CHECKBOOK_LIBTableAdapter.Fill(.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
        End With
        ' In VB, comparing a String with Nothing treats Nothing as "", so an empty text also takes
        ' the Else branch and clears the selection.
        If CheckBook <> Nothing Then
            FrmCheckbookTracking.CmbCheckBook.Text = CheckBook
        Else
            FrmCheckbookTracking.CmbCheckBook.SelectedIndex = -1
        End If
        FrmCheckbookTracking.Get_Year_Bank()
    End Sub

    ''' <summary>
    ''' The search fields are reset after loading, so the list opens unfiltered and with no search
    ''' column chosen.
    ''' </summary>
    Private Sub FrmCheckBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub
    ''' <summary>
    ''' Setting Filter replaces any search filter with the company filter alone, which is why
    ''' TxtSearch_TextChanged and CmdRefresh_Click call this to clear a search. The filter is set
    ''' before Fill so the reloaded rows are shown already restricted to the company.
    ''' </summary>
    Private Sub Load_Data()
        Me.V_CHECKBOOKBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
        Me.V_CHECKBOOKTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK)
    End Sub
    ''' <summary>
    ''' Acts on the mode in FrmSaveCheckBook.CmdSave.Tag, and any other tag does nothing. Every
    ''' error ends in the outer Catch, which shows the message and skips FrmSaveCheckBook.Close, so
    ''' the dialog stays open with its values.
    ''' </summary>
    Public Sub Action_Save()
        Try
            Dim CheckBook As String = FrmSaveCheckBook.TxtCheckBook.Text
            Select Case FrmSaveCheckBook.CmdSave.Tag

                Case "ADD"
                    With mycommand
                        .Connection = sqlcon
                        .Parameters.Clear()
                        ' OleDb binds "?" placeholders by position, not by name, so the
                        ' AddWithValue calls must stay in the same order as the column list.
                        .CommandText = "Insert into TblCheckbook(libcheckbook,idbanc,datecheckbook,nbrcheck,firstcheck,lastcheck,cloture,cod_soc)values(?,?,?,?,?,?,?,?)"
                        .Parameters.AddWithValue("@libcheckbook", CheckBook)
                        .Parameters.AddWithValue("@idbanc", Convert.ToString(FrmSaveCheckBook.CmbBank.Tag))
                        ' The date is sent as a short date string, so its format follows the
                        ' current culture.
                        .Parameters.AddWithValue("@datecheckbook", FrmSaveCheckBook.DTP1.Value.ToShortDateString)
                        ' The count, first and last numbers are stored as typed; the check rows
                        ' below are generated from the first and last numbers, not from this
                        ' count.
                        .Parameters.AddWithValue("@nbrcheck", FrmSaveCheckBook.CmbNbrChecks.Text)
                        .Parameters.AddWithValue("@firstcheck", FrmSaveCheckBook.TxtFirstCheck.Text)
                        .Parameters.AddWithValue("@lastcheck", FrmSaveCheckBook.TxtLastCheck.Text)
                        .Parameters.AddWithValue("@cloture", FrmSaveCheckBook.CmbCloture.Text)
                        .Parameters.AddWithValue("@cod_soc", Convert.ToString(FrmCheckbookTracking.LblCompany.Tag))
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With

                    Dim CodeCheckBook As String = Nothing
                    Try
                        With mycommand
                            .Connection = sqlcon
                            ' @@IDENTITY is the idcheckbook this connection just inserted, so a
                            ' checkbook another user adds meanwhile is not taken. Every check row
                            ' below is linked to this value.
                            .CommandText = "select @@IDENTITY"
                        End With
                        ' One row is expected; if several were read, the loop would keep the last
                        ' value.
                        SQLread = mycommand.ExecuteReader
                        While SQLread.Read
                            CodeCheckBook = SQLread(0).ToString
                        End While
                        SQLread.Close()
                    Catch ex As Exception
                        ' Rethrown, so the outer Catch shows the error instead of the success.
                        Throw
                    End Try
                    Try
                        ' Decimal holds the 20 digits TxtFirstCheck allows.
                        Dim NumCheck, NumFinCheck As Decimal

                        ' If either number is not numeric, CDec throws and no check rows are
                        ' created. The checkbook row inserted above stays in place, and the
                        ' error is shown instead of the success message.
                        NumCheck = CDec(FrmSaveCheckBook.TxtFirstCheck.Text)
                        NumFinCheck = CDec(FrmSaveCheckBook.TxtLastCheck.Text)
                        ' Example: first "0000998" and last "0001001" give NumCheck 998 to 1001
                        ' and four rows "0000998", "0000999", "0001000", "0001001". If the last
                        ' number is below the first, the loop never runs, no check rows are made,
                        ' and success is still reported.
                        While NumCheck <= NumFinCheck
                            Dim AffCheck As String
                            ' Only a 7-character first number is zero-padded back to 7 digits. For
                            ' example, "0001234" becomes 1234 through CDec and is stored as
                            ' "0001234". Any other length is stored unpadded, so "01234" is saved
                            ' as "1234".
                            If FrmSaveCheckBook.TxtFirstCheck.Text.Length = 7 Then
                                AffCheck = NumCheck.ToString.PadLeft(7, "0"c)
                            Else
                                AffCheck = NumCheck
                            End If
                            With mycommand

                                .Connection = sqlcon
                                .Parameters.Clear()
                                .CommandText = "Insert into TblCheck(idcheckbook,numcheck,libbanc,statut,cod_soc)values(?,?,?,?,?)"
                                .Parameters.AddWithValue("@idcheckbook", CodeCheckBook)
                                .Parameters.AddWithValue("@numcheck", AffCheck)
                                ' Each check keeps its own copy of the bank label, which the EDIT
                                ' case updates to match.
                                .Parameters.AddWithValue("@libbanc", FrmSaveCheckBook.CmbBank.Text)
                                ' "Vierge" marks an unused check; CmdDelete_Click allows deletion
                                ' only while every check of the checkbook still has this status.
                                .Parameters.AddWithValue("@statut", "Vierge")
                                .Parameters.AddWithValue("@cod_soc", Convert.ToString(FrmCheckbookTracking.LblCompany.Tag))
                                .ExecuteNonQuery()
                                .Parameters.Clear()
                            End With
                            NumCheck += 1
                        End While
                    Catch ex As Exception
                        ' A failed conversion or check insert is shown by the outer Catch, not
                        ' reported as success.
                        Throw
                    End Try
                    ' The code shown is the identity read above, which is also stored in every
                    ' check row.
                    MessageBox.Show("Chéquier ajouté avec succès" & vbNewLine & "Code Chéquier : " & CodeCheckBook, "Chéquiers", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveCheckBook.Close()

                ' The count, first and last numbers are not updated here, and CmdEdit_Click
                ' disables the count and first-number fields, so the existing check rows keep
                ' their numbers.
                Case "EDIT"

                    With mycommand
                        .Connection = sqlcon
                        .Parameters.Clear()
                        .CommandText = "Update TblCheckbook set libcheckbook=?,idbanc=?,datecheckbook=?,cloture=? where idcheckbook=?"
                        .Parameters.AddWithValue("@libcheckbook", CheckBook)
                        .Parameters.AddWithValue("@idbanc", Convert.ToString(FrmSaveCheckBook.CmbBank.Tag))
                        .Parameters.AddWithValue("@datecheckbook", FrmSaveCheckBook.DTP1.Value.ToShortDateString)
                        .Parameters.AddWithValue("@cloture", FrmSaveCheckBook.CmbCloture.Text)
                        ' The key is the code that CmdEdit_Click copied from the first selected
                        ' cell of the grid.
                        .Parameters.AddWithValue("@idcheckbook", FrmSaveCheckBook.TxtCodeCheckBook.Text)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With

                    Try
                        With mycommand
                            .Connection = sqlcon
                            .Parameters.Clear()
                            ' Needed because TblCheck holds a copy of the bank label; without it,
                            ' the checks would keep the old bank name after the bank changes.
                            .CommandText = "Update TblCheck set libbanc=? where idcheckbook=?"
                            .Parameters.AddWithValue("@libbanc", FrmSaveCheckBook.CmbBank.Text)
                            .Parameters.AddWithValue("@idcheckbook", FrmSaveCheckBook.TxtCodeCheckBook.Text)
                            .ExecuteNonQuery()
                            .Parameters.Clear()
                        End With
                    Catch ex As Exception
                        ' Rethrown, so a failed update of the checks is not reported as success.
                        Throw
                    End Try
                    MessageBox.Show("Chéquier modifié avec succès", "Chéquiers", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveCheckBook.Close()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the grid filter on every keystroke. Quotes are doubled so that text such as "l'a"
    ''' becomes "l''a" and stays inside the filter's string literal. An empty box restores the
    ''' company-only filter through Load_Data.
    ''' </summary>
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged

        Try
            If TxtSearch.Text <> Nothing Then
                Dim LibRech As String = Regex.Replace(TxtSearch.Text, "'", "''")
                ' Each search filter keeps the cod_soc filter of Load_Data, so only the current
                ' company's checkbooks are searched.
                Dim Societe As String = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "' and "
                ' CmbSearchBy.Tag holds the column name set by CmbSearchBy_SelectedIndexChanged;
                ' without a chosen column, the error is shown on each keystroke and the filter is
                ' left unchanged.
                If CmbSearchBy.Text <> Nothing Then
                    ' Indexes 0 and 2 (idcheckbook and idbanc) are always matched with "=",
                    ' whatever radio button is checked. For example, typing 12 gives "cod_soc ='…'
                    ' and idcheckbook = '12'".
                    Select Case (CmbSearchBy.SelectedIndex = 0 _
                     Or CmbSearchBy.SelectedIndex = 2)
                        Case True
                            V_CHECKBOOKBindingSource.Filter = Societe & CmbSearchBy.Tag & " = '" & LibRech & "'"
                        Case Else
                            ' Select Case True takes the first checked radio button; if none is
                            ' checked, no branch runs and the previous filter stays.
                            Select Case True
                                Case StartWithRadioButton.Checked
                                    ' Example: searching libcheckbook for "ab" with StartWith
                                    ' checked gives "cod_soc ='…' and libcheckbook like 'ab%'".
                                    V_CHECKBOOKBindingSource.Filter = Societe & CmbSearchBy.Tag & " like '" & LibRech & "%'"
                                Case ContainsRadioButton.Checked
                                    V_CHECKBOOKBindingSource.Filter = Societe & CmbSearchBy.Tag & " like '%" & LibRech & "%'"
                                Case ContainsExactRadioButton.Checked
                                    ' A like pattern with no wildcard matches only the whole
                                    ' value.
                                    V_CHECKBOOKBindingSource.Filter = Societe & CmbSearchBy.Tag & " like '" & LibRech & "'"
                                Case EndWithRadioButton.Checked
                                    V_CHECKBOOKBindingSource.Filter = Societe & CmbSearchBy.Tag & " like '%" & LibRech & "'"
                            End Select
                    End Select
                Else
                    MessageBox.Show("Sélectionner un champ de recherche", "Chéquiers", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Maps each combo position to the view column that TxtSearch_TextChanged splices into the
    ''' filter, so the combo's item order must match these indexes. The identifier columns allow
    ''' only the exact match by disabling the other buttons. Changing the column does not reapply
    ''' the filter until the search text changes.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "idcheckbook"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "libcheckbook"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 2
                CmbSearchBy.Tag = "idbanc"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 3
                CmbSearchBy.Tag = "libbanc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 4
                CmbSearchBy.Tag = "nbrcheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 5
                CmbSearchBy.Tag = "firstcheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 6
                CmbSearchBy.Tag = "lastcheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 7
                CmbSearchBy.Tag = "cloture"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select
    End Sub

    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        FrmSaveCheckBook.CmdSave.Tag = "ADD"
        FrmSaveCheckBook.Icon = New Icon(Application.StartupPath & "\addico.ico")
        FrmSaveCheckBook.TxtCodeCheckBook.Text = "Code automatique"
        FrmSaveCheckBook.TxtCheckBook.Text = Nothing
        FrmSaveCheckBook.DTP1.Value = Today.ToShortDateString
        FrmSaveCheckBook.CmbNbrChecks.Text = Nothing
        FrmSaveCheckBook.TxtFirstCheck.Text = Nothing
        FrmSaveCheckBook.TxtLastCheck.Text = Nothing
        FrmSaveCheckBook.CmbCloture.SelectedIndex = 1
        FrmSaveCheckBook.CmbNbrChecks.Enabled = True
        FrmSaveCheckBook.TxtFirstCheck.Enabled = True
        FrmSaveCheckBook.CmbCloture.Enabled = False

        FrmSaveCheckBook.Text = "Ajouter"
        FrmSaveCheckBook.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads the selected row by position in SelectedCells: index 0 is the code, 1 the name, 2 the
    ''' bank id put into CmbBank.Tag, 4 the date, and 5 to 8 the count, first number, last number
    ''' and closure; index 3 is not read. The count and first number are locked so the range of
    ''' existing checks cannot be changed, and the closure field is unlocked only in this mode.
    ''' </summary>
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click

        FrmSaveCheckBook.Icon = New Icon(Application.StartupPath & "\editico.ico")
        Dim Table As DataGridView = V_CHECKBOOKDataGridView
        FrmSaveCheckBook.TxtCodeCheckBook.Text = Table.SelectedCells(0).Value.ToString
        FrmSaveCheckBook.TxtCheckBook.Text = Table.SelectedCells(1).Value.ToString
        FrmSaveCheckBook.CmbBank.Tag = Table.SelectedCells(2).Value
        ' The cell value goes through a string into a Date, and then through a short date string
        ' into the picker, with the language's implicit conversions.
        Dim DateCheck As Date = Table.SelectedCells(4).Value.ToString
        FrmSaveCheckBook.DTP1.Value = DateCheck.ToShortDateString
        FrmSaveCheckBook.CmbNbrChecks.Text = Table.SelectedCells(5).Value.ToString
        FrmSaveCheckBook.TxtFirstCheck.Text = Table.SelectedCells(6).Value.ToString
        FrmSaveCheckBook.TxtLastCheck.Text = Table.SelectedCells(7).Value.ToString
        FrmSaveCheckBook.CmbCloture.Text = Table.SelectedCells(8).Value.ToString

        FrmSaveCheckBook.CmbNbrChecks.Enabled = False
        FrmSaveCheckBook.TxtFirstCheck.Enabled = False
        FrmSaveCheckBook.CmbCloture.Enabled = True

        Table = Nothing

        FrmSaveCheckBook.CmdSave.Tag = "EDIT"
        FrmSaveCheckBook.Text = "Modifier"
        FrmSaveCheckBook.ShowDialog()
    End Sub

    ''' <summary>
    ''' Counts the checks of the selected checkbook whose status is not "Vierge" and refuses the
    ''' delete if the count is anything but "0". A checkbook with no check rows counts 0 and can be
    ''' deleted. The user must confirm before the delete runs.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            Dim NbrUsedChecks As String = Nothing
            With mycommand
                .Connection = sqlcon
                .Parameters.Clear()
                .CommandText = "select count('x') from TblCheck where statut <> 'Vierge' and idcheckbook =?"
                .Parameters.AddWithValue("@idcheckbook", V_CHECKBOOKDataGridView.SelectedCells(0).Value)
            End With
            SQLread = mycommand.ExecuteReader
            ' The reader has already executed with the parameter, so clearing it now does not
            ' affect the result.
            mycommand.Parameters.Clear()
            While SQLread.Read
                NbrUsedChecks = SQLread(0).ToString
            End While
            SQLread.Close()
            If NbrUsedChecks <> "0" Then
                MsgBox("Vous pouvez pas supprimer ce chéquier", MsgBoxStyle.Exclamation, "Chéquiers")
                Exit Sub
            End If
            If MsgBox("Etes-vous sûr que vous voulez supprimer le chéquier ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Chéquiers") = MsgBoxResult.Yes Then
                With mycommand
                    .Connection = sqlcon
                    .Parameters.Clear()
                    .CommandText = "Delete from TblCheckbook where idcheckbook=?"
                    .Parameters.AddWithValue("@idcheckbook", V_CHECKBOOKDataGridView.SelectedCells(0).Value)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With

                MsgBox("Chéquier supprimé avec succès", MsgBoxStyle.Information, "Chéquiers")
                Load_Data()
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Same reset as FrmCheckBook_Load: the full company list with no search text or search column.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub V_CHECKBOOKDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles V_CHECKBOOKDataGridView.CellDoubleClick
        ' "de 0" is the navigator count text when the grid has no rows, so a double-click never
        ' opens Edit on an empty list.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Each tick forces a repaint and raises TitleAngle by one degree, so the gradient in
    ''' Rafraichisement turns a little further each time.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        TitleAngle += 1
    End Sub

    ''' <summary>
    ''' Draws the title with a white-to-red vertical gradient whose brush is rotated by TitleAngle
    ''' degrees, which produces the rotating colour effect.
    ''' </summary>
    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim r As New System.Drawing.Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        ' The brush and the font are disposed after each paint, so the 35 ms repaints hold no GDI
        ' handles.
        Using LGBrush As New System.Drawing.Drawing2D.LinearGradientBrush(r, Color.White, Color.Red, System.Drawing.Drawing2D.LinearGradientMode.Vertical),
              Police As New System.Drawing.Font("Calibri", 38, FontStyle.Bold)
            LGBrush.RotateTransform(TitleAngle)
            e.Graphics.DrawString("Chéquiers", Police, LGBrush, 0, 0)
        End Using
        e.Graphics.RotateTransform(-90)
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' Same empty-list test as the double-click, so Edit and Delete are enabled only while the
        ' grid has rows to read from.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
        End If
    End Sub

    Private Sub FrmCheckBook_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Close()
        End Select
    End Sub

    ''' <summary>
    ''' Runs SaveMemory each time the form gains or loses focus, and any exception it raises is
    ''' ignored so that focus changes never show an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, MyBase.Deactivate
        Try
            SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
End Class
