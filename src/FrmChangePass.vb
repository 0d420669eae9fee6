''' <summary>
''' Changes the logged-in user's password in TblUser through the shared ClassCon command and
''' connection. Save first requires all three boxes to be filled and the new password to match its
''' confirmation. It then runs one parameterized UPDATE, whose affected-row count shows whether the
''' old password matched. Activating or deactivating the form calls Reduce_RAM_Memory.SaveMemory and
''' ignores any error.
''' </summary>
Public Class FrmChangePass

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        ' Comparing to Nothing treats an empty box as Nothing, but a box holding only spaces
        ' counts as filled and passes.
        If TxtOldPass.Text = Nothing Or TxtNewPass.Text = Nothing Or TxtConfirmPass.Text = Nothing Then
            MsgBox("Veuillez remplir tous les champs", MsgBoxStyle.Critical, "Mot de passe")
            Exit Sub
        End If
        If TxtNewPass.Text <> TxtConfirmPass.Text Then
            MsgBox("Le nouveau mot de passe et sa confirmation sont différents", MsgBoxStyle.Critical, "Mot de passe")
            Exit Sub
        End If

        ' L'ancien mot de passe fait partie de la condition : s'il est faux, aucune ligne n'est modifiée.
        With ClassCon.mycommand
            .Connection = ClassCon.sqlcon
            .CommandText = "update TblUser set Pass = ? where User_Login = ? and Pass = ?"
            .Parameters.Clear()
            ' OleDb binds the "?" placeholders by position, so the parameters must stay in this
            ' order: new password, login, old password.
            .Parameters.AddWithValue("@Pass", TxtNewPass.Text)
            .Parameters.AddWithValue("@User_Login", FrmCheckbookTracking.LblUsername.Text)
            .Parameters.AddWithValue("@OldPass", TxtOldPass.Text)
        End With
        Dim nbr As Integer = ClassCon.mycommand.ExecuteNonQuery
        ' Clears the parameters so the shared command holds none for its next user.
        ClassCon.mycommand.Parameters.Clear()

        ' Zero rows also results when the login in LblUsername matches no user, and that case gets
        ' the same message.
        If nbr = 0 Then
            MsgBox("Ancien mot de passe incorrect", MsgBoxStyle.Critical, "Mot de passe")
            TxtOldPass.Focus()
            Exit Sub
        End If
        MsgBox("Mot de passe modifié avec succès", MsgBoxStyle.Information, "Mot de passe")
        TxtOldPass.Text = Nothing
        TxtNewPass.Text = Nothing
        TxtConfirmPass.Text = Nothing
        Me.Close()
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

End Class
