Public Class FrmCalendar

    Private Sub FrmCalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sous Mono, le calendrier n'affiche les jours du mois qu'avec une police de 8 points.
        Me.MonthCalendar1.Font = New System.Drawing.Font(Me.MonthCalendar1.Font.FontFamily, 8.0!)
    End Sub

    Private Sub FrmCalendar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub
End Class
