''' <summary>
''' Looks up one check by its number within the company held in FrmCheckbookTracking.LblCompany.Tag,
''' shows its bound fields for editing, and saves changes through the table adapter manager. Each
''' change to the check-number box refilters and reloads TblCheck, and a non-empty amount is set to
''' three decimals after each reload and when the amount box loses focus. Enter moves through the
''' fields in a fixed order, Ctrl+S saves and Escape closes. On closing, the main form's search is
''' re-applied when it matches the check shown here, and the payee box autocompletes from the
''' distinct payees already stored.
''' </summary>
Public Class FrmQuickCheck

    Private Sub TblCheckBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblCheckBindingNavigatorSaveItem.Click
        ' Validation runs first so the control being edited pushes its value into the row before
        ' the row is committed.
        Me.Validate()
        ' Sous Mono, Validate n'est pas implémenté : le champ en cours de saisie est reporté ici.
        If ActiveControl IsNot Nothing Then ActiveControl.DataBindings.Cast(Of Binding).ToList().ForEach(Sub(b) b.WriteValue())
        ' EndEdit must come before UpdateAll, otherwise the pending edit on the current row is not
        ' yet in the dataset and would not be written.
        Me.TblCheckBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CheckbookTrackingDataSet)
        TxtNumCheck.Focus()

    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click

        Me.Close()

    End Sub


    Private Sub TxtNumCheck_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNumCheck.TextChanged

        ' The filter is an exact match on the number as typed, with any single quote doubled to
        ' keep the expression valid; typing "004" matches only a check stored as "004", not one
        ' stored as "0042".
        TblCheckBindingSource.Filter = "numcheck='" + TxtNumCheck.Text.Replace("'", "''") + "'" + " and cod_soc ='" & FrmCheckbookTracking.LblCompany.Tag & "'"

        ' Fill reloads the table after the filter is set, and the binding source applies the
        ' filter to the reloaded rows.
        Me.TblCheckTableAdapter.Fill(Me.CheckbookTrackingDataSet.TblCheck)
        ' Sous Mono, les champs liés gardent le chèque précédent quand aucun ne correspond : ils sont vidés.
        If TblCheckBindingSource.Count = 0 Then TblCheckBindingSource.CurrencyManager.Bindings.Cast(Of Binding).Where(Function(b) b.PropertyName = "Text").ToList().ForEach(Sub(b) b.Control.Text = "") : StatutComboBox.SelectedIndex = -1
        Try
            ' Comparing a string to Nothing in Visual Basic treats Nothing as empty, so a blank
            ' amount is skipped; text that CDec cannot parse raises an error that the empty Catch
            ' ignores, leaving the text as it was.
            If MntcheckTextBox.Text <> Nothing Then
                Dim res As Decimal = CDec(MntcheckTextBox.Text)
                ' Decimal.Round rounds midpoints to even, so 12.3456 becomes 12.346 but 1.0005
                ' becomes 1.000; "f3" then pads to three decimals, so 5 shows as 5.000, using the
                ' current culture's separator.
                MntcheckTextBox.Text = Decimal.Round(res, 3).ToString("f3")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FrmQuickCheck_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If TxtNumCheck.Text <> Nothing Then
            If TxtNumCheck.Text = FrmCheckbookTracking.TxtSearch.Text Then
                Dim searchText As String = FrmCheckbookTracking.TxtSearch.Text
                ' Clearing and then restoring the text raises TxtSearch's TextChanged twice, so
                ' whatever reacts to it runs again with the same search even though the final text
                ' is unchanged.
                FrmCheckbookTracking.TxtSearch.Text = Nothing
                FrmCheckbookTracking.TxtSearch.Text = searchText

            End If
        End If
    End Sub

    Private Sub FrmQuickCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
        ' Ctrl+S calls the save handler directly with no sender or event data, which that handler
        ' does not use, and only while the save button is enabled; the wait cursor covers the
        ' database update.
        If e.Control = True And e.KeyCode = Keys.S Then
            If TblCheckBindingNavigatorSaveItem.Enabled = True Then
                Me.Cursor = Cursors.WaitCursor
                TblCheckBindingNavigatorSaveItem_Click(Nothing, Nothing)
                Me.Cursor = Cursors.Default
            End If
        End If

    End Sub

    Private Sub MntcheckTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MntcheckTextBox.KeyPress
        Dim keyascii As Short

        Try
            keyascii = CShort(Asc(e.KeyChar))

            ' InStr returns 0 when the character is not in the allowed set, so anything other than
            ' digits, a period or backspace (Chr 8) is swallowed.
            If InStr("0123456789." & Chr(8), Chr(keyascii)) = 0 Then
                e.Handled = True
            End If

            If e.KeyChar = "." Then
                ' A typed period arrives as a comma, so the amount always carries a comma
                ' separator when CDec later parses it.
                e.KeyChar = ","
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TxtNumCheck_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNumCheck.KeyPress
        Dim keyascii As Short
        keyascii = CShort(Asc(e.KeyChar))

        If InStr("0123456789" & Chr(8), Chr(keyascii)) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub BeneficiaireTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BeneficiaireTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : TxtComment.Focus() : Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' Adds each distinct payee in TblCheck through mycommand on sqlcon, whose connection must
    ''' already be open for ExecuteReader; any error ends the loop silently and keeps whatever was
    ''' added so far.
    ''' </summary>
    Sub addItems(ByVal col As AutoCompleteStringCollection)
        Try

            With mycommand   '''' Creating a command object for query that returns text 
                .Connection = sqlcon
                .CommandText = "select DISTINCT beneficiaire from TblCheck"
            End With


            SQLread = mycommand.ExecuteReader    ''''''' Executing command and storing 
            ''''''''''''''''''''''''''''''''   'results in DataReader object
            While SQLread.Read = True   ''''' Iterating through DataReader object. Each iteration giving one value
                col.Add(SQLread.Item(0).ToString)   '''' Adding value to collection for AutoCompletetextbox
            End While


            ' Closing the reader frees the connection for the next command run on it.
            SQLread.Close()    'Closing DataReader object
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FrmQuickCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtNumCheck.Text = Nothing
        ' The collection is read once at load, so payees saved while the form is open are not
        ' suggested until it is reopened.
        BeneficiaireTextBox.AutoCompleteMode = AutoCompleteMode.Suggest
        BeneficiaireTextBox.AutoCompleteSource = AutoCompleteSource.CustomSource

        Dim col As New AutoCompleteStringCollection   '''Creating AutoComplete string collection
        addItems(col)   '''''''Filling collection with database results
        BeneficiaireTextBox.AutoCompleteCustomSource = col   '''' Assigning collection to textbox

    End Sub

    ''' <summary>
    ''' Enter walks the fields in order: check number, status, payee, comment, amount, check date,
    ''' due date; each KeyDown handler moves one step along that chain.
    ''' </summary>
    Private Sub TxtNumCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNumCheck.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : StatutComboBox.Focus() : Exit Select
        End Select
    End Sub

    Private Sub StatutComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StatutComboBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : BeneficiaireTextBox.Focus() : Exit Select
        End Select
    End Sub

    Private Sub MntcheckTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MntcheckTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : DatecheckDateTimePicker.Focus() : Exit Select
        End Select
    End Sub

    Private Sub DatecheckDateTimePicker_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DatecheckDateTimePicker.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : EchdateDateTimePicker.Focus() : Exit Select
        End Select
    End Sub

    Private Sub MntcheckTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MntcheckTextBox.LostFocus
        Try
            If MntcheckTextBox.Text <> Nothing Then
                Dim res As Decimal = CDec(MntcheckTextBox.Text)
                MntcheckTextBox.Text = Decimal.Round(res, 3).ToString("f3")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FrmQuickCheck_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Focus is set on Shown rather than Load because the control is not yet visible during
        ' Load and cannot take focus then.
        TxtNumCheck.Focus()
    End Sub

    Private Sub TxtComment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtComment.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : MntcheckTextBox.Focus() : Exit Select
        End Select
    End Sub
End Class
