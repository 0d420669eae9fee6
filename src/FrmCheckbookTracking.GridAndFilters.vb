' Handles the check grid's cell editors, the checkbook filter combos and the company-label blink.
' The edit handlers work on the grid's current cell and row. Amount cells accept digits, point and
' backspace, and a typed point becomes a comma. Date cells accept digits, slash and backspace, and
' eight bare digits get slashes. Typing an amount moves the row's statut cell away from "Vierge",
' and clearing it moves it back. The queries in addItems and Get_Year_Bank share mycommand, sqlcon
' and SQLread, filter on LblCompany.Tag, and clear the command's parameters when they finish.
Imports System.Data.Common
Imports System.Data.OleDb
Imports CloudToolkitN6
Imports System.Threading
Imports Microsoft.VisualBasic.FileIO
Imports System.Math
Imports Microsoft.Reporting.WinForms


Partial Public Class FrmCheckbookTracking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field holds the last TextBox the grid showed for its column, and WithEvents moves its
    ''' Handles-bound events to each new TextBox assigned.
    ''' </summary>
    Private WithEvents TxtAmount As TextBox
    Private WithEvents TxtIssueDate As TextBox
    Private WithEvents TxtDueDate As TextBox

    ''' <summary>
    ''' Clearing TxtSearch and restoring its text makes it raise TextChanged twice, so whatever runs
    ''' on that event runs again with the new statut. An empty search box is left alone.
    ''' </summary>
    Private Sub CmbStatut_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbStatut.SelectedIndexChanged
        If TxtSearch.Text <> Nothing Then
            Dim searchText As String = TxtSearch.Text
            TxtSearch.Text = Nothing
            TxtSearch.Text = searchText
        End If
    End Sub

    ''' <summary>
    ''' The grid reuses one editing TextBox across columns, so the same instance may end up in
    ''' TxtAmount, TxtIssueDate and TxtDueDate at once. That is why each handler checks the current
    ''' column again before acting.
    ''' </summary>
    Private Sub TblCheckDataGridView_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles TblCheckDataGridView.EditingControlShowing
        Try
            ' Columns 6, 7 and 8 hold the amount, issue date and due date. Any exception, such as
            ' a missing current cell, is swallowed so the editor still opens.
            If Me.TblCheckDataGridView.CurrentCell.ColumnIndex = 6 And e.Control IsNot Nothing Then
                If TypeOf e.Control Is TextBox Then
                    Me.TxtAmount = CType(e.Control, TextBox)
                End If
            End If
            If Me.TblCheckDataGridView.CurrentCell.ColumnIndex = 7 And e.Control IsNot Nothing Then
                If TypeOf e.Control Is TextBox Then
                    Me.TxtIssueDate = CType(e.Control, TextBox)
                End If
            End If
            If Me.TblCheckDataGridView.CurrentCell.ColumnIndex = 8 And e.Control IsNot Nothing Then
                If TypeOf e.Control Is TextBox Then

                    Me.TxtDueDate = CType(e.Control, TextBox)
                End If

            End If
        Catch ex As Exception
        End Try
        ' Suggestions go to the beneficiary column's editor only, and the list is queried again
        ' each time editing starts. The editor is shared, so other columns get them removed.
        Dim headerText = TblCheckDataGridView.Columns(TblCheckDataGridView.CurrentCell.ColumnIndex).HeaderText
        If headerText.Equals("Bénéficiaire") Then
            Dim tb As TextBox = TryCast(e.Control, TextBox)
            If tb IsNot Nothing Then
                tb.AutoCompleteMode = AutoCompleteMode.Suggest
                tb.AutoCompleteSource = AutoCompleteSource.CustomSource

                Dim col As AutoCompleteStringCollection = New AutoCompleteStringCollection()
                addItems(col)
                tb.AutoCompleteCustomSource = col
            End If
        ElseIf TypeOf e.Control Is TextBox Then
            CType(e.Control, TextBox).AutoCompleteMode = AutoCompleteMode.None
        End If
    End Sub

    ''' <summary>
    ''' Fills col with the company's distinct non-null beneficiaries, sorted. It returns quietly
    ''' with col empty or partly filled if the query fails.
    ''' </summary>
    Public Sub addItems(ByVal col As AutoCompleteStringCollection)
        Try
            With mycommand
                .Connection = sqlcon
                ' OleDb binds "?" placeholders by position, so the "@cod_soc" name only labels the
                ' single parameter.
                .CommandText = "select DISTINCT beneficiaire from TblCheck where cod_soc = ?" & " and beneficiaire Is Not NULL ORDER BY beneficiaire"
                .Parameters.Clear()
                .Parameters.AddWithValue("@cod_soc", Convert.ToString(LblCompany.Tag))
            End With

            ' SQLread is shared with Get_Year_Bank, so it must be closed on every path before
            ' another query reuses it.
            SQLread = mycommand.ExecuteReader

            While SQLread.Read
                col.Add(SQLread(0).ToString)
            End While

            SQLread.Close()

        Catch ex As Exception
            If SQLread IsNot Nothing Then SQLread.Close()

        Finally
            ' The shared command is left with no parameters, so the next caller starts from a
            ' clean list.
            mycommand.Parameters.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the statut cell in step with the amount. Any text turns "Vierge" into
    ''' My.Settings.default_statut, other statuts are kept, and blank or all-space text sets
    ''' "Vierge".
    ''' </summary>
    Public Sub TxtAmount_TextChanged(sender As Object, e As EventArgs) Handles TxtAmount.TextChanged
        Try
            If Me.TblCheckDataGridView.CurrentCell.ColumnIndex = 6 Then
                If Not ( _
       TryCast(sender, TextBox).Text Is Nothing OrElse
       TryCast(sender, TextBox).Text.Trim() = "") Then
                    ' Only "Vierge" is replaced, so a status the user already chose survives later
                    ' edits to the amount.
                    If TblCheckDataGridView.CurrentRow.Cells("statut").Value = "Vierge" Then TblCheckDataGridView.CurrentRow.Cells("statut").Value = My.Settings.default_statut
                Else
                    TblCheckDataGridView.CurrentRow.Cells("statut").Value = "Vierge"
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Backspace is Chr(8) and is in the allowed set. InStr returns 0 for any other key outside the
    ''' set, and that key is swallowed.
    ''' </summary>
    Private Sub TxtAmount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAmount.KeyPress
        Dim KeyAsc As Int16

        Try
            If Me.TblCheckDataGridView.CurrentCell.ColumnIndex = 6 Then
                KeyAsc = Asc(e.KeyChar)
                If InStr("0123456789." & Chr(8), Chr(KeyAsc)) = 0 Then

                    e.Handled = True

                End If
                ' A point passes the filter and is then replaced, so the cell receives a comma as
                ' its decimal separator.
                If e.KeyChar = "." Then
                    e.KeyChar = ","
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same filter as the amount column, with "/" allowed in place of the point and nothing
    ''' substituted.
    ''' </summary>
    Private Sub TxtIssueDate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtIssueDate.KeyPress
        Dim KeyAsc As Int16

        Try
            If Me.TblCheckDataGridView.CurrentCell.ColumnIndex = 7 Then
                KeyAsc = Asc(e.KeyChar)
                If InStr("0123456789/" & Chr(8), Chr(KeyAsc)) = 0 Then

                    e.Handled = True

                End If

            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Identical key filter to the issue date, guarded by column 8.
    ''' </summary>
    Private Sub TxtDueDate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDueDate.KeyPress
        Dim KeyAsc As Int16

        Try
            If Me.TblCheckDataGridView.CurrentCell.ColumnIndex = 8 Then
                KeyAsc = Asc(e.KeyChar)
                If InStr("0123456789/" & Chr(8), Chr(KeyAsc)) = 0 Then

                    e.Handled = True

                End If

            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Formats and propagates the issue date as it is typed.
    ''' </summary>
    Public Sub TxtIssueDate_TextChanged(sender As Object, e As EventArgs) Handles TxtIssueDate.TextChanged
        Try
            If Me.TblCheckDataGridView.CurrentCell.ColumnIndex = 7 Then
                If Not ( _
                     TryCast(sender, TextBox).Text Is Nothing OrElse _
                     TryCast(sender, TextBox).Text.Trim() = "") Then
                    ' A ten-character text counts as a complete date. It is stored in column 17,
                    ' read back through an implicit Date conversion, and written as a short date
                    ' to column 18. If the conversion fails, the Catch leaves column 18 unchanged.
                    If TryCast(sender, TextBox).Text.Length = 10 Then
                        TblCheckDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn17").Value = TryCast(sender, TextBox).Text

                        Dim dt As Date = TblCheckDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn17").Value
                        TblCheckDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn18").Value = dt.ToShortDateString
                    ElseIf TryCast(sender, TextBox).Text.Length = 8 AndAlso Not TryCast(sender, TextBox).Text.Contains("/") Then
                        ' Eight digits such as 12345678 become 12/34/5678. Setting Text raises
                        ' this handler again with ten characters, so the first branch then copies
                        ' the date.
                        TryCast(sender, TextBox).Text = TryCast(sender, TextBox).Text.Substring(0, 2) & "/" & TryCast(sender, TextBox).Text.Substring(2, 2) & "/" & TryCast(sender, TextBox).Text.Substring(4, 4)
                        ' Replacing Text moves the caret to the start, so it is put back at the
                        ' end for the user to keep typing.
                        TryCast(sender, TextBox).[Select](TryCast(sender, TextBox).Text.Length, 0)
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Does the same eight-digit to dd/MM/yyyy formatting as TxtIssueDate, but copies nothing into
    ''' other cells.
    ''' </summary>
    Public Sub TxtDueDate_TextChanged(sender As Object, e As EventArgs) Handles TxtDueDate.TextChanged
        Try
            If Me.TblCheckDataGridView.CurrentCell.ColumnIndex = 8 Then
                ' Blank or all-space text is ignored, so deleting the date never reformats it.
                If Not (TryCast(sender, TextBox).Text Is Nothing OrElse TryCast(sender, TextBox).Text.Trim() = "") Then
                    If TryCast(sender, TextBox).Text.Length = 8 AndAlso Not TryCast(sender, TextBox).Text.Contains("/") Then
                        TryCast(sender, TextBox).Text = TryCast(sender, TextBox).Text.Substring(0, 2) & "/" & TryCast(sender, TextBox).Text.Substring(2, 2) & "/" & TryCast(sender, TextBox).Text.Substring(4, 4)
                        TryCast(sender, TextBox).[Select](TryCast(sender, TextBox).Text.Length, 0)
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes by replaying the search text, the same way CmbStatut does.
    ''' </summary>
    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        If TxtSearch.Text <> Nothing Then
            Dim searchText As String = TxtSearch.Text
            TxtSearch.Text = Nothing
            TxtSearch.Text = searchText
        End If
    End Sub

    Private Sub CmdQuickCheck_Click(sender As Object, e As EventArgs) Handles CmdQuickCheck.Click
        FrmQuickCheck.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        FrmSwitchCompany.ShowDialog()
    End Sub


    ''' <summary>
    ''' Each tick toggles LblCompany between yellow and white. On tick 30, after fifteen
    ''' yellow-white cycles, the timer stops, the count resets and the label is left white.
    ''' Blink_State is not reset, but 30 toggles bring it back to 0.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            Blink_Count = Blink_Count + 1

            If Blink_State = 0 Then
                LblCompany.BackColor = Color.Yellow
                Blink_State = 1
            Else
                Blink_State = 0
                LblCompany.BackColor = Color.White
            End If
            If Blink_Count = 30 Then
                Timer2.Stop()
                Blink_Count = 0
                LblCompany.BackColor = Color.White
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        FrmAdvancedSearch.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears the search, rebinds CmbCheckBook to the checkbook list and filters that list by
    ''' company, plus bank and year unless index 0 ("Totalité") is selected.
    ''' </summary>
    Private Sub CmbDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbDate.SelectedIndexChanged
        TxtSearch.Text = ""
        Try
            CmbCheckBook.ComboBox.ValueMember = "SLIB"
            CmbCheckBook.ComboBox.FormattingEnabled = True

            CmbCheckBook.ComboBox.DataSource = VCHECKBOOKLIBBindingSource

            ' The four branches cover each combination of "all" versus a specific year or bank.
            If CmbDate.SelectedIndex = 0 And CmbBanque.SelectedIndex = 0 Then
                VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & LblCompany.Tag & "'"
            ElseIf CmbDate.SelectedIndex = 0 And CmbBanque.SelectedIndex <> 0 Then
                ' Apostrophes are doubled for the filter expression, so a bank name like A'B
                ' becomes 'A''B'.
                VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & LblCompany.Tag & "'" & " and libbanc ='" & Replace(CmbBanque.Text, "'", "''") & "'"
            ElseIf CmbDate.SelectedIndex <> 0 And CmbBanque.SelectedIndex = 0 Then
                VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & LblCompany.Tag & "'" & " and ANNEE ='" & CmbDate.Text & "'"
            ElseIf CmbDate.SelectedIndex <> 0 And CmbBanque.SelectedIndex <> 0 Then
                VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & LblCompany.Tag & "'" & " and libbanc ='" & Replace(CmbBanque.Text, "'", "''") & "'" & " and ANNEE ='" & CmbDate.Text & "'"
            End If
            ' Reloading the table after setting the filter shows only the matching checkbooks.
            ' Index -1 then leaves no checkbook selected, so the user has to pick one.
            V_CHECKBOOK_LIBTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
            Me.CmbCheckBook.SelectedIndex = -1
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same rebinding and filtering as CmbDate_SelectedIndexChanged, triggered by a change of bank.
    ''' </summary>
    Private Sub CmbBanque_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbBanque.SelectedIndexChanged
        TxtSearch.Text = ""
        Try
            CmbCheckBook.ComboBox.ValueMember = "SLIB"
            CmbCheckBook.ComboBox.FormattingEnabled = True

            CmbCheckBook.ComboBox.DataSource = VCHECKBOOKLIBBindingSource

            If CmbDate.SelectedIndex = 0 And CmbBanque.SelectedIndex = 0 Then
                VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & LblCompany.Tag & "'"
            ElseIf CmbDate.SelectedIndex = 0 And CmbBanque.SelectedIndex <> 0 Then
                VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & LblCompany.Tag & "'" & " and libbanc ='" & Replace(CmbBanque.Text, "'", "''") & "'"
            ElseIf CmbDate.SelectedIndex <> 0 And CmbBanque.SelectedIndex = 0 Then
                VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & LblCompany.Tag & "'" & " and ANNEE ='" & CmbDate.Text & "'"
            ElseIf CmbDate.SelectedIndex <> 0 And CmbBanque.SelectedIndex <> 0 Then
                VCHECKBOOKLIBBindingSource.Filter = "cod_soc ='" & LblCompany.Tag & "'" & " and libbanc ='" & Replace(CmbBanque.Text, "'", "''") & "'" & " and ANNEE ='" & CmbDate.Text & "'"
            End If
            V_CHECKBOOK_LIBTableAdapter.Fill(Me.CheckbookTrackingDataSet.V_CHECKBOOK_LIB)
            Me.CmbCheckBook.SelectedIndex = -1
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the year and bank lists for the company in LblCompany.Tag, each headed by
    ''' "Totalité". Errors are shown in a message box, and the entries loaded so far are kept.
    ''' </summary>
    Public Sub Get_Year_Bank()
        Me.CmbDate.Items.Clear()
        Me.CmbBanque.Items.Clear()

        ' "Totalité" is added first so index 0 always means no year filter in the combo handlers.
        Me.CmbDate.Items.Add("Totalité")

        Try
            With mycommand
                .Connection = sqlcon
                .CommandText = "select DISTINCT Year(DATECHECKBOOK) from TblCheckbook where cod_soc= ?"
                .Parameters.Clear()
                .Parameters.AddWithValue("@cod_soc", Convert.ToString(LblCompany.Tag))
            End With

            SQLread = mycommand.ExecuteReader

            While SQLread.Read
                CmbDate.Items.Add(SQLread(0).ToString)
            End While

            SQLread.Close()

        Catch ex As Exception
            If SQLread IsNot Nothing Then SQLread.Close()
            MsgBox(ex.Message)

        Finally
            mycommand.Parameters.Clear()
        End Try

        ' This raises CmbDate_SelectedIndexChanged while CmbBanque is still empty at index -1, so
        ' that call takes the bank branch with an empty bank name.
        Me.CmbDate.SelectedIndex = 0

        Me.CmbBanque.Items.Add("Totalité")

        Try
            With mycommand
                .Connection = sqlcon
                .CommandText = "select DISTINCT libbanc from V_CHECKBOOK where cod_soc= ?"
                .Parameters.Clear()
                .Parameters.AddWithValue("@cod_soc", Convert.ToString(LblCompany.Tag))
            End With

            SQLread = mycommand.ExecuteReader

            While SQLread.Read
                CmbBanque.Items.Add(SQLread(0).ToString)
            End While

            SQLread.Close()

        Catch ex As Exception
            If SQLread IsNot Nothing Then SQLread.Close()
            MsgBox(ex.Message)

        Finally
            mycommand.Parameters.Clear()
        End Try

        ' This second selection change reruns the filter with both combos at index 0, leaving the
        ' checkbook list filtered by company only.
        Me.CmbBanque.SelectedIndex = 0
    End Sub

End Class
