''' <summary>
''' Colonne de dates pour DataGridView : la cellule affiche la date courte (jj/mm/aaaa en français)
''' et se saisit comme du texte, converti en date à la validation.
''' </summary>
Public Class GridDateControl
    Inherits DataGridViewTextBoxColumn

    Public Sub New()
        ValueType = GetType(Date)
        ' Le format est porté par la cellule modèle, car le concepteur remplace le DefaultCellStyle
        ' de la colonne.
        CellTemplate.Style.Format = "d"
    End Sub

End Class
