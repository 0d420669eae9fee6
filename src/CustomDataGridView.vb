''' <summary>
''' Grille des chèques de la fenêtre principale (FrmCheckbookTracking).
''' </summary>
Public Class CustomDataGridView
    Inherits DataGridView

    Public Sub New()
        ' Évite le scintillement au défilement de la grille.
        DoubleBuffered = True
    End Sub

End Class
