''' <summary>
''' A Windows Forms dialog for adding or editing a checkbook: the caller sets CmdSave.Tag to "ADD"
''' or "EDIT" before the form loads, and Load uses that tag to fill the bank combo from TblBanc.
''' Edit mode takes the bank from the FrmCheckBook grid; add mode uses a saved default. Enter in
''' each field moves focus down the chain TxtCheckBook → CmbBank → DTP1 → CmbNbrChecks →
''' TxtFirstCheck → CmbCloture, skipping disabled controls, and ends in CmdSave_Click. The last
''' check number is recomputed whenever the count or first number changes. Saving validates, may
''' enforce a checkbook cap, asks for confirmation and then calls FrmCheckBook.Action_Save.
''' </summary>
Public Class FrmSaveCheckBook

    Private Sub FrmSaveCheckBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-----Filling the data-------
        Me.TblBancTableAdapter.Fill(Me.CheckbookTrackingDataSet.TblBanc)

        If CmdSave.Tag = "EDIT" Then
            ' In edit mode the bank comes from the fourth entry of the grid's selected cells, so
            ' the caller must leave a row selected.
            CmbBank.Text = FrmCheckBook.V_CHECKBOOKDataGridView.SelectedCells(3).Value.ToString

        Else
            ' Clearing the selection first means an unset default leaves the combo blank instead
            ' of showing the first bank.
            CmbBank.SelectedIndex = -1
          
            ' VB string comparison treats an empty setting the same as Nothing, so an empty
            ' default is skipped too.
            If My.Settings.default_bank <> Nothing Then
                CmbBank.Text = My.Settings.default_bank
            End If


        End If
    End Sub


    'Save button
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click

        ' Fields are trimmed, so input made only of spaces fails the checks below. Only the first
        ' empty field, in top-to-bottom order, gets an error per click.
        Dim LibCheckBook As String = Trim(TxtCheckBook.Text)
        Dim LibBank As String = Trim(CmbBank.Text)
        Dim NbrChecks As String = Trim(CmbNbrChecks.Text)
        Dim FirstChecks As String = Trim(TxtFirstCheck.Text)

        Dim compteur As Integer

        'Control on the textboxes
        If LibCheckBook = String.Empty Then
            ' Hiding the mandatory marker makes room for the ErrorProvider icon; FormClosing and
            ' the TextChanged handlers show it again.
            PicMandatoryField1.Hide()
            ErrorProvider1.SetError(TxtCheckBook, "Ajouter le libellé")
            TxtCheckBook.Focus()


        ElseIf LibBank = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(CmbBank, "Ajouter la banque")
            CmbBank.Focus()

        ElseIf NbrChecks = String.Empty Then
            PicMandatoryField4.Hide()
            ErrorProvider1.SetError(CmbNbrChecks, "Ajouter le nombre des chèques")
            CmbNbrChecks.Focus()


        ElseIf FirstChecks = String.Empty Then
            PicMandatoryField5.Hide()
            ErrorProvider1.SetError(TxtFirstCheck, "Ajouter le premier chèque")
            TxtFirstCheck.Focus()

        Else


            'Solving version problem
            If CmdSave.Tag = "ADD" Then

                ' The count check runs only when adding and only for a product key containing
                ' "TR"; edits are never limited.
                Dim trackversion As Boolean = My.Settings.product_key.Contains("TR")
                If trackversion = True Then

                    '---------------
                    compteur = 0

                    ' The command and reader are shared members of ClassCon, so the reader is
                    ' closed below before anything else reuses them.
                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        .CommandText = "select COUNT(idcheckbook) from TblCheckbook"
                    End With

                    ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
                    While ClassCon.SQLread.Read
                        compteur = ClassCon.SQLread(0)
                    End While
                    ClassCon.SQLread.Close()

                    '---------------End
                    If compteur >= "50" Then
                        MsgBox("Version d'essai,Vous pouvez pas ajouter d'autres chéquiers", MsgBoxStyle.Information, "Information")
                        Exit Sub

                    Else

                        MsgBox("Version d'essai,Il reste " & (50 - compteur) & " chéquier(s)", MsgBoxStyle.Information, "Information")
                    End If

                End If

            End If


            If MsgBox("Etes-vous sûr que vous voulez enregistrer le chéquier ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Chéquiers") = MsgBoxResult.Yes Then
                ' Action_Save takes no arguments; this form does no database writing of its own.
                FrmCheckBook.Action_Save()
            Else
                Exit Sub

            End If
        End If

    End Sub

    'Cancel button
    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click

        Me.Close()
    End Sub

    'Reset the form on closing
    Private Sub FrmSaveCheckBook_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Clear ErrorProvider
        ErrorProvider1.Clear()
        PicMandatoryField1.Show()
        PicMandatoryField2.Show()
        PicMandatoryField3.Show()
        PicMandatoryField4.Show()
        PicMandatoryField5.Show()


    End Sub

    'ComboBox text changed
    Private Sub CmbBank_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbBank.TextChanged

        ' In a single-line If, both statements after the colon run only when the text is
        ' non-empty. Clear removes every field's error, not just the bank's.
        If CmbBank.Text <> Nothing Then ErrorProvider1.Clear() : PicMandatoryField2.Show()

    End Sub

    'Focus on the checkbook TextBox
    Private Sub FrmSaveCheckBook_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        TxtCheckBook.Focus()

    End Sub


    'Close on escape
    Private Sub FrmSaveCheckBook_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode

            Case Keys.Escape
                ' A form-level KeyDown only receives keys while the form has KeyPreview enabled.
                Me.Close()

        End Select
    End Sub


    Private Sub CmbBank_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbBank.KeyDown

        Select Case e.KeyCode

            Case Keys.Return
                If CmbBank.Text <> Nothing Then
                    DTP1.Focus()

                Else
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(CmbBank, "Ajouter la banque")
                    CmbBank.Focus()
                End If
        End Select

    End Sub

    ' clean_up_and_free_as_much_memory_as_possible
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate, MyBase.Activated
        Try
            ' This runs on every activation and deactivation. Any exception is swallowed so that a
            ' focus change is never interrupted.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try

    End Sub

    'Text box accept only figures
    Private Sub TxtFirstCheck_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtFirstCheck.KeyPress

        Dim KeyAscii As Short

        ' Ctrl+A arrives as character 1; it is handled here because the digit filter below would
        ' block it anyway.
        If e.KeyChar = Convert.ToChar(1) Then 'CTRL+A
            DirectCast(sender, TextBox).SelectAll()
            e.Handled = True

        End If

        KeyAscii = Asc(e.KeyChar)

        ' Only digits and backspace (Chr(8)) get through. Other control keys, including Ctrl+C and
        ' Ctrl+V, are suppressed as well.
        If InStr("0123456789" & Chr(8), Chr(KeyAscii)) = 0 Then e.Handled = True

    End Sub

    Private Sub CmbNbrChecks_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbNbrChecks.TextChanged

        If CmbNbrChecks.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField4.Show()

            If TxtFirstCheck.Text <> Nothing Then

                ' A seven-digit first number keeps its leading zeros: "0001201" with 25 checks
                ' gives "0001225". PadLeft never truncates, so "9999999" with 10 checks gives the
                ' eight-digit "10000008".
                If TxtFirstCheck.Text.Length = 7 Then
                    TxtLastCheck.Text = CStr(CInt(CmbNbrChecks.Text) + CInt(TxtFirstCheck.Text) - 1).PadLeft(7, "0")

                Else
                    ' Any other length is shown unpadded: "1201" with 25 checks gives 1225.
                    ' TxtFirstCheck allows 20 digits, which CDec holds (CInt throws above
                    ' 2,147,483,647).
                    TxtLastCheck.Text = CInt(CmbNbrChecks.Text) + CDec(TxtFirstCheck.Text) - 1

                End If

            End If


        Else
            ' With no count there is no range, so the last number is blanked.
            TxtLastCheck.Text = Nothing

        End If

        ' A count of "0" is first used as a real count, giving first − 1. Clearing the text then
        ' raises TextChanged again, and the second pass takes the Else branch and blanks
        ' TxtLastCheck.
        If CmbNbrChecks.Text = "0" Then CmbNbrChecks.Text = Nothing

    End Sub


    Private Sub TxtFirstCheck_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtFirstCheck.TextChanged

        ' This tests the count, not the first number, so the error and marker reset only once a
        ' count exists. Edits to the first number with no count only clear the last number.
        If CmbNbrChecks.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField5.Show()

            If TxtFirstCheck.Text <> Nothing Then

                If TxtFirstCheck.Text.Length = 7 Then
                    ' This is the same calculation as in CmbNbrChecks_TextChanged; the two
                    ' branches must stay in step.
                    TxtLastCheck.Text = CStr(CInt(CmbNbrChecks.Text) + CInt(TxtFirstCheck.Text) - 1).PadLeft(7, "0")

                Else
                    TxtLastCheck.Text = CInt(CmbNbrChecks.Text) + CDec(TxtFirstCheck.Text) - 1

                End If

            End If


        Else
            TxtLastCheck.Text = Nothing

        End If


    End Sub

    
    Private Sub CmbNbrChecks_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbNbrChecks.KeyDown

        Select Case e.KeyCode

            Case Keys.Return

                If CmbNbrChecks.Text <> Nothing Then

                    If TxtFirstCheck.Enabled = True Then
                        TxtFirstCheck.Focus()

                    ElseIf CmbCloture.Enabled = True Then
                        CmbCloture.Focus()

                    Else
                        ' The handler ignores its arguments, so passing Nothing triggers a normal
                        ' save with full validation.
                        CmdSave_Click(Nothing, Nothing)

                    End If


                Else
                    PicMandatoryField4.Hide()
                    ErrorProvider1.SetError(CmbNbrChecks, "Ajouter le nombre des chèques")
                    CmbNbrChecks.Focus()

                End If


        End Select
    End Sub

 
    Private Sub TxtFirstCheck_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtFirstCheck.KeyDown

        Select Case e.KeyCode

            Case Keys.Return

                If TxtFirstCheck.Text <> Nothing Then

                    If CmbCloture.Enabled = True Then
                        CmbCloture.Focus()

                    Else
                        ' When closing is disabled, Enter on the first number is the last step and
                        ' saves directly.
                        CmdSave_Click(Nothing, Nothing)

                    End If


                Else
                    PicMandatoryField5.Hide()
                    ErrorProvider1.SetError(TxtFirstCheck, "Ajouter le premier chèque")
                    TxtFirstCheck.Focus()

                End If


        End Select
    End Sub


    Private Sub TxtCheckBook_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCheckBook.TextChanged

        ' Like the bank handler, this clears every pending error once the label has text.
        If TxtCheckBook.Text <> Nothing Then ErrorProvider1.Clear() : PicMandatoryField1.Show()

    End Sub


    Private Sub TxtCheckBook_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCheckBook.KeyDown

        Select Case e.KeyCode

            Case Keys.Return

                If TxtCheckBook.Text <> Nothing Then
                    CmbBank.Focus()

                Else
                    PicMandatoryField1.Hide()
                    ErrorProvider1.SetError(TxtCheckBook, "Ajouter le libellé")
                    TxtCheckBook.Focus()


                End If

        End Select

    End Sub

    Private Sub DTP1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DTP1.KeyDown

        Select Case e.KeyCode

            Case Keys.Return

                ' The date picker has no empty state, so Enter always moves on and never shows an
                ' error.
                If CmbNbrChecks.Enabled = True Then
                    CmbNbrChecks.Focus()

                ElseIf TxtFirstCheck.Enabled = True Then
                    TxtFirstCheck.Focus()

                ElseIf CmbCloture.Enabled = True Then
                    CmbCloture.Focus()

                Else
                    CmdSave_Click(Nothing, Nothing)

                End If


        End Select
    End Sub

    Private Sub CmbCloture_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbCloture.KeyDown

        Select Case e.KeyCode

            Case Keys.Return
                ' Enter on the closing combo always attempts a save; CmdSave_Click still rejects
                ' any empty required field.
                CmdSave_Click(Nothing, Nothing)


        End Select
    End Sub
End Class
