Public Class LoginForm

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblSocieteTableAdapter.Fill(Me.CheckbookTrackingDataSet.TblSociete)
        ' La société choisie à la dernière connexion est proposée de nouveau, sinon la première
        ' (sous Mono, la liste remplie après la liaison reste sans sélection).
        If CmbCompany.Items.Count <> 0 Then
            CmbCompany.SelectedIndex = Math.Max(CmbCompany.FindStringExact(My.Settings.default_company), 0)
        End If
    End Sub

    ''' <summary>
    ''' Le nom d'utilisateur et le mot de passe sont cherchés dans TblUser. La fenêtre principale
    ''' lit LoginForm.CmbCompany.Text dans son Load : ce formulaire est caché, pas fermé.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If CmbCompany.Text = Nothing Or UsernameTextBox.Text = Nothing Or PasswordTextBox.Text = Nothing Then
            MsgBox("Veuillez saisir la société, le nom d'utilisateur et le mot de passe", vbExclamation, My.Application.Info.Title)
            Exit Sub
        End If

        Try
            With mycommand
                .Connection = sqlcon
                .CommandText = "select User_Login, Ty_pe from TblUser where User_Login = ? and Pass = ?"
                .Parameters.Clear()
                .Parameters.AddWithValue("@User_Login", UsernameTextBox.Text)
                .Parameters.AddWithValue("@Pass", PasswordTextBox.Text)
            End With

            SQLread = mycommand.ExecuteReader

            If SQLread.Read Then
                FrmCheckbookTracking.LblUsername.Text = SQLread(0).ToString
                FrmCheckbookTracking.LblRole.Text = SQLread(1).ToString
                SQLread.Close()

                'société choisie
                My.Settings.default_company = CmbCompany.Text
                My.Settings.Save()

                FrmCheckbookTracking.Show()
                Me.Hide()
            Else
                SQLread.Close()
                MsgBox("Nom d'utilisateur ou mot de passe incorrect", vbCritical, My.Application.Info.Title)
                PasswordTextBox.Clear()
                PasswordTextBox.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        Finally
            mycommand.Parameters.Clear()
        End Try
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

End Class
