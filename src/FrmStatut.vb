Public Class FrmStatut

    Private Sub TblStatutBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblStatutBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the cell being edited into its row first, otherwise UpdateAll
        ' would not save that pending edit.
        Me.Validate()
        ' Sous Mono, Validate n'est pas implémenté : la cellule en cours de saisie est validée ici.
        Me.TblStatutDataGridView.EndEdit()
        Me.TblStatutBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CheckbookTrackingDataSet)

    End Sub

    Private Sub FrmStatut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each Fill replaces the rows and drops unsaved changes.
        ' Sous Mono, la ligne d'ajout d'une grille liée à une table encore vide cache la dernière
        ' ligne chargée ensuite : les ajouts passent par le bouton du navigateur.
        Me.TblStatutDataGridView.AllowUserToAddRows = False
        Me.TblStatutTableAdapter.Fill(Me.CheckbookTrackingDataSet.TblStatut)

    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        'Actualiser
        Me.TblStatutTableAdapter.Fill(CheckbookTrackingDataSet.TblStatut)
    End Sub

    ''' <summary>
    ''' KeyPreview lets Escape reach the form even while the grid has focus.
    ''' </summary>
    Private Sub FrmStatut_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case (e.KeyCode)
            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        'Bouton quitter
        Me.Close()
    End Sub

    Private Sub TblStatutDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblStatutDataGridView.DataError
        ' Only errors whose context is exactly Formatting plus PreferredSize show this message and
        ' are suppressed; any other context keeps the grid's default handling.
        If e.Context = (DataGridViewDataErrorContexts.Formatting Or DataGridViewDataErrorContexts.PreferredSize) Then
            MsgBox("Attention,erreur d'insertion ou commit...", MsgBoxStyle.Critical, My.Application.Info.Title)
            e.ThrowException = False
        End If
    End Sub

    Private Sub TblStatutBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblStatutBindingSource.ListChanged
        ' Sous Mono, le bouton Ajouter laisse la position sur la ligne courante : elle passe sur la
        ' ligne ajoutée, comme sous .NET, pour que la saisie ne modifie pas une autre ligne.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(TblStatutBindingSource(e.NewIndex), DataRowView).IsNew Then TblStatutBindingSource.Position = e.NewIndex
    End Sub

    '@ Gestion du bug de RAM sur Windows 7 et .net 4
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

End Class
