''' <summary>
''' Checks the typed login and password against TblUser, accepting only rows of type Administrateur,
''' and on success hides itself while FrmAdmin runs as a modal dialog, then closes. The query uses
''' the command, connection and reader shared in ClassCon, whose parameter list is cleared before
''' and after the query.
''' </summary>
Public Class FrmConnection

    Private Sub CmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOK.Click
        ' Seul un utilisateur de type "Administrateur" ouvre l'administration.
        With ClassCon.mycommand
            .Connection = ClassCon.sqlcon
            ' With ? placeholders the values bind by position, so the parameters must be added in
            ' login, password, type order.
            .CommandText = "select * from TblUser where User_Login = ? and Pass = ? and Ty_pe = ?"
            .Parameters.Clear()
            .Parameters.AddWithValue("@User_Login", TxtLogin.Text)
            .Parameters.AddWithValue("@Pass", TxtPassword.Text)
            .Parameters.AddWithValue("@Ty_pe", "Administrateur")
        End With
        ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
        ClassCon.mycommand.Parameters.Clear()
        ' Read returns True only if at least one matching administrator row exists, and the reader
        ' is closed before either branch runs.
        Dim isAdmin As Boolean = ClassCon.SQLread.Read
        ClassCon.SQLread.Close()

        If isAdmin Then
            TxtLogin.Text = Nothing
            TxtPassword.Text = Nothing
            Me.Hide()
            FrmAdmin.ShowDialog()
            Me.Close()
        Else
            MsgBox("Login ou mot de passe incorrect, ou l'utilisateur n'est pas un administrateur", MsgBoxStyle.Critical, "Administration")
            TxtPassword.Focus()
        End If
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
