Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Text.RegularExpressions
Imports CloudToolkitN6

''' <summary>
''' Bank list screen. Adding and editing go through FrmSaveBank, whose CmdSave.Tag tells Action_Save
''' which path to take.
''' </summary>
Public Class FrmBank

    ''' <summary>
    ''' DataTable1 holds either the empty schema for adding or the one bank being edited, and
    ''' DataAdapter is rebuilt to match.
    ''' </summary>
    Private DataTable1 As New DataTable
    Private DataAdapter As OleDbDataAdapter
    Private strBank As String = Nothing

    ''' <summary>
    ''' Action effectuée lors du chargement du formulaire
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmBank_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A bank without a logo is shown blank; Mono's binding cannot turn DBNull into an Image.
        Logo_bancPictureBox.DataBindings("Image").NullValue = New Bitmap(1, 1)
        Call Load_Data()
        Try
            Call Load_Data_Document()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        TxtSearch.Text = Nothing
        ' Resetting the tag leaves no search column until the user picks a field.
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    ''' <summary>
    ''' Charge les données du formulaire
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Load_Data()
        ' The filter is removed before refilling, so the grid shows every bank afterwards.
        TblBancBindingSource.Filter = Nothing
        TblBancTableAdapter.Fill(CheckbookTrackingDataSet.TblBanc)
    End Sub

    ''' <summary>
    ''' Charge une DataTable contenant la structure de la table TblBanc
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Load_Data_Document()
        ' The WHERE clause loads the TblBanc columns into DataTable1 so NewRow has the right
        ' schema. The command builder supplies the INSERT and UPDATE commands that
        ' DataAdapter.Update runs.
        Dim SQLcmd As New OleDbCommand("select * from TblBanc where idbanc =0", sqlcon)
        DataAdapter = New OleDbDataAdapter(SQLcmd)
        Dim cb As New OleDbCommandBuilder(DataAdapter)
        DataAdapter.Fill(DataTable1)
    End Sub

    ''' <summary>
    '''  Sauvegarde d'une banque
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Action_Save()
        Try
            Dim mybytes As Byte() = Nothing

            ' The tag holds the path of a chosen image file. When it is Nothing, an edit leaves
            ' the stored logo as it was, and an add stores no logo.
            If FrmSaveBank.BtnBank.Tag <> Nothing Then
                mybytes = File.ReadAllBytes(FrmSaveBank.BtnBank.Tag)
            End If
            ' Only "ADD" and "EDIT" do anything. Any other tag value leaves the data untouched.
            Select Case FrmSaveBank.CmdSave.Tag

                Case "ADD"

                    Dim r As DataRow = DataTable1.NewRow
                    r.Item("libbanc") = FrmSaveBank.TxtLibelle.Text

                    If FrmSaveBank.BtnBank.Tag <> Nothing Then
                        r.Item("logo_banc") = mybytes
                    End If

                    DataTable1.Rows.Add(r)

                    Application.DoEvents()
                    DataAdapter.Update(DataTable1)
                    Dim id As String = Nothing
                    Try
                        With mycommand
                            .Connection = sqlcon
                            ' @@IDENTITY, the idbanc this connection just inserted, is reported as
                            ' the new bank's code, because idbanc is never set here; a bank another
                            ' user adds meanwhile is not taken.
                            .CommandText = "select @@IDENTITY"
                        End With

                        SQLread = mycommand.ExecuteReader()

                        While SQLread.Read()
                            id = SQLread.Item(0).ToString()
                        End While
                        SQLread.Close()

                    Catch ex As Exception
                        ' Rethrown, so the outer Catch shows the error instead of the success.
                        Throw
                    End Try
                    MessageBox.Show("Banque ajoutée avec succès" & vbNewLine & "Code Banque : " & id, "Banques", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Call Load_Data()
                    FrmSaveBank.Close()

                Case "EDIT"
                    Dim libbank As String = CStr(TblBancDataGridView.SelectedCells(1).Value)

                    ' Edit mode depends on CmdEdit_Click having refilled DataTable1 with only the
                    ' selected bank, so Rows(0) is that bank. If the table is empty, this throws
                    ' and the outer Catch reports it.
                    Dim r As DataRow = DataTable1.Rows(0)

                    r.Item("libbanc") = FrmSaveBank.TxtLibelle.Text
                    If FrmSaveBank.BtnBank.Tag <> Nothing Then
                        r.Item("logo_banc") = mybytes
                    End If

                    Application.DoEvents()
                    DataAdapter.Update(DataTable1)

                    Try
                        ' OleDb binds ? parameters by position, not by name, so the new label must
                        ' be added before the old one.
                        Using cmdUpdate As New OleDbCommand("Update TblCheck set libbanc=? where libbanc=?", sqlcon)
                            cmdUpdate.Parameters.AddWithValue("@libbanc", FrmSaveBank.TxtLibelle.Text)
                            ' strBank holds the label the bank had when the edit dialog opened.
                            ' Checks are matched on that old label, so it must be captured before
                            ' the user renames.
                            cmdUpdate.Parameters.AddWithValue("@oldlibbanc", If(strBank, String.Empty))
                            cmdUpdate.ExecuteNonQuery()
                        End Using

                    Catch ex As Exception
                        ' Rethrown, so a failed rename of the checks is not reported as success.
                        Throw
                    End Try

                    ' The default bank is stored by label, not by code, so renaming the default
                    ' bank must rewrite the setting and the button text.
                    If My.Settings.default_bank = libbank Then
                        My.Settings.default_bank = FrmSaveBank.TxtLibelle.Text
                        My.Settings.Save()
                        CmdDefaultBank.Text = FrmSaveBank.TxtLibelle.Text
                    End If
                    MessageBox.Show("Banque modifiée avec succès", "Banques", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Call Load_Data()
                    FrmSaveBank.Close()

            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Action à faire lors de la modification de la recherche
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TxtSearch_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TxtSearch.TextChanged
        Try
            Dim LibRech As String
            If TxtSearch.Text <> Nothing Then
                ' Single quotes are doubled so the text can sit inside a quoted filter literal.
                ' For example, d'or becomes 'd''or'.
                LibRech = Regex.Replace(TxtSearch.Text, "'", "''")

                ' With no field chosen, this message appears on every keystroke.
                If CmbSearchBy.Text <> Nothing Then

                    ' A code search always uses equality on idbanc, whichever radio button is
                    ' checked.
                    If CmbSearchBy.SelectedIndex = 0 Then
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " = '" & LibRech & "'"
                    ElseIf StartWithRadioButton.Checked = True Then
                        ' With the text abc, this gives libbanc like 'abc%'. The next branches
                        ' give '%abc%', 'abc' and '%abc'.
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " like '" & LibRech & "%'"
                    ElseIf ContainsRadioButton.Checked = True Then
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " like '%" & LibRech & "%'"
                    ElseIf ContainsExactRadioButton.Checked = True Then
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " like '" & LibRech & "'"
                    ElseIf EndWithRadioButton.Checked = True Then
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " like '%" & LibRech & "'"
                    End If
                Else
                    MessageBox.Show("Sélectionner un champ de recherche", "Banques", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                ' Emptying the search box drops the filter and reloads from the database.
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

    End Sub

    ''' <summary>
    ''' Action à faire lors la sélection du champ de recherche
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                ' The tag is the column name put into the filter, so it must match the grid's
                ' DataPropertyName values.
                CmbSearchBy.Tag = "idbanc"
                ' Only exact matching is offered for codes, so the other modes are disabled.
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "libbanc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True

        End Select
    End Sub

    ''' <summary>
    ''' Lancer en mode ajout une opération de banque
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdAdd.Click
        FrmSaveBank.CmdSave.Tag = "ADD"
        ' The icon file is read from the application folder. If it is missing, the handler throws
        ' before the dialog opens.
        FrmSaveBank.Icon = New Icon(Application.StartupPath & "\" & "addico.ico")
        ' Placeholder text, since the database assigns the code on insert.
        FrmSaveBank.TxtCodeBanc.Text = "Code automatique"
        FrmSaveBank.TxtLibelle.Text = Nothing
        FrmSaveBank.BtnBank.BackgroundImage = Nothing

        FrmSaveBank.Text = "Ajouter"
        FrmSaveBank.ShowDialog()
    End Sub

    ''' <summary>
    ''' Lancer en mode modification une opération de banque
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdEdit.Click
        ' Clearing first ensures Action_Save sees this bank as Rows(0). The new adapter and
        ' builder replace the schema-only ones, so Update targets this row.
        DataTable1.Clear()
        Dim SQLcmd As New OleDbCommand("select * from TblBanc where idbanc = ?", sqlcon)
        ' Throughout this form, selected cell 0 is read as the code (idbanc) and cell 1 as the
        ' label (libbanc).
        SQLcmd.Parameters.AddWithValue("@idbanc", TblBancDataGridView.SelectedCells(0).Value)
        DataAdapter = New OleDbDataAdapter(SQLcmd)
        Dim cb As New OleDbCommandBuilder(DataAdapter)
        DataAdapter.Fill(DataTable1)

        FrmSaveBank.Icon = New Icon(Application.StartupPath & "\" & "editico.ico")

        With TblBancDataGridView
            FrmSaveBank.TxtCodeBanc.Text = CStr(.SelectedCells(0).Value)
            FrmSaveBank.TxtLibelle.Text = CStr(.SelectedCells(1).Value)
            strBank = CStr(.SelectedCells(1).Value)
            FrmSaveBank.BtnBank.BackgroundImage = Logo_bancPictureBox.Image
        End With

        FrmSaveBank.CmdSave.Tag = "EDIT"

        FrmSaveBank.Text = "Modifier"
        FrmSaveBank.ShowDialog()

    End Sub

    ''' <summary>
    ''' Action à faire lors de la suppression d'une banque
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdDelete.Click
        Try
            Dim libbank As String
            If MsgBox("Etes-vous sûr que vous voulez supprimer la banque ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Banques") = MsgBoxResult.Yes Then
                libbank = CStr(TblBancDataGridView.SelectedCells(1).Value)
                ' The row is deleted straight in the database. Load_Data then refreshes the grid,
                ' because the dataset is not used for this.
                Using cmdDelete As New OleDbCommand("Delete from TblBanc where idbanc=?", sqlcon)
                    cmdDelete.Parameters.AddWithValue("@idbanc", TblBancDataGridView.SelectedCells(0).Value)
                    cmdDelete.ExecuteNonQuery()
                End Using
                ' Deleting the default bank clears the setting, so it never names a bank that no
                ' longer exists.
                If My.Settings.default_bank = libbank Then
                    My.Settings.default_bank = Nothing
                    My.Settings.Save()
                    CmdDefaultBank.Text = Nothing
                End If
                MsgBox("Banque supprimée avec succès", MsgBoxStyle.Information, "Banques")
                Call Load_Data()

            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub


    ''' <summary>
    ''' Action série à effectuée lors  de l'actualisation du formulaire
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdRefresh.Click
        Call Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    ''' <summary>
    ''' Fermeture du formulaire
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdExit.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Lance en mode modification au double clique d'une ligne du datagrid
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TblBancDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles TblBancDataGridView.CellDoubleClick
        ' "de 0" is the count item's "de {0}" text when there are no rows. Changing that format
        ' breaks this check and the one in BindingNavigatorCountItem_TextChanged.
        If BindingNavigatorCountItem.Text <> "de 0" Then

            CmdEdit_Click(Nothing, Nothing)

        End If
    End Sub

    ''' <summary>
    ''' Animation du pendu
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub AnimationPendu(ByVal sender As Object, ByVal e As EventArgs) Handles TimerAffichage.Tick
        ' The timer repaints the title every 35 ms, which drives the gradient animation.
        EtiPendu.Refresh()
        TitleAngle = TitleAngle + 1
    End Sub


    ''' <summary>
    ''' Rafraichissement du pendu
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Rafraichisement(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim myRect As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        ' The brush and the font are disposed after each paint, so the timer's repaints hold no GDI
        ' handles.
        Using MyLinearBrush As New LinearGradientBrush(myRect, Color.White, Color.Red, LinearGradientMode.Vertical),
              MyFont As New Font("Calibri", 38, FontStyle.Bold)
            MyLinearBrush.RotateTransform(TitleAngle)
            e.Graphics.DrawString("Banques", MyFont, MyLinearBrush, 0, 0)
        End Using
        e.Graphics.RotateTransform(-90)
    End Sub

    ''' <summary>
    ''' Lancer l'action lors du changement d'événement dans la navigation
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' This keeps Edit, Delete and Default from running with no selected row, since they read
        ' SelectedCells.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
            CmdDefaultBank.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
            CmdDefaultBank.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Gestion des raccourcies claviers
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmBanc_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Action à effectuer lors de la fermeture d'un formulaire
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmBank_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim CheckBook As String = Nothing
        ' The current text is saved before Fill, because refilling the list can change the
        ' selection. It is then restored so the main form shows renamed or deleted banks.
        CheckBook = FrmCheckbookTracking.CmbCheckBook.Text
        FrmCheckbookTracking.V_CHECKBOOK_LIBTableAdapter.Fill(FrmCheckbookTracking.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)

        If CheckBook <> Nothing Then
            FrmCheckbookTracking.CmbCheckBook.Text = CheckBook
        Else
            ' With no previous checkbook, the selection is cleared instead of defaulting to the
            ' first item.
            FrmCheckbookTracking.CmbCheckBook.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Action effectuée lors du click pour la banque par défaut
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdDefaultBank_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdDefaultBank.Click
        ' The label is stored, matching how edit and delete compare against default_bank.
        My.Settings.default_bank = CStr(TblBancDataGridView.SelectedCells(1).Value)
        My.Settings.Save()
        CmdDefaultBank.Text = CStr(TblBancDataGridView.SelectedCells(1).Value)
    End Sub

    ''' <summary>
    ''' Gestion et optimisaton de la RAM 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form_Activated_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

End Class
