Public Class FrmCompany

    Private Sub TblSocieteBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblSocieteBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the cell being edited into its row first, otherwise UpdateAll
        ' would not save that pending edit.
        Try
            Me.Validate()
            ' Sous Mono, Validate n'est pas implémenté : la cellule en cours de saisie est validée ici.
            Me.TblSocieteDataGridView.EndEdit()
            Me.TblSocieteBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CheckbookTrackingDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try

    End Sub

    Private Sub FrmCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so each Fill replaces the rows and drops unsaved changes.
        ' Sous Mono, la ligne d'ajout d'une grille liée à une table encore vide cache la dernière
        ' ligne chargée ensuite : les ajouts passent par le bouton du navigateur.
        Me.TblSocieteDataGridView.AllowUserToAddRows = False
        Me.TblSocieteTableAdapter.Fill(Me.CheckbookTrackingDataSet.TblSociete)

    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        'Actualiser
        Me.TblSocieteTableAdapter.Fill(CheckbookTrackingDataSet.TblSociete)
    End Sub

    ''' <summary>
    ''' KeyPreview lets Escape reach the form even while the grid has focus.
    ''' </summary>
    Private Sub FrmCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case (e.KeyCode)
            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        'Bouton quitter
        Me.Close()
    End Sub

    Private Sub TblSocieteDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblSocieteDataGridView.DataError
        ' Only errors whose context is exactly Formatting plus PreferredSize show this message and
        ' are suppressed; any other context keeps the grid's default handling.
        If e.Context = (DataGridViewDataErrorContexts.Formatting Or DataGridViewDataErrorContexts.PreferredSize) Then
            MsgBox("Attention,erreur d'insertion ou commit...", MsgBoxStyle.Critical, My.Application.Info.Title)
            e.ThrowException = False
        End If
    End Sub

    Private Sub TblSocieteBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblSocieteBindingSource.ListChanged
        ' Sous Mono, le bouton Ajouter laisse la position sur la ligne courante : elle passe sur la
        ' ligne ajoutée, comme sous .NET, pour que la saisie ne modifie pas une autre ligne.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(TblSocieteBindingSource(e.NewIndex), DataRowView).IsNew Then TblSocieteBindingSource.Position = e.NewIndex
    End Sub

    '@ Gestion du bug de RAM sur Windows 7 et .net 4
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

End Class
