Public Class FrmActivation

    Private Sub BtnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnActivate.Click
        Try
            ' Same check and same effects as the product key link of FrmAdmin. A refused key keeps
            ' the form open.
            If FrmAdmin.ActivateProductKey(TxtProductKey.Text) Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub
End Class
