''' <summary>
''' Grille des chèques de la fenêtre principale (FrmCheckbookTracking).
''' </summary>
Public Class CustomDataGridView
    Inherits DataGridView

    Public Sub New()
        ' Évite le scintillement au défilement de la grille.
        DoubleBuffered = True
    End Sub

    ''' <summary>
    ''' Sous Mono, une touche que la cellule en édition accepte ne passe pas par le KeyPreview du
    ''' formulaire (Ctrl+S et F5 de la fenêtre principale) : le formulaire la voit d'abord.
    ''' </summary>
    Protected Overrides Function ProcessKeyPreview(ByRef m As Message) As Boolean
        If m.Msg = &H100 AndAlso IsCurrentCellInEditMode AndAlso FindForm() IsNot Nothing AndAlso FindForm().KeyPreview AndAlso
            CType(EditingControl, IDataGridViewEditingControl).EditingControlWantsInputKey(CType(m.WParam.ToInt32(), Keys) Or ModifierKeys, False) Then
            Dim args As Object() = {m}
            If CBool(GetType(Form).GetMethod("ProcessKeyPreview", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(FindForm(), args)) Then Return True
        End If
        Return MyBase.ProcessKeyPreview(m)
    End Function

End Class
