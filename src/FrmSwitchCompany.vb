''' <summary>
''' Lets the user switch the main checkbook-tracking form to another company. On load it fills
''' CmbCompany with every company except the one whose code sits in
''' FrmCheckbookTracking.LblCompany.Tag. BtnSwitch stays disabled while the combo text is empty.
''' Enter or BtnSwitch copies the choice into the main form, resets its filters and reloads its
''' checkbook list for the new code, then closes and starts the main form's Timer2. Load_Data fills
''' lvCompany from the shared ClassCon command instead, with the same exclusion.
''' </summary>
Public Class FrmSwitchCompany

    Private Sub FrmSwitchCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The filter string is built from the current company's code, so the list shows only the
        ' other companies.
        Me.TblSocieteBindingSource.Filter = "cod_soc <> '" & FrmCheckbookTracking.LblCompany.Tag & "'"
        Me.TblSocieteTableAdapter.Fill(Me.CheckbookTrackingDataSet.TblSociete)
        Me.CmbCompany.Text = Nothing
        ' Sous Mono, la liste (Simple, Dock Fill) n'a que la hauteur d'une ligne : elle prend celle du cadre.
        Me.CmbCompany.Height = GroupBox1.DisplayRectangle.Height
    End Sub

    Private Sub CmbCompany_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbCompany.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter reuses the click handler only while the button is enabled, so an empty
                ' choice never switches.
                If BtnSwitch.Enabled Then BtnSwitch_Click(Nothing, Nothing)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ' Sous Mono, un choix dans la liste change le texte sans déclencher TextChanged.
    Private Sub CmbCompany_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCompany.TextChanged, CmbCompany.SelectedIndexChanged
        ' VB's = treats Nothing and "" as equal, so any empty text disables the switch.
        If CmbCompany.Text = Nothing Then
            BtnSwitch.Enabled = False
        Else
            BtnSwitch.Enabled = True
        End If
    End Sub

    Private Sub BtnSwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSwitch.Click
        'CheckBook information
        FrmCheckbookTracking.LblCompany.Tag = CmbCompany.Tag
        ' Status goes back to its first entry and the search is cleared, so the new company is not
        ' shown through the old company's filters.
        FrmCheckbookTracking.LblCompany.Text = CmbCompany.Text
        FrmCheckbookTracking.CmbStatut.SelectedIndex = 0
        FrmCheckbookTracking.TxtSearch.Text = Nothing
        FrmCheckbookTracking.Get_Year_Bank()
        Try
            'Charger la combo box des banques
            FrmCheckbookTracking.CmbCheckBook.ComboBox.ValueMember = "SLIB"
            FrmCheckbookTracking.CmbCheckBook.ComboBox.FormattingEnabled = True
            FrmCheckbookTracking.CmbCheckBook.ComboBox.DataSource = FrmCheckbookTracking.VCHECKBOOKLIBBindingSource
            ' The filter limits the checkbooks to the new code in LblCompany.Tag; SelectedIndex -1
            ' below leaves none selected.
            FrmCheckbookTracking.VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"
            FrmCheckbookTracking.V_CHECKBOOK_LIBTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
            FrmCheckbookTracking.CmbCheckBook.SelectedIndex = -1
        Catch ex As Exception
            ' On failure the form stays open and Timer2 does not start, though the main form's
            ' company label has already changed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            Exit Sub
        End Try
        Me.Close()
        FrmCheckbookTracking.Timer2.Start()
    End Sub

    Sub Load_Data()
        lvCompany.Items.Clear()
        With ClassCon.MyCommand
            .Connection = ClassCon.sqlcon
            .CommandText = "select * from TblSociete where cod_soc <> ?"
            .Parameters.Clear()
            ' Appending "" turns a Nothing Tag into an empty string parameter.
            .Parameters.AddWithValue("@cod_soc", FrmCheckbookTracking.LblCompany.Tag & "")
        End With
        ClassCon.SQLread = ClassCon.MyCommand.ExecuteReader
        ClassCon.MyCommand.Parameters.Clear()

        While ClassCon.SQLread.Read
            With lvCompany
                ' Column 0 becomes the item text and column 1 its sub-item, so this depends on
                ' TblSociete's column order.
                .Items.Add(ClassCon.SQLread(0).ToString) '' code de la soiete
                .Items(.Items.Count - 1).SubItems.Add(ClassCon.SQLread(1).ToString) '' libellé de la société
            End With
        End While

        ClassCon.SQLread.Close()

        For Each ITM As ListViewItem In lvCompany.Items

            ITM.ImageIndex = 0

        Next
        If lvCompany.Items.Count = 0 Then
            BtnSwitch.Enabled = False
        Else
            BtnSwitch.Enabled = True
        End If
    End Sub

    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        '' reduce RAM Memory 
        Try
            ' Any error from the memory call is swallowed.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try

    End Sub
  
    Private Sub CmbCompany_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CmbCompany.KeyPress
        ' Typed characters are discarded, so only list picks fill the combo; KeyDown still handles
        ' Enter and Escape.
        e.Handled = True
    End Sub
End Class
